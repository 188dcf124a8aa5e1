/*
 * Declares a COM interface, imported by GUID, through which managed code calls a native component:
 * paired property accessors, read-only values, explicit get_/set_ method pairs, send calls that
 * take an IDispatch by reference, and calls that store or fetch a VARIANT under a string key.
 * Every member is InternalCall with no body, so the runtime's COM interop routes each call to the
 * native object, marshaling strings as BSTR, objects as IDispatch or VARIANT, and copying [In,
 * Out] by-ref arguments back after the call. With no InterfaceType attribute the interface is
 * treated as dual, so declaration order fixes each member's vtable slot and the DispId values
 * drive late-bound calls; reordering, inserting or removing members makes early-bound calls land
 * on the wrong native routine.
 */
namespace ObveTra {
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    
    
    /// <summary>
    /// The GUID must equal the interface ID the native object answers to in QueryInterface; if it
    /// does not, casting the COM object to _CSysCom throws InvalidCastException. FHidden only hides
    /// the interface from type library browsers.
    /// </summary>
    [Guid("997214B5-23BD-11D7-ADEA-0040A70482AC")]
    [ComImport()]
    [TypeLibType(TypeLibTypeFlags.FHidden)]
    public interface _CSysCom {
        /// <summary>
        /// Each property repeats one DispId on itself and on both accessors, so late-bound get and
        /// put calls reach the same member. [param: In] on setters means the assigned value is sent
        /// to the component and never copied back.
        /// </summary>
        [DispId(1073938617)]
        bool BaixarVersao {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938617)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            [DispId(1073938617)]
            set;
        }
        
