/*
 * Declares a COM interface, imported by its GUID, through which managed code reads and writes the
 * state of an external COM object and calls its methods. The members have no managed bodies: each
 * is marked InternalCall, so the runtime forwards the call to the COM object the interface was
 * obtained from. Strings cross as BSTRs. Object arguments cross as IDispatch pointers or VARIANTs,
 * and Array arguments cross as SAFEARRAYs. Some setters take their value by reference, which C#
 * property syntax cannot express, so those properties appear as explicit get_/set_ method pairs
 * instead.
 */
namespace ObveTra
{
  using System;
  using System.Runtime.CompilerServices;
  using System.Runtime.InteropServices;

  /// <summary>
  /// The GUID must match the interface identifier the COM object answers to; casting an object that
  /// lacks it throws InvalidCastException. TypeLibType 0x10 is the FHidden flag of
  /// TypeLibTypeFlags. There is no InterfaceType attribute, so the runtime treats the interface as
  /// dual, and early-bound calls use vtable slots laid out in declaration order. Inserting,
  /// removing or reordering members, or the accessors within a property, shifts every later slot.
  /// </summary>
  [ComImport, TypeLibType((short) 0x10), Guid("C4885565-8198-11d7-ae33-0040a70482ac")]
  public interface CSysCom___v1
  {
    /// <summary>
    /// Properties written with C# get/set syntax take the new value by value through [param: In],
    /// so ordinary assignment works. The get_/set_ pairs further down work differently.
    /// </summary>
    [DispId(0x400300b9)]
    bool BaixarVersao { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x400300b9)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x400300b9)] [param: In] set; }
    [DispId(0x400300ba)]
    bool SOE { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x400300ba)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x400300ba)] [param: In] set; }
    /// <summary>
    /// BStr marshalling on both accessors converts between .NET strings and COM BSTRs in each
    /// direction.
    /// </summary>
    [DispId(0x400300bb)]
    string MsgCancel { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x400300bb)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x400300bb)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }
    [DispId(0x400300bc)]
    string MsgTransmissao { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x400300bc)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x400300bc)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }
    [DispId(0x400300bd)]
    string AppTitle { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x400300bd)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x400300bd)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }
    [DispId(0x400300be)]
    string WindowPadrao { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x400300be)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x400300be)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }
    [DispId(0x400300bf)]
    bool TransCancelada { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x400300bf)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x400300bf)] [param: In] set; }
    /// <summary>
    /// MDIApp is marshalled as a raw IDispatch pointer, so the object assigned must be COM-visible
    /// and support IDispatch. The getter returns a runtime callable wrapper typed as object, which
    /// can be used through late binding or cast to a known interface.
    /// </summary>
    [DispId(0x400300c0)]
    object MDIApp { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x400300c0)] [return: MarshalAs(UnmanagedType.IDispatch)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x400300c0)] [param: In, MarshalAs(UnmanagedType.IDispatch)] set; }

    /// <summary>
    /// TimeoutVELTADEX is split into get_/set_ methods marked SpecialName because its setter takes
    /// the value by ref. Both methods share one DispId, as the two accessors of a single COM
    /// property do. With [In, Out] ref, the callee may write into the caller's variable, so pass a
    /// local whose value you do not need afterwards.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x680300d2)]
    short get_TimeoutVELTADEX();
    [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x680300d2)]
    void set_TimeoutVELTADEX([In, Out] ref short p0);
    /// <summary>
    /// NumeroIP, and several properties below, declare only a getter. They are read-only through
    /// this interface, and assigning to them does not compile.
    /// </summary>
    [DispId(0x680300d1)]
    string NumeroIP { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x680300d1)] [return: MarshalAs(UnmanagedType.BStr)] get; }
    [DispId(0x680300d0)]
    bool MostraTela { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x680300d0)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x680300d0)] [param: In] set; }
    /// <summary>
    /// EnviaString takes sTransacao by value as a BSTR and returns a BSTR. It has no ref
    /// parameters, so string literals can be passed directly.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300d3)]
    [return: MarshalAs(UnmanagedType.BStr)]
    string EnviaString([In, MarshalAs(UnmanagedType.BStr)] string sTransacao);
    [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300d4)]
    void Finaliza();
    [DispId(0x680300cf)]
    bool CalmetecLogado { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x680300cf)] get; }
    [DispId(0x680300ce)]
    bool TeltalixLogado { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x680300ce)] get; }
    /// <summary>
    /// Ambiente returns enumAmbiente, marshalled as the enum's underlying integer. A number not
    /// named in that enum still arrives as a cast value, so a switch on it needs a default branch.
    /// </summary>
    [DispId(0x680300cd)]
    enumAmbiente Ambiente { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x680300cd)] get; }

    /// <summary>
    /// AplicacaoGID, AplicacaoGVP, SessaoNaoGid and ModoServer follow the same by-ref setter
    /// pattern as TimeoutVELTADEX. Read them with get_X() and write them with set_X(ref local).
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x680300cc)]
    bool get_AplicacaoGID();
    [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x680300cc)]
    void set_AplicacaoGID([In, Out] ref bool p0);

    [SpecialName, DispId(0x680300cb), MethodImpl(MethodImplOptions.InternalCall)]
    bool get_AplicacaoGVP();
    [SpecialName, DispId(0x680300cb), MethodImpl(MethodImplOptions.InternalCall)]
    void set_AplicacaoGVP([In, Out] ref bool p0);
    [DispId(0x680300ca)]
    bool RENPAC { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x680300ca)] get; }

    [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x680300c9)]
    bool get_SessaoNaoGid();
    [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x680300c9)]
    void set_SessaoNaoGid([In, Out] ref bool p0);

    [SpecialName, DispId(0x680300c8), MethodImpl(MethodImplOptions.InternalCall)]
    bool get_ModoServer();
    [MethodImpl(MethodImplOptions.InternalCall), DispId(0x680300c8), SpecialName]
    void set_ModoServer([In, Out] ref bool p0);

    /// <summary>
    /// The Modulo setter passes an IDispatch by ref. After the call, the variable passed in may
    /// hold a different object if the callee replaced it.
    /// </summary>
    [SpecialName, DispId(0x680300c7), MethodImpl(MethodImplOptions.InternalCall)]
    [return: MarshalAs(UnmanagedType.IDispatch)]
    object get_Modulo();
    [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x680300c7)]
    void set_Modulo([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object p0);
    [DispId(0x680300c6)]
    string ClienteMTM { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x680300c6)] [return: MarshalAs(UnmanagedType.BStr)] get; }
    /// <summary>
    /// On a ComImport interface, C# lets callers omit the ref keyword for arguments such as
    /// sClasse, sCampoFim and sValorFim. The compiler then passes a temporary, and anything the
    /// callee writes back into it is discarded. Pass the argument with ref to see write-backs.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300d8)]
    void LimpaFilaH32([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object sClasse, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sCampoFim, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sValorFim);
    [DispId(0x600300db), MethodImpl(MethodImplOptions.InternalCall)]
    [return: MarshalAs(UnmanagedType.BStr)]
    string MtmVersao();
    /// <summary>
    /// bMSG is optional with a default of true, so omitting it passes true. It is still a ref
    /// parameter, so an explicit argument passed with ref can be rewritten by the callee.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300dc)]
    bool EnviaTransacaoH32([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object sClasse, [In, Out, Optional, DefaultParameterValue(true)] ref bool bMSG);
    /// <summary>
    /// EnviaRajadaH32 returns a short instead of a bool. It places the optional bPas, defaulting to
    /// false, before bMSG, so supplying bMSG alone takes a named argument.
    /// </summary>
    [DispId(0x600300df), MethodImpl(MethodImplOptions.InternalCall)]
    short EnviaRajadaH32([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object sClasse, [In, Out, Optional, DefaultParameterValue(false)] ref bool bPas, [In, Out, Optional, DefaultParameterValue(true)] ref bool bMSG);
    /// <summary>
    /// sRespostas is a System.Array marshalled by ref as a SAFEARRAY, so the callee can replace it
    /// with an array of another length or element type. Read its bounds with GetLowerBound and
    /// GetUpperBound instead of assuming it starts at zero.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300e0)]
    bool EnviaRajadaH90([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object sClasse, [In, Out] ref Array sRespostas, [In, Out, Optional, DefaultParameterValue(true)] ref bool bMSG);
    [DispId(0x600300e1), MethodImpl(MethodImplOptions.InternalCall)]
    bool EnviaRajadaH32A([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object sClasse, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sCampoCont, [In, MarshalAs(UnmanagedType.BStr), Out] ref string sValorCont, [In, Out] ref Array sRespostas, [In, Out, Optional, DefaultParameterValue(true)] ref bool bMSG);
    [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300e2)]
    short gfunTranSca([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object sClasse);
    [DispId(0x600300e4), MethodImpl(MethodImplOptions.InternalCall)]
    void CancelaTransacao();
    /// <summary>
    /// bSCA is a required ref bool placed before the optional bMSG, so every call must supply it.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300e5)]
    bool EnviaTransacaoGen([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object sClasse, [In, Out] ref bool bSCA, [In, Out, Optional, DefaultParameterValue(true)] ref bool bMSG);
    [DispId(0x680300c5)]
    string Fone { [DispId(0x680300c5), MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.BStr)] get; }
    [DispId(0x680300c4)]
    string CGC { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x680300c4)] [return: MarshalAs(UnmanagedType.BStr)] get; }
    [DispId(0x680300c3)]
    string Hora { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x680300c3)] [return: MarshalAs(UnmanagedType.BStr)] get; }
    [DispId(0x680300c2)]
    string SAMD { [DispId(0x680300c2), MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.BStr)] get; }
    [DispId(0x680300c1)]
    int CEP { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x680300c1)] get; }
    [DispId(0x680300c0)]
    string Compl { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x680300c0)] [return: MarshalAs(UnmanagedType.BStr)] get; }
    [DispId(0x680300bf)]
    string Nro { [DispId(0x680300bf), MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.BStr)] get; }
    [DispId(0x680300be)]
    int CodLogr { [DispId(0x680300be), MethodImpl(MethodImplOptions.InternalCall)] get; }
    [DispId(0x680300bd)]
    int CodMunic { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x680300bd)] get; }
    [DispId(0x680300bc)]
    string RzSocial { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x680300bc)] [return: MarshalAs(UnmanagedType.BStr)] get; }
    [DispId(0x680300bb)]
    string Cliente { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x680300bb)] [return: MarshalAs(UnmanagedType.BStr)] get; }
    [DispId(0x680300ba)]
    string Operador { [DispId(0x680300ba), MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.BStr)] get; }
    [DispId(0x680300b9)]
    string NomeOperador { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x680300b9)] [return: MarshalAs(UnmanagedType.BStr)] get; }
    [DispId(0x680300b8)]
    string Setor { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x680300b8)] [return: MarshalAs(UnmanagedType.BStr)] get; }
    [DispId(0x680300b7)]
    bool Logado { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x680300b7)] get; }
    [DispId(0x680300b6)]
    bool Logando { [DispId(0x680300b6), MethodImpl(MethodImplOptions.InternalCall)] get; }
    [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300e6)]
    void TrocaSenha();
    [DispId(0x600300e7), MethodImpl(MethodImplOptions.InternalCall)]
    bool EfetuaLogon();
    [DispId(0x600300e8), MethodImpl(MethodImplOptions.InternalCall)]
    void EfetuaLogoff();
    /// <summary>
    /// The optional botao carries IDispatchConstant, which marks its omitted default as an
    /// IDispatch constant instead of a plain object. sTransacao and sFuncao are by-ref BSTRs that
    /// the callee may rewrite.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300ea)]
    bool PossuiPerm([In, Out, MarshalAs(UnmanagedType.BStr)] ref string sTransacao, [In, Out, Optional, MarshalAs(UnmanagedType.BStr), DefaultParameterValue("")] ref string sFuncao, [In, Out, Optional, MarshalAs(UnmanagedType.IDispatch), IDispatchConstant] ref object botao);
    /// <summary>
    /// ForcaLogon passes all four strings by ref as BSTRs, so the callee may change any of them.
    /// Callers who omit ref lose those changes.
    /// </summary>
    [DispId(0x600300eb), MethodImpl(MethodImplOptions.InternalCall)]
    void ForcaLogon([In, Out, MarshalAs(UnmanagedType.BStr)] ref string sCliente, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sOperador, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sNomeOper, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sSisClasses);
    [DispId(0x680300b5)]
    string Classes { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x680300b5)] [return: MarshalAs(UnmanagedType.BStr)] get; }
    [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300f4)]
    void BloquearSistema();
    [DispId(0x600300fa), MethodImpl(MethodImplOptions.InternalCall)]
    void LimpaFila1([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object sClasse, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sCampoFim, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sValorFim);
    [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300fb)]
    bool EnviaTransacao1([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object sClasse, [In, Out, Optional, DefaultParameterValue(true)] ref bool bMSG);
    [DispId(0x600300fc), MethodImpl(MethodImplOptions.InternalCall)]
    bool EnviaTransacao2([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object sClasse, [In, Out, Optional, DefaultParameterValue(true)] ref bool bMSG);
    /// <summary>
    /// EnviaRajada1 has no bMSG parameter, unlike EnviaRajadaH32. Its only optional argument is
    /// bPas, defaulting to false.
    /// </summary>
    [DispId(0x600300fd), MethodImpl(MethodImplOptions.InternalCall)]
    short EnviaRajada1([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object sClasse, [In, Out, Optional, DefaultParameterValue(false)] ref bool bPas);
    [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300fe)]
    bool EnviaRajada2([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object sClasse, [In, Out] ref Array sRespostas);
    [DispId(0x600300ff), MethodImpl(MethodImplOptions.InternalCall)]
    bool EnviaRajada1A([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object sClasse, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sCampoCont, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sValorCont, [In, Out] ref Array sRespostas);
    /// <summary>
    /// The first parameter is named classe here, not sClasse as in the other send methods; this
    /// matters only to callers using named arguments. bVELTADEX is optional and defaults to false,
    /// and it follows the optional bMSG.
    /// </summary>
    [DispId(0x60030100), MethodImpl(MethodImplOptions.InternalCall)]
    bool EnviaTransacaoH90([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object classe, [In, Out, Optional, DefaultParameterValue(true)] ref bool bMSG, [In, Out, Optional, DefaultParameterValue(false)] ref bool bVELTADEX);
    [DispId(0x60030104), MethodImpl(MethodImplOptions.InternalCall)]
    bool ValidaCredenciado([In, Out, MarshalAs(UnmanagedType.BStr)] ref string sAplicacao, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sVersao);
    [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030105)]
    bool ValidaCredenciado2([In, Out, MarshalAs(UnmanagedType.BStr)] ref string sAplicacao, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sVersao);
    [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030106)]
    bool ChecarVersoes([In, Out, MarshalAs(UnmanagedType.BStr)] ref string sAplicacao, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sVersao);
    [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030107)]
    void DelObjSessao([In, MarshalAs(UnmanagedType.BStr)] string vChave);
    /// <summary>
    /// SetObjSessao and GetObjSessao take vChave by value and obj by ref as a VARIANT
    /// (UnmanagedType.Struct). obj can therefore carry strings, numbers or COM objects, and a value
    /// the callee places in it is visible only when it is passed with ref.
    /// </summary>
    [DispId(0x60030108), MethodImpl(MethodImplOptions.InternalCall)]
    bool SetObjSessao([In, MarshalAs(UnmanagedType.BStr)] string vChave, [In, Out, MarshalAs(UnmanagedType.Struct)] ref object obj);
    [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030109)]
    bool GetObjSessao([In, MarshalAs(UnmanagedType.BStr)] string vChave, [In, Out, MarshalAs(UnmanagedType.Struct)] ref object obj);
    [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003010a)]
    void ZeraTimeoutBloqueio();
    [DispId(0x680300b3)]
    object pMTM { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x680300b3)] [return: MarshalAs(UnmanagedType.IDispatch)] get; }
    /// <summary>
    /// CreateCAutoModulos and CreateGDD return interface pointers marshalled straight to the
    /// managed interface types. The runtime queries the returned object for that interface, and the
    /// call throws if the object lacks it.
    /// </summary>
    [return: MarshalAs(UnmanagedType.Interface)]
    [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003010b)]
    CAutoModulos CreateCAutoModulos();
    [return: MarshalAs(UnmanagedType.Interface)]
    [DispId(0x6003010c), MethodImpl(MethodImplOptions.InternalCall)]
    GDD CreateGDD();
    [DispId(0x68030110)]
    bool NaoCredenGID { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030110)] get; }
    [return: MarshalAs(UnmanagedType.BStr)]
    [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003012f)]
    string InfoOperadorParaRodapes();
    [DispId(0x68030132)]
    bool AguardandoComando { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030132)] get; }
    /// <summary>
    /// CreateCAutoModulos2 differs from the parameterless CreateCAutoModulos in taking oApp by ref
    /// as IDispatch. The object passed must support IDispatch.
    /// </summary>
    [DispId(0x60030150), MethodImpl(MethodImplOptions.InternalCall)]
    [return: MarshalAs(UnmanagedType.Interface)]
    CAutoModulos CreateCAutoModulos2([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oApp);
    [DispId(0x68030153)]
    CAutoModulos pAutoModulos { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030153)] [return: MarshalAs(UnmanagedType.Interface)] get; }
    [return: MarshalAs(UnmanagedType.IDispatch)]
    [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030158)]
    object cWebComm();
    /// <summary>
    /// EfetuaLogonJava and EfetuaLogoffJava return a VARIANT typed as object. Its runtime type
    /// depends on what the COM object places in it, so check it with is or as before using it.
    /// sSenha is passed by ref like the other two strings.
    /// </summary>
    [return: MarshalAs(UnmanagedType.Struct)]
    [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030159)]
    object EfetuaLogonJava([In, Out, MarshalAs(UnmanagedType.BStr)] ref string sCliente, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sOperador, [MarshalAs(UnmanagedType.BStr), Out, In] ref string sSenha);
    [return: MarshalAs(UnmanagedType.Struct)]
    [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003015a)]
    object EfetuaLogoffJava();
    /// <summary>
    /// PossuiPerm2 takes all three strings by value, with a C# default for sFuncao. Unlike
    /// PossuiPerm, it accepts literals and cannot write back into the caller's variables.
    /// </summary>
    [DispId(0x60030169), MethodImpl(MethodImplOptions.InternalCall)]
    bool PossuiPerm2([In, MarshalAs(UnmanagedType.BStr)] string sWindow, [In, MarshalAs(UnmanagedType.BStr)] string sTransacao, [In, MarshalAs(UnmanagedType.BStr)] string sFuncao = "");
    [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030178)]
    short GetNivelSistema([In, MarshalAs(UnmanagedType.BStr)] string sSistema);
    [DispId(0x6803017c)]
    bool MTMVIAREDE { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803017c)] get; }
    [DispId(0x6803017d)]
    string UltimaPossuiPerm { [DispId(0x6803017d), MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.BStr)] get; }
    [return: MarshalAs(UnmanagedType.Interface)]
    [DispId(0x60030182), MethodImpl(MethodImplOptions.InternalCall)]
    CWebComm2 pWebComm2();
    /// <summary>
    /// ServidorGVP has a by-value setter, so ordinary property syntax can assign it, unlike the
    /// get_/set_ pairs above.
    /// </summary>
    [DispId(0x4003018d)]
    string ServidorGVP { [DispId(0x4003018d), MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x4003018d)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }
    [DispId(0x6003018b), MethodImpl(MethodImplOptions.InternalCall)]
    short funTipoConexao();
    /// <summary>
    /// NivelCliente, like Ambiente, arrives as an enum whose value is not checked against the
    /// declared members.
    /// </summary>
    [DispId(0x68030190)]
    enumNivelCliente NivelCliente { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030190)] get; }
    /// <summary>
    /// iAmbiente is passed by value and has the same enumAmbiente type that Ambiente returns, so a
    /// value read from Ambiente can be passed straight back.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301bf)]
    void SetaAmbienteOffLine([In] enumAmbiente iAmbiente);
  }
}
