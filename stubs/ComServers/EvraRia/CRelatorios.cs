// Stand-in for EvraRia.CRelatorios (ProgId EvraRia.CRelatorios): the reports of the VB6 library.
// The report engine is not rebuilt: this object keeps what the callers hand it for a print (the
// record set, the database path, the main window).
namespace ComServers
{
    using System.Runtime.InteropServices;

    [ProgId("EvraRia.CRelatorios"), ComVisible(true), ClassInterface(ClassInterfaceType.None)]
    public partial class CRelatorios : EvraRia.CRelatorios
    {
        private string msPathMDB = "";
        private object moMDI;

        public object CurrentRecordSet { get; set; }

        public string PathMDB
        {
            get { return msPathMDB; }
            set { msPathMDB = value ?? ""; }
        }

        string EvraRia._CRelatorios.get_PathMDB()
        {
            return PathMDB;
        }

        void EvraRia._CRelatorios.set_PathMDB(ref string value)
        {
            PathMDB = value;
        }

        public void SetJanelaMDI(ref object frmMDI)
        {
            moMDI = frmMDI;
        }
    }
}