        [DispId(1073938618)]
        bool SOE {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938618)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            [DispId(1073938618)]
            set;
        }
        
        /// <summary>
        /// String properties travel as BSTR both ways; the interop marshaler allocates and frees
        /// the BSTRs, so callers only handle managed strings.
        /// </summary>
        [DispId(1073938619)]
        string MsgCancel {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.BStr)]
            [DispId(1073938619)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.BStr)]
            [DispId(1073938619)]
            set;
        }
        
        [DispId(1073938620)]
        string MsgTransmissao {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.BStr)]
            [DispId(1073938620)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.BStr)]
            [DispId(1073938620)]
            set;
        }
        
        [DispId(1073938621)]
        string AppTitle {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.BStr)]
            [DispId(1073938621)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.BStr)]
            [DispId(1073938621)]
            set;
        }
        
        [DispId(1073938622)]
        string WindowPadrao {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.BStr)]
            [DispId(1073938622)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.BStr)]
            [DispId(1073938622)]
            set;
        }
        
        /// <summary>
        /// Plain read/write bool like BaixarVersao and SOE, assigned with ordinary property syntax.
        /// </summary>
        [DispId(1073938623)]
        bool TransCancelada {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938623)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            [DispId(1073938623)]
            set;
        }
        
        /// <summary>
        /// Typed as object but marshaled as an IDispatch pointer in both directions. Callers reach
        /// the members of the returned object through late binding or a cast to a known interface.
        /// </summary>
        [DispId(1073938624)]
        object MDIApp {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.IDispatch)]
            [DispId(1073938624)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.IDispatch)]
            [DispId(1073938624)]
            set;
        }
        
        /// <summary>
        /// Declared as SpecialName methods rather than a C# property because the setter takes its
        /// value by reference. Getter and setter share DispId 1745027282 like a property pair, and
        /// the getter is declared first, which fixes their slot order.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        [DispId(1745027282)]
        short get_TimeoutVELTADEX();
        
        /// <summary>
        /// The new value must sit in a short variable, e.g. short t = 30; set_TimeoutVELTADEX(ref
        /// t); since the argument is [In, Out], t may hold a different value afterwards if the
        /// component writes to it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        [DispId(1745027282)]
        void set_TimeoutVELTADEX([In()] [Out()] ref short p0);
        
        /// <summary>
        /// Declares a getter only, so the value can be read but not assigned through this
        /// interface.
        /// </summary>
        [DispId(1745027281)]
        string NumeroIP {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.BStr)]
            [DispId(1745027281)]
            get;
        }
        
        /// <summary>
        /// Although it sits between explicit accessor pairs, this is an ordinary property whose
        /// setter takes its value by value.
        /// </summary>
        [DispId(1745027280)]
        bool MostraTela {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027280)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            [DispId(1745027280)]
            set;
        }
        
        /// <summary>
        /// Takes its argument by value and returns a new BSTR as a managed string, so unlike the
        /// Envia calls with ref parameters nothing is written back into the argument.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(1610809555)]
        string EnviaString([In()] [MarshalAs(UnmanagedType.BStr)] string sTransacao);
        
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
        /// Read-only; SetaAmbienteOffLine at the end of the interface is the one member that takes
        /// an enumAmbiente as input.
        /// </summary>
        [DispId(1745027277)]
        enumAmbiente Ambiente {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027277)]
            get;
        }
        
        /// <summary>
        /// Explicit accessor pair for the same reason as get_TimeoutVELTADEX: the setter's by-reference
        /// bool cannot be written as a C# property setter.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        [DispId(1745027276)]
        bool get_AplicacaoGID();
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        [DispId(1745027276)]
        void set_AplicacaoGID([In()] [Out()] ref bool p0);
        
        /// <summary>
        /// Same explicit-pair shape as get_AplicacaoGID, so assigning requires a bool variable
        /// passed by reference to set_AplicacaoGVP.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        [DispId(1745027275)]
        bool get_AplicacaoGVP();
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        [DispId(1745027275)]
        void set_AplicacaoGVP([In()] [Out()] ref bool p0);
        
        [DispId(1745027274)]
        bool RENPAC {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027274)]
            get;
        }
        
        /// <summary>
        /// Explicit pair again: e.g. bool v = true; set_SessaoNaoGid(ref v); the variable may be
        /// rewritten by the call.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        [DispId(1745027273)]
        bool get_SessaoNaoGid();
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        [DispId(1745027273)]
        void set_SessaoNaoGid([In()] [Out()] ref bool p0);
        
        /// <summary>
        /// The value is read through get_ModoServer and assigned through set_ModoServer with a
        /// by-ref bool, because the setter's parameter is [In, Out].
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        [DispId(1745027272)]
        bool get_ModoServer();
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        [DispId(1745027272)]
        void set_ModoServer([In()] [Out()] ref bool p0);
        
        /// <summary>
        /// Returns an IDispatch as object; the setter takes it by reference, so assigning needs an
        /// object variable, e.g. object m = x; set_Modulo(ref m);
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        [DispId(1745027271)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        object get_Modulo();
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        [DispId(1745027271)]
        void set_Modulo([In()] [Out()] [MarshalAs(UnmanagedType.IDispatch)] ref object p0);
        
        [DispId(1745027270)]
        string ClienteMTM {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.BStr)]
            [DispId(1745027270)]
            get;
        }
        
        /// <summary>
        /// All three arguments are [In, Out] by reference: the IDispatch in sClasse and both
        /// strings are marshaled in and copied back, so the caller's variables may hold different
        /// values after the call.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809560)]
        void LimpaFilaH32([In()] [Out()] [MarshalAs(UnmanagedType.IDispatch)] ref object sClasse, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string sCampoFim, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string sValorFim);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(1610809563)]
        string MtmVersao();
        
        /// <summary>
        /// bMSG is optional with default true; omitting it passes true. A caller that passes its
        /// own variable may find it rewritten, since it is [In, Out].
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809564)]
        bool EnviaTransacaoH32([In()] [Out()] [MarshalAs(UnmanagedType.IDispatch)] ref object sClasse, [In()] [Out()] [Optional] [DefaultParameterValue(true)] ref bool bMSG);
        
        /// <summary>
        /// Two optional flags with different defaults, bPas false and bMSG true, in that order.
        /// Returns a 16-bit short, not a bool.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809567)]
        short EnviaRajadaH32([In()] [Out()] [MarshalAs(UnmanagedType.IDispatch)] ref object sClasse, [In()] [Out()] [Optional] [DefaultParameterValue(false)] ref bool bPas, [In()] [Out()] [Optional] [DefaultParameterValue(true)] ref bool bMSG);
        
        /// <summary>
        /// sRespostas is an array passed by reference, so the component can hand back a different
        /// array rather than only filling the existing one; read the variable again after the call.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809568)]
        bool EnviaRajadaH90([In()] [Out()] [MarshalAs(UnmanagedType.IDispatch)] ref object sClasse, [In()] [Out()] ref System.Array sRespostas, [In()] [Out()] [Optional] [DefaultParameterValue(true)] ref bool bMSG);
        
        /// <summary>
        /// Adds two by-ref strings, sCampoCont and sValorCont, ahead of the array. Apart from the
        /// trailing optional bMSG, the parameters match EnviaRajada1A.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809569)]
        bool EnviaRajadaH32A([In()] [Out()] [MarshalAs(UnmanagedType.IDispatch)] ref object sClasse, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string sCampoCont, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string sValorCont, [In()] [Out()] ref System.Array sRespostas, [In()] [Out()] [Optional] [DefaultParameterValue(true)] ref bool bMSG);
        
        /// <summary>
        /// Takes only the IDispatch argument and returns a short; it has no message flag.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809570)]
        short gfunTranSca([In()] [Out()] [MarshalAs(UnmanagedType.IDispatch)] ref object sClasse);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809572)]
        void CancelaTransacao();
        
        /// <summary>
        /// bSCA is required and comes before the optional bMSG, so every call must supply it. Both
        /// flags are [In, Out] and may be rewritten.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809573)]
        bool EnviaTransacaoGen([In()] [Out()] [MarshalAs(UnmanagedType.IDispatch)] ref object sClasse, [In()] [Out()] ref bool bSCA, [In()] [Out()] [Optional] [DefaultParameterValue(true)] ref bool bMSG);
        
        /// <summary>
        /// From Fone through Setor every property is getter-only; CEP, CodLogr and CodMunic return
        /// a 32-bit int and the rest return BSTR strings.
        /// </summary>
        [DispId(1745027269)]
        string Fone {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.BStr)]
            [DispId(1745027269)]
            get;
        }
        
        [DispId(1745027268)]
        string CGC {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.BStr)]
            [DispId(1745027268)]
            get;
        }
        
        [DispId(1745027267)]
        string Hora {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.BStr)]
            [DispId(1745027267)]
            get;
        }
        
        [DispId(1745027266)]
        string SAMD {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.BStr)]
            [DispId(1745027266)]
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
            [return: MarshalAs(UnmanagedType.BStr)]
            [DispId(1745027264)]
            get;
        }
        
        [DispId(1745027263)]
        string Nro {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.BStr)]
            [DispId(1745027263)]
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
            [return: MarshalAs(UnmanagedType.BStr)]
            [DispId(1745027260)]
            get;
        }
        
        [DispId(1745027259)]
        string Cliente {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.BStr)]
            [DispId(1745027259)]
            get;
        }
        
        [DispId(1745027258)]
        string Operador {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.BStr)]
            [DispId(1745027258)]
            get;
        }
        
        [DispId(1745027257)]
        string NomeOperador {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.BStr)]
            [DispId(1745027257)]
            get;
        }
        
        [DispId(1745027256)]
        string Setor {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.BStr)]
            [DispId(1745027256)]
            get;
        }
        
        [DispId(1745027255)]
        bool Logado {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027255)]
            get;
        }
        
        /// <summary>
        /// Logado and Logando are two separate read-only bools, each read with its own call.
        /// </summary>
        [DispId(1745027254)]
        bool Logando {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027254)]
            get;
        }
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809574)]
        void TrocaSenha();
        
        /// <summary>
        /// Takes no arguments and returns a bool; ForcaLogon and EfetuaLogonJava are the variants
        /// that take sCliente and sOperador explicitly.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809575)]
        bool EfetuaLogon();
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809576)]
        void EfetuaLogoff();
        
        /// <summary>
        /// sTransacao is required. When omitted, sFuncao defaults to an empty string and botao,
        /// through IDispatchConstant, to a null IDispatch. All three are by reference, unlike
        /// PossuiPerm2, which passes its strings by value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809578)]
        bool PossuiPerm([In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string sTransacao, [In()] [Out()] [Optional] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string sFuncao, [In()] [Out()] [Optional] [MarshalAs(UnmanagedType.IDispatch)] [IDispatchConstant()] ref object botao);
        
        /// <summary>
        /// All four strings are [In, Out] by reference, so each needs its own string variable, and
        /// any of them may be rewritten by the call.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809579)]
        void ForcaLogon([In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string sCliente, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string sOperador, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string sNomeOper, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string sSisClasses);
        
        [DispId(1745027253)]
        string Classes {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.BStr)]
            [DispId(1745027253)]
            get;
        }
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809588)]
        void BloquearSistema();
        
        /// <summary>
        /// Same parameter shape as LimpaFilaH32 but a distinct DispId and slot, so swapping one
        /// name for the other changes which native routine runs.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809594)]
        void LimpaFila1([In()] [Out()] [MarshalAs(UnmanagedType.IDispatch)] ref object sClasse, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string sCampoFim, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string sValorFim);
        
        /// <summary>
        /// EnviaTransacao1 and EnviaTransacao2 have identical signatures, so the compiler cannot
        /// catch a call made to the wrong one.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809595)]
        bool EnviaTransacao1([In()] [Out()] [MarshalAs(UnmanagedType.IDispatch)] ref object sClasse, [In()] [Out()] [Optional] [DefaultParameterValue(true)] ref bool bMSG);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809596)]
        bool EnviaTransacao2([In()] [Out()] [MarshalAs(UnmanagedType.IDispatch)] ref object sClasse, [In()] [Out()] [Optional] [DefaultParameterValue(true)] ref bool bMSG);
        
        /// <summary>
        /// Unlike EnviaRajadaH32, this takes only the optional bPas flag (default false) and no
        /// bMSG.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809597)]
        short EnviaRajada1([In()] [Out()] [MarshalAs(UnmanagedType.IDispatch)] ref object sClasse, [In()] [Out()] [Optional] [DefaultParameterValue(false)] ref bool bPas);
        
        /// <summary>
        /// Both arguments are required; the array comes back through sRespostas by reference.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809598)]
        bool EnviaRajada2([In()] [Out()] [MarshalAs(UnmanagedType.IDispatch)] ref object sClasse, [In()] [Out()] ref System.Array sRespostas);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809599)]
        bool EnviaRajada1A([In()] [Out()] [MarshalAs(UnmanagedType.IDispatch)] ref object sClasse, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string sCampoCont, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string sValorCont, [In()] [Out()] ref System.Array sRespostas);
        
        /// <summary>
        /// This is the only send call with a bVELTADEX flag, defaulting to false. bMSG defaults to true.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809600)]
        bool EnviaTransacaoH90([In()] [Out()] [MarshalAs(UnmanagedType.IDispatch)] ref object classe, [In()] [Out()] [Optional] [DefaultParameterValue(true)] ref bool bMSG, [In()] [Out()] [Optional] [DefaultParameterValue(false)] ref bool bVELTADEX);
        
        /// <summary>
        /// ValidaCredenciado, ValidaCredenciado2 and ChecarVersoes take the same two by-ref strings
        /// and return bool; only their DispId and slot tell them apart.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809604)]
        bool ValidaCredenciado([In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string sAplicacao, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string sVersao);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809605)]
        bool ValidaCredenciado2([In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string sAplicacao, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string sVersao);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809606)]
        bool ChecarVersoes([In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string sAplicacao, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string sVersao);
        
        /// <summary>
        /// The key is passed by value here and in SetObjSessao and GetObjSessao, so in those two
        /// only the object argument can come back changed.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809607)]
        void DelObjSessao([In()] [MarshalAs(UnmanagedType.BStr)] string vChave);
        
        /// <summary>
        /// UnmanagedType.Struct on an object marshals obj as a VARIANT, so it may carry a COM
        /// object, string, number or any other VARIANT-compatible value; being [In, Out] by
        /// reference, the component may also replace it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809608)]
        bool SetObjSessao([In()] [MarshalAs(UnmanagedType.BStr)] string vChave, [In()] [Out()] [MarshalAs(UnmanagedType.Struct)] ref object obj);
        
        /// <summary>
        /// The same by-ref VARIANT lets the component place a value into the caller's obj variable,
        /// with success reported separately through the bool return.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809609)]
        bool GetObjSessao([In()] [MarshalAs(UnmanagedType.BStr)] string vChave, [In()] [Out()] [MarshalAs(UnmanagedType.Struct)] ref object obj);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809610)]
        void ZeraTimeoutBloqueio();
        
        /// <summary>
        /// Returns an untyped IDispatch, so the returned object's members are reached through late
        /// binding or a cast.
        /// </summary>
        [DispId(1745027251)]
        object pMTM {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.IDispatch)]
            [DispId(1745027251)]
            get;
        }
        
        /// <summary>
        /// The return is marshaled as a typed interface pointer, so the runtime wraps it as
        /// CAutoModulos instead of a plain object.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        [DispId(1610809611)]
        CAutoModulos CreateCAutoModulos();
        
        /// <summary>
        /// Returns the GDD interface pointer typed the same way as CreateCAutoModulos.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        [DispId(1610809612)]
        GDD CreateGDD();
        
        [DispId(1745027344)]
        bool NaoCredenGID {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027344)]
            get;
        }
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(1610809647)]
        string InfoOperadorParaRodapes();
        
        [DispId(1745027378)]
        bool AguardandoComando {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027378)]
            get;
        }
        
        /// <summary>
        /// Same typed return as CreateCAutoModulos, but it also takes an IDispatch by reference in
        /// oApp, which the component may rewrite.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        [DispId(1610809680)]
        CAutoModulos CreateCAutoModulos2([In()] [Out()] [MarshalAs(UnmanagedType.IDispatch)] ref object oApp);
        
        /// <summary>
        /// Read-only property whose value is typed and marshaled the same way as the Create
        /// methods' return.
        /// </summary>
        [DispId(1745027411)]
        CAutoModulos pAutoModulos {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.Interface)]
            [DispId(1745027411)]
            get;
        }
        
        /// <summary>
        /// A method rather than a property, returning an untyped IDispatch, whereas pWebComm2
        /// returns the typed CWebComm2 interface.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        [DispId(1610809688)]
        object cWebComm();
        
        /// <summary>
        /// Returns a VARIANT as object, so the caller must test its runtime type before use; the
        /// three strings go in by reference and may be rewritten.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Struct)]
        [DispId(1610809689)]
        object EfetuaLogonJava([In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string sCliente, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string sOperador, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string sSenha);
        
        /// <summary>
        /// Returns a VARIANT as object, whereas EfetuaLogoff returns nothing.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Struct)]
        [DispId(1610809690)]
        object EfetuaLogoffJava();
        
        /// <summary>
        /// Strings go by value, so literals can be passed directly. sFuncao has a C# default of "",
        /// which the compiler inserts at each call site that omits it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809705)]
        bool PossuiPerm2([In()] [MarshalAs(UnmanagedType.BStr)] string sWindow, [In()] [MarshalAs(UnmanagedType.BStr)] string sTransacao, [In()] [MarshalAs(UnmanagedType.BStr)] string sFuncao = "");
        
        /// <summary>
        /// sSistema goes by value and the result is a 16-bit short.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809720)]
        short GetNivelSistema([In()] [MarshalAs(UnmanagedType.BStr)] string sSistema);
        
        [DispId(1745027452)]
        bool MTMVIAREDE {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027452)]
            get;
        }
        
        /// <summary>
        /// Read-only BSTR; this interface declares no setter for it.
        /// </summary>
        [DispId(1745027453)]
        string UltimaPossuiPerm {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.BStr)]
            [DispId(1745027453)]
            get;
        }
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        [DispId(1610809730)]
        CWebComm2 pWebComm2();
        
        /// <summary>
        /// Unlike the read-only properties around it, this string is writable; its setter sends the
        /// value in only.
        /// </summary>
        [DispId(1073938829)]
        string ServidorGVP {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.BStr)]
            [DispId(1073938829)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.BStr)]
            [DispId(1073938829)]
            set;
        }
        
        /// <summary>
        /// Parameterless method returning a short, called with parentheses rather than as a
        /// property.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809739)]
        short funTipoConexao();
        
        /// <summary>
        /// Read-only and typed as enumNivelCliente, so callers receive the enum rather than a raw
        /// integer.
        /// </summary>
        [DispId(1745027472)]
        enumNivelCliente NivelCliente {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027472)]
            get;
        }
        
        /// <summary>
        /// Takes the enumAmbiente by value; nothing is copied back to the caller.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809791)]
        void SetaAmbienteOffLine([In()] enumAmbiente iAmbiente);
    }
}
