/*
 * Declares a COM interface for .NET callers, so that a runtime-callable wrapper forwards each
 * member to the unmanaged object that implements it. Its members fall into four groups: factory
 * methods that return further interface objects, methods that open windows, selection calls that
 * pass values in and out through ref parameters, and boolean flags exposed as get/set properties.
 * Arguments cross the boundary as COM types. Strings travel as BSTR, object parameters as
 * IDispatch pointers or VARIANTs, and ref parameters let the callee overwrite the caller's values.
 */
namespace EvraRia
{
	using System;
	using System.Runtime.CompilerServices;
	using System.Runtime.InteropServices;
	using ObveTra;

	/// <summary>
	/// The Guid must equal the IID of the unmanaged interface, and ComImport tells the runtime that
	/// no managed code implements these members. Because early-bound calls go through the vtable,
	/// the declaration order of members must match the unmanaged interface. Reordering, adding or
	/// removing a member shifts every later slot and misroutes calls.
	/// </summary>
	[Guid("BC0CD9B8-9609-4032-88EC-5E94ECCBF4F0")]
	[TypeLibType((short)16)]
	[ComImport]
	public interface CInterface___v4
	{
		/// <summary>
		/// Both objects are passed by reference as IDispatch pointers, so the callee may replace
		/// the caller's references. Callers should read them again after the call.
		/// </summary>
		[DispId(1610809345)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void InicializaInfo([MarshalAs(UnmanagedType.IDispatch)][In][Out] ref object oGDDtrataBDapp, [MarshalAs(UnmanagedType.IDispatch)][In][Out] ref object oFormMDIapp);

		/// <summary>
		/// The returned pointer is marshaled as an interface and wrapped in a runtime-callable
		/// wrapper typed as CPEndereco. The other Create methods follow the same pattern for their
		/// own types.
		/// </summary>
		[DispId(1610809346)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		CPEndereco CreateCPEndereco();

		[DispId(1610809347)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		CPFisJur CreateCPFisJur();

		[DispId(1610809348)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		CPMarca CreateCPMarca();

		[DispId(1610809349)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		CRelatorios CreateCRelatorios();

		/// <summary>
		/// This property is read-only: only a getter is declared, and it carries the same DispId as
		/// the property so late-bound lookups resolve to one member.
		/// </summary>
		[DispId(1745027072)]
		GDDtrataBD pTrataBD
		{
			[DispId(1745027072)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
		}

		/// <summary>
		/// vValor is marshaled as a VARIANT, so it can hold any automation value or be empty. The
		/// result also comes back as a VARIANT that the caller must cast.
		/// </summary>
		[DispId(1610809351)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Struct)]
		object ProgressBar(ModoProgressBar vModo, [MarshalAs(UnmanagedType.Struct)][In] object vValor);

		[DispId(1610809352)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		bool ProgressBarCancelado();

		/// <summary>
		/// bPodeDepurar defaults to false when omitted. oCAutoMod is in/out, so the callee can hand
		/// back a different object.
		/// </summary>
		[DispId(1610809353)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void CarregaRegistroAutomodulos([MarshalAs(UnmanagedType.IDispatch)][In][Out] ref object oCAutoMod, bool bPodeDepurar = false);

		[DispId(1610809354)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Struct)]
		object CarregaManutencaoMDB([MarshalAs(UnmanagedType.IDispatch)][In][Out] ref object objNothing);

		[DispId(1610809355)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void CarregaJanelaAtualizacaoTabelas(bool bJanelaMDIchild, [MarshalAs(UnmanagedType.IDispatch)][In][Out] ref object oAutoModulos);

		[DispId(1610809356)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void CarregaConsultaTabelaDominios(bool bJanelaMDIchild, [MarshalAs(UnmanagedType.IDispatch)][In][Out] ref object oAutoModulos);

		[DispId(1610809357)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void CarregaJanelaAlteracoesSistema(bool bJanelaMDIchild, [MarshalAs(UnmanagedType.BStr)][In] string sVersaoApp, bool bForcaAbertura);

		[DispId(1610809358)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void CarregaJanelaTabelaMunicipiosCEP(bool bJanelaMDIchild);

		[DispId(1610809359)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void CarregaJanelaTabelaMunicipiosRENAVAM(bool bJanelaMDIchild);

		[DispId(1610809360)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void CarregaJanelaTabelaPaises(bool bJanelaMDIchild);

		[DispId(1610809361)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void CarregaJanelaTabelaLogradouros(bool bJanelaMDIchild);

		[DispId(1610809362)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void CarregaJanelaTabelaMarcasVeiculo(bool bJanelaMDIchild);

		[DispId(1610809363)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void InicializaMenuObjetosNaAPP([MarshalAs(UnmanagedType.IDispatch)][In][Out] ref object oActBar);

		/// <summary>
		/// Every argument is optional and in/out, so a caller can seed values before the call and
		/// read what the callee wrote afterwards. The bool result is marshaled as a COM boolean.
		/// </summary>
		[DispId(1610809364)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		bool SelectionaLogradouro([MarshalAs(UnmanagedType.BStr)][In][Out][Optional] ref string sUF, [In][Out][Optional] ref int iCodMunic, [MarshalAs(UnmanagedType.BStr)][In][Out][Optional] ref string sNomeMunic, [In][Out][Optional] ref int iCodLograd, [MarshalAs(UnmanagedType.BStr)][In][Out][Optional] ref string sNomeLograd, [MarshalAs(UnmanagedType.BStr)][In][Out][Optional] ref string sCEP, [MarshalAs(UnmanagedType.BStr)][In][Out][Optional] ref string sTipoLograd, [MarshalAs(UnmanagedType.BStr)][In][Out][Optional] ref string sBairro, [In][Out][Optional] ref int iCodCorreio);

		/// <summary>
		/// Only sUF declares a default value here. The remaining ref arguments are optional without
		/// one.
		/// </summary>
		[DispId(1610809365)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		bool SelecionaMunicipio([In][Out][Optional] ref int iCodMunic, [MarshalAs(UnmanagedType.BStr)][In][Out][Optional] ref string sDescrMunic, [In][Out][Optional] ref int iCodRENAVAM, [MarshalAs(UnmanagedType.BStr)][DefaultParameterValue("")][In][Out][Optional] ref string sUF);

		[DispId(1610809366)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		bool SelecionaMunicipioRENAVAM([In][Out][Optional] ref int iCodRENAVAM, [MarshalAs(UnmanagedType.BStr)][In][Out][Optional] ref string sDescrMunic, [MarshalAs(UnmanagedType.BStr)][DefaultParameterValue("")][In][Out][Optional] ref string sUF);

		[DispId(1610809367)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		bool SelecionaPais([In][Out][Optional] ref int iCodPais, [MarshalAs(UnmanagedType.BStr)][In][Out][Optional] ref string sDescrPais, [MarshalAs(UnmanagedType.BStr)][In][Out][Optional] ref string sCodRENACH);

		/// <summary>
		/// The getter marshals the returned object as IDispatch, so callers receive a late-bound
		/// object rather than a typed interface.
		/// </summary>
		[DispId(1745027096)]
		object pMDI
		{
			[DispId(1745027096)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			[return: MarshalAs(UnmanagedType.IDispatch)]
			get;
		}

		/// <summary>
		/// oParent and oPRListPriForm are optional IDispatch references marked as IDispatch
		/// constants. bMODAL and bDepurando default to false when omitted.
		/// </summary>
		[DispId(1610809372)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void ShowForm([MarshalAs(UnmanagedType.IDispatch)][In][Out] ref object oForm, [Optional][DefaultParameterValue(false)] bool bMODAL, [MarshalAs(UnmanagedType.IDispatch)][IDispatchConstant][In][Out][Optional] ref object oParent, [Optional][DefaultParameterValue(false)] bool bDepurando, [MarshalAs(UnmanagedType.IDispatch)][IDispatchConstant][In][Out][Optional] ref object oPRListPriForm);

		[DispId(1610809377)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Struct)]
		object FinalizaClasse();

		/// <summary>
		/// The get and set accessors share the property's DispId because COM treats them as put and
		/// get of one member. The setter's value is input-only.
		/// </summary>
		[DispId(1745027101)]
		bool DepurarandoJanelas
		{
			[DispId(1745027101)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			get;
			[DispId(1745027101)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			[param: In]
			set;
		}

		[DispId(1610809378)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void FecharJanelas();

		[DispId(1745027108)]
		CRelatorios pRelatorios
		{
			[DispId(1745027108)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
		}

		[DispId(1745027107)]
		object pMenu
		{
			[DispId(1745027107)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			[return: MarshalAs(UnmanagedType.IDispatch)]
			get;
		}

		[DispId(1610809382)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		CPVeiculo CreateCPVeiculo();

		[DispId(1745027111)]
		bool ForcarShowInfoMousePRList
		{
			[DispId(1745027111)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			get;
			[DispId(1745027111)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			[param: In]
			set;
		}

		[DispId(1745027112)]
		bool UsarTipoEMailCRDprProtocolo
		{
			[DispId(1745027112)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			get;
			[DispId(1745027112)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			[param: In]
			set;
		}

		/// <summary>
		/// All four Combo methods default IDQtdItens to the same literal. Callers that omit it on
		/// every call therefore pass identical keys, and supplying a different value on only some
		/// calls makes them disagree.
		/// </summary>
		[DispId(1610809392)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void ComboAtualizaHistorico([MarshalAs(UnmanagedType.BStr)][In] string sChaveHISTORICO, [MarshalAs(UnmanagedType.BStr)][In] string sItemHistorico, [MarshalAs(UnmanagedType.BStr)][In] string IDQtdItens = "PRCombo");

		/// <summary>
		/// sListaHistorico is a ref Array, marshaled as a SAFEARRAY that the callee may replace.
		/// The caller should use the array it holds after the call returns.
		/// </summary>
		[DispId(1610809393)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void ComboCarregaHistorico([MarshalAs(UnmanagedType.BStr)][In] string sCHAVEdoHistorico, [In][Out] ref Array sListaHistorico, [MarshalAs(UnmanagedType.BStr)][In] string IDQtdItens = "PRCombo");

		/// <summary>
		/// The parameter list matches SelectionaLogradouro plus a trailing bPreConsulta that
		/// defaults to false. Existing argument positions therefore map unchanged onto this method.
		/// </summary>
		[DispId(1610809397)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		bool SelectionaLogradouro2([MarshalAs(UnmanagedType.BStr)][In][Out][Optional] ref string sUF, [In][Out][Optional] ref int iCodMunic, [MarshalAs(UnmanagedType.BStr)][In][Out][Optional] ref string sNomeMunic, [In][Out][Optional] ref int iCodLograd, [MarshalAs(UnmanagedType.BStr)][In][Out][Optional] ref string sNomeLograd, [MarshalAs(UnmanagedType.BStr)][In][Out][Optional] ref string sCEP, [MarshalAs(UnmanagedType.BStr)][In][Out][Optional] ref string sTipoLograd, [MarshalAs(UnmanagedType.BStr)][In][Out][Optional] ref string sBairro, [In][Out][Optional] ref int iCodCorreio, [In] bool bPreConsulta = false);

		/// <summary>
		/// The count comes back as a 16-bit short, so a count above 32767 cannot be represented.
		/// ComboSetaQtdItensHistorico takes the same type.
		/// </summary>
		[DispId(1610809405)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		short ComboLeQtdItensHistorico([MarshalAs(UnmanagedType.BStr)][In] string IDQtdItens = "PRCombo");

		[DispId(1610809406)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void ComboSetaQtdItensHistorico([In] short iQtd, [MarshalAs(UnmanagedType.BStr)][In] string IDQtdItens = "PRCombo");

		[DispId(1610809414)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void CarregaJanelaOrgaosPoliciaCivil(bool bJanelaMDIchild);

		[DispId(1610809416)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		CPAuto CreateCPAuto();

		[DispId(1610809417)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		CPCondutor CreateCPCondutor();

		[DispId(1745027147)]
		bool ForcarBotoesItensMenu
		{
			[DispId(1745027147)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			get;
			[DispId(1745027147)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			[param: In]
			set;
		}

		[DispId(1745027146)]
		bool NaoAutoOcultarPainelCriterios
		{
			[DispId(1745027146)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			get;
			[DispId(1745027146)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			[param: In]
			set;
		}

		/// <summary>
		/// enTpDoc is passed by value as an enum, while oControle is an in/out IDispatch reference.
		/// sDoc is input-only.
		/// </summary>
		[DispId(1610809422)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void CarregaEspelhoAR([MarshalAs(UnmanagedType.IDispatch)][In][Out] ref object oControle, enTipoDocECT enTpDoc, [MarshalAs(UnmanagedType.BStr)][In] string sDoc);

		/// <summary>
		/// sCliente is input-only. sSetor and sDescricao are optional in/out strings the callee can
		/// fill.
		/// </summary>
		[DispId(1610809427)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		bool SelecionaSetor([MarshalAs(UnmanagedType.BStr)][In] string sCliente, [MarshalAs(UnmanagedType.BStr)][In][Out][Optional] ref string sSetor, [MarshalAs(UnmanagedType.BStr)][In][Out][Optional] ref string sDescricao);

		[DispId(1610809430)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		bool CarregaListaMensagensLogon(short iShowLstMsg);

		[DispId(1610809433)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void CarregaListaMensagensRecebidas();

		/// <summary>
		/// Both minimum dimensions are VARIANTs, so their numeric type is not fixed by this
		/// signature. The form itself is passed by reference as IDispatch.
		/// </summary>
		[DispId(1610809442)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void LimitaResize([MarshalAs(UnmanagedType.IDispatch)][In][Out] ref object oForm, [MarshalAs(UnmanagedType.Struct)][In] object vLarguraMinima, [MarshalAs(UnmanagedType.Struct)][In] object vAlturaMinima);

		/// <summary>
		/// This flag works like the other boolean properties: get and set share one DispId, and the
		/// setter is input-only.
		/// </summary>
		[DispId(1745027171)]
		bool MostrarTransacoes
		{
			[DispId(1745027171)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			get;
			[DispId(1745027171)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			[param: In]
			set;
		}
	}
}
