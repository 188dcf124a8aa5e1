// Stand-ins for the data objects of the PRGPDLIB COM library (protocol of requests), which the
// callers create by ProgId and fill: a field (CAMPOED), the fields of a service
// (DADOSSERVICOED) and a request (REQUERIMENTOED).
namespace ComServers
{
    using System.Runtime.InteropServices;

    [ProgId("PRGPDLIB.CAMPOED"), ComVisible(true)]
    public class CAMPOED
    {
        public string nome { get; set; } = "";
        public object valor { get; set; }
    }

    [ProgId("PRGPDLIB.DADOSSERVICOED"), ComVisible(true)]
    public class DADOSSERVICOED
    {
        /// <summary>
        /// The CAMPOED objects (a collection of CMfTransacao.NewCollection).
        /// </summary>
        public object campos { get; set; }
    }

    [ProgId("PRGPDLIB.REQUERIMENTOED"), ComVisible(true)]
    public class REQUERIMENTOED
    {
        public long nroReq { get; set; }
    }
}
