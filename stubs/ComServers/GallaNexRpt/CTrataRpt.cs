// Stand-in for GallaNexRpt.CTrataRpt, the application's handler of report (RPT) files, which the
// program creates with New. The report engine is not rebuilt: Imprimir prints nothing and
// returns "" (no error), VerificaFormulas finds no formula missing.
namespace GallaNexRpt
{
    public class CTrataRpt
    {
        private readonly object moPRP;

        public CTrataRpt(object oPRP)
        {
            moPRP = oPRP;
        }

        public string Imprimir(string sNomeRPT, string[] sFormulas, bool bRodape = true, byte iOrientacao = 0, bool bImprimirLabels = false, object fForm = null, string sSelectionFormula = "", object oPreviewIn = null)
        {
            return "";
        }

        public bool VerificaFormulas(object objRPT, ref string[] sInex, string[] sFormulas)
        {
            sInex = new string[0];
            return true;
        }
    }
}
