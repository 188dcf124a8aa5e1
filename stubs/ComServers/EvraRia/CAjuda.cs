// Stand-in for EvraRia.CAjuda (ProgId EvraRia.CAjuda): the help of the windows. A window's help is
// the file named as its title (.htm, .html, .txt or .pdf) in the help folder (Ajuda, under the
// D1 folder of CPaths), opened in the system's viewer; without one, or without a viewer, a plain
// window says so.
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

        /// <summary>
        /// Hands the file to the system's viewer (xdg-open on the PATH); without one, a plain window
        /// says which file holds the help.
        /// </summary>
        public void MostraConteudoAjuda(string sArquivo)
        {
            string sVisualizador = (System.Environment.GetEnvironmentVariable("PATH") ?? "").Split(Path.PathSeparator).Where(p => p.Length > 0).Select(p => Path.Combine(p, "xdg-open")).FirstOrDefault(File.Exists);
            if (sVisualizador == null)
            {
                Dialogo.Mostra("Ajuda", "A ajuda está em " + sArquivo + ".");
            }
            else
            {
                Process.Start(new ProcessStartInfo(sVisualizador, "\"" + sArquivo + "\"") { UseShellExecute = false });
            }
        }
    }
}
