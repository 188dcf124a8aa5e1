// Stand-in for EvraRia.CInterface: the members of the interop interfaces that no caller of the
// program uses (C# asks for every member of an interface a class implements). Each method and
// property throws; the events are never raised.
namespace ComServers
{
    using System;

    public partial class CInterface
    {
        EvraRia.CPEndereco EvraRia._CInterface.CreateCPEndereco() { throw Membro.NaoUsado(); }
        EvraRia.CPFisJur EvraRia._CInterface.CreateCPFisJur() { throw Membro.NaoUsado(); }
        EvraRia.CPMarca EvraRia._CInterface.CreateCPMarca() { throw Membro.NaoUsado(); }
        object EvraRia._CInterface.ProgressBar(EvraRia.ModoProgressBar vModo, object vValor) { throw Membro.NaoUsado(); }
        bool EvraRia._CInterface.ProgressBarCancelado() { throw Membro.NaoUsado(); }
        void EvraRia._CInterface.CarregaJanelaTabelaMunicipiosCEP(bool bJanelaMDIchild) { throw Membro.NaoUsado(); }
        void EvraRia._CInterface.CarregaJanelaTabelaMunicipiosRENAVAM(bool bJanelaMDIchild) { throw Membro.NaoUsado(); }
        void EvraRia._CInterface.CarregaJanelaTabelaPaises(bool bJanelaMDIchild) { throw Membro.NaoUsado(); }
        void EvraRia._CInterface.CarregaJanelaTabelaLogradouros(bool bJanelaMDIchild) { throw Membro.NaoUsado(); }
        void EvraRia._CInterface.CarregaJanelaTabelaMarcasVeiculo(bool bJanelaMDIchild) { throw Membro.NaoUsado(); }
        void EvraRia._CInterface.InicializaMenuObjetosNaAPP(ref object oActBar) { throw Membro.NaoUsado(); }
        bool EvraRia._CInterface.SelectionaLogradouro(ref string sUF, ref int iCodMunic, ref string sNomeMunic, ref int iCodLograd, ref string sNomeLograd, ref string sCEP, ref string sTipoLograd, ref string sBairro, ref int iCodCorreio) { throw Membro.NaoUsado(); }
        bool EvraRia._CInterface.SelecionaMunicipio(ref int iCodMunic, ref string sDescrMunic, ref int iCodRENAVAM, ref string sUF) { throw Membro.NaoUsado(); }
        bool EvraRia._CInterface.SelecionaMunicipioRENAVAM(ref int iCodRENAVAM, ref string sDescrMunic, ref string sUF) { throw Membro.NaoUsado(); }
        bool EvraRia._CInterface.SelecionaPais(ref int iCodPais, ref string sDescrPais, ref string sCodRENACH) { throw Membro.NaoUsado(); }
        void EvraRia._CInterface.ShowForm(ref object oForm, bool bMODAL, ref object oParent, bool bDepurando, ref object oPRListPriForm) { throw Membro.NaoUsado(); }
        EvraRia.CPVeiculo EvraRia._CInterface.CreateCPVeiculo() { throw Membro.NaoUsado(); }
        void EvraRia._CInterface.ComboAtualizaHistorico(string sChaveHISTORICO, string sItemHistorico, string IDQtdItens) { throw Membro.NaoUsado(); }
        void EvraRia._CInterface.ComboCarregaHistorico(string sCHAVEdoHistorico, ref System.Array sListaHistorico, string IDQtdItens) { throw Membro.NaoUsado(); }
        bool EvraRia._CInterface.SelectionaLogradouro2(ref string sUF, ref int iCodMunic, ref string sNomeMunic, ref int iCodLograd, ref string sNomeLograd, ref string sCEP, ref string sTipoLograd, ref string sBairro, ref int iCodCorreio, bool bPreConsulta) { throw Membro.NaoUsado(); }
        short EvraRia._CInterface.ComboLeQtdItensHistorico(string IDQtdItens) { throw Membro.NaoUsado(); }
        void EvraRia._CInterface.ComboSetaQtdItensHistorico(short iQtd, string IDQtdItens) { throw Membro.NaoUsado(); }
        void EvraRia._CInterface.CarregaJanelaOrgaosPoliciaCivil(bool bJanelaMDIchild) { throw Membro.NaoUsado(); }
        EvraRia.CPAuto EvraRia._CInterface.CreateCPAuto() { throw Membro.NaoUsado(); }
        EvraRia.CPCondutor EvraRia._CInterface.CreateCPCondutor() { throw Membro.NaoUsado(); }
        bool EvraRia._CInterface.SelecionaSetor(string sCliente, ref string sSetor, ref string sDescricao) { throw Membro.NaoUsado(); }
        bool EvraRia._CInterface.CarregaListaMensagensLogon(short iShowLstMsg) { throw Membro.NaoUsado(); }
        void EvraRia._CInterface.LimitaResize(ref object oForm, object vLarguraMinima, object vAlturaMinima) { throw Membro.NaoUsado(); }
        bool EvraRia._CInterface.DepurarandoJanelas { get { throw Membro.NaoUsado(); } set { throw Membro.NaoUsado(); } }
        object EvraRia._CInterface.pMenu { get { throw Membro.NaoUsado(); } }
        bool EvraRia._CInterface.UsarTipoEMailCRDprProtocolo { get { throw Membro.NaoUsado(); } set { throw Membro.NaoUsado(); } }
        bool EvraRia._CInterface.MostrarTransacoes { get { throw Membro.NaoUsado(); } set { throw Membro.NaoUsado(); } }
    }
}
