// Stand-in for ObveTra.CAutoModulos (ProgId ObveTra.CAutoModulos): the host of the add-on modules
// (automodules). It creates each registered module by its ProgId (CreateObject finds the class
// <NAME>.Geral in <NAME>.dll beside the program) or else through JalsaRia's CAutoModulosNET,
// then does what JalsaRia's CGeralPRA asks of its host: Parametros, then ObjInterface and
// cGlobal, then Logon. The modules are Visual Basic classes this assembly does not reference, so
// they are called late-bound. Besides the modules the program registers, it loads those
// installed on this machine, listed in the Modulos section of ComServers.settings.xml (here the
// replacements of the other systems' modules in this assembly: PRAGPDREQ, PRASITINF…).
namespace ComServers
{
    using System;
    using System.Collections.Generic;
    using System.IO;
    using System.Linq;
    using System.Runtime.InteropServices;
    using Microsoft.VisualBasic;
    using Microsoft.VisualBasic.CompilerServices;
    using System.Xml.Linq;
    using ObveTra;

    [ProgId("ObveTra.CAutoModulos"), ComVisible(true), ClassInterface(ClassInterfaceType.None)]
    public class CAutoModulos : ObveTra.CAutoModulos
    {
        private static readonly CAutoModulos moPrograma = new CAutoModulos();

        private sealed class Registro
        {
            internal string Nome;
            internal string ProgId;
            internal string App;
            internal object Modulo;
        }

        private readonly List<Registro> moModulos = new List<Registro>();
        private readonly Dictionary<string, string> moDonoMenu = new Dictionary<string, string>(StringComparer.OrdinalIgnoreCase);
        private object moInterface;

        /// <summary>
        /// The host of the program's session (CSysCom.pAutoModulos).
        /// </summary>
        internal static CAutoModulos Programa
        {
            get { return moPrograma; }
        }

        public ObveTra.CSysCom pSysCom
        {
            get { return CSysCom.Programa; }
        }

        public object pInterface
        {
            get { return moInterface; }
        }

        public void RegistraAM(string sNomeAM, string sProgId, string sApp)
        {
            Registro oReg = moModulos.FirstOrDefault(r => string.Equals(r.Nome, sNomeAM, StringComparison.OrdinalIgnoreCase));
            if (oReg == null)
            {
                oReg = new Registro();
                moModulos.Add(oReg);
            }
            oReg.Nome = sNomeAM;
            oReg.ProgId = sProgId;
            oReg.App = sApp;
        }

        /// <summary>
        /// Creates the registered modules not yet loaded and hands each one the host's objects. A
        /// module that cannot be created is written to the error log and left out; the others
        /// load.
        /// </summary>
        public void Carregar2(object oFormMDI, object oMenuDestino, object oRelatorios, object oAjuda, object oAppEXE, object oInterface)
        {
            moInterface = oInterface;
            RegistraInstalados();
            foreach (Registro oReg in moModulos)
            {
                try
                {
                    if (oReg.Modulo == null)
                    {
                        oReg.Modulo = Cria(oReg);
                    }
                    Executa(oReg.Modulo, "Parametros", oFormMDI, oMenuDestino, oRelatorios, oAjuda, null, oAppEXE);
                    NewLateBinding.LateSet(oReg.Modulo, null, "ObjInterface", new object[] { oInterface }, null, null);
                    NewLateBinding.LateSet(oReg.Modulo, null, "cGlobal", new object[] { this }, null, null);
                    Logon(oReg.Modulo);
                }
                catch (Exception ex)
                {
                    oReg.Modulo = null;
                    Pastas.GravaLog("CAutoModulos.Carregar2 - automódulo " + oReg.Nome + " (" + oReg.ProgId + ") não carregado: " + ex.Message);
                }
            }
        }

        /// <summary>
        /// Registers the modules installed on this machine (Modulos section of the settings
        /// file: name, ProgId, application) that are not registered yet.
        /// </summary>
        private void RegistraInstalados()
        {
            string sArquivo = Path.Combine(Configuracao.PastaAssembly, Configuracao.NomeArquivo);
            if (!File.Exists(sArquivo)) return;
            foreach (XElement oModulo in XDocument.Load(sArquivo).Root.Elements("Modulos").Elements("Modulo"))
            {
                string sNome = (string)oModulo.Attribute("nome");
                if (!moModulos.Any(r => string.Equals(r.Nome, sNome, StringComparison.OrdinalIgnoreCase)))
                {
                    RegistraAM(sNome, (string)oModulo.Attribute("progId"), (string)oModulo.Attribute("app"));
                }
            }
        }

