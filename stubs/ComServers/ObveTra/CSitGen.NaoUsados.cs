// Stand-in for ObveTra.CSitGen: the members of the interop interfaces that no caller of the
// program uses (C# asks for every member of an interface a class implements). Each method and
// property throws; the events are never raised.
namespace ComServers
{
    using System;

    public partial class CSitGen
    {
        int ObveTra._CSitGen.BuscaCepMunicOrgao(int lCodOrgao, ObveTra.enTipoOrgao iTpOrgao) { throw Membro.NaoUsado(); }
        string ObveTra._CSitGen.BuscaUFOrgao(int lCodOrgao, ObveTra.enTipoOrgao iTpOrgao) { throw Membro.NaoUsado(); }
        bool ObveTra._CSitGen.BuscaDadosOrgao(ObveTra.enTipoOrgao iTpOrgao, int lCodOrgao, ref string sNomeOrgao, ref int lCEPMunic, ref string sUF) { throw Membro.NaoUsado(); }
        string ObveTra._CSitGen.BuscaAbrevReferencia(short pCod, ref bool bMostraCod) { throw Membro.NaoUsado(); }
        string ObveTra._CSitGen.BuscaDescrReferencia(short pCod, ref bool bMostraCod) { throw Membro.NaoUsado(); }
        string ObveTra._CSitGen.BuscaAbrevInfracao(short pNaoUsar, ref bool bNaoUsar) { throw Membro.NaoUsado(); }
        string ObveTra._CSitGen.BuscaArtigoInfracao(short pNaoUsar) { throw Membro.NaoUsado(); }
        string ObveTra._CSitGen.BuscaDescrEquipamento(string sCodOat, short iCodigo) { throw Membro.NaoUsado(); }
        string ObveTra._CSitGen.BuscaDescrMotivo(short pCod) { throw Membro.NaoUsado(); }
        string ObveTra._CSitGen.BuscaNomeJari(int pCod) { throw Membro.NaoUsado(); }
        string ObveTra._CSitGen.BuscaUnidade(int pCod) { throw Membro.NaoUsado(); }
        string ObveTra._CSitGen.BuscaAbrevInfracao2(int pCod, ref bool bMostraCod) { throw Membro.NaoUsado(); }
        string ObveTra._CSitGen.BuscaArtigoInfracao2(int pCod) { throw Membro.NaoUsado(); }
    }
}
