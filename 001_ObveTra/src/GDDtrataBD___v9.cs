/*
 * Declares a COM interface, identified by the Guid below, through which managed code calls an
 * unmanaged component. No member has a managed body; the runtime forwards each call and converts
 * the arguments. Strings are marshaled as BSTR, object arguments marked Struct as VARIANT, and
 * those marked IDispatch or Interface as COM interface pointers. Several members hand back COM
 * objects, either typed as interfaces or late-bound as object, and callers can pass these to
 * parameters here that accept IDispatch.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace ObveTra
{
	/// <summary>
	/// ComImport without an InterfaceType attribute makes this a dual interface by default, so
	/// early-bound calls go through the vtable in declaration order. Members must stay in exactly
	/// the order the component defines; adding, removing or reordering one misroutes every later
	/// call even though each member has a DispId. TypeLibType(16) is the hidden flag.
	/// </summary>
	[ComImport]
	[Guid("8296571F-89A4-407C-B359-A68848C9A87F")]
	[TypeLibType(16)]
	public interface GDDtrataBD___v9
	{
		/// <summary>
		/// Getter and setter share one DispId, as COM property accessors do, and the setter's In
		/// passes the value only toward the component.
		/// </summary>
		[DispId(1745027079)]
		bool pNaoEfetuaAutoCompactacao
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027079)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027079)]
			[param: In]
			set;
		}

		[DispId(1745027078)]
		string pArquivoConfiguracao
		{
			// The returned BSTR is copied into a managed string, and the marshaler frees the
			// unmanaged one.
			[MethodImpl(MethodImplOptions.InternalCall)]
			[return: MarshalAs(UnmanagedType.BStr)]
			[DispId(1745027078)]
			get;
		}

		/// <summary>
		/// TipoBanco is a 16-bit integer code. Ambiente is marshaled as a VARIANT, so any boxed
		/// value can be passed, and its COM type follows its runtime type.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809362)]
		void FechaBanco([In] short TipoBanco, [In][MarshalAs(UnmanagedType.Struct)] object Ambiente);

		/// <summary>
		/// ref with In and Out lets the component replace objBanco. Whatever reference it writes
		/// back, including null, overwrites the caller's variable after the call.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809363)]
		void FechaBancoObj([In] short TipoBanco, [In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object objBanco);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809364)]
		void FechaBancoStr([In][MarshalAs(UnmanagedType.BStr)] string sCaminho);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809365)]
		void GravaPathMDB([In] short TipoBanco, [In][MarshalAs(UnmanagedType.BStr)] string Caminho, [In][MarshalAs(UnmanagedType.Struct)] object Ambiente);

		/// <summary>
		/// If CaminhoDefault is omitted, the C# compiler passes an empty string, which arrives as
		/// an empty BSTR.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809366)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string LePathMDB([In] short TipoBanco, [In][MarshalAs(UnmanagedType.Struct)] object Ambiente, [Optional][DefaultParameterValue("")][In][MarshalAs(UnmanagedType.BStr)] string CaminhoDefault);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809367)]
		void SetaInfoAmbienteAutoCompactacao([In][MarshalAs(UnmanagedType.Struct)] object Ambiente);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809368)]
		void GravaNroDiasAutoCompactacao([In] short TipoBanco, [In] short iNroDias, [In][MarshalAs(UnmanagedType.Struct)] object iAmbiente);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809369)]
		short LeNroDiasAutoCompactacao([In] short TipoBanco, [In][MarshalAs(UnmanagedType.Struct)] object Ambiente);

		/// <summary>
		/// sTabela is a VARIANT rather than a BSTR, so non-string values can be passed. oMDB must
		/// be an object that exposes IDispatch.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809372)]
		bool ExisteTabela([In][MarshalAs(UnmanagedType.Struct)] object sTabela, [In][MarshalAs(UnmanagedType.IDispatch)] object oMDB);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809373)]
		bool ExisteCampo([In][MarshalAs(UnmanagedType.Struct)] object sCampo, [In][MarshalAs(UnmanagedType.Struct)] object sTabela, [In][MarshalAs(UnmanagedType.IDispatch)] object MDB);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		[DispId(1610809374)]
		string MontaPathBackup([In] short TipoBanco);

		/// <summary>
		/// If vDateTime is omitted, the compiler passes Type.Missing, which reaches the component
		/// as a VARIANT flagged as a missing parameter, not as an empty value.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Struct)]
		[DispId(1610809375)]
		object MontaNomeArqBackup([In] short iAmb, [In] short vTipoCopia, [Optional][In][MarshalAs(UnmanagedType.Struct)] object vDateTime);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809376)]
		void EfetuaBackup([In] short iTipoBanco, [In] short iAmbiente, [In][MarshalAs(UnmanagedType.BStr)] string sBancoAtual, [In] short vTipoCopia, [Optional][DefaultParameterValue(false)][In] bool bCompactaBanco);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809377)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string LePathBackups();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809378)]
		void GravaPathBackups([In][MarshalAs(UnmanagedType.BStr)] string sPath);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809379)]
		bool LeOptAutoBackup();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Struct)]
		[DispId(1610809380)]
		object GravaOptAutoBackup([In] bool bValor);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		[DispId(1610809381)]
		string DescrTipoBanco([In] short TipoBanco);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809393)]
		void InicializaInfoSistema([In][MarshalAs(UnmanagedType.BStr)] string sModuloID, [In] short iVersaoModulo);

		/// <summary>
		/// The array is marshaled both ways as a SAFEARRAY of records laid out by tpSistemasGDD.
		/// Because it is passed by ref, the component can resize or replace it, and the caller's
		/// variable receives the new array.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809394)]
		void AtualizaTodasTabelas([Out][In][MarshalAs(UnmanagedType.SafeArray, SafeArraySubType = VarEnum.VT_RECORD, SafeArrayUserDefinedSubType = typeof(tpSistemasGDD))] ref Array vModulosID);

		/// <summary>
		/// Omitted arguments take the defaults shown: -1 for iVerModuloTab and false for
		/// bForcaAtualizacaoTotal. vModuloID and vVersaoModulo arrive as missing VARIANTs.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809395)]
		bool AtualizaUmaTabela([In][MarshalAs(UnmanagedType.BStr)] string sCodTabela, [Optional][DefaultParameterValue((short)-1)][In] short iVerModuloTab, [Optional][DefaultParameterValue(false)][In] bool bForcaAtualizacaoTotal, [Optional][In][MarshalAs(UnmanagedType.Struct)] object vModuloID, [Optional][In][MarshalAs(UnmanagedType.Struct)] object vVersaoModulo);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		[DispId(1610809396)]
		string PathPadraoBancosDados();

		/// <summary>
		/// enTipoMDB is passed as its underlying integer. The returned interface pointer is wrapped
		/// in a runtime-callable wrapper typed as PRDataBase.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		[DispId(1610809397)]
		PRDataBase AbrePRBanco([In] enTipoMDB TipoBanco);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		[DispId(1610809398)]
		CEndereco CreateCEndereco();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		[DispId(1610809399)]
		CFisJur CreateCFisJur();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		[DispId(1610809400)]
		CVeiGen CreateCVeiGen();

		[DispId(1745027072)]
		GDD pGDD
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[return: MarshalAs(UnmanagedType.Interface)]
			[DispId(1745027072)]
			get;
		}

		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		[DispId(1610809401)]
		string DescrDominio([In][MarshalAs(UnmanagedType.BStr)] string sCodTabela, [In][MarshalAs(UnmanagedType.Struct)] object vDominio);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809402)]
		void MontaComboDominio([In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object oCombo, [In][MarshalAs(UnmanagedType.BStr)] string sCodTabela, [Optional][DefaultParameterValue(true)][In] bool bCodigoComDescricao, [Optional][DefaultParameterValue(true)][In] bool bLinhaEmBranco);

		/// <summary>
		/// The VARIANT result is unboxed into whichever managed type matches its COM type. The
		/// array is passed by ref and may come back changed or replaced.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Struct)]
		[DispId(1610809403)]
		object RetornaArrayMDBsAbertos([In][Out] ref Array sArrayMDBs);

		[DispId(1745027135)]
		string pSiglaSistema
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[return: MarshalAs(UnmanagedType.BStr)]
			[DispId(1745027135)]
			get;
		}

		[DispId(1745027134)]
		short pVersaoSistema
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027134)]
			get;
		}

		/// <summary>
		/// The result is a late-bound IDispatch typed as object. Its members can be reached only
		/// through dynamic or reflection calls, or by passing it to parameters here that accept
		/// IDispatch.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.IDispatch)]
		[DispId(1610809418)]
		object AbreBancoStr([In] short TipoBanco, [In][MarshalAs(UnmanagedType.BStr)] string sCaminho);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809445)]
		void ConsultaBancosEmUso();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809473)]
		void InicializaInfoSistemaSecundario([In][MarshalAs(UnmanagedType.BStr)] string sModuloIDSecundario, [In] short iVerModuloSecundario);

		/// <summary>
		/// cTabelas is passed by ref as a VBA Collection interface pointer, so the component can
		/// fill it or replace it outright. Omitted optional arguments behave as in
		/// AtualizaUmaTabela.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809502)]
		void MontaListaTabelas([In][Out][MarshalAs(UnmanagedType.Interface)] ref global::VBA.Collection cTabelas, [In][MarshalAs(UnmanagedType.BStr)] string sCodTabela, [Optional][DefaultParameterValue((short)-1)][In] short iVerModuloTab, [Optional][In][MarshalAs(UnmanagedType.Struct)] object vModuloID, [Optional][In][MarshalAs(UnmanagedType.Struct)] object vVersaoModulo);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809503)]
		bool AtualizaListaTabelas([In][Out][MarshalAs(UnmanagedType.Interface)] ref global::VBA.Collection cTabelas, [Optional][DefaultParameterValue(false)][In] bool bForcaAtualizacaoTotal);

		/// <summary>
		/// If omitted, bDesprezarErros defaults to true and iWorkSpace to 0.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809514)]
		void ExecTrans([In] enDAOTransaction iEtapaTrans, [Optional][DefaultParameterValue(true)][In] bool bDesprezarErros, [Optional][DefaultParameterValue((short)0)][In] short iWorkSpace);

		/// <summary>
		/// The three trailing VARIANTs arrive as missing parameters when omitted, so the component
		/// can tell them apart from explicit values.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		[DispId(1610809533)]
		PRRecordSet AbrePRRecordSet([In] enTipoMDB TipoBanco, [In][MarshalAs(UnmanagedType.BStr)] string Comando, [Optional][In][MarshalAs(UnmanagedType.Struct)] object Tipo, [Optional][In][MarshalAs(UnmanagedType.Struct)] object Opcoes, [Optional][In][MarshalAs(UnmanagedType.Struct)] object LockEdit);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		[DispId(1610809534)]
		PRRecordSet AbrePRRecordSetStr([In][MarshalAs(UnmanagedType.BStr)] string sCaminhoBanco, [In][MarshalAs(UnmanagedType.BStr)] string Comando, [Optional][In][MarshalAs(UnmanagedType.Struct)] object Tipo, [Optional][In][MarshalAs(UnmanagedType.Struct)] object Opcoes, [Optional][In][MarshalAs(UnmanagedType.Struct)] object LockEdit);

		[DispId(1073938639)]
		bool CriarBancoLogradouroAutomaticamente
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1073938639)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1073938639)]
			[param: In]
			set;
		}

		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		[DispId(1610809564)]
		CSitGen CreateCSitGen();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809595)]
		void InicializaInfoModuloAuxiliar([In][MarshalAs(UnmanagedType.BStr)] string sModuloID, [In] short iVerModulo);

		/// <summary>
		/// oInterface is passed by ref as IDispatch, and any reference the component writes back
		/// replaces the caller's.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809629)]
		void SetaObjInterface([In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object oInterface);

		[DispId(1745027324)]
		object pInterface
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[return: MarshalAs(UnmanagedType.IDispatch)]
			[DispId(1745027324)]
			get;
		}
	}
}
