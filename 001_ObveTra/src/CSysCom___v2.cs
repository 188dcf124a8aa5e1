/*
 * Declares how .NET code sees a COM automation object so that it can call that object. Each
 * property and method maps to a dispatch member through its DispId. The runtime converts arguments
 * as the marshaling attributes direct: strings as BSTRs, object parameters as IDispatch pointers
 * or VARIANTs, and Array parameters as SAFEARRAYs. Parameters marked In, Out and ref are passed by
 * reference, so the COM side may write a new value back into the caller's variable. Optional
 * parameters that carry DefaultParameterValue can be left out by callers, and the stated default
 * is then sent instead.
 */
namespace ObveTra
{
  using System;
  using System.Runtime.CompilerServices;
  using System.Runtime.InteropServices;
  

  /// <summary>
  /// ComImport with no InterfaceType attribute makes this a dual interface. Besides the DispIds,
  /// the order of the members fixes the vtable slots used for early-bound calls, so adding,
  /// removing or reordering a member shifts every later slot. The Guid is what the runtime asks for
  /// through QueryInterface when an object is cast to this interface, and the cast fails if the
  /// object does not answer to it. FHidden only hides the interface from type library browsers.
  /// </summary>
  [ComImport]
  [TypeLibType(TypeLibTypeFlags.FHidden)]
  [Guid("E36F2FE6-9600-11D7-AE41-0040A70482AC")]
  public interface CSysCom___v2
  {
    /// <summary>
    /// DispIds are the member IDs handed to IDispatch::Invoke. A property's getter and setter share
    /// one ID, and the invoke flags tell them apart.
    /// </summary>
    [DispId(1073938617)]
    bool BaixarVersao
    {
      get;
      [param: In]
      set;
    }

    [DispId(1073938618)]
    bool SOE
    {
      get;
      [param: In]
      set;
    }

    /// <summary>
    /// MarshalAs BStr on both the getter's return and the setter's value makes the string cross as
    /// a BSTR in both directions.
    /// </summary>
    [DispId(1073938619)]
    string MsgCancel
    {
      [return: MarshalAs(UnmanagedType.BStr)]
      get;
      [param: In, MarshalAs(UnmanagedType.BStr)]
      set;
    }

    [DispId(1073938620)]
    string MsgTransmissao
    {
      [return: MarshalAs(UnmanagedType.BStr)]
      get;
      [param: In, MarshalAs(UnmanagedType.BStr)]
      set;
    }

    [DispId(1073938621)]
    string AppTitle
    {
      [return: MarshalAs(UnmanagedType.BStr)]
      get;
      [param: In, MarshalAs(UnmanagedType.BStr)]
      set;
    }

    [DispId(1073938622)]
    string WindowPadrao
    {
      [return: MarshalAs(UnmanagedType.BStr)]
      get;
      [param: In, MarshalAs(UnmanagedType.BStr)]
      set;
    }

    [DispId(1073938623)]
    bool TransCancelada
    {
      get;
      [param: In]
      set;
    }

    /// <summary>
    /// Both directions pass the object as an IDispatch pointer, so any value assigned here must be
    /// reachable through IDispatch.
    /// </summary>
    [DispId(1073938624)]
    object MDIApp
    {
      [return: MarshalAs(UnmanagedType.IDispatch)]
      get;
      [param: In, MarshalAs(UnmanagedType.IDispatch)]
      set;
    }

    /// <summary>
    /// TimeoutVELTADEX is a property, but it is declared as a get_/set_ method pair sharing one DispId
    /// because the setter takes its value by reference. Keep both halves together and leave the
    /// shared DispId unchanged.
    /// </summary>
    [DispId(1745027282)]
    short get_TimeoutVELTADEX();

    [DispId(1745027282)]
    void set_TimeoutVELTADEX([In, Out] ref short p0);

    /// <summary>
    /// Only a getter is declared, so this property cannot be assigned through this interface.
    /// </summary>
    [DispId(1745027281)]
    string NumeroIP
    {
      [return: MarshalAs(UnmanagedType.BStr)]
      get;
    }

    [DispId(1745027280)]
    bool MostraTela
    {
      get;
      [param: In]
      set;
    }

    /// <summary>
    /// sTransacao is In only, so it is sent as a BSTR and is not copied back. The result returns as
    /// a BSTR that is converted to a managed string.
    /// </summary>
    [DispId(1610809555)]
    [return: MarshalAs(UnmanagedType.BStr)]
    string EnviaString([In, MarshalAs(UnmanagedType.BStr)] string sTransacao);

