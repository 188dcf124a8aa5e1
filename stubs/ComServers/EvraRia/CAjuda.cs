// Stand-in for EvraRia.CAjuda (ProgId EvraRia.CAjuda): the help of the windows. A window's help is
// the file named as its title (.htm, .html, .txt or .pdf) in the help folder (Ajuda, under the
// D1 folder of CPaths), opened by the system; without one, a plain window says so.
namespace ComServers
{
    using System.Diagnostics;
    using System.IO;
    using System.Linq;
    using System.Runtime.InteropServices;

    [ProgId("EvraRia.CAjuda"), ComVisible(true), ClassInterface(ClassInterfaceType.None)]
    public partial class CAjuda : EvraRia.CAjuda
    {
        public void TrataAjuda(string sCaption)
        {
            string sPasta = Pastas.Cria(Path.Combine(CPaths.Caminho(ObveTra.GIDpaths.gidModulo, "D1"), "Ajuda"));
            string sArquivo = new[] { ".htm", ".html", ".txt", ".pdf" }.Select(e => Path.Combine(sPasta, (sCaption ?? "").Trim() + e)).FirstOrDefault(File.Exists);
            if (sArquivo == null)
            {
                Dialogo.Mostra("Ajuda", "Não há ajuda para \"" + sCaption + "\" em " + sPasta + ".");
            }
            else
            {
                MostraConteudoAjuda(sArquivo);
            }
        }

        public void MostraConteudoAjuda(string sArquivo)
        {
            Process.Start(new ProcessStartInfo(sArquivo) { UseShellExecute = true });
        }
    }
}
