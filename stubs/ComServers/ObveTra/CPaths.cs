// Stand-in for ObveTra.CPaths (ProgId ObveTra.CPaths): the registry of the program's folders.
// Each folder is under the root of the settings file (the folder GID in the user's home when it
// names none) and is created when asked; the folders of the add-on modules and of the shared
// components are the program's own folder, where their DLLs sit. A path written with
// GravaCaminho (kept in Registro.xml in the root) takes the place of the default.
namespace ComServers
{
    using System;
    using System.IO;
    using System.Linq;
    using System.Runtime.InteropServices;
    using ObveTra;

    [ProgId("ObveTra.CPaths"), ComVisible(true), ClassInterface(ClassInterfaceType.None)]
    public partial class CPaths : ObveTra.CPaths
    {
        private const string PrefixoRegistro = "Caminho/";

        // Modules whose folder is the program's own: local and remote add-on modules, the
        // components' server and the framework's.
        private static readonly string[] maModulosNoPrograma = { "AMLOCAL", "SERVCOMP", "SERVDOTNET", "CAF" };

        /// <summary>
        /// The folder, with a closing separator.
        /// </summary>
        internal static string Caminho(GIDpaths iPath, string sModulo)
        {
            string sGravado = Pastas.LeValor(PrefixoRegistro + (int)iPath + "/" + sModulo);
            if (sGravado != "") return Pastas.Cria(sGravado);
            switch (iPath)
            {
                case GIDpaths.PathModulo:
                    if (maModulosNoPrograma.Contains((sModulo ?? "").ToUpper())) return Pastas.Cria(AppDomain.CurrentDomain.BaseDirectory);
                    return Pastas.Sub((sModulo ?? "").Trim() == "" ? "Modulos" : sModulo.Trim());
                case GIDpaths.PathComponentes:
                    return Pastas.Cria(AppDomain.CurrentDomain.BaseDirectory);
                case GIDpaths.pathtemp:
                    return Pastas.Sub("Temp");
                default:
                    return Pastas.Sub(iPath.ToString().Replace("Path", "").Replace("path", ""));
            }
        }

        public string RetornaCaminho(GIDpaths iPath, string sModulo)
        {
            return Caminho(iPath, sModulo);
        }

        public void GravaCaminho(GIDpaths iPath, string sPathApp, string sModulo)
        {
            Pastas.GravaValor(PrefixoRegistro + (int)iPath + "/" + sModulo, sPathApp);
        }

        /// <summary>
        /// The modules whose folders were written (GravaCaminho): row 0 the module's name, row 1
        /// its folder, from column 1.
        /// </summary>
        public object ListaCaminhos(ref Array sLista)
        {
            string[] aModulos = Pastas.Chaves(PrefixoRegistro + (int)GIDpaths.PathModulo + "/");
            object[,] aLista = new object[2, aModulos.Length + 1];
            for (int i = 0; i < aModulos.Length; i++)
            {
                aLista[0, i + 1] = aModulos[i];
                aLista[1, i + 1] = Caminho(GIDpaths.PathModulo, aModulos[i]);
            }
            sLista = aLista;
            return aModulos.Length;
        }

        /// <summary>
        /// True when a folder was written for the module and it exists.
        /// </summary>
        public bool ModuloInstalado(object sModulo)
        {
            string sGravado = Pastas.LeValor(PrefixoRegistro + (int)GIDpaths.PathModulo + "/" + sModulo);
            return sGravado != "" && Directory.Exists(sGravado);
        }

        public bool MontaArvoreDiretorios(string sPath)
        {
            Directory.CreateDirectory(sPath);
            return true;
        }

        /// <summary>
        /// The file's path in the common folder.
        /// </summary>
        public string PegaDiretorioComum(string sNomeArquivo)
        {
            return Path.Combine(Caminho(GIDpaths.PathComum, ""), sNomeArquivo);
        }
    }
}