    [DispId(1610809556)]
    void Finaliza();

    [DispId(1745027279)]
    bool CalmetecLogado { get; }

    [DispId(1745027278)]
    bool TeltalixLogado { get; }

    [DispId(1745027277)]
    enumAmbiente Ambiente { get; }

    /// <summary>
    /// This uses the same get_/set_ pattern as TimeoutVELTADEX. The setter's ref bool may be changed by
    /// the call.
    /// </summary>
    [DispId(1745027276)]
    bool get_AplicacaoGID();

    [DispId(1745027276)]
    void set_AplicacaoGID([In, Out] ref bool p0);

    [DispId(1745027275)]
    bool get_AplicacaoGVP();

    [DispId(1745027275)]
    void set_AplicacaoGVP([In, Out] ref bool p0);

    [DispId(1745027274)]
    bool RENPAC { get; }

    [DispId(1745027273)]
    bool get_SessaoNaoGid();

    [DispId(1745027273)]
    void set_SessaoNaoGid([In, Out] ref bool p0);

    [DispId(1745027272)]
    bool get_ModoServer();

    [DispId(1745027272)]
    void set_ModoServer([In, Out] ref bool p0);

    /// <summary>
    /// Both halves of this get_/set_ pair pass the object as an IDispatch pointer.
    /// </summary>
    [DispId(1745027271)]
    [return: MarshalAs(UnmanagedType.IDispatch)]
    object get_Modulo();

