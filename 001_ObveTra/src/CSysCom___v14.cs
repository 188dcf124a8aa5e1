/*
 * Declares the managed binding for a COM automation object: read-only and read-write properties,
 * plus methods that pass strings, dispatch objects, arrays and optional flags to the COM side.
 * Each member is an InternalCall stub with a DispId, so the runtime forwards every call to the COM
 * object. Strings travel as BSTR, objects as IDispatch or VARIANT, and arrays as SAFEARRAY. No
 * InterfaceType attribute is given, so the runtime treats the interface as dual and binds members
 * to vtable slots in declaration order. For that reason, members must not be reordered, inserted
 * or removed.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace ObveTra
{
    /// <summary>
    /// Casting a COM object to this interface makes the runtime call QueryInterface with this GUID,
    /// so the GUID must match the IID the COM server registers; if it does not, the cast throws
    /// InvalidCastException.
    /// </summary>
    [ComImport]
    [Guid("12A56BAE-F749-479B-9BCE-FFE017C082F0")]
    [TypeLibType(TypeLibTypeFlags.FDispatchable)]
    public interface CSysCom___v14
    {
        /// <summary>
        /// In COM interop, bool defaults to VARIANT_BOOL marshaling, so the COM side sees -1 for
        /// true and 0 for false in these flag properties.
        /// </summary>
        [DispId(0x400300B9)]
        bool BaixarVersao { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(0x400300B9)] get; [MethodImpl(MethodImplOptions.InternalCall)] [DispId(0x400300B9)] [param: In] set; }

        [DispId(0x400300BA)]
        bool SOE { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(0x400300BA)] get; [MethodImpl(MethodImplOptions.InternalCall)] [DispId(0x400300BA)] [param: In] set; }

        /// <summary>
        /// The runtime allocates a BSTR copy on each set and converts and frees the BSTR returned
        /// on each get; a null string travels as a null BSTR.
        /// </summary>
        [DispId(0x400300BB)]
        string MsgCancel { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(0x400300BB)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall)] [DispId(0x400300BB)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }

        [DispId(0x400300BC)]
        string MsgTransmissao { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(0x400300BC)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall)] [DispId(0x400300BC)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }

        [DispId(0x400300BD)]
        string AppTitle { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(0x400300BD)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall)] [DispId(0x400300BD)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }

        [DispId(0x400300BE)]
        string WindowPadrao { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(0x400300BE)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall)] [DispId(0x400300BE)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }

        [DispId(0x400300BF)]
        bool TransCancelada { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(0x400300BF)] get; [MethodImpl(MethodImplOptions.InternalCall)] [DispId(0x400300BF)] [param: In] set; }

        /// <summary>
        /// The getter hands back the dispatch object as a plain object, so its members are reached
        /// late-bound or after a cast to a known interface.
        /// </summary>
        [DispId(0x400300C0)]
        object MDIApp { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(0x400300C0)] [return: MarshalAs(UnmanagedType.IDispatch)] get; [MethodImpl(MethodImplOptions.InternalCall)] [DispId(0x400300C0)] [param: In, MarshalAs(UnmanagedType.IDispatch)] set; }

        /// <summary>
        /// TimeoutVELTADEX has no C# property because its setter takes a ref short, which property
        /// syntax cannot express. The pair is declared as two SpecialName methods sharing one
        /// DispId, and callers invoke get_TimeoutVELTADEX and set_TimeoutVELTADEX by name.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(0x680300D2)]
        short get_TimeoutVELTADEX();
        /// <summary>
        /// The value is a 16-bit short, so it ranges from -32768 to 32767. Because the parameter is
        /// in/out, the variable passed can hold a different value after the call.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(0x680300D2)]
        void set_TimeoutVELTADEX([In, Out] ref short p0);

        /// <summary>
        /// Only a getter is declared, so assigning NumeroIP does not compile.
        /// </summary>
        [DispId(0x680300D1)]
        string NumeroIP { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(0x680300D1)] [return: MarshalAs(UnmanagedType.BStr)] get; }

        [DispId(0x680300D0)]
        bool MostraTela { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(0x680300D0)] get; [MethodImpl(MethodImplOptions.InternalCall)] [DispId(0x680300D0)] [param: In] set; }

        /// <summary>
        /// sTransacao goes in by value as a BSTR and the result comes back as a new string, so
        /// unlike the ref-based send methods, the caller's variable is never replaced.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x600300D3)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string EnviaString([In, MarshalAs(UnmanagedType.BStr)] string sTransacao);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x600300D4)]
        void Finaliza();

        [DispId(0x680300CF)]
        bool CalmetecLogado { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(0x680300CF)] get; }

        [DispId(0x680300CE)]
        bool TeltalixLogado { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(0x680300CE)] get; }

        /// <summary>
        /// The enum crosses COM as its underlying integer, so a number the COM side returns outside
        /// the declared members still arrives as an undeclared enum value.
        /// </summary>
        [DispId(0x680300CD)]
        enumAmbiente Ambiente { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(0x680300CD)] get; }

        /// <summary>
        /// Same get_/set_ split as TimeoutVELTADEX, because the setter takes a ref bool. Both methods
        /// share DispId 0x680300CC and must stay paired.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(0x680300CC)]
        bool get_AplicacaoGID();
        /// <summary>
        /// The setter receives a pointer to a VARIANT_BOOL and copies the value back after the
        /// call, so pass a variable whose value may change.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(0x680300CC)]
        void set_AplicacaoGID([In, Out] ref bool p0);

        /// <summary>
        /// Uses the same split as the AplicacaoGID pair; the getter and setter must carry the same
        /// DispId, or the setter would address a different member.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(0x680300CB)]
        bool get_AplicacaoGVP();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(0x680300CB)]
        void set_AplicacaoGVP([In, Out] ref bool p0);

        [DispId(0x680300CA)]
        bool RENPAC { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(0x680300CA)] get; }

        /// <summary>
        /// The SessaoNaoGid and ModoServer pairs follow the same get_/set_ pattern with a ref bool
        /// setter.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(0x680300C9)]
        bool get_SessaoNaoGid();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(0x680300C9)]
        void set_SessaoNaoGid([In, Out] ref bool p0);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(0x680300C8)]
        bool get_ModoServer();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(0x680300C8)]
        void set_ModoServer([In, Out] ref bool p0);

        /// <summary>
        /// get_Modulo returns an IDispatch as object; with the by-ref setter below, it forms
        /// another split property instead of a C# property.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(0x680300C7)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        object get_Modulo();
        /// <summary>
        /// Because p0 is in/out, the caller's variable may refer to a different object wrapper
        /// after the call than the one passed in.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(0x680300C7)]
        void set_Modulo([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object p0);

        [DispId(0x680300C6)]
        string ClienteMTM { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(0x680300C6)] [return: MarshalAs(UnmanagedType.BStr)] get; }

        /// <summary>
        /// All three arguments are in/out. Under C# COM interop rules a caller may omit ref here;
        /// the compiler then passes temporaries, and any values written back are discarded.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x600300D8)]
        void LimpaFilaH32([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object sClasse, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sCampoFim, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sValorFim);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x600300DB)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string MtmVersao();
        /// <summary>
        /// bMSG is optional. If the call is written as EnviaTransacaoH32(ref c), the compiler
        /// passes a temporary set to true, and anything the COM side writes into it is lost.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x600300DC)]
        bool EnviaTransacaoH32([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object sClasse, [In, Out, Optional, DefaultParameterValue(true)] ref bool bMSG);
        /// <summary>
        /// Returns a short rather than a bool. Omitting both optional flags calls it with bPas
        /// false and bMSG true.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x600300DF)]
        short EnviaRajadaH32([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object sClasse, [In, Out, Optional, DefaultParameterValue(false)] ref bool bPas, [In, Out, Optional, DefaultParameterValue(true)] ref bool bMSG);
        /// <summary>
        /// sRespostas crosses as a SAFEARRAY in both directions. Read results from the variable
        /// after the call, since the COM side may hand back a different array than the one passed.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x600300E0)]
        bool EnviaRajadaH90([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object sClasse, [In, Out] ref Array sRespostas, [In, Out, Optional, DefaultParameterValue(true)] ref bool bMSG);
        /// <summary>
        /// Only the trailing bMSG is optional, so the first four arguments must always be supplied,
        /// in order: the dispatch object, sCampoCont, sValorCont and the array.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x600300E1)]
        bool EnviaRajadaH32A([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object sClasse, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sCampoCont, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sValorCont, [In, Out] ref Array sRespostas, [In, Out, Optional, DefaultParameterValue(true)] ref bool bMSG);
        /// <summary>
        /// Takes only the dispatch object and returns a short, with no message flag.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x600300E2)]
        short gfunTranSca([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object sClasse);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x600300E4)]
        void CancelaTransacao();
        /// <summary>
        /// bSCA has no default and must be passed; only bMSG, defaulting to true, may be omitted.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x600300E5)]
        bool EnviaTransacaoGen([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object sClasse, [In, Out] ref bool bSCA, [In, Out, Optional, DefaultParameterValue(true)] ref bool bMSG);

        /// <summary>
        /// This run of members from Fone through Logando declares getters only, so none of these
        /// values can be assigned through this interface.
        /// </summary>
        [DispId(0x680300C5)]
        string Fone { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(0x680300C5)] [return: MarshalAs(UnmanagedType.BStr)] get; }

        [DispId(0x680300C4)]
        string CGC { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(0x680300C4)] [return: MarshalAs(UnmanagedType.BStr)] get; }

        [DispId(0x680300C3)]
        string Hora { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(0x680300C3)] [return: MarshalAs(UnmanagedType.BStr)] get; }

        [DispId(0x680300C2)]
        string SAMD { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(0x680300C2)] [return: MarshalAs(UnmanagedType.BStr)] get; }

        /// <summary>
        /// The int members CEP, CodLogr and CodMunic map to 32-bit COM long values.
        /// </summary>
        [DispId(0x680300C1)]
        int CEP { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(0x680300C1)] get; }

        [DispId(0x680300C0)]
        string Compl { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(0x680300C0)] [return: MarshalAs(UnmanagedType.BStr)] get; }

        [DispId(0x680300BF)]
        string Nro { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(0x680300BF)] [return: MarshalAs(UnmanagedType.BStr)] get; }

        [DispId(0x680300BE)]
        int CodLogr { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(0x680300BE)] get; }

        [DispId(0x680300BD)]
        int CodMunic { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(0x680300BD)] get; }

        [DispId(0x680300BC)]
        string RzSocial { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(0x680300BC)] [return: MarshalAs(UnmanagedType.BStr)] get; }

        [DispId(0x680300BB)]
        string Cliente { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(0x680300BB)] [return: MarshalAs(UnmanagedType.BStr)] get; }

        [DispId(0x680300BA)]
        string Operador { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(0x680300BA)] [return: MarshalAs(UnmanagedType.BStr)] get; }

        [DispId(0x680300B9)]
        string NomeOperador { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(0x680300B9)] [return: MarshalAs(UnmanagedType.BStr)] get; }

        [DispId(0x680300B8)]
        string Setor { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(0x680300B8)] [return: MarshalAs(UnmanagedType.BStr)] get; }

        [DispId(0x680300B7)]
        bool Logado { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(0x680300B7)] get; }

        [DispId(0x680300B6)]
        bool Logando { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(0x680300B6)] get; }

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x600300E6)]
        void TrocaSenha();
        /// <summary>
        /// Returns a bool. EfetuaLogoff and TrocaSenha below return nothing, so any outcome of
        /// those calls has to be read from other members.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x600300E7)]
        bool EfetuaLogon();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x600300E8)]
        void EfetuaLogoff();
        /// <summary>
        /// sFuncao defaults to an empty string when omitted. botao is an optional IDispatch marked
        /// IDispatchConstant, so leaving it out passes a null dispatch value instead of
        /// Type.Missing.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x600300EA)]
        bool PossuiPerm([In, Out, MarshalAs(UnmanagedType.BStr)] ref string sTransacao, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string sFuncao, [In, Out, Optional, MarshalAs(UnmanagedType.IDispatch), IDispatchConstant] ref object botao);
        /// <summary>
        /// Takes four in/out BSTRs, unlike EfetuaLogonJava, which takes three; each may come back
        /// changed.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x600300EB)]
        void ForcaLogon([In, Out, MarshalAs(UnmanagedType.BStr)] ref string sCliente, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sOperador, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sNomeOper, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sSisClasses);

        [DispId(0x680300B5)]
        string Classes { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(0x680300B5)] [return: MarshalAs(UnmanagedType.BStr)] get; }

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x600300F4)]
        void BloquearSistema();
        /// <summary>
        /// Same signature as LimpaFilaH32; only the DispId and vtable slot separate the two.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x600300FA)]
        void LimpaFila1([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object sClasse, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sCampoFim, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sValorFim);
        /// <summary>
        /// EnviaTransacao1 and EnviaTransacao2 have identical signatures, so swapping their
        /// declarations would silently swap which one the runtime calls.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x600300FB)]
        bool EnviaTransacao1([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object sClasse, [In, Out, Optional, DefaultParameterValue(true)] ref bool bMSG);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x600300FC)]
        bool EnviaTransacao2([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object sClasse, [In, Out, Optional, DefaultParameterValue(true)] ref bool bMSG);
        /// <summary>
        /// Like EnviaRajadaH32 but with no bMSG flag; bPas defaults to false.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x600300FD)]
        short EnviaRajada1([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object sClasse, [In, Out, Optional, DefaultParameterValue(false)] ref bool bPas);
        /// <summary>
        /// Same array contract as EnviaRajadaH90 but without the optional bMSG flag.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x600300FE)]
        bool EnviaRajada2([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object sClasse, [In, Out] ref Array sRespostas);
        /// <summary>
        /// Mirrors EnviaRajadaH32A without bMSG, so all four arguments are required.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x600300FF)]
        bool EnviaRajada1A([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object sClasse, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sCampoCont, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sValorCont, [In, Out] ref Array sRespostas);
        /// <summary>
        /// Note the defaults: bMSG is true and bVELTADEX is false. Both are optional ref bools.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60030100)]
        bool EnviaTransacaoH90([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object classe, [In, Out, Optional, DefaultParameterValue(true)] ref bool bMSG, [In, Out, Optional, DefaultParameterValue(false)] ref bool bVELTADEX);
        /// <summary>
        /// ValidaCredenciado, ValidaCredenciado2 and ChecarVersoes share one signature, two in/out
        /// BSTRs returning bool, and differ only by DispId and slot.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60030104)]
        bool ValidaCredenciado([In, Out, MarshalAs(UnmanagedType.BStr)] ref string sAplicacao, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sVersao);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60030105)]
        bool ValidaCredenciado2([In, Out, MarshalAs(UnmanagedType.BStr)] ref string sAplicacao, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sVersao);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60030106)]
        bool ChecarVersoes([In, Out, MarshalAs(UnmanagedType.BStr)] ref string sAplicacao, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sVersao);
        /// <summary>
        /// The key is passed by value as a BSTR; nothing is written back.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60030107)]
        void DelObjSessao([In, MarshalAs(UnmanagedType.BStr)] string vChave);
        /// <summary>
        /// UnmanagedType.Struct marshals obj as a VARIANT, so any value that fits in a VARIANT can
        /// be stored under vChave; the argument is in/out and may be replaced.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60030108)]
        bool SetObjSessao([In, MarshalAs(UnmanagedType.BStr)] string vChave, [In, Out, MarshalAs(UnmanagedType.Struct)] ref object obj);
        /// <summary>
        /// Like SetObjSessao, obj crosses as an in/out VARIANT; the bool result and the updated obj
        /// are both available to the caller.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60030109)]
        bool GetObjSessao([In, MarshalAs(UnmanagedType.BStr)] string vChave, [In, Out, MarshalAs(UnmanagedType.Struct)] ref object obj);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x6003010A)]
        void ZeraTimeoutBloqueio();

        /// <summary>
        /// Read-only IDispatch, returned as a plain object.
        /// </summary>
        [DispId(0x680300B3)]
        object pMTM { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(0x680300B3)] [return: MarshalAs(UnmanagedType.IDispatch)] get; }

        /// <summary>
        /// MarshalAs Interface returns the pointer already typed as CAutoModulos, unlike the
        /// IDispatch-returning members, which come back as object.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x6003010B)]
        [return: MarshalAs(UnmanagedType.Interface)]
        CAutoModulos CreateCAutoModulos();
        /// <summary>
        /// Returns a typed GDD interface pointer in the same way.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x6003010C)]
        [return: MarshalAs(UnmanagedType.Interface)]
        GDD CreateGDD();

        [DispId(0x68030110)]
        bool NaoCredenGID { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(0x68030110)] get; }

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x6003012F)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string InfoOperadorParaRodapes();

        [DispId(0x68030132)]
        bool AguardandoComando { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(0x68030132)] get; }

        /// <summary>
        /// oApp is an in/out IDispatch, so the variable passed may refer to a different object
        /// afterwards.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60030150)]
        [return: MarshalAs(UnmanagedType.Interface)]
        CAutoModulos CreateCAutoModulos2([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oApp);

        /// <summary>
        /// Read-only property typed as CAutoModulos, in contrast to the two factory methods above
        /// it.
        /// </summary>
        [DispId(0x68030153)]
        CAutoModulos pAutoModulos { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(0x68030153)] [return: MarshalAs(UnmanagedType.Interface)] get; }

        /// <summary>
        /// Despite the property-like name, this is a method returning an untyped IDispatch;
        /// pWebComm2 below returns a typed CWebComm2 instead.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60030158)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        object cWebComm();
        /// <summary>
        /// The three BSTRs are in/out, and the result is a VARIANT returned as object, so the
        /// caller has to inspect its runtime type.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60030159)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object EfetuaLogonJava([In, Out, MarshalAs(UnmanagedType.BStr)] ref string sCliente, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sOperador, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sSenha);
        /// <summary>
        /// Takes no arguments and returns a VARIANT as object.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x6003015A)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object EfetuaLogoffJava();
        /// <summary>
        /// Unlike PossuiPerm, every argument is an in-only BSTR with a plain C# default, so nothing
        /// is written back and no temporaries are needed.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60030169)]
        bool PossuiPerm2([In, MarshalAs(UnmanagedType.BStr)] string sWindow, [In, MarshalAs(UnmanagedType.BStr)] string sTransacao, [In, MarshalAs(UnmanagedType.BStr)] string sFuncao = "");
        /// <summary>
        /// sSistema goes in by value and a short comes back.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60030178)]
        short GetNivelSistema([In, MarshalAs(UnmanagedType.BStr)] string sSistema);

        [DispId(0x6803017C)]
        bool MTMVIAREDE { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(0x6803017C)] get; }

        /// <summary>
        /// Read-only BSTR with no setter.
        /// </summary>
        [DispId(0x6803017D)]
        string UltimaPossuiPerm { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(0x6803017D)] [return: MarshalAs(UnmanagedType.BStr)] get; }

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60030182)]
        [return: MarshalAs(UnmanagedType.Interface)]
        CWebComm2 pWebComm2();

        /// <summary>
        /// Read-write BSTR, the same marshaling as the other settable strings near the top.
        /// </summary>
        [DispId(0x4003018D)]
        string ServidorGVP { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(0x4003018D)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall)] [DispId(0x4003018D)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }

        /// <summary>
        /// A method returning a short, not a property.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x6003018B)]
        short funTipoConexao();

        /// <summary>
        /// Read-only enum, crossing COM as its underlying integer like Ambiente.
        /// </summary>
        [DispId(0x68030190)]
        enumNivelCliente NivelCliente { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(0x68030190)] get; }

        /// <summary>
        /// iAmbiente goes in by value. Ambiente has no setter, so this is the only member here that
        /// accepts an enumAmbiente.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x600301BF)]
        void SetaAmbienteOffLine([In] enumAmbiente iAmbiente);
    }
}
