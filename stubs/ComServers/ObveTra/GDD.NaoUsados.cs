// Stand-in for ObveTra.GDD: the members of the interop interfaces that no caller of the
// program uses (C# asks for every member of an interface a class implements). Each method and
// property throws; the events are never raised.
namespace ComServers
{
    using System;

    public partial class GDD
    {
        string ObveTra._GDD.GetAbrevDominio(string sModuloID, short iVersaoModulo, string sCodTab, short iCodDominio, string sCaminhoDefaultMDBs) { throw Membro.NaoUsado(); }
        void ObveTra._GDD.RetornaArrayDominio(ref System.Array vArray, string sModuloID, short iVersaoModulo, string sCodTab, string sCaminhoDefaultMDBs) { throw Membro.NaoUsado(); }
        object ObveTra._GDD.RetornaFormAlteracoesSistema(string sNomeSistema, string sVersaoAPP, bool bForcaAbertura) { throw Membro.NaoUsado(); }
        void ObveTra._GDD.ConsultaTabelasPorSistema(string sModuloID, ref System.Array sItensLista) { throw Membro.NaoUsado(); }
        void ObveTra._GDD.ConsultaTabelasPorSistemaVersao(string sModuloID, short iVersaoModulo, ref System.Array sItensLista) { throw Membro.NaoUsado(); }
        object ObveTra._GDD.CreateTransacaoGDD(ObveTra.prTipoTransGDD iTrans) { throw Membro.NaoUsado(); }
        void ObveTra._GDD.CancelaTransacao() { throw Membro.NaoUsado(); }
        void ObveTra._GDD.ConsultaTabelasPorSistemaVersao2(string sModuloID, short iVersaoModulo, ref System.Array sItensLista) { throw Membro.NaoUsado(); }
        bool ObveTra._GDD.CarregaDetalhesTabela(string sCodTab, short iVerTab) { throw Membro.NaoUsado(); }
        void ObveTra._GDD.ForcaCargaModuloUsaTabela() { throw Membro.NaoUsado(); }
        void ObveTra._GDD.ForcaCargaTabelasHost() { throw Membro.NaoUsado(); }
        void ObveTra._GDD.MontaCboBancos(ref object oCombo, ref bool bCodigoComDescricao, ref bool bLinhaEmBranco) { throw Membro.NaoUsado(); }
        void ObveTra._GDD.AtualizaSeqAtuDadosLocal(string sCodTabela, short iVersaoTabela, int iSeqAtuDados) { throw Membro.NaoUsado(); }
        int ObveTra._GDD.GetSeqAtuDadosLocal(string sCodTabela, short iVersaoTabela) { throw Membro.NaoUsado(); }
        bool ObveTra._GDD.pGDDemTransacao { get { throw Membro.NaoUsado(); } }
        ObveTra.CSysCom ObveTra._GDD.pSysCom { get { throw Membro.NaoUsado(); } }
        event ObveTra.__GDD_BarraProgressoEventHandler ObveTra.__GDD_Event.BarraProgresso { add { } remove { } }
        event ObveTra.__GDD_VerificaProgressoCanceladoEventHandler ObveTra.__GDD_Event.VerificaProgressoCancelado { add { } remove { } }
    }
}