    [DispId(1745027271)]
    void set_Modulo([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object p0);

    [DispId(1745027270)]
    string ClienteMTM
    {
      [return: MarshalAs(UnmanagedType.BStr)]
      get;
    }

    /// <summary>
    /// All three arguments are passed by reference, so callers must supply assignable variables,
    /// and those variables may hold new values after the call. sClasse crosses as an IDispatch
    /// pointer, not as a string.
    /// </summary>
    [DispId(1610809560)]
    void LimpaFilaH32([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object sClasse, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sCampoFim, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sValorFim);

    [DispId(1610809563)]
    [return: MarshalAs(UnmanagedType.BStr)]
    string MtmVersao();

    /// <summary>
    /// bMSG may be omitted, in which case true is sent.
    /// </summary>
    [DispId(1610809564)]
    bool EnviaTransacaoH32([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object sClasse, [In, Out, Optional, DefaultParameterValue(true)] ref bool bMSG);

    /// <summary>
    /// If omitted, bPas is sent as false and bMSG as true. The result is a 16-bit short, not a
    /// bool.
    /// </summary>
    [DispId(1610809567)]
    short EnviaRajadaH32([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object sClasse, [In, Out, Optional, DefaultParameterValue(false)] ref bool bPas, [In, Out, Optional, DefaultParameterValue(true)] ref bool bMSG);

    /// <summary>
    /// sRespostas is a ref Array, which marshals as a SAFEARRAY in both directions, so the callee
    /// may fill or replace it and the caller sees the resulting array.
    /// </summary>
    [DispId(1610809568)]
    bool EnviaRajadaH90([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object sClasse, [In, Out] ref Array sRespostas, [In, Out, Optional, DefaultParameterValue(true)] ref bool bMSG);

    [DispId(1610809569)]
    bool EnviaRajadaH32A([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object sClasse, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sCampoCont, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sValorCont, [In, Out] ref Array sRespostas, [In, Out, Optional, DefaultParameterValue(true)] ref bool bMSG);

    [DispId(1610809570)]
    short gfunTranSca([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object sClasse);

    [DispId(1610809572)]
    void CancelaTransacao();

    /// <summary>
    /// bSCA has no default and must always be passed. Only bMSG, which defaults to true, may be
    /// left out.
    /// </summary>
    [DispId(1610809573)]
    bool EnviaTransacaoGen([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object sClasse, [In, Out] ref bool bSCA, [In, Out, Optional, DefaultParameterValue(true)] ref bool bMSG);

    [DispId(1745027269)]
    string Fone
    {
      [return: MarshalAs(UnmanagedType.BStr)]
      get;
    }

    [DispId(1745027268)]
    string CGC
    {
      [return: MarshalAs(UnmanagedType.BStr)]
      get;
    }

    [DispId(1745027267)]
    string Hora
    {
      [return: MarshalAs(UnmanagedType.BStr)]
      get;
    }

    [DispId(1745027266)]
    string SAMD
    {
      [return: MarshalAs(UnmanagedType.BStr)]
      get;
    }

    /// <summary>
    /// CEP, CodLogr and CodMunic come back as 32-bit integers rather than strings, so a value with
    /// leading zeros loses them.
    /// </summary>
    [DispId(1745027265)]
    int CEP { get; }

    [DispId(1745027264)]
    string Compl
    {
      [return: MarshalAs(UnmanagedType.BStr)]
      get;
    }

    [DispId(1745027263)]
    string Nro
    {
      [return: MarshalAs(UnmanagedType.BStr)]
      get;
    }

    [DispId(1745027262)]
    int CodLogr { get; }

    [DispId(1745027261)]
    int CodMunic { get; }

    [DispId(1745027260)]
    string RzSocial
    {
      [return: MarshalAs(UnmanagedType.BStr)]
      get;
    }

    [DispId(1745027259)]
    string Cliente
    {
      [return: MarshalAs(UnmanagedType.BStr)]
      get;
    }

    [DispId(1745027258)]
    string Operador
    {
      [return: MarshalAs(UnmanagedType.BStr)]
      get;
    }

    [DispId(1745027257)]
    string NomeOperador
    {
      [return: MarshalAs(UnmanagedType.BStr)]
      get;
    }

    [DispId(1745027256)]
    string Setor
    {
      [return: MarshalAs(UnmanagedType.BStr)]
      get;
    }

    [DispId(1745027255)]
    bool Logado { get; }

    [DispId(1745027254)]
    bool Logando { get; }

    [DispId(1610809574)]
    void TrocaSenha();

    [DispId(1610809575)]
    bool EfetuaLogon();

    [DispId(1610809576)]
    void EfetuaLogoff();

    /// <summary>
    /// sTransacao must be passed, while sFuncao defaults to an empty string. botao is optional and
    /// carries IDispatchConstant, so its default is supplied as an IDispatch value. All three are
    /// by reference and may be written back.
    /// </summary>
    [DispId(1610809578)]
    bool PossuiPerm([In, Out, MarshalAs(UnmanagedType.BStr)] ref string sTransacao, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string sFuncao, [In, Out, Optional, MarshalAs(UnmanagedType.IDispatch), IDispatchConstant] ref object botao);

    /// <summary>
    /// None of the four strings is optional, and each goes by reference as a BSTR that the call may
    /// overwrite.
    /// </summary>
    [DispId(1610809579)]
    void ForcaLogon([In, Out, MarshalAs(UnmanagedType.BStr)] ref string sCliente, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sOperador, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sNomeOper, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sSisClasses);

    [DispId(1745027253)]
    string Classes
    {
      [return: MarshalAs(UnmanagedType.BStr)]
      get;
    }

    [DispId(1610809588)]
    void BloquearSistema();

    [DispId(1610809594)]
    void LimpaFila1([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object sClasse, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sCampoFim, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sValorFim);

    [DispId(1610809595)]
    bool EnviaTransacao1([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object sClasse, [In, Out, Optional, DefaultParameterValue(true)] ref bool bMSG);

    [DispId(1610809596)]
    bool EnviaTransacao2([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object sClasse, [In, Out, Optional, DefaultParameterValue(true)] ref bool bMSG);

    [DispId(1610809597)]
    short EnviaRajada1([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object sClasse, [In, Out, Optional, DefaultParameterValue(false)] ref bool bPas);

    [DispId(1610809598)]
    bool EnviaRajada2([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object sClasse, [In, Out] ref Array sRespostas);

    [DispId(1610809599)]
    bool EnviaRajada1A([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object sClasse, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sCampoCont, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sValorCont, [In, Out] ref Array sRespostas);

    /// <summary>
    /// bMSG defaults to true and bVELTADEX to false when omitted.
    /// </summary>
    [DispId(1610809600)]
    bool EnviaTransacaoH90([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object classe, [In, Out, Optional, DefaultParameterValue(true)] ref bool bMSG, [In, Out, Optional, DefaultParameterValue(false)] ref bool bVELTADEX);

    [DispId(1610809604)]
    bool ValidaCredenciado([In, Out, MarshalAs(UnmanagedType.BStr)] ref string sAplicacao, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sVersao);

    [DispId(1610809605)]
    bool ValidaCredenciado2([In, Out, MarshalAs(UnmanagedType.BStr)] ref string sAplicacao, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sVersao);

    [DispId(1610809606)]
    bool ChecarVersoes([In, Out, MarshalAs(UnmanagedType.BStr)] ref string sAplicacao, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sVersao);

    [DispId(1610809607)]
    void DelObjSessao([In, MarshalAs(UnmanagedType.BStr)] string vChave);

    /// <summary>
    /// obj is marshaled as a VARIANT (UnmanagedType.Struct on an object), so any value a VARIANT
    /// can carry may be passed, keyed by the BSTR vChave. In GetObjSessao below, the same
    /// by-reference VARIANT is where a value can come back alongside the bool result.
    /// </summary>
    [DispId(1610809608)]
    bool SetObjSessao([In, MarshalAs(UnmanagedType.BStr)] string vChave, [In, Out, MarshalAs(UnmanagedType.Struct)] ref object obj);

    [DispId(1610809609)]
    bool GetObjSessao([In, MarshalAs(UnmanagedType.BStr)] string vChave, [In, Out, MarshalAs(UnmanagedType.Struct)] ref object obj);

    [DispId(1610809610)]
    void ZeraTimeoutBloqueio();

    [DispId(1745027251)]
    object pMTM
    {
      [return: MarshalAs(UnmanagedType.IDispatch)]
      get;
    }

    /// <summary>
    /// The return crosses as a COM interface pointer and is typed as CAutoModulos, so callers get
    /// early-bound access instead of a late-bound object.
    /// </summary>
    [DispId(1610809611)]
    [return: MarshalAs(UnmanagedType.Interface)]
    CAutoModulos CreateCAutoModulos();

    [DispId(1610809612)]
    [return: MarshalAs(UnmanagedType.Interface)]
    GDD CreateGDD();

    [DispId(1745027344)]
    bool NaoCredenGID { get; }

    [DispId(1610809647)]
    [return: MarshalAs(UnmanagedType.BStr)]
    string InfoOperadorParaRodapes();

    [DispId(1745027378)]
    bool AguardandoComando { get; }

    /// <summary>
    /// oApp goes by reference as an IDispatch pointer, so the caller's variable may be replaced by
    /// the call.
    /// </summary>
    [DispId(1610809680)]
    [return: MarshalAs(UnmanagedType.Interface)]
    CAutoModulos CreateCAutoModulos2([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oApp);

    [DispId(1745027411)]
    CAutoModulos pAutoModulos
    {
      [return: MarshalAs(UnmanagedType.Interface)]
      get;
    }

    [DispId(1610809688)]
    [return: MarshalAs(UnmanagedType.IDispatch)]
    object cWebComm();

    /// <summary>
    /// The result is a VARIANT converted to whatever managed type it holds, so callers must check
    /// its runtime type before casting. All three strings are by reference.
    /// </summary>
    [DispId(1610809689)]
    [return: MarshalAs(UnmanagedType.Struct)]
    object EfetuaLogonJava([In, Out, MarshalAs(UnmanagedType.BStr)] ref string sCliente, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sOperador, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sSenha);

    [DispId(1610809690)]
    [return: MarshalAs(UnmanagedType.Struct)]
    object EfetuaLogoffJava();

    /// <summary>
    /// Unlike PossuiPerm, all arguments are In only and passed by value, so the caller's strings
    /// are never written back. sFuncao defaults to an empty string through an ordinary C# default.
    /// </summary>
    [DispId(1610809705)]
    bool PossuiPerm2([In, MarshalAs(UnmanagedType.BStr)] string sWindow, [In, MarshalAs(UnmanagedType.BStr)] string sTransacao, [In, MarshalAs(UnmanagedType.BStr)] string sFuncao = "");

    [DispId(1610809720)]
    short GetNivelSistema([In, MarshalAs(UnmanagedType.BStr)] string sSistema);

    [DispId(1745027452)]
    bool MTMVIAREDE { get; }

    [DispId(1745027453)]
    string UltimaPossuiPerm
    {
      [return: MarshalAs(UnmanagedType.BStr)]
      get;
    }

    [DispId(1610809730)]
    [return: MarshalAs(UnmanagedType.Interface)]
    CWebComm2 pWebComm2();

    [DispId(1073938829)]
    string ServidorGVP
    {
      [return: MarshalAs(UnmanagedType.BStr)]
      get;
      [param: In, MarshalAs(UnmanagedType.BStr)]
      set;
    }

    [DispId(1610809739)]
    short funTipoConexao();

    [DispId(1745027472)]
    enumNivelCliente NivelCliente { get; }

    /// <summary>
    /// iAmbiente is passed by value as the underlying integer of enumAmbiente, the same type that
    /// Ambiente returns.
    /// </summary>
    [DispId(1610809791)]
    void SetaAmbienteOffLine([In] enumAmbiente iAmbiente);
  }
}
