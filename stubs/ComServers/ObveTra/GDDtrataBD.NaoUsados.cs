// Stand-in for ObveTra.GDDtrataBD: the members of the interop interfaces that no caller of the
// program uses (C# asks for every member of an interface a class implements). Each method and
// property throws; the events are never raised.
namespace ComServers
{
    using System;

    public partial class GDDtrataBD
    {
        event ObveTra.__GDDtrataBD_BarraProgressoEventHandler ObveTra.__GDDtrataBD_Event.BarraProgresso { add { } remove { } }
        event ObveTra.__GDDtrataBD_VerificaProgressoCanceladoEventHandler ObveTra.__GDDtrataBD_Event.VerificaProgressoCancelado { add { } remove { } }
        event ObveTra.__GDDtrataBD_LogonEventHandler ObveTra.__GDDtrataBD_Event.Logon { add { } remove { } }
        event ObveTra.__GDDtrataBD_DestruirClassesFilhasEventHandler ObveTra.__GDDtrataBD_Event.DestruirClassesFilhas { add { } remove { } }
        void ObveTra._GDDtrataBD.FechaBanco(short TipoBanco, object Ambiente) { throw Membro.NaoUsado(); }
        void ObveTra._GDDtrataBD.FechaBancoObj(short TipoBanco, ref object objBanco) { throw Membro.NaoUsado(); }
        void ObveTra._GDDtrataBD.FechaBancoStr(string sCaminho) { throw Membro.NaoUsado(); }
        void ObveTra._GDDtrataBD.GravaPathMDB(short TipoBanco, string Caminho, object Ambiente) { throw Membro.NaoUsado(); }
        string ObveTra._GDDtrataBD.LePathMDB(short TipoBanco, object Ambiente, string CaminhoDefault) { throw Membro.NaoUsado(); }
        void ObveTra._GDDtrataBD.SetaInfoAmbienteAutoCompactacao(object Ambiente) { throw Membro.NaoUsado(); }
        void ObveTra._GDDtrataBD.GravaNroDiasAutoCompactacao(short TipoBanco, short iNroDias, object iAmbiente) { throw Membro.NaoUsado(); }
        short ObveTra._GDDtrataBD.LeNroDiasAutoCompactacao(short TipoBanco, object Ambiente) { throw Membro.NaoUsado(); }
        bool ObveTra._GDDtrataBD.ExisteTabela(object sTabela, object oMDB) { throw Membro.NaoUsado(); }
        bool ObveTra._GDDtrataBD.ExisteCampo(object sCampo, object sTabela, object MDB) { throw Membro.NaoUsado(); }
        string ObveTra._GDDtrataBD.MontaPathBackup(short TipoBanco) { throw Membro.NaoUsado(); }
        object ObveTra._GDDtrataBD.MontaNomeArqBackup(short iAmb, short vTipoCopia, object vDateTime) { throw Membro.NaoUsado(); }
        void ObveTra._GDDtrataBD.EfetuaBackup(short iTipoBanco, short iAmbiente, string sBancoAtual, short vTipoCopia, bool bCompactaBanco) { throw Membro.NaoUsado(); }
        string ObveTra._GDDtrataBD.DescrTipoBanco(short TipoBanco) { throw Membro.NaoUsado(); }
        bool ObveTra._GDDtrataBD.AtualizaUmaTabela(string sCodTabela, short iVerModuloTab, bool bForcaAtualizacaoTotal, object vModuloID, object vVersaoModulo) { throw Membro.NaoUsado(); }
        ObveTra.CVeiGen ObveTra._GDDtrataBD.CreateCVeiGen() { throw Membro.NaoUsado(); }
        object ObveTra._GDDtrataBD.RetornaArrayMDBsAbertos(ref System.Array sArrayMDBs) { throw Membro.NaoUsado(); }
        object ObveTra._GDDtrataBD.AbreBancoStr(short TipoBanco, string sCaminho) { throw Membro.NaoUsado(); }
        void ObveTra._GDDtrataBD.ConsultaBancosEmUso() { throw Membro.NaoUsado(); }
        void ObveTra._GDDtrataBD.InicializaInfoSistemaSecundario(string sModuloIDSecundario, short iVerModuloSecundario) { throw Membro.NaoUsado(); }
        void ObveTra._GDDtrataBD.MontaListaTabelas(ref VBA.Collection cTabelas, string sCodTabela, short iVerModuloTab, object vModuloID, object vVersaoModulo) { throw Membro.NaoUsado(); }
        bool ObveTra._GDDtrataBD.AtualizaListaTabelas(ref VBA.Collection cTabelas, bool bForcaAtualizacaoTotal) { throw Membro.NaoUsado(); }
        void ObveTra._GDDtrataBD.ExecTrans(ObveTra.enDAOTransaction iEtapaTrans, bool bDesprezarErros, short iWorkSpace) { throw Membro.NaoUsado(); }
        ObveTra.PRRecordSet ObveTra._GDDtrataBD.AbrePRRecordSet(ObveTra.enTipoMDB TipoBanco, string Comando, object Tipo, object Opcoes, object LockEdit) { throw Membro.NaoUsado(); }
        ObveTra.PRRecordSet ObveTra._GDDtrataBD.AbrePRRecordSetStr(string sCaminhoBanco, string Comando, object Tipo, object Opcoes, object LockEdit) { throw Membro.NaoUsado(); }
        bool ObveTra._GDDtrataBD.pNaoEfetuaAutoCompactacao { get { throw Membro.NaoUsado(); } set { throw Membro.NaoUsado(); } }
        string ObveTra._GDDtrataBD.pArquivoConfiguracao { get { throw Membro.NaoUsado(); } }
        string ObveTra._GDDtrataBD.pSiglaSistema { get { throw Membro.NaoUsado(); } }
        short ObveTra._GDDtrataBD.pVersaoSistema { get { throw Membro.NaoUsado(); } }
        bool ObveTra._GDDtrataBD.CriarBancoLogradouroAutomaticamente { get { throw Membro.NaoUsado(); } set { throw Membro.NaoUsado(); } }
    }
}
