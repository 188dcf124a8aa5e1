/*
 * Declares a managed view of a COM interface so .NET code can call an existing COM object, with no
 * body of its own: every member is an InternalCall that the runtime forwards to the wrapped COM
 * object. Strings travel as BSTRs, object arguments as IDispatch pointers or VARIANTs, and each
 * ref parameter marked In/Out is copied into the call and back out, so the object can change the
 * caller's variables. Several members hand back other interface types (CAutoModulos, GDD,
 * CWebComm2), while the string-keyed SetObjSessao, GetObjSessao and DelObjSessao share the same
 * key parameter shape. Declaration order fixes the vtable layout, so members must stay in their
 * current sequence.
 */
namespace ObveTra {
    using System.Diagnostics.CodeAnalysis;
    using System.Runtime.InteropServices;
    using System.Runtime.CompilerServices;
    using System;
    /// <summary>
    /// The GUID is the interface ID the runtime requests through QueryInterface when a COM object
    /// is cast to this type; if the object does not support it, the cast throws
    /// InvalidCastException. ComImport means the runtime supplies no implementation, so instances
    /// only come from COM objects. No InterfaceType attribute is given, so the interface is treated
    /// as dual: calls go through vtable slots in declaration order, getter before setter.
    /// Inserting, removing or reordering any member below sends calls to the wrong slot.
    /// </summary>
    [Guid(@"07271903-2D8C-47D6-981D-745BF119D5DB")]
    [TypeLibType(TypeLibTypeFlags.FDispatchable)]
    [ComImport()]
    public interface CSysCom___v7 {
        /// <summary>
        /// The getter and setter repeat the property's DispId because IDispatch uses one id per
        /// property and tells reading from writing by invoke flags. A bool crosses COM as
        /// VARIANT_BOOL, which uses -1 for true and 0 for false, and the runtime converts it, so
        /// managed code sees ordinary true and false.
        /// </summary>
        [DispId(1073938617)]
        bool BaixarVersao {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938617)]
            get;
            // The In-only setter value travels into the object and nothing is copied back to the
            // caller.
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938617)]
            [param: In()]
            set;
        }
        [DispId(1073938618)]
        bool SOE {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938618)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938618)]
            [param: In()]
            set;
        }
        /// <summary>
        /// Each get returns a newly allocated BSTR that the runtime copies into a managed string
        /// and then frees. Each set turns the managed string into a BSTR for the duration of the
        /// call, and a null string crosses as a null BSTR.
        /// </summary>
        [DispId(1073938619)]
        string MsgCancel {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938619)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938619)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }
        [DispId(1073938620)]
        string MsgTransmissao {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938620)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938620)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }
        [DispId(1073938621)]
        string AppTitle {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938621)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938621)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }
        [DispId(1073938622)]
        string WindowPadrao {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938622)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938622)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }
        [DispId(1073938623)]
        bool TransCancelada {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938623)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938623)]
            [param: In()]
            set;
        }
        /// <summary>
        /// The value crosses as an IDispatch pointer. A managed object assigned here reaches COM
        /// through a callable wrapper, and the getter returns a runtime wrapper around whatever
        /// pointer the object holds, or null.
        /// </summary>
        [DispId(1073938624)]
        object MDIApp {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938624)]
            [return: MarshalAs(UnmanagedType.IDispatch)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938624)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.IDispatch)]
            set;
        }
        /// <summary>
        /// TimeoutVELTADEX is exposed as explicit get_/set_ methods rather than a C# property because
        /// the setter takes its value by reference; callers must pass a short variable, not a
        /// literal.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027282)]
        short get_TimeoutVELTADEX();
        /// <summary>
        /// Because the argument is In/Out, the object may overwrite it. For example, with short t =
        /// 30; set_TimeoutVELTADEX(ref t); afterwards t holds whatever the object left in it, which
        /// may still be 30.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027282)]
        void set_TimeoutVELTADEX([In(), Out()] ref short value);
        /// <summary>
        /// Only a getter is declared, so assigning NumeroIP from managed code does not compile
        /// through this interface; the same holds for every get-only property below.
        /// </summary>
        [DispId(1745027281)]
        string NumeroIP {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027281)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }
        [DispId(1745027280)]
        bool MostraTela {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027280)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027280)]
            [param: In()]
            set;
        }
        /// <summary>
        /// The transaction string is passed by value and marked In only. Unlike the ref methods
        /// further down, the caller's variable is never changed. The result comes back as a fresh
        /// BSTR converted to a managed string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809555)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string EnviaString([MarshalAs(UnmanagedType.BStr)] [In()] string sTransacao);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809556)]
        void Finaliza();
        [DispId(1745027279)]
        bool CalmetecLogado {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027279)]
            get;
        }
        [DispId(1745027278)]
        bool TeltalixLogado {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027278)]
            get;
        }
        /// <summary>
        /// The object returns an integer that the runtime casts to enumAmbiente without checking,
        /// so a value matching no named member still arrives unchanged.
        /// </summary>
        [DispId(1745027277)]
        enumAmbiente Ambiente {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027277)]
            get;
        }
        /// <summary>
        /// Same pattern as TimeoutVELTADEX: the setter's by-ref argument forces the get_/set_ method
        /// pair instead of a property.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027276)]
        bool get_AplicacaoGID();
        /// <summary>
        /// The ref bool lets the object write back a value, so after the call the caller's variable
        /// holds what the object left there, not necessarily the value passed.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027276)]
        void set_AplicacaoGID([In(), Out()] ref bool value);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027275)]
        bool get_AplicacaoGVP();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027275)]
        void set_AplicacaoGVP([In(), Out()] ref bool value);
        [DispId(1745027274)]
        bool RENPAC {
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
        void set_SessaoNaoGid([In(), Out()] ref bool value);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027272)]
        bool get_ModoServer();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027272)]
        void set_ModoServer([In(), Out()] ref bool value);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027271)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        object get_Modulo();
        /// <summary>
        /// Both the getter and this setter carry the value as IDispatch. Because the setter's
        /// argument is ref, the caller's variable can afterwards refer to a different object or be
        /// null.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027271)]
        void set_Modulo([MarshalAs(UnmanagedType.IDispatch)] [In(), Out()] ref object value);
        [DispId(1745027270)]
        string ClienteMTM {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027270)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }
        /// <summary>
        /// All three arguments are ref In/Out, so each must be a variable rather than a literal or
        /// property, and any of them may be rewritten by the call. sClasse crosses as an IDispatch
        /// pointer.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809560)]
        void LimpaFilaH32([MarshalAs(UnmanagedType.IDispatch)] [In(), Out()] ref object sClasse, [MarshalAs(UnmanagedType.BStr)] [In(), Out()] ref string sCampoFim, [MarshalAs(UnmanagedType.BStr)] [In(), Out()] ref string sValorFim);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809563)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string MtmVersao();
        /// <summary>
        /// bMSG is optional with default true. When a C# caller omits it, the compiler passes true
        /// through a temporary, so any value the object writes back is discarded.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809564)]
        bool EnviaTransacaoH32([MarshalAs(UnmanagedType.IDispatch)] [In(), Out()] ref object sClasse, [Optional()] [DefaultParameterValue(true)] [In(), Out()] ref bool bMSG);
        /// <summary>
        /// Both trailing flags are optional and positional (bPas default false, bMSG default true).
        /// To set only bMSG, use a named argument such as bMSG: false, which leaves bPas at false.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809567)]
        short EnviaRajadaH32([MarshalAs(UnmanagedType.IDispatch)] [In(), Out()] ref object sClasse, [Optional()] [DefaultParameterValue(false)] [In(), Out()] ref bool bPas, [Optional()] [DefaultParameterValue(true)] [In(), Out()] ref bool bMSG);
        /// <summary>
        /// sRespostas is a required ref array, so the caller must pass an Array variable, and after
        /// the call that variable refers to whatever array the object left there. bMSG is optional
        /// with default true.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809568)]
        bool EnviaRajadaH90([MarshalAs(UnmanagedType.IDispatch)] [In(), Out()] ref object sClasse, [In(), Out()] ref System.Array sRespostas, [Optional()] [DefaultParameterValue(true)] [In(), Out()] ref bool bMSG);
        /// <summary>
        /// sCampoCont, sValorCont and sRespostas are all required ref parameters ahead of the
        /// optional bMSG (default true). Each must be a variable and may be rewritten by the
        /// object.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809569)]
        bool EnviaRajadaH32A([MarshalAs(UnmanagedType.IDispatch)] [In(), Out()] ref object sClasse, [MarshalAs(UnmanagedType.BStr)] [In(), Out()] ref string sCampoCont, [MarshalAs(UnmanagedType.BStr)] [In(), Out()] ref string sValorCont, [In(), Out()] ref System.Array sRespostas, [Optional()] [DefaultParameterValue(true)] [In(), Out()] ref bool bMSG);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809570)]
        short gfunTranSca([MarshalAs(UnmanagedType.IDispatch)] [In(), Out()] ref object sClasse);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809572)]
        void CancelaTransacao();
        /// <summary>
        /// bSCA is a required ref parameter placed before the optional bMSG, so it must always be a
        /// bool variable, and its value after the call is whatever the object wrote.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809573)]
        bool EnviaTransacaoGen([MarshalAs(UnmanagedType.IDispatch)] [In(), Out()] ref object sClasse, [In(), Out()] ref bool bSCA, [Optional()] [DefaultParameterValue(true)] [In(), Out()] ref bool bMSG);
        [DispId(1745027269)]
        string Fone {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027269)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }
        [DispId(1745027268)]
        string CGC {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027268)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }
        [DispId(1745027267)]
        string Hora {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027267)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }
        [DispId(1745027266)]
        string SAMD {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027266)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }
        [DispId(1745027265)]
        int CEP {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027265)]
            get;
        }
        [DispId(1745027264)]
        string Compl {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027264)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }
        [DispId(1745027263)]
        string Nro {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027263)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }
        [DispId(1745027262)]
        int CodLogr {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027262)]
            get;
        }
        [DispId(1745027261)]
        int CodMunic {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027261)]
            get;
        }
        [DispId(1745027260)]
        string RzSocial {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027260)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }
        [DispId(1745027259)]
        string Cliente {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027259)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }
        [DispId(1745027258)]
        string Operador {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027258)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }
        [DispId(1745027257)]
        string NomeOperador {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027257)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }
        [DispId(1745027256)]
        string Setor {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027256)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }
        [DispId(1745027255)]
        bool Logado {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027255)]
            get;
        }
        [DispId(1745027254)]
        bool Logando {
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
        /// sFuncao defaults to an empty string. IDispatchConstant on the optional botao means that
        /// when it is omitted, the caller passes a DispatchWrapper around null, so the object
        /// receives a null IDispatch instead of a missing-argument VARIANT. All three arguments are
        /// ref, so passed variables can be rewritten.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809578)]
        bool PossuiPerm([MarshalAs(UnmanagedType.BStr)] [In(), Out()] ref string sTransacao, [Optional()] [MarshalAs(UnmanagedType.BStr)] [DefaultParameterValue("")] [In(), Out()] ref string sFuncao, [MarshalAs(UnmanagedType.IDispatch)] [Optional()] [IDispatchConstant()] [In(), Out()] ref object botao);
        /// <summary>
        /// All four strings are required ref BSTRs. Literals cannot be passed, and each variable
        /// may hold a different value after the call.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809579)]
        void ForcaLogon([MarshalAs(UnmanagedType.BStr)] [In(), Out()] ref string sCliente, [MarshalAs(UnmanagedType.BStr)] [In(), Out()] ref string sOperador, [MarshalAs(UnmanagedType.BStr)] [In(), Out()] ref string sNomeOper, [MarshalAs(UnmanagedType.BStr)] [In(), Out()] ref string sSisClasses);
        [DispId(1745027253)]
        string Classes {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027253)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809588)]
        void BloquearSistema();
        /// <summary>
        /// Has the same parameter shape as LimpaFilaH32: an IDispatch class plus two ref strings,
        /// all of which the object may rewrite.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809594)]
        void LimpaFila1([MarshalAs(UnmanagedType.IDispatch)] [In(), Out()] ref object sClasse, [MarshalAs(UnmanagedType.BStr)] [In(), Out()] ref string sCampoFim, [MarshalAs(UnmanagedType.BStr)] [In(), Out()] ref string sValorFim);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809595)]
        bool EnviaTransacao1([MarshalAs(UnmanagedType.IDispatch)] [In(), Out()] ref object sClasse, [Optional()] [DefaultParameterValue(true)] [In(), Out()] ref bool bMSG);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809596)]
        bool EnviaTransacao2([MarshalAs(UnmanagedType.IDispatch)] [In(), Out()] ref object sClasse, [Optional()] [DefaultParameterValue(true)] [In(), Out()] ref bool bMSG);
        /// <summary>
        /// Returns a 16-bit short. When bPas is omitted, false is passed through a temporary and
        /// any value written back is lost.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809597)]
        short EnviaRajada1([MarshalAs(UnmanagedType.IDispatch)] [In(), Out()] ref object sClasse, [Optional()] [DefaultParameterValue(false)] [In(), Out()] ref bool bPas);
        /// <summary>
        /// Neither argument is optional, so both an IDispatch object variable and an Array variable
        /// are required. Either may refer to something else after the call.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809598)]
        bool EnviaRajada2([MarshalAs(UnmanagedType.IDispatch)] [In(), Out()] ref object sClasse, [In(), Out()] ref System.Array sRespostas);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809599)]
        bool EnviaRajada1A([MarshalAs(UnmanagedType.IDispatch)] [In(), Out()] ref object sClasse, [MarshalAs(UnmanagedType.BStr)] [In(), Out()] ref string sCampoCont, [MarshalAs(UnmanagedType.BStr)] [In(), Out()] ref string sValorCont, [In(), Out()] ref System.Array sRespostas);
        /// <summary>
        /// bMSG defaults to true and bVELTADEX to false; the class parameter here is named classe, not
        /// sClasse.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809600)]
        bool EnviaTransacaoH90([MarshalAs(UnmanagedType.IDispatch)] [In(), Out()] ref object classe, [Optional()] [DefaultParameterValue(true)] [In(), Out()] ref bool bMSG, [Optional()] [DefaultParameterValue(false)] [In(), Out()] ref bool bVELTADEX);
        /// <summary>
        /// ValidaCredenciado, ValidaCredenciado2 and ChecarVersoes share one signature: two
        /// required ref BSTR strings and a bool result. Passed variables may be rewritten.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809604)]
        bool ValidaCredenciado([MarshalAs(UnmanagedType.BStr)] [In(), Out()] ref string sAplicacao, [MarshalAs(UnmanagedType.BStr)] [In(), Out()] ref string sVersao);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809605)]
        bool ValidaCredenciado2([MarshalAs(UnmanagedType.BStr)] [In(), Out()] ref string sAplicacao, [MarshalAs(UnmanagedType.BStr)] [In(), Out()] ref string sVersao);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809606)]
        bool ChecarVersoes([MarshalAs(UnmanagedType.BStr)] [In(), Out()] ref string sAplicacao, [MarshalAs(UnmanagedType.BStr)] [In(), Out()] ref string sVersao);
        /// <summary>
        /// The key is passed by value and In only, so the caller's string is never changed. This is
        /// the same key parameter used by SetObjSessao and GetObjSessao.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809607)]
        void DelObjSessao([MarshalAs(UnmanagedType.BStr)] [In()] string vChave);
        /// <summary>
        /// obj is marshaled as a VARIANT, so any value convertible to a VARIANT can be passed, such
        /// as numbers, strings, arrays or COM objects. Because it is ref, the variable may hold
        /// something else after the call.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809608)]
        bool SetObjSessao([MarshalAs(UnmanagedType.BStr)] [In()] string vChave, [MarshalAs(UnmanagedType.Struct)] [In(), Out()] ref object obj);
        /// <summary>
        /// The caller must pass an object variable, which after return holds whatever VARIANT the
        /// object wrote, converted to its managed counterpart. An empty VARIANT becomes null.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809609)]
        bool GetObjSessao([MarshalAs(UnmanagedType.BStr)] [In()] string vChave, [MarshalAs(UnmanagedType.Struct)] [In(), Out()] ref object obj);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809610)]
        void ZeraTimeoutBloqueio();
        [DispId(1745027251)]
        object pMTM {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027251)]
            [return: MarshalAs(UnmanagedType.IDispatch)]
            get;
        }
        /// <summary>
        /// The returned pointer is wrapped by the runtime as CAutoModulos. CreateGDD,
        /// CreateCAutoModulos2 and pWebComm2 hand back their interfaces the same way.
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
        bool NaoCredenGID {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027344)]
            get;
        }
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809647)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string InfoOperadorParaRodapes();
        [DispId(1745027378)]
        bool AguardandoComando {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027378)]
            get;
        }
        /// <summary>
        /// oApp crosses as a ref IDispatch, so it must be an object variable, and the object may
        /// replace it before returning.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809680)]
        [return: MarshalAs(UnmanagedType.Interface)]
        CAutoModulos CreateCAutoModulos2([MarshalAs(UnmanagedType.IDispatch)] [In(), Out()] ref object oApp);
        [DispId(1745027411)]
        CAutoModulos pAutoModulos {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027411)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809688)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        object cWebComm();
        /// <summary>
        /// The result is a VARIANT, so its managed type depends on what the object returns at run
        /// time: a string, number, array, COM object, or null for an empty VARIANT. Check the type
        /// before casting. All three inputs are ref strings that may be rewritten.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809689)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object EfetuaLogonJava([MarshalAs(UnmanagedType.BStr)] [In(), Out()] ref string sCliente, [MarshalAs(UnmanagedType.BStr)] [In(), Out()] ref string sOperador, [MarshalAs(UnmanagedType.BStr)] [In(), Out()] ref string sSenha);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809690)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object EfetuaLogoffJava();
        /// <summary>
        /// Unlike PossuiPerm, all three strings are passed by value and In only, with an ordinary
        /// C# default of empty for sFuncao. Literals can be passed, and nothing flows back to the
        /// caller's variables.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809705)]
        bool PossuiPerm2([MarshalAs(UnmanagedType.BStr)] [In()] string sWindow, [MarshalAs(UnmanagedType.BStr)] [In()] string sTransacao, [MarshalAs(UnmanagedType.BStr)] [In()] string sFuncao = "");
        /// <summary>
        /// The system name is passed by value, and the result is a 16-bit short.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809720)]
        short GetNivelSistema([MarshalAs(UnmanagedType.BStr)] [In()] string sSistema);
        [DispId(1745027452)]
        bool MTMVIAREDE {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027452)]
            get;
        }
        [DispId(1745027453)]
        string UltimaPossuiPerm {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027453)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809730)]
        [return: MarshalAs(UnmanagedType.Interface)]
        CWebComm2 pWebComm2();
        [DispId(1073938829)]
        string ServidorGVP {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938829)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938829)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809739)]
        short funTipoConexao();
        /// <summary>
        /// As with Ambiente, the integer from the object is cast to enumNivelCliente without any
        /// range check.
        /// </summary>
        [DispId(1745027472)]
        enumNivelCliente NivelCliente {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027472)]
            get;
        }
        /// <summary>
        /// The enum crosses by value as its underlying integer. This is the same type that Ambiente
        /// returns, and any integer cast to enumAmbiente is passed through without checking.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809791)]
        void SetaAmbienteOffLine([In()] enumAmbiente iAmbiente);
    }
}
