// Stand-in support: what the replacements of the add-on modules installed on this machine
// (PRAGPDREQ, PRAGIDEXAME, PRAGIDPROCESSO, PRAGIDCONDUTOR, PRASITINF, PRAGIDREC, in the folders of those
// names) answer to their host, ObveTra.CAutoModulos, which calls them late-bound: Carregar2 hands
// each one the host's objects (Parametros, ObjInterface, cGlobal, Logon), AppPossuiJanelaEnviaRecebe
// sets PossuiJanelaEnviaRecebe, the main window asks HabilitarItem for its menu items and the host
// ClickMenu for a click (these replacements add no item to the program's menus), Descarregar
// calls Encerra. CEspecifica is the module itself, where the callers find what they call.
namespace ComServers
{
    public abstract class AutoModulo
    {
        public object ObjInterface { get; set; }

        /// <summary>
        /// The module host (CAutoModulos).
        /// </summary>
        public object cGlobal { get; set; }

        public bool PossuiJanelaEnviaRecebe { get; set; }

        public void Parametros(object oFormMDI, object oMenuDestino, object oRelatorios, object oAjuda, object oReservado, object oAppEXE)
        {
        }

        public void Logon(object oSysCom, object oSysComGlobal, object sMunicipio)
        {
        }

        public bool HabilitarItem(string sTool)
        {
            return false;
        }

        public bool ClickMenu(string sTool)
        {
            return false;
        }

        public void Encerra()
        {
        }

        public object CEspecifica
        {
            get { return this; }
        }
    }
}
