/*
 * Declares the members of a COM class from the ObveTra type library so that managed code can read
 * and set its properties and call its methods. The interface is ComImport and has no InterfaceType
 * attribute, so the runtime treats it as dual and binds calls through the vtable. That means the
 * member order here must match the type library exactly: inserting, removing or reordering a
 * member shifts every later slot. DispIds come into play when the object is late-bound through
 * IDispatch. Strings cross as BSTRs and bools as VARIANT_BOOL, while objects cross as IDispatch,
 * interface or VARIANT pointers, as each attribute states.
 */
namespace ObveTra
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <remarks>
    /// The CSysCom___v5 interface exposes members from following typelibrary(s) 
    /// ObveTra, Version 4.96
    /// </remarks>
    [ComImport, TypeLibType(0x10), Guid("31FB3351-1449-415E-AEA8-59EE316EF704")]
    public interface CSysCom___v5
    {
        /// <summary>
        /// This is declared as a normal property because its setter takes the value by value. A
        /// bool here marshals as a VARIANT_BOOL, so the native side sees true as -1 and false as 0.
        /// </summary>
        [DispId(0x400300B9)]
        bool BaixarVersao
        {
            get;
            [param: In]
            set;
        }

        [DispId(0x400300BA)]
        bool SOE
        {
            get;
            [param: In]
            set;
        }

        /// <summary>
        /// The string crosses as a BSTR in both directions. To change the object's value, assign
        /// the property; editing a managed string cannot affect it.
        /// </summary>
        [DispId(0x400300BB)]
        string MsgCancel
        {
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [param: In, MarshalAs(UnmanagedType.BStr)]
            set;
        }

        [DispId(0x400300BC)]
        string MsgTransmissao
        {
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [param: In, MarshalAs(UnmanagedType.BStr)]
            set;
        }

        [DispId(0x400300BD)]
        string AppTitle
        {
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [param: In, MarshalAs(UnmanagedType.BStr)]
            set;
        }

        [DispId(0x400300BE)]
        string WindowPadrao
        {
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [param: In, MarshalAs(UnmanagedType.BStr)]
            set;
        }

        [DispId(0x400300BF)]
        bool TransCancelada
        {
            get;
            [param: In]
            set;
        }

        /// <summary>
        /// Both accessors pass the object as an IDispatch pointer, so whatever is assigned must be
        /// reachable through IDispatch for the call to marshal.
        /// </summary>
        [DispId(0x400300C0)]
        object MDIApp
        {
            [return: MarshalAs(UnmanagedType.IDispatch)]
            get;
            [param: In, MarshalAs(UnmanagedType.IDispatch)]
            set;
        }

        /// <summary>
        /// TimeoutVELTADEX is a get_/set_ method pair under one DispId rather than a property,
        /// because its setter takes the short by reference. SpecialName marks the pair as property
        /// accessors. Read it with get_TimeoutVELTADEX() and write it by passing a short variable
        /// to set_TimeoutVELTADEX.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x680300D2)]
        short get_TimeoutVELTADEX();

        /// <summary>
        /// The value is [In, Out], so the callee can write a different short back into the caller's
        /// variable. For example, a local holding 30 may hold another number after the call.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x680300D2)]
        void set_TimeoutVELTADEX([In, Out] ref short value);

        /// <summary>
        /// Only a getter exists, so this interface offers no way to assign the value.
        /// </summary>
        [DispId(0x680300D1)]
        string NumeroIP
        {
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }

        [DispId(0x680300D0)]
        bool MostraTela
        {
            get;
            [param: In]
            set;
        }

        /// <summary>
        /// This method takes a plain string by value and returns a string, both as BSTRs. That
        /// differs from the Envia* methods, which take an IDispatch class by reference. Nothing is
        /// written back to the caller's argument.
        /// </summary>
        [DispId(0x600300D3)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string EnviaString([MarshalAs(UnmanagedType.BStr), In] string sTransacao);

        [DispId(0x600300D4)]
        void Finaliza();

        [DispId(0x680300CF)]
        bool CalmetecLogado
        {
            get;
        }

        [DispId(0x680300CE)]
        bool TeltalixLogado
        {
            get;
        }

        [DispId(0x680300CD)]
        enumAmbiente Ambiente
        {
            get;
        }

        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x680300CC)]
        bool get_AplicacaoGID();

        /// <summary>
        /// Like TimeoutVELTADEX, AplicacaoGID is exposed as a raw accessor pair because the setter's
        /// argument is by reference; assign through a local variable, not a constant.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x680300CC)]
        void set_AplicacaoGID([In, Out] ref bool value);

        /// <summary>
        /// AplicacaoGVP uses the same accessor-pair pattern as AplicacaoGID, and so do SessaoNaoGid
        /// and ModoServer below. Call get_ to read, and pass a bool variable to set_ to write.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x680300CB)]
        bool get_AplicacaoGVP();

        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x680300CB)]
        void set_AplicacaoGVP([In, Out] ref bool value);

        [DispId(0x680300CA)]
        bool RENPAC
        {
            get;
        }

        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x680300C9)]
        bool get_SessaoNaoGid();

        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x680300C9)]
        void set_SessaoNaoGid([In, Out] ref bool value);

        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x680300C8)]
        bool get_ModoServer();

        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x680300C8)]
        void set_ModoServer([In, Out] ref bool value);

        /// <summary>
        /// Modulo is an accessor pair over an IDispatch object. get_Modulo returns an IDispatch
        /// pointer, and set_Modulo takes the object variable by reference, so the callee may
        /// replace the caller's reference.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x680300C7)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        object get_Modulo();

        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x680300C7)]
        void set_Modulo([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object value);

        [DispId(0x680300C6)]
        string ClienteMTM
        {
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }

        /// <summary>
        /// All three arguments are [In, Out] by reference, so values the COM side writes back land
        /// in the caller's variables. C# lets callers of a ComImport interface omit the ref
        /// keyword. When they do, temporaries are passed and any written-back values are lost.
        /// </summary>
        [DispId(0x600300D8)]
        void LimpaFilaH32([MarshalAs(UnmanagedType.IDispatch), In, Out] ref object sClasse, [MarshalAs(UnmanagedType.BStr), In, Out] ref string sCampoFim, [MarshalAs(UnmanagedType.BStr), In, Out] ref string sValorFim);

        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(0x600300DB)]
        string MtmVersao();

        /// <summary>
        /// bMSG is an optional by-reference bool that defaults to true, so a call with only sClasse
        /// passes true. Pass a bool variable to read back any value the COM side leaves in it.
        /// </summary>
        [DispId(0x600300DC)]
        bool EnviaTransacaoH32([MarshalAs(UnmanagedType.IDispatch), In, Out] ref object sClasse, [In, Out, Optional, DefaultParameterValue(true)] ref bool bMSG);

        /// <summary>
        /// This sender returns a short, unlike the bool-returning ones. When omitted, bPas defaults
        /// to false and bMSG to true.
        /// </summary>
        [DispId(0x600300DF)]
        short EnviaRajadaH32([MarshalAs(UnmanagedType.IDispatch), In, Out] ref object sClasse, [In, Out, Optional, DefaultParameterValue(false)] ref bool bPas, [In, Out, Optional, DefaultParameterValue(true)] ref bool bMSG);

        /// <summary>
        /// sRespostas is a SAFEARRAY marshaled as System.Array by reference. The COM side can fill
        /// or replace it, and the caller sees the result in its variable after the call.
        /// </summary>
        [DispId(0x600300E0)]
        bool EnviaRajadaH90([MarshalAs(UnmanagedType.IDispatch), In, Out] ref object sClasse, [In, Out] ref Array sRespostas, [In, Out, Optional, DefaultParameterValue(true)] ref bool bMSG);

        /// <summary>
        /// This method pairs the sCampoCont/sValorCont strings with the by-reference sRespostas
        /// array. All four can come back changed in the caller's variables.
        /// </summary>
        [DispId(0x600300E1)]
        bool EnviaRajadaH32A([MarshalAs(UnmanagedType.IDispatch), In, Out] ref object sClasse, [MarshalAs(UnmanagedType.BStr), In, Out] ref string sCampoCont, [MarshalAs(UnmanagedType.BStr), In, Out] ref string sValorCont, [In, Out] ref Array sRespostas, [In, Out, Optional, DefaultParameterValue(true)] ref bool bMSG);

        [DispId(0x600300E2)]
        short gfunTranSca([MarshalAs(UnmanagedType.IDispatch), In, Out] ref object sClasse);

        [DispId(0x600300E4)]
        void CancelaTransacao();

        /// <summary>
        /// bSCA is a required by-reference bool, so callers must supply a bool variable for it.
        /// Only bMSG is optional, defaulting to true.
        /// </summary>
        [DispId(0x600300E5)]
        bool EnviaTransacaoGen([MarshalAs(UnmanagedType.IDispatch), In, Out] ref object sClasse, [In, Out] ref bool bSCA, [In, Out, Optional, DefaultParameterValue(true)] ref bool bMSG);

        [DispId(0x680300C5)]
        string Fone
        {
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }

        [DispId(0x680300C4)]
        string CGC
        {
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }

        [DispId(0x680300C3)]
        string Hora
        {
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }

        [DispId(0x680300C2)]
        string SAMD
        {
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }

        [DispId(0x680300C1)]
        int CEP
        {
            get;
        }

        [DispId(0x680300C0)]
        string Compl
        {
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }

        [DispId(0x680300BF)]
        string Nro
        {
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }

        [DispId(0x680300BE)]
        int CodLogr
        {
            get;
        }

        [DispId(0x680300BD)]
        int CodMunic
        {
            get;
        }

        [DispId(0x680300BC)]
        string RzSocial
        {
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }

        [DispId(0x680300BB)]
        string Cliente
        {
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }

        [DispId(0x680300BA)]
        string Operador
        {
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }

        [DispId(0x680300B9)]
        string NomeOperador
        {
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }

        [DispId(0x680300B8)]
        string Setor
        {
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }

        [DispId(0x680300B7)]
        bool Logado
        {
            get;
        }

        [DispId(0x680300B6)]
        bool Logando
        {
            get;
        }

        [DispId(0x600300E6)]
        void TrocaSenha();

        [DispId(0x600300E7)]
        bool EfetuaLogon();

        [DispId(0x600300E8)]
        void EfetuaLogoff();

        /// <summary>
        /// sFuncao may be omitted. botao carries IDispatchConstant, so omitting it passes a
        /// DispatchWrapper around null, which reaches the COM side as a null IDispatch.
        /// </summary>
        [DispId(0x600300EA)]
        bool PossuiPerm([MarshalAs(UnmanagedType.BStr), In, Out] ref string sTransacao, [MarshalAs(UnmanagedType.BStr), DefaultParameterValue(""), In, Out, Optional] ref string sFuncao, [MarshalAs(UnmanagedType.IDispatch), In, Out, Optional, IDispatchConstant] ref object botao);

        /// <summary>
        /// All four strings pass by reference as BSTRs, so each can come back changed in the
        /// caller's variables.
        /// </summary>
        [DispId(0x600300EB)]
        void ForcaLogon([MarshalAs(UnmanagedType.BStr), In, Out] ref string sCliente, [MarshalAs(UnmanagedType.BStr), In, Out] ref string sOperador, [MarshalAs(UnmanagedType.BStr), In, Out] ref string sNomeOper, [MarshalAs(UnmanagedType.BStr), In, Out] ref string sSisClasses);

        [DispId(0x680300B5)]
        string Classes
        {
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }

        [DispId(0x600300F4)]
        void BloquearSistema();

        /// <summary>
        /// This has the same signature as LimpaFilaH32 but is bound to a different DispId and
        /// vtable slot.
        /// </summary>
        [DispId(0x600300FA)]
        void LimpaFila1([MarshalAs(UnmanagedType.IDispatch), In, Out] ref object sClasse, [MarshalAs(UnmanagedType.BStr), In, Out] ref string sCampoFim, [MarshalAs(UnmanagedType.BStr), In, Out] ref string sValorFim);

        [DispId(0x600300FB)]
        bool EnviaTransacao1([MarshalAs(UnmanagedType.IDispatch), In, Out] ref object sClasse, [In, Out, Optional, DefaultParameterValue(true)] ref bool bMSG);

        [DispId(0x600300FC)]
        bool EnviaTransacao2([MarshalAs(UnmanagedType.IDispatch), In, Out] ref object sClasse, [In, Out, Optional, DefaultParameterValue(true)] ref bool bMSG);

        /// <summary>
        /// Unlike EnviaRajadaH32, this method has no bMSG parameter. Only bPas is optional,
        /// defaulting to false.
        /// </summary>
        [DispId(0x600300FD)]
        short EnviaRajada1([MarshalAs(UnmanagedType.IDispatch), In, Out] ref object sClasse, [In, Out, Optional, DefaultParameterValue(false)] ref bool bPas);

        /// <summary>
        /// sRespostas is required here rather than optional. As in EnviaRajadaH90, it is written
        /// back by reference.
        /// </summary>
        [DispId(0x600300FE)]
        bool EnviaRajada2([MarshalAs(UnmanagedType.IDispatch), In, Out] ref object sClasse, [In, Out] ref Array sRespostas);

        [DispId(0x600300FF)]
        bool EnviaRajada1A([MarshalAs(UnmanagedType.IDispatch), In, Out] ref object sClasse, [MarshalAs(UnmanagedType.BStr), In, Out] ref string sCampoCont, [MarshalAs(UnmanagedType.BStr), In, Out] ref string sValorCont, [In, Out] ref Array sRespostas);

        /// <summary>
        /// This is the only single-transaction sender with a third optional flag: bVELTADEX defaults to
        /// false, bMSG to true.
        /// </summary>
        [DispId(0x60030100)]
        bool EnviaTransacaoH90([MarshalAs(UnmanagedType.IDispatch), In, Out] ref object classe, [In, Out, Optional, DefaultParameterValue(true)] ref bool bMSG, [In, Out, Optional, DefaultParameterValue(false)] ref bool bVELTADEX);

        /// <summary>
        /// ValidaCredenciado, ValidaCredenciado2 and ChecarVersoes share one signature: two BSTRs
        /// passed by reference and a bool result.
        /// </summary>
        [DispId(0x60030104)]
        bool ValidaCredenciado([MarshalAs(UnmanagedType.BStr), In, Out] ref string sAplicacao, [MarshalAs(UnmanagedType.BStr), In, Out] ref string sVersao);

        [DispId(0x60030105)]
        bool ValidaCredenciado2([MarshalAs(UnmanagedType.BStr), In, Out] ref string sAplicacao, [MarshalAs(UnmanagedType.BStr), In, Out] ref string sVersao);

        [DispId(0x60030106)]
        bool ChecarVersoes([MarshalAs(UnmanagedType.BStr), In, Out] ref string sAplicacao, [MarshalAs(UnmanagedType.BStr), In, Out] ref string sVersao);

        [DispId(0x60030107)]
        void DelObjSessao([MarshalAs(UnmanagedType.BStr), In] string vChave);

        /// <summary>
        /// The key vChave goes by value as a BSTR. obj is marshaled as a VARIANT by reference, so
        /// it accepts either a value type or an object reference.
        /// </summary>
        [DispId(0x60030108)]
        bool SetObjSessao([MarshalAs(UnmanagedType.BStr), In] string vChave, [MarshalAs(UnmanagedType.Struct), In, Out] ref object obj);

        /// <summary>
        /// The COM side writes the stored value into obj through the reference. Read the value from
        /// that variable after the call; the return value is only a bool.
        /// </summary>
        [DispId(0x60030109)]
        bool GetObjSessao([MarshalAs(UnmanagedType.BStr), In] string vChave, [MarshalAs(UnmanagedType.Struct), In, Out] ref object obj);

        [DispId(0x6003010A)]
        void ZeraTimeoutBloqueio();

        [DispId(0x680300B3)]
        object pMTM
        {
            [return: MarshalAs(UnmanagedType.IDispatch)]
            get;
        }

        /// <summary>
        /// Returns a COM interface pointer wrapped as CAutoModulos. CreateCAutoModulos2 below
        /// differs only by taking an IDispatch object by reference.
        /// </summary>
        [DispId(0x6003010B)]
        [return: MarshalAs(UnmanagedType.Interface)]
        CAutoModulos CreateCAutoModulos();

        [DispId(0x6003010C)]
        [return: MarshalAs(UnmanagedType.Interface)]
        GDD CreateGDD();

        [DispId(0x68030110)]
        bool NaoCredenGID
        {
            get;
        }

        [DispId(0x6003012F)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string InfoOperadorParaRodapes();

        [DispId(0x68030132)]
        bool AguardandoComando
        {
            get;
        }

        [DispId(0x60030150)]
        [return: MarshalAs(UnmanagedType.Interface)]
        CAutoModulos CreateCAutoModulos2([MarshalAs(UnmanagedType.IDispatch), In, Out] ref object oApp);

        [DispId(0x68030153)]
        CAutoModulos pAutoModulos
        {
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }

        [DispId(0x60030158)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        object cWebComm();

        /// <summary>
        /// The result is a VARIANT, so it surfaces as an object whose runtime type depends on what
        /// the COM side returns. The three strings go by reference and may come back changed.
        /// </summary>
        [DispId(0x60030159)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object EfetuaLogonJava([MarshalAs(UnmanagedType.BStr), In, Out] ref string sCliente, [MarshalAs(UnmanagedType.BStr), In, Out] ref string sOperador, [MarshalAs(UnmanagedType.BStr), In, Out] ref string sSenha);

        [return: MarshalAs(UnmanagedType.Struct)]
        [DispId(0x6003015A)]
        object EfetuaLogoffJava();

        /// <summary>
        /// Unlike PossuiPerm, all arguments here go by value, so nothing is written back. The C#
        /// default on sFuncao lets callers pass just two arguments.
        /// </summary>
        [DispId(0x60030169)]
        bool PossuiPerm2([MarshalAs(UnmanagedType.BStr), In] string sWindow, [MarshalAs(UnmanagedType.BStr), In] string sTransacao, [MarshalAs(UnmanagedType.BStr), In] string sFuncao = "");

        [DispId(0x60030178)]
        short GetNivelSistema([MarshalAs(UnmanagedType.BStr), In] string sSistema);

        [DispId(0x6803017C)]
        bool MTMVIAREDE
        {
            get;
        }

        [DispId(0x6803017D)]
        string UltimaPossuiPerm
        {
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }

        [DispId(0x60030182)]
        [return: MarshalAs(UnmanagedType.Interface)]
        CWebComm2 pWebComm2();

        /// <summary>
        /// This is a read-write BSTR property, declared as a normal property because its setter
        /// takes the value by value.
        /// </summary>
        [DispId(0x4003018D)]
        string ServidorGVP
        {
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [param: In, MarshalAs(UnmanagedType.BStr)]
            set;
        }

        [DispId(0x6003018B)]
        short funTipoConexao();

        /// <summary>
        /// Enum values cross as their underlying integer, so enumNivelCliente must keep the type
        /// library's numbering for the result to map correctly.
        /// </summary>
        [DispId(0x68030190)]
        enumNivelCliente NivelCliente
        {
            get;
        }

        /// <summary>
        /// The enum goes by value, so unlike the accessor-pair setters no variable is needed. As
        /// the last member this method occupies the final vtable slot, so any new member must be
        /// added after it.
        /// </summary>
        [DispId(0x600301BF)]
        void SetaAmbienteOffLine([In] enumAmbiente iAmbiente);
    }
}
