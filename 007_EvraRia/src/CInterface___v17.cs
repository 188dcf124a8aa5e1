/*
 * Declares the managed view of a COM dual interface, so .NET code can call an external component
 * through a runtime callable wrapper; nothing here runs on its own. Each call crosses COM
 * marshaling. Strings go as BSTRs, and object parameters go as IDispatch pointers or VARIANTs, as
 * each MarshalAs states. Values the component writes to ref parameters are copied back to the
 * caller when the call returns. The members fall into a few groups: factory methods that hand back
 * other interop interfaces, routines that open windows or selection dialogs, history helpers for
 * combo boxes, and boolean properties the caller can both set and read.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
namespace EvraRia
{
	/// <summary>
	/// The GUID is the interface ID the runtime passes to QueryInterface when a COM object is cast
	/// to this type, so it must equal the component's IID. No InterfaceType attribute is given, so
	/// the interface is treated as dual. Early-bound calls then use vtable slots in declaration
	/// order. Reordering, adding or removing members, or swapping a property's set and get, shifts
	/// those slots and makes calls reach the wrong method. DispId values matter only for late-bound
	/// IDispatch calls. Because this is a ComImport interface, C# callers may leave out the
	/// [Optional] ref arguments.
	/// </summary>
	[Guid("45F189C1-32D5-4455-89ED-60051D693908")]
	[ComImport]
	[TypeLibType(TypeLibTypeFlags.FDual)]
	public interface CInterface___v17
	{
		// 'InicializaInfo'

		[DispId(1610809345)]
		void InicializaInfo([MarshalAs(UnmanagedType.IDispatch)][In][Out] ref object oGDDtrataBDapp, [MarshalAs(UnmanagedType.IDispatch)][In][Out] ref object oFormMDIapp);

		// 'CreateCPEndereco'

		[DispId(1610809346)]
		[return: MarshalAs(UnmanagedType.Interface)]
		CPEndereco CreateCPEndereco();

		// 'CreateCPFisJur'

		[DispId(1610809347)]
		[return: MarshalAs(UnmanagedType.Interface)]
		CPFisJur CreateCPFisJur();

		// 'CreateCPMarca'

		[DispId(1610809348)]
		[return: MarshalAs(UnmanagedType.Interface)]
		CPMarca CreateCPMarca();

		// 'CreateCRelatorios'

		[DispId(1610809349)]
		[return: MarshalAs(UnmanagedType.Interface)]
		CRelatorios CreateCRelatorios();

		// 'pTrataBD'

		[DispId(1745027072)]
		ObveTra.GDDtrataBD pTrataBD {[DispId(1745027072)] [return: MarshalAs(UnmanagedType.Interface)] get;} // READ-ONLY PROPERTY
		// 'ProgressBar'

		[DispId(1610809351)]
		[return: MarshalAs(UnmanagedType.Struct)]
		object ProgressBar(ModoProgressBar vModo, [MarshalAs(UnmanagedType.Struct)][In] object vValor);

		// 'ProgressBarCancelado'

		[DispId(1610809352)]
		bool ProgressBarCancelado();

		// 'CarregaRegistroAutomodulos'

		[DispId(1610809353)]
		void CarregaRegistroAutomodulos([MarshalAs(UnmanagedType.IDispatch)][In][Out] ref object oCAutoMod, [In] bool bPodeDepurar = false);

		// 'CarregaManutencaoMDB'

		[DispId(1610809354)]
		[return: MarshalAs(UnmanagedType.Struct)]
		object CarregaManutencaoMDB([MarshalAs(UnmanagedType.IDispatch)][In][Out] ref object objNothing);

		// 'CarregaJanelaAtualizacaoTabelas'

		[DispId(1610809355)]
		void CarregaJanelaAtualizacaoTabelas([In] bool bJanelaMDIchild, [MarshalAs(UnmanagedType.IDispatch)][In][Out] ref object oAutoModulos);

		// 'CarregaConsultaTabelaDominios'

		[DispId(1610809356)]
		void CarregaConsultaTabelaDominios([In] bool bJanelaMDIchild, [MarshalAs(UnmanagedType.IDispatch)][In][Out] ref object oAutoModulos);

		// 'CarregaJanelaAlteracoesSistema'

		[DispId(1610809357)]
		void CarregaJanelaAlteracoesSistema([In] bool bJanelaMDIchild, [MarshalAs(UnmanagedType.BStr)][In] string sVersaoApp, [In] bool bForcaAbertura);

		// 'CarregaJanelaTabelaMunicipiosCEP'

		[DispId(1610809358)]
		void CarregaJanelaTabelaMunicipiosCEP([In] bool bJanelaMDIchild);

		// 'CarregaJanelaTabelaMunicipiosRENAVAM'

		[DispId(1610809359)]
		void CarregaJanelaTabelaMunicipiosRENAVAM([In] bool bJanelaMDIchild);

		// 'CarregaJanelaTabelaPaises'

		[DispId(1610809360)]
		void CarregaJanelaTabelaPaises([In] bool bJanelaMDIchild);

		// 'CarregaJanelaTabelaLogradouros'

		[DispId(1610809361)]
		void CarregaJanelaTabelaLogradouros([In] bool bJanelaMDIchild);

		// 'CarregaJanelaTabelaMarcasVeiculo'

		[DispId(1610809362)]
		void CarregaJanelaTabelaMarcasVeiculo([In] bool bJanelaMDIchild);

		// 'InicializaMenuObjetosNaAPP'

		[DispId(1610809363)]
		void InicializaMenuObjetosNaAPP([MarshalAs(UnmanagedType.IDispatch)][In][Out] ref object oActBar);

		// 'SelectionaLogradouro'

		[DispId(1610809364)]
		bool SelectionaLogradouro([MarshalAs(UnmanagedType.BStr)][In][Out][Optional] ref string sUF, [In][Out][Optional] ref int iCodMunic, [MarshalAs(UnmanagedType.BStr)][In][Out][Optional] ref string sNomeMunic, [In][Out][Optional] ref int iCodLograd, [MarshalAs(UnmanagedType.BStr)][In][Out][Optional] ref string sNomeLograd, [MarshalAs(UnmanagedType.BStr)][In][Out][Optional] ref string sCEP, [MarshalAs(UnmanagedType.BStr)][In][Out][Optional] ref string sTipoLograd, [MarshalAs(UnmanagedType.BStr)][In][Out][Optional] ref string sBairro, [In][Out][Optional] ref int iCodCorreio);

		// 'SelecionaMunicipio'

		[DispId(1610809365)]
		bool SelecionaMunicipio([In][Out][Optional] ref int iCodMunic, [MarshalAs(UnmanagedType.BStr)][In][Out][Optional] ref string sDescrMunic, [In][Out][Optional] ref int iCodRENAVAM, [Optional][DefaultParameterValue("")][MarshalAs(UnmanagedType.BStr)][In][Out] ref string sUF);

		// 'SelecionaMunicipioRENAVAM'

		[DispId(1610809366)]
		bool SelecionaMunicipioRENAVAM([In][Out][Optional] ref int iCodRENAVAM, [MarshalAs(UnmanagedType.BStr)][In][Out][Optional] ref string sDescrMunic, [Optional][DefaultParameterValue("")][MarshalAs(UnmanagedType.BStr)][In][Out] ref string sUF);

		// 'SelecionaPais'

		[DispId(1610809367)]
		bool SelecionaPais([In][Out][Optional] ref int iCodPais, [MarshalAs(UnmanagedType.BStr)][In][Out][Optional] ref string sDescrPais, [MarshalAs(UnmanagedType.BStr)][In][Out][Optional] ref string sCodRENACH);

		// 'pMDI'

		[DispId(1745027096)]
		object pMDI {[DispId(1745027096)] [return: MarshalAs(UnmanagedType.IDispatch)] get;} // READ-ONLY PROPERTY
		// 'ShowForm'

		[DispId(1610809372)]
		void ShowForm([MarshalAs(UnmanagedType.IDispatch)][In][Out] ref object oForm, [Optional][DefaultParameterValue(false)][In] bool bMODAL, [IDispatchConstant][MarshalAs(UnmanagedType.IDispatch)][In][Out][Optional] ref object oParent, [Optional][DefaultParameterValue(false)][In] bool bDepurando, [IDispatchConstant][MarshalAs(UnmanagedType.IDispatch)][In][Out][Optional] ref object oPRListPriForm);

		// 'FinalizaClasse'

		[DispId(1610809377)]
		[return: MarshalAs(UnmanagedType.Struct)]
		object FinalizaClasse();

		// 'set_DepurarandoJanelas'

		// 'get_DepurarandoJanelas'

		[DispId(1745027101)]
		bool DepurarandoJanelas {[DispId(1745027101)] set; [DispId(1745027101)] get;}
		// 'FecharJanelas'

		[DispId(1610809378)]
		void FecharJanelas();

		// 'pRelatorios'

		[DispId(1745027108)]
		CRelatorios pRelatorios {[DispId(1745027108)] [return: MarshalAs(UnmanagedType.Interface)] get;} // READ-ONLY PROPERTY
		// 'pMenu'

		[DispId(1745027107)]
		object pMenu {[DispId(1745027107)] [return: MarshalAs(UnmanagedType.IDispatch)] get;} // READ-ONLY PROPERTY
		// 'CreateCPVeiculo'

		[DispId(1610809382)]
		[return: MarshalAs(UnmanagedType.Interface)]
		CPVeiculo CreateCPVeiculo();

		// 'set_ForcarShowInfoMousePRList'

		// 'get_ForcarShowInfoMousePRList'

		[DispId(1745027111)]
		bool ForcarShowInfoMousePRList {[DispId(1745027111)] set; [DispId(1745027111)] get;}
		// 'set_UsarTipoEMailCRDprProtocolo'

		// 'get_UsarTipoEMailCRDprProtocolo'

		[DispId(1745027112)]
		bool UsarTipoEMailCRDprProtocolo {[DispId(1745027112)] set; [DispId(1745027112)] get;}
		// 'ComboAtualizaHistorico'

		[DispId(1610809392)]
		void ComboAtualizaHistorico([MarshalAs(UnmanagedType.BStr)][In] string sChaveHISTORICO, [MarshalAs(UnmanagedType.BStr)][In] string sItemHistorico, [MarshalAs(UnmanagedType.BStr)][In] string IDQtdItens = "PRCombo");

		// 'ComboCarregaHistorico'

		[DispId(1610809393)]
		void ComboCarregaHistorico([MarshalAs(UnmanagedType.BStr)][In] string sCHAVEdoHistorico, [In][Out] ref System.Array sListaHistorico, [MarshalAs(UnmanagedType.BStr)][In] string IDQtdItens = "PRCombo");

		// 'SelectionaLogradouro2'

		[DispId(1610809397)]
		bool SelectionaLogradouro2([MarshalAs(UnmanagedType.BStr)][In][Out][Optional] ref string sUF, [In][Out][Optional] ref int iCodMunic, [MarshalAs(UnmanagedType.BStr)][In][Out][Optional] ref string sNomeMunic, [In][Out][Optional] ref int iCodLograd, [MarshalAs(UnmanagedType.BStr)][In][Out][Optional] ref string sNomeLograd, [MarshalAs(UnmanagedType.BStr)][In][Out][Optional] ref string sCEP, [MarshalAs(UnmanagedType.BStr)][In][Out][Optional] ref string sTipoLograd, [MarshalAs(UnmanagedType.BStr)][In][Out][Optional] ref string sBairro, [In][Out][Optional] ref int iCodCorreio, [In] bool bPreConsulta = false);

		// 'ComboLeQtdItensHistorico'

		[DispId(1610809405)]
		short ComboLeQtdItensHistorico([MarshalAs(UnmanagedType.BStr)][In] string IDQtdItens = "PRCombo");

		// 'ComboSetaQtdItensHistorico'

		[DispId(1610809406)]
		void ComboSetaQtdItensHistorico(short iQtd, [MarshalAs(UnmanagedType.BStr)][In] string IDQtdItens = "PRCombo");

		// 'CarregaJanelaOrgaosPoliciaCivil'

		[DispId(1610809414)]
		void CarregaJanelaOrgaosPoliciaCivil([In] bool bJanelaMDIchild);

		// 'CreateCPAuto'

		[DispId(1610809416)]
		[return: MarshalAs(UnmanagedType.Interface)]
		CPAuto CreateCPAuto();

		// 'CreateCPCondutor'

		[DispId(1610809417)]
		[return: MarshalAs(UnmanagedType.Interface)]
		CPCondutor CreateCPCondutor();

		// 'set_ForcarBotoesItensMenu'

		// 'get_ForcarBotoesItensMenu'

		[DispId(1745027147)]
		bool ForcarBotoesItensMenu {[DispId(1745027147)] set; [DispId(1745027147)] get;}
		// 'set_NaoAutoOcultarPainelCriterios'

		// 'get_NaoAutoOcultarPainelCriterios'

		[DispId(1745027146)]
		bool NaoAutoOcultarPainelCriterios {[DispId(1745027146)] set; [DispId(1745027146)] get;}
		// 'CarregaEspelhoAR'

		[DispId(1610809422)]
		void CarregaEspelhoAR([MarshalAs(UnmanagedType.IDispatch)][In][Out] ref object oControle, enTipoDocECT enTpDoc, [MarshalAs(UnmanagedType.BStr)][In] string sDoc);

		// 'SelecionaSetor'

		[DispId(1610809427)]
		bool SelecionaSetor([MarshalAs(UnmanagedType.BStr)][In] string sCliente, [MarshalAs(UnmanagedType.BStr)][In][Out][Optional] ref string sSetor, [MarshalAs(UnmanagedType.BStr)][In][Out][Optional] ref string sDescricao);

		// 'CarregaListaMensagensLogon'

		[DispId(1610809430)]
		bool CarregaListaMensagensLogon(short iShowLstMsg);

		// 'CarregaListaMensagensRecebidas'

		[DispId(1610809433)]
		void CarregaListaMensagensRecebidas();

		// 'LimitaResize'

		[DispId(1610809442)]
		void LimitaResize([MarshalAs(UnmanagedType.IDispatch)][In][Out] ref object oForm, [MarshalAs(UnmanagedType.Struct)][In] object vLarguraMinima, [MarshalAs(UnmanagedType.Struct)][In] object vAlturaMinima);

		// 'set_MostrarTransacoes'

		// 'get_MostrarTransacoes'

		[DispId(1745027171)]
		bool MostrarTransacoes {[DispId(1745027171)] set; [DispId(1745027171)] get;}
	}
}
