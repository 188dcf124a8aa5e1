// Stand-in for EvraRia.TextoPadraoED (ProgId EvraRia.TextoPadraoED): a standard text of the
// opinions (CInterface.BuscaTextosPadrao).
namespace ComServers
{
    using System.Runtime.InteropServices;

    [ProgId("EvraRia.TextoPadraoED"), ComVisible(true)]
    public class TextoPadraoED
    {
        public int Codigo { get; set; }
        public string Titulo { get; set; } = "";
        public string Texto { get; set; } = "";
    }
}
