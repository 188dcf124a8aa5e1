/*
 * Declares a managed wrapper for a COM class: constructing CSysComClass asks the COM runtime to
 * create the object registered under the Guid on this class, and every call on it is forwarded to
 * that object. No member has a managed body. Properties appear as paired get_/set_ methods sharing
 * one DispId, and the other methods exchange strings, flags, arrays and COM objects with the
 * component. Data crosses the boundary through marshaling: strings as BSTR, objects as IDispatch,
 * interface pointers or VARIANT. Many parameters are ref, so the COM side can read them and also
 * overwrite the caller's variables. Events come from the source interface named in
 * ComSourceInterfaces.
 */
namespace ObveTra
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// ComImport with Guid makes `new CSysComClass()` create the registered COM object rather than
    /// a managed one. ClassInterfaceType.None means no class interface is generated, so clients
    /// reach members through the implemented interfaces. The ComSourceInterfaces string is a
    /// null-separated list closed by a double null, and here it names one event interface, which
    /// the class also implements as __CSysCom_Event.
    /// </summary>
    [ComSourceInterfaces("ObveTra.__CSysCom\0\0"), ClassInterface(ClassInterfaceType.None), Guid("997214B6-23BD-11D7-ADEA-0040A70482AC"), TypeLibType(TypeLibTypeFlags.FCanCreate), ComImport]
    public class CSysComClass : _CSysCom, CSysCom, __CSysCom_Event
    {
        /// <summary>
        /// With InternalCall and MethodCodeType.Runtime and no body, the runtime routes this call
        /// to the COM object. The getter and the setter below share DispId 1745027282, which marks
        /// them as one property. The value is a 16-bit short, so it only covers -32768 to 32767.
        /// </summary>
        [DispId(1745027282), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName]
        public virtual extern short get_TimeoutVELTADEX();
        /// <summary>
        /// The new value is passed by reference, so the argument must be an assignable variable,
        /// and the COM side may write a different value back into it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, DispId(1745027282)]
        public virtual extern void set_TimeoutVELTADEX([In, Out] ref short p0);
        /// <summary>
        /// The transaction string goes in by value as a BSTR and the result comes back as a new
        /// managed string. Unlike most methods here, the caller's own string variable is never
        /// replaced.
        /// </summary>
        [DispId(1610809555), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string EnviaString([In, MarshalAs(UnmanagedType.BStr)] string sTransacao);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809556)]
        public virtual extern void Finaliza();
        /// <summary>
        /// In COM interop, a bool in these signatures is marshaled as VARIANT_BOOL. The
        /// getter/setter pairs below follow the same shared-DispId pattern as TimeoutVELTADEX.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, DispId(1745027276)]
        public virtual extern bool get_AplicacaoGID();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, DispId(1745027276)]
        public virtual extern void set_AplicacaoGID([In, Out] ref bool p0);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, DispId(1745027275)]
        public virtual extern bool get_AplicacaoGVP();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, DispId(1745027275)]
        public virtual extern void set_AplicacaoGVP([In, Out] ref bool p0);
        [SpecialName, MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027273)]
        public virtual extern bool get_SessaoNaoGid();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, DispId(1745027273)]
        public virtual extern void set_SessaoNaoGid([In, Out] ref bool p0);
        [DispId(1745027272), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName]
        public virtual extern bool get_ModoServer();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, DispId(1745027272)]
        public virtual extern void set_ModoServer([In, Out] ref bool p0);
        /// <summary>
        /// The result is returned as a late-bound object wrapping an IDispatch pointer. Callers
        /// must cast it to a known interface or use dynamic/late binding to reach its members.
        /// </summary>
        [DispId(1745027271), SpecialName, MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        public virtual extern object get_Modulo();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, DispId(1745027271)]
        public virtual extern void set_Modulo([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object p0);
        /// <summary>
        /// sClasse must be an object that can be marshaled as IDispatch. Both strings are in/out,
        /// so the COM side may rewrite the caller's end-field and end-value variables.
        /// </summary>
        [DispId(1610809560), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void LimpaFilaH32([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object sClasse, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sCampoFim, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sValorFim);
        [DispId(1610809563), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string MtmVersao();
        /// <summary>
        /// bMSG is optional, and true is supplied when it is left out. Because the parameter is
        /// ref, an explicit argument must be a variable, and its value may change after the call.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809564)]
        public virtual extern bool EnviaTransacaoH32([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object sClasse, [Out, In, Optional, DefaultParameterValue(true)] ref bool bMSG);
        /// <summary>
        /// The two optional flags run bPas (default false) and then bMSG (default true). A single
        /// positional flag therefore lands in bPas, not bMSG. The result is a short whose meaning
        /// is set by the COM side.
        /// </summary>
        [DispId(1610809567), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern short EnviaRajadaH32([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object sClasse, [In, Out, Optional, DefaultParameterValue(false)] ref bool bPas, [Out, Optional, DefaultParameterValue(true), In] ref bool bMSG);
        /// <summary>
        /// sRespostas is a ref Array, so after the call the variable may point to a different array
        /// that the COM side filled or replaced. Pass a variable, not a temporary expression.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809568)]
        public virtual extern bool EnviaRajadaH90([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object sClasse, [In, Out] ref Array sRespostas, [Out, In, Optional, DefaultParameterValue(true)] ref bool bMSG);
        /// <summary>
        /// This is like EnviaRajadaH90 with a continuation field/value pair placed before the
        /// response array. All four leading arguments are in/out and may be rewritten.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809569)]
        public virtual extern bool EnviaRajadaH32A([In, MarshalAs(UnmanagedType.IDispatch), Out] ref object sClasse, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sCampoCont, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sValorCont, [In, Out] ref Array sRespostas, [Out, In, Optional, DefaultParameterValue(true)] ref bool bMSG);
        [DispId(1610809570), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern short gfunTranSca([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object sClasse);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809572)]
        public virtual extern void CancelaTransacao();
        /// <summary>
        /// bSCA is required and comes before the optional bMSG, so callers passing one flag set
        /// bSCA, while bMSG stays true.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809573)]
        public virtual extern bool EnviaTransacaoGen([In, MarshalAs(UnmanagedType.IDispatch), Out] ref object sClasse, [In, Out] ref bool bSCA, [Out, In, Optional, DefaultParameterValue(true)] ref bool bMSG);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809574)]
        public virtual extern void TrocaSenha();
        [DispId(1610809575), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool EfetuaLogon();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809576)]
        public virtual extern void EfetuaLogoff();
        /// <summary>
        /// IDispatchConstant means that an omitted botao is passed as a null IDispatch, wrapped by
        /// a DispatchWrapper. Omitted sFuncao is passed as an empty string. All three are ref, so
        /// explicit arguments must be variables.
        /// </summary>
        [DispId(1610809578), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool PossuiPerm([In, Out, MarshalAs(UnmanagedType.BStr)] ref string sTransacao, [Out, In, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string sFuncao, [Optional, MarshalAs(UnmanagedType.IDispatch), In, Out] [IDispatchConstant] ref object botao);
        /// <summary>
        /// All four string parameters are in/out BSTRs. Callers should not assume their variables
        /// keep the values they passed in.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809579)]
        public virtual extern void ForcaLogon([In, Out, MarshalAs(UnmanagedType.BStr)] ref string sCliente, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sOperador, [Out, In, MarshalAs(UnmanagedType.BStr)] ref string sNomeOper, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sSisClasses);
        [DispId(1610809588), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void BloquearSistema();
        [DispId(1610809594), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void LimpaFila1([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object sClasse, [Out, In, MarshalAs(UnmanagedType.BStr)] ref string sCampoFim, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sValorFim);
        /// <summary>
        /// EnviaTransacao1 and EnviaTransacao2 share one signature under different DispIds, so
        /// choosing between them changes only which COM member runs.
        /// </summary>
        [DispId(1610809595), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool EnviaTransacao1([Out, In, MarshalAs(UnmanagedType.IDispatch)] ref object sClasse, [Out, In, Optional, DefaultParameterValue(true)] ref bool bMSG);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809596)]
        public virtual extern bool EnviaTransacao2([Out, In, MarshalAs(UnmanagedType.IDispatch)] ref object sClasse, [Out, Optional, DefaultParameterValue(true), In] ref bool bMSG);
        /// <summary>
        /// Unlike EnviaRajadaH32, this method has bPas as its only optional flag and takes no bMSG.
        /// </summary>
        [DispId(1610809597), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern short EnviaRajada1([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object sClasse, [Out, In, Optional, DefaultParameterValue(false)] ref bool bPas);
        /// <summary>
        /// This takes no optional flags, unlike EnviaRajadaH90. The response array is in/out in the
        /// same way.
        /// </summary>
        [DispId(1610809598), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool EnviaRajada2([Out, In, MarshalAs(UnmanagedType.IDispatch)] ref object sClasse, [In, Out] ref Array sRespostas);
        [DispId(1610809599), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool EnviaRajada1A([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object sClasse, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sCampoCont, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sValorCont, [In, Out] ref Array sRespostas);
        /// <summary>
        /// Two optional flags have different defaults: bMSG is true and bVELTADEX is false. Swapping
        /// them when calling positionally changes behaviour.
        /// </summary>
        [DispId(1610809600), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool EnviaTransacaoH90([In, MarshalAs(UnmanagedType.IDispatch), Out] ref object classe, [Out, In, Optional, DefaultParameterValue(true)] ref bool bMSG, [Optional, DefaultParameterValue(false), Out, In] ref bool bVELTADEX);
        /// <summary>
        /// ValidaCredenciado, ValidaCredenciado2 and ChecarVersoes have identical signatures and
        /// are told apart only by DispId. Both strings are ref and may be rewritten by the call.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809604)]
        public virtual extern bool ValidaCredenciado([In, Out, MarshalAs(UnmanagedType.BStr)] ref string sAplicacao, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sVersao);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809605)]
        public virtual extern bool ValidaCredenciado2([In, Out, MarshalAs(UnmanagedType.BStr)] ref string sAplicacao, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sVersao);
        [DispId(1610809606), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool ChecarVersoes([In, Out, MarshalAs(UnmanagedType.BStr)] ref string sAplicacao, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sVersao);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809607)]
        public virtual extern void DelObjSessao([In, MarshalAs(UnmanagedType.BStr)] string vChave);
        /// <summary>
        /// obj is marshaled as VARIANT, so any VARIANT-compatible value can be stored under the
        /// string key vChave. It is passed by ref, so the call may also change the caller's
        /// variable.
        /// </summary>
        [DispId(1610809608), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool SetObjSessao([In, MarshalAs(UnmanagedType.BStr)] string vChave, [In, MarshalAs(UnmanagedType.Struct), Out] ref object obj);
        /// <summary>
        /// The stored value comes back through the ref obj argument as a VARIANT-converted object.
        /// The bool result tells the caller whether to use it.
        /// </summary>
        [DispId(1610809609), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool GetObjSessao([In, MarshalAs(UnmanagedType.BStr)] string vChave, [Out, MarshalAs(UnmanagedType.Struct), In] ref object obj);
        [DispId(1610809610), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void ZeraTimeoutBloqueio();
        /// <summary>
        /// The return value is a typed interface pointer, so the caller gets a CAutoModulos wrapper
        /// without casting. CreateGDD and CreateCAutoModulos2 return their results the same way.
        /// </summary>
        [DispId(1610809611), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern CAutoModulos CreateCAutoModulos();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809612)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern GDD CreateGDD();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809647)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string InfoOperadorParaRodapes();
        [DispId(1610809680), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern CAutoModulos CreateCAutoModulos2([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oApp);
        /// <summary>
        /// This returns an untyped IDispatch object, while pWebComm2 returns a typed CWebComm2
        /// interface.
        /// </summary>
        [DispId(1610809688), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        public virtual extern object cWebComm();
        /// <summary>
        /// The result is a VARIANT converted to object, so its runtime type depends on what the COM
        /// side returns. Callers must check that type before they use the value.
        /// </summary>
        [DispId(1610809689), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.Struct)]
        public virtual extern object EfetuaLogonJava([In, Out, MarshalAs(UnmanagedType.BStr)] ref string sCliente, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sOperador, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sSenha);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809690)]
        [return: MarshalAs(UnmanagedType.Struct)]
        public virtual extern object EfetuaLogoffJava();
        /// <summary>
        /// Unlike PossuiPerm, the strings go in by value and sFuncao has a C# default of "".
        /// Literals can be passed directly, and the caller's variables are never rewritten.
        /// </summary>
        [DispId(1610809705), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool PossuiPerm2([In, MarshalAs(UnmanagedType.BStr)] string sWindow, [In, MarshalAs(UnmanagedType.BStr)] string sTransacao, [MarshalAs(UnmanagedType.BStr), In] string sFuncao = "");
        [DispId(1610809720), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern short GetNivelSistema([MarshalAs(UnmanagedType.BStr), In] string sSistema);
        [DispId(1610809730), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern CWebComm2 pWebComm2();
        [DispId(1610809739), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern short funTipoConexao();
        /// <summary>
        /// The enum value is passed by value and marshaled as its underlying integer.
        /// </summary>
        [DispId(1610809791), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void SetaAmbienteOffLine([In] enumAmbiente iAmbiente);
    }
}
