// Stand-in for ObveTra.CSysCom: the members of the interop interfaces that no caller of the
// program uses (C# asks for every member of an interface a class implements). Each method and
// property throws; the events are never raised.
namespace ComServers
{
    using System;

    public partial class CSysCom
    {
        event ObveTra.__CSysCom_EnviandoEventHandler ObveTra.__CSysCom_Event.Enviando { add { } remove { } }
        event ObveTra.__CSysCom_RecebendoEventHandler ObveTra.__CSysCom_Event.Recebendo { add { } remove { } }
        event ObveTra.__CSysCom_RecebidoEventHandler ObveTra.__CSysCom_Event.Recebido { add { } remove { } }
        event ObveTra.__CSysCom_LogonInicioEventHandler ObveTra.__CSysCom_Event.LogonInicio { add { } remove { } }
        event ObveTra.__CSysCom_LogonFimEventHandler ObveTra.__CSysCom_Event.LogonFim { add { } remove { } }
        event ObveTra.__CSysCom_LogoffEventHandler ObveTra.__CSysCom_Event.Logoff { add { } remove { } }
        event ObveTra.__CSysCom_TerminarEventHandler ObveTra.__CSysCom_Event.Terminar { add { } remove { } }
        short ObveTra._CSysCom.get_TimeoutVELTADEX() { throw Membro.NaoUsado(); }
        void ObveTra._CSysCom.set_TimeoutVELTADEX(ref short p0) { throw Membro.NaoUsado(); }
        string ObveTra._CSysCom.EnviaString(string sTransacao) { throw Membro.NaoUsado(); }
        bool ObveTra._CSysCom.get_AplicacaoGID() { throw Membro.NaoUsado(); }
        void ObveTra._CSysCom.set_AplicacaoGID(ref bool p0) { throw Membro.NaoUsado(); }
        bool ObveTra._CSysCom.get_AplicacaoGVP() { throw Membro.NaoUsado(); }
        void ObveTra._CSysCom.set_AplicacaoGVP(ref bool p0) { throw Membro.NaoUsado(); }
        bool ObveTra._CSysCom.get_SessaoNaoGid() { throw Membro.NaoUsado(); }
        void ObveTra._CSysCom.set_SessaoNaoGid(ref bool p0) { throw Membro.NaoUsado(); }
        bool ObveTra._CSysCom.get_ModoServer() { throw Membro.NaoUsado(); }
        void ObveTra._CSysCom.set_ModoServer(ref bool p0) { throw Membro.NaoUsado(); }
        object ObveTra._CSysCom.get_Modulo() { throw Membro.NaoUsado(); }
        void ObveTra._CSysCom.set_Modulo(ref object p0) { throw Membro.NaoUsado(); }
        void ObveTra._CSysCom.LimpaFilaH32(ref object sClasse, ref string sCampoFim, ref string sValorFim) { throw Membro.NaoUsado(); }
        string ObveTra._CSysCom.MtmVersao() { throw Membro.NaoUsado(); }
        bool ObveTra._CSysCom.EnviaTransacaoH32(ref object sClasse, ref bool bMSG) { throw Membro.NaoUsado(); }
        short ObveTra._CSysCom.EnviaRajadaH32(ref object sClasse, ref bool bPas, ref bool bMSG) { throw Membro.NaoUsado(); }
        bool ObveTra._CSysCom.EnviaRajadaH32A(ref object sClasse, ref string sCampoCont, ref string sValorCont, ref System.Array sRespostas, ref bool bMSG) { throw Membro.NaoUsado(); }
        short ObveTra._CSysCom.gfunTranSca(ref object sClasse) { throw Membro.NaoUsado(); }
        bool ObveTra._CSysCom.EnviaTransacaoGen(ref object sClasse, ref bool bSCA, ref bool bMSG) { throw Membro.NaoUsado(); }
        bool ObveTra._CSysCom.PossuiPerm(ref string sTransacao, ref string sFuncao, ref object botao) { throw Membro.NaoUsado(); }
        void ObveTra._CSysCom.ForcaLogon(ref string sCliente, ref string sOperador, ref string sNomeOper, ref string sSisClasses) { throw Membro.NaoUsado(); }
        void ObveTra._CSysCom.LimpaFila1(ref object sClasse, ref string sCampoFim, ref string sValorFim) { throw Membro.NaoUsado(); }
        bool ObveTra._CSysCom.EnviaTransacao1(ref object sClasse, ref bool bMSG) { throw Membro.NaoUsado(); }
        bool ObveTra._CSysCom.EnviaTransacao2(ref object sClasse, ref bool bMSG) { throw Membro.NaoUsado(); }
        short ObveTra._CSysCom.EnviaRajada1(ref object sClasse, ref bool bPas) { throw Membro.NaoUsado(); }
        bool ObveTra._CSysCom.EnviaRajada2(ref object sClasse, ref System.Array sRespostas) { throw Membro.NaoUsado(); }
        bool ObveTra._CSysCom.EnviaRajada1A(ref object sClasse, ref string sCampoCont, ref string sValorCont, ref System.Array sRespostas) { throw Membro.NaoUsado(); }
        bool ObveTra._CSysCom.ValidaCredenciado2(ref string sAplicacao, ref string sVersao) { throw Membro.NaoUsado(); }
        bool ObveTra._CSysCom.ChecarVersoes(ref string sAplicacao, ref string sVersao) { throw Membro.NaoUsado(); }
        void ObveTra._CSysCom.DelObjSessao(string vChave) { throw Membro.NaoUsado(); }
        ObveTra.CAutoModulos ObveTra._CSysCom.CreateCAutoModulos() { throw Membro.NaoUsado(); }
        ObveTra.CAutoModulos ObveTra._CSysCom.CreateCAutoModulos2(ref object oApp) { throw Membro.NaoUsado(); }
        object ObveTra._CSysCom.cWebComm() { throw Membro.NaoUsado(); }
        object ObveTra._CSysCom.EfetuaLogonJava(ref string sCliente, ref string sOperador, ref string sSenha) { throw Membro.NaoUsado(); }
        object ObveTra._CSysCom.EfetuaLogoffJava() { throw Membro.NaoUsado(); }
        short ObveTra._CSysCom.GetNivelSistema(string sSistema) { throw Membro.NaoUsado(); }
        ObveTra.CWebComm2 ObveTra._CSysCom.pWebComm2() { throw Membro.NaoUsado(); }
        short ObveTra._CSysCom.funTipoConexao() { throw Membro.NaoUsado(); }
        bool ObveTra._CSysCom.SOE { get { throw Membro.NaoUsado(); } set { throw Membro.NaoUsado(); } }
        string ObveTra._CSysCom.MsgCancel { get { throw Membro.NaoUsado(); } set { throw Membro.NaoUsado(); } }
        string ObveTra._CSysCom.MsgTransmissao { get { throw Membro.NaoUsado(); } set { throw Membro.NaoUsado(); } }
        string ObveTra._CSysCom.AppTitle { get { throw Membro.NaoUsado(); } set { throw Membro.NaoUsado(); } }
        string ObveTra._CSysCom.WindowPadrao { get { throw Membro.NaoUsado(); } set { throw Membro.NaoUsado(); } }
        bool ObveTra._CSysCom.TransCancelada { get { throw Membro.NaoUsado(); } set { throw Membro.NaoUsado(); } }
        object ObveTra._CSysCom.MDIApp { get { throw Membro.NaoUsado(); } set { throw Membro.NaoUsado(); } }
        string ObveTra._CSysCom.NumeroIP { get { throw Membro.NaoUsado(); } }
        bool ObveTra._CSysCom.MostraTela { get { throw Membro.NaoUsado(); } set { throw Membro.NaoUsado(); } }
        bool ObveTra._CSysCom.RENPAC { get { throw Membro.NaoUsado(); } }
        string ObveTra._CSysCom.ClienteMTM { get { throw Membro.NaoUsado(); } }
        string ObveTra._CSysCom.Fone { get { throw Membro.NaoUsado(); } }
        string ObveTra._CSysCom.CGC { get { throw Membro.NaoUsado(); } }
        string ObveTra._CSysCom.Hora { get { throw Membro.NaoUsado(); } }
        int ObveTra._CSysCom.CEP { get { throw Membro.NaoUsado(); } }
        string ObveTra._CSysCom.Compl { get { throw Membro.NaoUsado(); } }
        string ObveTra._CSysCom.Nro { get { throw Membro.NaoUsado(); } }
        int ObveTra._CSysCom.CodLogr { get { throw Membro.NaoUsado(); } }
        int ObveTra._CSysCom.CodMunic { get { throw Membro.NaoUsado(); } }
        string ObveTra._CSysCom.RzSocial { get { throw Membro.NaoUsado(); } }
        bool ObveTra._CSysCom.Logando { get { throw Membro.NaoUsado(); } }
        string ObveTra._CSysCom.Classes { get { throw Membro.NaoUsado(); } }
        object ObveTra._CSysCom.pMTM { get { throw Membro.NaoUsado(); } }
        bool ObveTra._CSysCom.NaoCredenGID { get { throw Membro.NaoUsado(); } }
        bool ObveTra._CSysCom.AguardandoComando { get { throw Membro.NaoUsado(); } }
        bool ObveTra._CSysCom.MTMVIAREDE { get { throw Membro.NaoUsado(); } }
        string ObveTra._CSysCom.UltimaPossuiPerm { get { throw Membro.NaoUsado(); } }
        string ObveTra._CSysCom.ServidorGVP { get { throw Membro.NaoUsado(); } set { throw Membro.NaoUsado(); } }
        ObveTra.enumNivelCliente ObveTra._CSysCom.NivelCliente { get { throw Membro.NaoUsado(); } }
    }
}
