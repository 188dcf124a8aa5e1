// Stand-in for ObveTra.CPaths: the members of the interop interfaces that no caller of the
// program uses (C# asks for every member of an interface a class implements). Each method and
// property throws; the events are never raised.
namespace ComServers
{
    using System;

    public partial class CPaths
    {
        object ObveTra._CPaths.TipoArquivo(ObveTra.PRtiposArquivos iTipoArq) { throw Membro.NaoUsado(); }
        bool ObveTra._CPaths.ModuloEhPathComum(string sNome) { throw Membro.NaoUsado(); }
        string ObveTra._CPaths.RetornaPai(string sModulo) { throw Membro.NaoUsado(); }
        object ObveTra._CPaths.RetornaCaminhoPadrao(string sModulo) { throw Membro.NaoUsado(); }
        object ObveTra._CPaths.MeuObjetoAPP() { throw Membro.NaoUsado(); }
        string ObveTra._CPaths.RetornaCliente() { throw Membro.NaoUsado(); }
        void ObveTra._CPaths.GravaCliente(object sCliente) { throw Membro.NaoUsado(); }
        int ObveTra._CPaths.RetornaNroMicro() { throw Membro.NaoUsado(); }
        void ObveTra._CPaths.GravaNroMicro(object iNroMicro) { throw Membro.NaoUsado(); }
        ObveTra.GIDtiposConexaoRecComp ObveTra._CPaths.RetornaTipoConexao() { throw Membro.NaoUsado(); }
        void ObveTra._CPaths.GravaTipoConexao(ObveTra.GIDtiposConexaoRecComp iTipoConexao) { throw Membro.NaoUsado(); }
        string ObveTra._CPaths.RetornaPathCentral() { throw Membro.NaoUsado(); }
        void ObveTra._CPaths.GravaPathCentral(object sPath) { throw Membro.NaoUsado(); }
        string ObveTra._CPaths.RetornaCaminhoServidor() { throw Membro.NaoUsado(); }
        void ObveTra._CPaths.GravaCaminhoServidor(object sPath) { throw Membro.NaoUsado(); }
        string ObveTra._CPaths.RetornaCaminhoServicoServidor() { throw Membro.NaoUsado(); }
        void ObveTra._CPaths.GravaCaminhoServicoServidor(object sPath) { throw Membro.NaoUsado(); }
        object ObveTra._CPaths.ListaCaminhosVersaoAntiga(ref System.Array sLista) { throw Membro.NaoUsado(); }
        void ObveTra._CPaths.RetornaTiposArquivos(ref System.Array sTipos) { throw Membro.NaoUsado(); }
        void ObveTra._CPaths.GravaCaminhoModulo(string sModulo, string sPath) { throw Membro.NaoUsado(); }
        ObveTra.GIDtiposConexaoRecComp ObveTra._CPaths.RetornaTipoRecComp() { throw Membro.NaoUsado(); }
        object ObveTra._CPaths.CriaCaminho(ref string sPath) { throw Membro.NaoUsado(); }
        object ObveTra._CPaths.Modulos { get { throw Membro.NaoUsado(); } }
    }
}
