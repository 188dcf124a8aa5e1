// Stand-in support: the program's folders under the user's home (or the root the settings file
// names) and the small key/value store (Registro.xml in that root) that takes the place of the
// Windows registry entries of the COM servers (module paths, backup options).
namespace ComServers
{
    using System;
    using System.IO;
    using System.Linq;
    using System.Xml.Linq;

    internal static class Pastas
    {
        private static readonly object moTrava = new object();

        /// <summary>
        /// Root of the folders, created when first asked.
        /// </summary>
        internal static string Raiz
        {
            get
            {
                string sRaiz = Configuracao.Atual.PastaRaiz;
                if (sRaiz == "")
                {
                    sRaiz = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "GID");
                }
                return Cria(sRaiz);
            }
        }

        /// <summary>
        /// A folder under the root, created when asked, with a closing separator (callers append
        /// file names to it).
        /// </summary>
        internal static string Sub(string sNome)
        {
            return Cria(Path.Combine(Raiz, sNome));
        }

        internal static string Cria(string sPasta)
        {
            Directory.CreateDirectory(sPasta);
            return sPasta.EndsWith(Path.DirectorySeparatorChar.ToString()) ? sPasta : sPasta + Path.DirectorySeparatorChar;
        }

        private static string ArquivoRegistro
        {
            get { return Path.Combine(Raiz, "Registro.xml"); }
        }

        private static XDocument CarregaRegistro()
        {
            return File.Exists(ArquivoRegistro) ? XDocument.Load(ArquivoRegistro) : new XDocument(new XElement("Registro"));
        }

        internal static string LeValor(string sChave, string sPadrao = "")
        {
            lock (moTrava)
            {
                XElement oItem = CarregaRegistro().Root.Elements("Valor").FirstOrDefault(e => string.Equals((string)e.Attribute("chave"), sChave, StringComparison.OrdinalIgnoreCase));
                return oItem == null ? sPadrao : oItem.Value;
            }
        }

        internal static void GravaValor(string sChave, string sValor)
        {
            lock (moTrava)
            {
                XDocument oDoc = CarregaRegistro();
                XElement oItem = oDoc.Root.Elements("Valor").FirstOrDefault(e => string.Equals((string)e.Attribute("chave"), sChave, StringComparison.OrdinalIgnoreCase));
                if (oItem == null)
                {
                    oItem = new XElement("Valor", new XAttribute("chave", sChave));
                    oDoc.Root.Add(oItem);
                }
                oItem.Value = sValor ?? "";
                // Written beside and then renamed over the store, so that another process of the
                // program never reads it half written.
                string sTemp = ArquivoRegistro + "." + System.Diagnostics.Process.GetCurrentProcess().Id + ".tmp";
                oDoc.Save(sTemp);
                if (File.Exists(ArquivoRegistro)) File.Replace(sTemp, ArquivoRegistro, null); else File.Move(sTemp, ArquivoRegistro);
            }
        }

        /// <summary>
        /// The keys stored under a prefix, without it.
        /// </summary>
        internal static string[] Chaves(string sPrefixo)
        {
            lock (moTrava)
            {
                return CarregaRegistro().Root.Elements("Valor").Select(e => (string)e.Attribute("chave"))
                    .Where(s => s.StartsWith(sPrefixo, StringComparison.OrdinalIgnoreCase)).Select(s => s.Substring(sPrefixo.Length)).ToArray();
            }
        }

        /// <summary>
        /// Appends a line to the program's error log (prgiderr.log in the D1 folder, the file
        /// JalsaRia's CPaths.AbreLogErros opens).
        /// </summary>
        internal static void GravaLog(string sTexto)
        {
            lock (moTrava)
            {
                File.AppendAllText(CPaths.Caminho(global::ObveTra.GIDpaths.gidModulo, "D1") + "prgiderr.log", DateTime.Now.ToString("dd/MM/yyyy HH:mm:ss") + " " + sTexto + Environment.NewLine);
            }
        }
    }
}
