/*
 * Declares a COM interface that managed code uses to reach an existing COM automation object. None
 * of the members has a body: each call is routed to the COM object by its DispId, and arguments
 * and results are marshaled as BSTR strings, IDispatch objects, VARIANTs, SAFEARRAYs or plain
 * values. Members fall into three groups: read/write and read-only properties, explicit get_/set_
 * method pairs whose setters take the value by reference, and methods with by-reference parameters
 * that the COM side can write back into. Some methods return further COM interfaces (CAutoModulos,
 * GDD, CWebComm2) for later calls.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace ObveTra
{
	/// <summary>
	/// FHidden hides the interface in type-library browsers. Because of ComImport and the Guid,
	/// casting a COM object to this type makes the runtime query that object for this IID, and the
	/// COM object carries out every member call.
	/// </summary>
	[TypeLibType(TypeLibTypeFlags.FHidden)]
	[ComImport]
	[Guid("A9893DBF-B895-11D7-AE48-0040A70482AC")]
	public interface CSysCom___v3
	{
		/// <summary>
		/// Getter and setter share one DispId, which is how COM pairs a property get with a
		/// property put. Because of the In attribute on the setter, the value is marshaled only
		/// toward the COM object.
		/// </summary>
		[DispId(1073938617)]
		bool BaixarVersao
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1073938617)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1073938617)]
			[param: In]
			set;
		}

		[DispId(1073938618)]
		bool SOE
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1073938618)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1073938618)]
			[param: In]
			set;
		}

		/// <summary>
		/// Both accessors marshal the string as a COM BSTR, converting it to and from a .NET string
		/// at the boundary.
		/// </summary>
		[DispId(1073938619)]
		string MsgCancel
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1073938619)]
			[return: MarshalAs(UnmanagedType.BStr)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1073938619)]
			[param: In]
			[param: MarshalAs(UnmanagedType.BStr)]
			set;
		}

		[DispId(1073938620)]
		string MsgTransmissao
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1073938620)]
			[return: MarshalAs(UnmanagedType.BStr)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1073938620)]
			[param: In]
			[param: MarshalAs(UnmanagedType.BStr)]
			set;
		}

		[DispId(1073938621)]
		string AppTitle
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1073938621)]
			[return: MarshalAs(UnmanagedType.BStr)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1073938621)]
			[param: In]
			[param: MarshalAs(UnmanagedType.BStr)]
			set;
		}

		[DispId(1073938622)]
		string WindowPadrao
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1073938622)]
			[return: MarshalAs(UnmanagedType.BStr)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1073938622)]
			[param: In]
			[param: MarshalAs(UnmanagedType.BStr)]
			set;
		}

		[DispId(1073938623)]
		bool TransCancelada
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1073938623)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1073938623)]
			[param: In]
			set;
		}

		/// <summary>
		/// The value crosses the boundary as an IDispatch pointer, so a managed caller gets a
		/// runtime wrapper that binds calls late rather than a typed interface.
		/// </summary>
		[DispId(1073938624)]
		object MDIApp
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1073938624)]
			[return: MarshalAs(UnmanagedType.IDispatch)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1073938624)]
			[param: In]
			[param: MarshalAs(UnmanagedType.IDispatch)]
			set;
		}

		/// <summary>
		/// TimeoutVELTADEX is declared as two SpecialName methods, not a property, because its COM
		/// setter takes the value by reference and a C# property setter cannot have a ref
		/// parameter. Callers use get_TimeoutVELTADEX() and set_TimeoutVELTADEX(ref x) directly.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[DispId(1745027282)]
		short get_TimeoutVELTADEX();

		/// <summary>
		/// p0 is In/Out by reference, so the COM side can write a different short back into the
		/// caller's variable after the call.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[DispId(1745027282)]
		void set_TimeoutVELTADEX([In][Out] ref short p0);

		/// <summary>
		/// Only a getter is declared, so any assignment to NumeroIP fails at compile time. The
		/// other get-only properties below behave the same way.
		/// </summary>
		[DispId(1745027281)]
		string NumeroIP
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027281)]
			[return: MarshalAs(UnmanagedType.BStr)]
			get;
		}

		[DispId(1745027280)]
		bool MostraTela
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027280)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027280)]
			[param: In]
			set;
		}

		/// <summary>
		/// The transaction text goes in by value as a BSTR and is not written back. The reply comes
		/// back as a separate BSTR.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809555)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string EnviaString([In][MarshalAs(UnmanagedType.BStr)] string sTransacao);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809556)]
		void Finaliza();

		[DispId(1745027279)]
		bool CalmetecLogado
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027279)]
			get;
		}

		[DispId(1745027278)]
		bool TeltalixLogado
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027278)]
			get;
		}

		/// <summary>
		/// Returns the same enumAmbiente type that SetaAmbienteOffLine takes near the end of the
		/// interface.
		/// </summary>
		[DispId(1745027277)]
		enumAmbiente Ambiente
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027277)]
			get;
		}

		/// <summary>
		/// Getter half of a get/set method pair that shares one DispId with set_AplicacaoGID below.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[DispId(1745027276)]
		bool get_AplicacaoGID();

		/// <summary>
		/// Same by-reference setter pattern as set_TimeoutVELTADEX. The bool passed may be changed on
		/// return.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[DispId(1745027276)]
		void set_AplicacaoGID([In][Out] ref bool p0);

		/// <summary>
		/// AplicacaoGVP, SessaoNaoGid and ModoServer use the same explicit getter and by-reference
		/// setter pairing as AplicacaoGID.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[DispId(1745027275)]
		bool get_AplicacaoGVP();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[DispId(1745027275)]
		void set_AplicacaoGVP([In][Out] ref bool p0);

		[DispId(1745027274)]
		bool RENPAC
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027274)]
			get;
		}

		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[DispId(1745027273)]
		bool get_SessaoNaoGid();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[DispId(1745027273)]
		void set_SessaoNaoGid([In][Out] ref bool p0);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[DispId(1745027272)]
		bool get_ModoServer();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[DispId(1745027272)]
		void set_ModoServer([In][Out] ref bool p0);

		/// <summary>
		/// Modulo follows the same method-pair pattern, but the value is an IDispatch object. The
		/// setter's ref parameter lets the COM side replace the object reference held in the
		/// caller's variable.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[DispId(1745027271)]
		[return: MarshalAs(UnmanagedType.IDispatch)]
		object get_Modulo();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[DispId(1745027271)]
		void set_Modulo([In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object p0);

		[DispId(1745027270)]
		string ClienteMTM
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027270)]
			[return: MarshalAs(UnmanagedType.BStr)]
			get;
		}

		/// <summary>
		/// All three arguments are In/Out by reference, so the COM method can change the object
		/// reference and both strings. On a COM interface, C# lets a caller leave out ref here: the
		/// compiler then passes a temporary, and any value written back is lost.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809560)]
		void LimpaFilaH32([In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object sClasse, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string sCampoFim, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string sValorFim);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809563)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string MtmVersao();

		/// <summary>
		/// bMSG is optional with a default of true. A C# caller that omits it gets true and sees
		/// nothing written back. A caller that passes its own variable may find it changed.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809564)]
		bool EnviaTransacaoH32([In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object sClasse, [In][Out][Optional][DefaultParameterValue(true)] ref bool bMSG);

		/// <summary>
		/// Returns a short, not a bool. With only sClasse supplied, bPas is false and bMSG is true.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809567)]
		short EnviaRajadaH32([In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object sClasse, [In][Out][Optional][DefaultParameterValue(false)] ref bool bPas, [In][Out][Optional][DefaultParameterValue(true)] ref bool bMSG);

		/// <summary>
		/// sRespostas is a by-reference System.Array, marshaled by default as a SAFEARRAY. After
		/// the call the caller's variable may hold a different array from the one passed in.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809568)]
		bool EnviaRajadaH90([In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object sClasse, [In][Out] ref Array sRespostas, [In][Out][Optional][DefaultParameterValue(true)] ref bool bMSG);

		/// <summary>
		/// sCampoCont and sValorCont come before the array and are In/Out BSTRs, so all four
		/// required arguments are positional and can each be rewritten by the COM side.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809569)]
		bool EnviaRajadaH32A([In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object sClasse, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string sCampoCont, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string sValorCont, [In][Out] ref Array sRespostas, [In][Out][Optional][DefaultParameterValue(true)] ref bool bMSG);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809570)]
		short gfunTranSca([In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object sClasse);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809572)]
		void CancelaTransacao();

		/// <summary>
		/// bSCA has no default and must always be supplied. Only bMSG after it is optional,
		/// defaulting to true.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809573)]
		bool EnviaTransacaoGen([In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object sClasse, [In][Out] ref bool bSCA, [In][Out][Optional][DefaultParameterValue(true)] ref bool bMSG);

		[DispId(1745027269)]
		string Fone
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027269)]
			[return: MarshalAs(UnmanagedType.BStr)]
			get;
		}

		[DispId(1745027268)]
		string CGC
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027268)]
			[return: MarshalAs(UnmanagedType.BStr)]
			get;
		}

		[DispId(1745027267)]
		string Hora
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027267)]
			[return: MarshalAs(UnmanagedType.BStr)]
			get;
		}

		[DispId(1745027266)]
		string SAMD
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027266)]
			[return: MarshalAs(UnmanagedType.BStr)]
			get;
		}

		[DispId(1745027265)]
		int CEP
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027265)]
			get;
		}

		[DispId(1745027264)]
		string Compl
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027264)]
			[return: MarshalAs(UnmanagedType.BStr)]
			get;
		}

		[DispId(1745027263)]
		string Nro
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027263)]
			[return: MarshalAs(UnmanagedType.BStr)]
			get;
		}

		[DispId(1745027262)]
		int CodLogr
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027262)]
			get;
		}

		[DispId(1745027261)]
		int CodMunic
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027261)]
			get;
		}

		[DispId(1745027260)]
		string RzSocial
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027260)]
			[return: MarshalAs(UnmanagedType.BStr)]
			get;
		}

		[DispId(1745027259)]
		string Cliente
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027259)]
			[return: MarshalAs(UnmanagedType.BStr)]
			get;
		}

		[DispId(1745027258)]
		string Operador
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027258)]
			[return: MarshalAs(UnmanagedType.BStr)]
			get;
		}

		[DispId(1745027257)]
		string NomeOperador
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027257)]
			[return: MarshalAs(UnmanagedType.BStr)]
			get;
		}

		[DispId(1745027256)]
		string Setor
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027256)]
			[return: MarshalAs(UnmanagedType.BStr)]
			get;
		}

		[DispId(1745027255)]
		bool Logado
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027255)]
			get;
		}

		[DispId(1745027254)]
		bool Logando
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027254)]
			get;
		}

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809574)]
		void TrocaSenha();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809575)]
		bool EfetuaLogon();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809576)]
		void EfetuaLogoff();

		/// <summary>
		/// sFuncao defaults to an empty string. Because of IDispatchConstant, an omitted botao is
		/// passed as an IDispatch wrapping null rather than as an empty VARIANT. All three
		/// parameters are by reference and can be written back.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809578)]
		bool PossuiPerm([In][Out][MarshalAs(UnmanagedType.BStr)] ref string sTransacao, [In][Out][Optional][DefaultParameterValue("")][MarshalAs(UnmanagedType.BStr)] ref string sFuncao, [In][Out][Optional][MarshalAs(UnmanagedType.IDispatch)][IDispatchConstant] ref object botao);

		/// <summary>
		/// All four strings are In/Out BSTRs passed by reference, so the COM side can write back
		/// into any of the caller's variables.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809579)]
		void ForcaLogon([In][Out][MarshalAs(UnmanagedType.BStr)] ref string sCliente, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string sOperador, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string sNomeOper, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string sSisClasses);

		[DispId(1745027253)]
		string Classes
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027253)]
			[return: MarshalAs(UnmanagedType.BStr)]
			get;
		}

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809588)]
		void BloquearSistema();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809594)]
		void LimpaFila1([In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object sClasse, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string sCampoFim, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string sValorFim);

		/// <summary>
		/// EnviaTransacao1 and EnviaTransacao2 have identical signatures, so their DispIds are the
		/// only thing that decides which COM member runs.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809595)]
		bool EnviaTransacao1([In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object sClasse, [In][Out][Optional][DefaultParameterValue(true)] ref bool bMSG);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809596)]
		bool EnviaTransacao2([In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object sClasse, [In][Out][Optional][DefaultParameterValue(true)] ref bool bMSG);

		/// <summary>
		/// Unlike EnviaRajadaH32, this declares no bMSG parameter. It has only the optional bPas,
		/// which defaults to false.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809597)]
		short EnviaRajada1([In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object sClasse, [In][Out][Optional][DefaultParameterValue(false)] ref bool bPas);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809598)]
		bool EnviaRajada2([In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object sClasse, [In][Out] ref Array sRespostas);

		/// <summary>
		/// Same layout as EnviaRajadaH32A but without the trailing optional bMSG, so every
		/// parameter is required.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809599)]
		bool EnviaRajada1A([In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object sClasse, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string sCampoCont, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string sValorCont, [In][Out] ref Array sRespostas);

		/// <summary>
		/// Parameter order is classe, bMSG, bVELTADEX. The defaults are true and false, so a positional
		/// call that supplies only one flag sets bMSG.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809600)]
		bool EnviaTransacaoH90([In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object classe, [In][Out][Optional][DefaultParameterValue(true)] ref bool bMSG, [In][Out][Optional][DefaultParameterValue(false)] ref bool bVELTADEX);

		/// <summary>
		/// ValidaCredenciado, ValidaCredenciado2 and ChecarVersoes share one signature, so only the
		/// DispId separates them. Both strings are by reference and may be rewritten.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809604)]
		bool ValidaCredenciado([In][Out][MarshalAs(UnmanagedType.BStr)] ref string sAplicacao, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string sVersao);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809605)]
		bool ValidaCredenciado2([In][Out][MarshalAs(UnmanagedType.BStr)] ref string sAplicacao, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string sVersao);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809606)]
		bool ChecarVersoes([In][Out][MarshalAs(UnmanagedType.BStr)] ref string sAplicacao, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string sVersao);

		/// <summary>
		/// The key passes by value and input only, so the caller's string never changes.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809607)]
		void DelObjSessao([In][MarshalAs(UnmanagedType.BStr)] string vChave);

		/// <summary>
		/// obj is marshaled as UnmanagedType.Struct, which is a VARIANT, so any value convertible
		/// to a VARIANT can be handed over. Being ref, it can also be replaced by the COM side.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809608)]
		bool SetObjSessao([In][MarshalAs(UnmanagedType.BStr)] string vChave, [In][Out][MarshalAs(UnmanagedType.Struct)] ref object obj);

		/// <summary>
		/// Uses the same key and VARIANT layout as SetObjSessao. A value coming back from the COM
		/// side arrives through the ref obj argument, and the bool result is returned separately.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809609)]
		bool GetObjSessao([In][MarshalAs(UnmanagedType.BStr)] string vChave, [In][Out][MarshalAs(UnmanagedType.Struct)] ref object obj);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809610)]
		void ZeraTimeoutBloqueio();

		/// <summary>
		/// Returned as IDispatch, so members of the returned object can only be reached through
		/// late binding.
		/// </summary>
		[DispId(1745027251)]
		object pMTM
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027251)]
			[return: MarshalAs(UnmanagedType.IDispatch)]
			get;
		}

		/// <summary>
		/// UnmanagedType.Interface hands back the COM pointer as the typed CAutoModulos interface,
		/// so its members bind early instead of through IDispatch.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809611)]
		[return: MarshalAs(UnmanagedType.Interface)]
		CAutoModulos CreateCAutoModulos();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809612)]
		[return: MarshalAs(UnmanagedType.Interface)]
		GDD CreateGDD();

		[DispId(1745027344)]
		bool NaoCredenGID
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027344)]
			get;
		}

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809647)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string InfoOperadorParaRodapes();

		[DispId(1745027378)]
		bool AguardandoComando
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027378)]
			get;
		}

		/// <summary>
		/// The oApp object goes in by reference as IDispatch and may be replaced on return.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809680)]
		[return: MarshalAs(UnmanagedType.Interface)]
		CAutoModulos CreateCAutoModulos2([In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object oApp);

		/// <summary>
		/// Read-only access to a typed CAutoModulos, unlike the IDispatch-typed pMTM and MDIApp.
		/// </summary>
		[DispId(1745027411)]
		CAutoModulos pAutoModulos
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027411)]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
		}

		/// <summary>
		/// Returns a plain IDispatch object. pWebComm2 further down returns the typed CWebComm2
		/// interface instead.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809688)]
		[return: MarshalAs(UnmanagedType.IDispatch)]
		object cWebComm();

		/// <summary>
		/// The result is a VARIANT, marshaled as UnmanagedType.Struct, so callers must check its
		/// runtime type. All three input strings are by reference and can be rewritten.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809689)]
		[return: MarshalAs(UnmanagedType.Struct)]
		object EfetuaLogonJava([In][Out][MarshalAs(UnmanagedType.BStr)] ref string sCliente, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string sOperador, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string sSenha);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809690)]
		[return: MarshalAs(UnmanagedType.Struct)]
		object EfetuaLogoffJava();

		/// <summary>
		/// Unlike PossuiPerm, every parameter is an input-only value, and sFuncao uses an ordinary
		/// C# default of an empty string. Literals can be passed directly and nothing is written
		/// back.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809705)]
		bool PossuiPerm2([In][MarshalAs(UnmanagedType.BStr)] string sWindow, [In][MarshalAs(UnmanagedType.BStr)] string sTransacao, [In][MarshalAs(UnmanagedType.BStr)] string sFuncao = "");

		/// <summary>
		/// The system name goes in by value as a BSTR, and the result comes back as a 16-bit short.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809720)]
		short GetNivelSistema([In][MarshalAs(UnmanagedType.BStr)] string sSistema);

		[DispId(1745027452)]
		bool MTMVIAREDE
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027452)]
			get;
		}

		[DispId(1745027453)]
		string UltimaPossuiPerm
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027453)]
			[return: MarshalAs(UnmanagedType.BStr)]
			get;
		}

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809730)]
		[return: MarshalAs(UnmanagedType.Interface)]
		CWebComm2 pWebComm2();

		/// <summary>
		/// A read/write BSTR property whose getter and setter share one DispId, like the properties
		/// at the top of the interface.
		/// </summary>
		[DispId(1073938829)]
		string ServidorGVP
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1073938829)]
			[return: MarshalAs(UnmanagedType.BStr)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1073938829)]
			[param: In]
			[param: MarshalAs(UnmanagedType.BStr)]
			set;
		}

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809739)]
		short funTipoConexao();

		/// <summary>
		/// Read-only and returns the enumNivelCliente type directly, so no conversion from an
		/// integer is needed on the managed side.
		/// </summary>
		[DispId(1745027472)]
		enumNivelCliente NivelCliente
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027472)]
			get;
		}

		/// <summary>
		/// iAmbiente is input only and uses the same enumAmbiente type that the Ambiente property
		/// returns.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809791)]
		void SetaAmbienteOffLine([In] enumAmbiente iAmbiente);
	}
}