        private static object Cria(Registro oReg)
        {
            try
            {
                return Interaction.CreateObject(oReg.ProgId);
            }
            catch (Exception)
            {
                object oNet = Interaction.CreateObject("JalsaRia.CAutoModulosNET");
                return Chama(oNet, "CarregaAutomodulo", oReg.Nome);
            }
        }

        private static void Logon(object oModulo)
        {
            Executa(oModulo, "Logon", CSysCom.Programa, CSysCom.Programa, Configuracao.Atual.Municipio);
        }

        private static object Chama(object oObjeto, string sMembro, params object[] aArgs)
        {
            return NewLateBinding.LateGet(oObjeto, null, sMembro, aArgs, null, null, null);
        }

        private static void Executa(object oObjeto, string sMembro, params object[] aArgs)
        {
            NewLateBinding.LateCall(oObjeto, null, sMembro, aArgs, null, null, null, true);
        }

        public object PegaAutoModulo(string sNomeAM)
        {
            Registro oReg = moModulos.FirstOrDefault(r => string.Equals(r.Nome, sNomeAM, StringComparison.OrdinalIgnoreCase));
            return oReg == null ? null : oReg.Modulo;
        }

        /// <summary>
        /// Hands the menu item to the module that enabled it (MontaEstruturaMenus), then to the
        /// other loaded modules, until one takes it.
        /// </summary>
        public void ClickMenu(string sTool)
        {
            string sDono;
            IEnumerable<Registro> aOrdem = moModulos.Where(r => r.Modulo != null);
            if (moDonoMenu.TryGetValue(sTool, out sDono))
            {
                aOrdem = aOrdem.OrderBy(r => string.Equals(r.App, sDono, StringComparison.OrdinalIgnoreCase) || string.Equals(r.Nome, sDono, StringComparison.OrdinalIgnoreCase) ? 0 : 1);
            }
            foreach (Registro oReg in aOrdem.ToList())
            {
                if (Conversions.ToBoolean(Chama(oReg.Modulo, "ClickMenu", sTool))) return;
            }
        }

        /// <summary>
        /// Notes which module (by its executable's name) enables the menu item; bRemover forgets
        /// it.
        /// </summary>
        public void MontaEstruturaMenus(string sTool, string sApp, bool bRemover)
        {
            if (bRemover)
            {
                moDonoMenu.Remove(sTool);
            }
            else
            {
                moDonoMenu[sTool] = sApp;
            }
        }

        public void AppPossuiJanelaEnviaRecebe(bool bPossui)
        {
            foreach (Registro oReg in moModulos.Where(r => r.Modulo != null))
            {
                NewLateBinding.LateSet(oReg.Modulo, null, "PossuiJanelaEnviaRecebe", new object[] { bPossui }, null, null);
            }
        }

        /// <summary>
        /// One entry for each loaded module, for GDDtrataBD.AtualizaTodasTabelas (the record
        /// declares no fields: the entries only count the systems).
        /// </summary>
        public void RetornaSistemas(ref Array vSistemas)
        {
            vSistemas = moModulos.Where(r => r.Modulo != null).Select(r => new tpSistemasGDD()).ToArray();
        }

        /// <summary>
        /// Hands the session on to the loaded modules again (their Logon).
        /// </summary>
        public void PassaCSysCom()
        {
            foreach (Registro oReg in moModulos.Where(r => r.Modulo != null))
            {
                Logon(oReg.Modulo);
            }
        }

        /// <summary>
        /// Closes the loaded modules (their Encerra) and drops them.
        /// </summary>
        public void Descarregar()
        {
            foreach (Registro oReg in moModulos.Where(r => r.Modulo != null))
            {
                try
                {
                    Executa(oReg.Modulo, "Encerra");
                }
                catch (Exception ex)
                {
                    Pastas.GravaLog("CAutoModulos.Descarregar - automódulo " + oReg.Nome + ": " + ex.Message);
                }
                oReg.Modulo = null;
            }
        }

        /// <summary>
        /// The registered modules and whether each is loaded, for the registry window.
        /// </summary>
        internal string Descricao()
        {
            return string.Join(Environment.NewLine, moModulos.Select(r => r.Nome + " (" + r.ProgId + ", " + r.App + "): " + (r.Modulo == null ? "não carregado" : "carregado")));
        }
    }
}
