#pragma warning disable CS1591

namespace ObveTra
{
    using ObveTra;
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    
    
    /// <summary>
    /// ComImport with this Guid ties the interface to the COM interface registered under that IID.
    /// There is no InterfaceType attribute, so it is treated as dual, and early-bound calls go
    /// through the vtable in declaration order. Adding, removing or reordering members shifts every
    /// later slot and sends calls to the wrong native method, even while DispId-based late-bound
    /// calls still match. The FHidden flag only marks the type as hidden in type-library views and
    /// does not change how calls are made.
    /// </summary>
    [ComImportAttribute()]
    [GuidAttribute("E3A019F3-5AD2-4345-856B-2B3C77954FCF")]
    [TypeLibTypeAttribute(TypeLibTypeFlags.FHidden)]
    public interface CSysCom___v8
    {
        
        /// <summary>
        /// The getter and setter share one DispId, as COM expects for a property: the invoke kind,
        /// not the id, tells a get from a put. By default bool is marshaled as VARIANT_BOOL on COM
        /// interfaces, so true crosses as -1 and false as 0.
        /// </summary>
        [DispIdAttribute(1073938617)]
        bool BaixarVersao
        {
            [DispIdAttribute(1073938617)]
            get;
            [DispIdAttribute(1073938617)]
            [param: InAttribute()]
            set;
        }
        
        [DispIdAttribute(1073938618)]
        bool SOE
        {
            [DispIdAttribute(1073938618)]
            get;
            // [param: In] on the setter makes the value flow only into the component. Nothing the
            // component does to it comes back to the caller.
            [DispIdAttribute(1073938618)]
            [param: InAttribute()]
            set;
        }
        
        /// <summary>
        /// MarshalAs BStr on both accessors makes the string cross as a COM BSTR. The interop layer
        /// converts between BSTR and managed string at each call, so callers only ever handle a
        /// managed string.
        /// </summary>
        [DispIdAttribute(1073938619)]
        string MsgCancel
        {
            [DispIdAttribute(1073938619)]
            [return: MarshalAsAttribute(UnmanagedType.BStr)]
            get;
            [DispIdAttribute(1073938619)]
            [param: InAttribute()]
            [param: MarshalAsAttribute(UnmanagedType.BStr)]
            set;
        }
        
        [DispIdAttribute(1073938620)]
        string MsgTransmissao
        {
            [DispIdAttribute(1073938620)]
            [return: MarshalAsAttribute(UnmanagedType.BStr)]
            get;
            [DispIdAttribute(1073938620)]
            [param: InAttribute()]
            [param: MarshalAsAttribute(UnmanagedType.BStr)]
            set;
        }
        
        [DispIdAttribute(1073938621)]
        string AppTitle
        {
            [DispIdAttribute(1073938621)]
            [return: MarshalAsAttribute(UnmanagedType.BStr)]
            get;
            [DispIdAttribute(1073938621)]
            [param: InAttribute()]
            [param: MarshalAsAttribute(UnmanagedType.BStr)]
            set;
        }
        
        [DispIdAttribute(1073938622)]
        string WindowPadrao
        {
            [DispIdAttribute(1073938622)]
            [return: MarshalAsAttribute(UnmanagedType.BStr)]
            get;
            [DispIdAttribute(1073938622)]
            [param: InAttribute()]
            [param: MarshalAsAttribute(UnmanagedType.BStr)]
            set;
        }
        
        [DispIdAttribute(1073938623)]
        bool TransCancelada
        {
            [DispIdAttribute(1073938623)]
            get;
            [DispIdAttribute(1073938623)]
            [param: InAttribute()]
            set;
        }
        
        /// <summary>
        /// MDIApp is passed as an IDispatch pointer in both directions. The component can therefore
        /// reach whatever object is assigned here only through dispatch calls.
        /// </summary>
        [DispIdAttribute(1073938624)]
        object MDIApp
        {
            [DispIdAttribute(1073938624)]
            [return: MarshalAsAttribute(UnmanagedType.IDispatch)]
            get;
            [DispIdAttribute(1073938624)]
            [param: InAttribute()]
            [param: MarshalAsAttribute(UnmanagedType.IDispatch)]
            set;
        }
        
        /// <summary>
        /// TimeoutVELTADEX is exposed as a get_/set_ method pair under one DispId instead of a C#
        /// property. Its setter takes the value by ref with [In, Out], which a property setter
        /// cannot express. Callers must therefore call set_TimeoutVELTADEX(ref x) explicitly.
        /// </summary>
        [DispIdAttribute(1745027282)]
        short get_TimeoutVELTADEX();
        
        /// <summary>
        /// short limits the value to -32768..32767. A value computed as int must be range-checked
        /// before the cast: an unchecked cast of 40000 wraps to 40000 - 65536 = -25536.
        /// </summary>
        [DispIdAttribute(1745027282)]
        void set_TimeoutVELTADEX([InAttribute()] [OutAttribute()] ref short p0);
        
        /// <summary>
        /// NumeroIP has only a getter, so this interface offers no way to set it. The same holds
        /// for every get-only property that follows.
        /// </summary>
        [DispIdAttribute(1745027281)]
        string NumeroIP
        {
            [DispIdAttribute(1745027281)]
            [return: MarshalAsAttribute(UnmanagedType.BStr)]
            get;
        }
        
        [DispIdAttribute(1745027280)]
        bool MostraTela
        {
            [DispIdAttribute(1745027280)]
            get;
            [DispIdAttribute(1745027280)]
            [param: InAttribute()]
            set;
        }
        
        /// <summary>
        /// sTransacao is passed by value and in only, so any change the component makes to it is
        /// not seen by the caller. The result comes back as a BSTR converted to a managed string.
        /// </summary>
        [DispIdAttribute(1610809555)]
        [return: MarshalAsAttribute(UnmanagedType.BStr)]
        string EnviaString([InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string sTransacao);
        
        [DispIdAttribute(1610809556)]
        void Finaliza();
        
        [DispIdAttribute(1745027279)]
        bool CalmetecLogado
        {
            [DispIdAttribute(1745027279)]
            get;
        }
        
        [DispIdAttribute(1745027278)]
        bool TeltalixLogado
        {
            [DispIdAttribute(1745027278)]
            get;
        }
        
        /// <summary>
        /// Ambiente is read-only here. SetaAmbienteOffLine at the end of the interface is the only
        /// member that takes enumAmbiente as input.
        /// </summary>
        [DispIdAttribute(1745027277)]
        enumAmbiente Ambiente
        {
            [DispIdAttribute(1745027277)]
            get;
        }
        
        /// <summary>
        /// The same get_/set_ pair pattern as get_TimeoutVELTADEX applies here. The ref bool setter
        /// argument may come back changed.
        /// </summary>
        [DispIdAttribute(1745027276)]
        bool get_AplicacaoGID();
        
        [DispIdAttribute(1745027276)]
        void set_AplicacaoGID([InAttribute()] [OutAttribute()] ref bool p0);
        
        [DispIdAttribute(1745027275)]
        bool get_AplicacaoGVP();
        
        [DispIdAttribute(1745027275)]
        void set_AplicacaoGVP([InAttribute()] [OutAttribute()] ref bool p0);
        
        [DispIdAttribute(1745027274)]
        bool RENPAC
        {
            [DispIdAttribute(1745027274)]
            get;
        }
        
        [DispIdAttribute(1745027273)]
        bool get_SessaoNaoGid();
        
        [DispIdAttribute(1745027273)]
        void set_SessaoNaoGid([InAttribute()] [OutAttribute()] ref bool p0);
        
        [DispIdAttribute(1745027272)]
        bool get_ModoServer();
        
        [DispIdAttribute(1745027272)]
        void set_ModoServer([InAttribute()] [OutAttribute()] ref bool p0);
        
        /// <summary>
        /// get_Modulo and set_Modulo follow the same by-ref pair pattern, but the value crosses as
        /// IDispatch rather than as a plain value.
        /// </summary>
        [DispIdAttribute(1745027271)]
        [return: MarshalAsAttribute(UnmanagedType.IDispatch)]
        object get_Modulo();
        
        /// <summary>
        /// Because p0 is an [In, Out] ref IDispatch, the caller's variable may refer to a different
        /// object after set_Modulo returns than the one that was passed.
        /// </summary>
        [DispIdAttribute(1745027271)]
        void set_Modulo([InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.IDispatch)] ref object p0);
        
        [DispIdAttribute(1745027270)]
        string ClienteMTM
        {
            [DispIdAttribute(1745027270)]
            [return: MarshalAsAttribute(UnmanagedType.BStr)]
            get;
        }
        
        /// <summary>
        /// sClasse crosses as an in/out IDispatch ref, while sCampoFim and sValorFim are in/out
        /// BSTR refs. LimpaFila1 below has the identical parameter list under its own DispId, so
        /// switching between the two changes only the method name.
        /// </summary>
        [DispIdAttribute(1610809560)]
        void LimpaFilaH32([InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.IDispatch)] ref object sClasse, [InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string sCampoFim, [InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string sValorFim);
        
        [DispIdAttribute(1610809563)]
        [return: MarshalAsAttribute(UnmanagedType.BStr)]
        string MtmVersao();
        
        /// <summary>
        /// bMSG is optional with default true. Because the interface is ComImport, C# lets callers
        /// omit it and also drop the ref keyword on the other arguments. When ref is dropped, the
        /// compiler passes a temporary and any value the component writes back is lost, so pass a
        /// local with ref when the returned value matters.
        /// </summary>
        [DispIdAttribute(1610809564)]
        bool EnviaTransacaoH32([InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.IDispatch)] ref object sClasse, [InAttribute()] [OutAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(true)] ref bool bMSG);
        
        /// <summary>
        /// This method returns a 16-bit short, unlike EnviaRajadaH90 and EnviaRajadaH32A, which
        /// return bool. bPas defaults to false and bMSG to true, and both are positional. To change
        /// only bMSG, use a named argument or pass bPas explicitly.
        /// </summary>
        [DispIdAttribute(1610809567)]
        short EnviaRajadaH32([InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.IDispatch)] ref object sClasse, [InAttribute()] [OutAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(false)] ref bool bPas, [InAttribute()] [OutAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(true)] ref bool bMSG);
        
        /// <summary>
        /// sRespostas is a ref System.Array, so the component can replace the whole array. Read the
        /// array from the variable after the call rather than keeping a reference to the one passed
        /// in.
        /// </summary>
        [DispIdAttribute(1610809568)]
        bool EnviaRajadaH90([InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.IDispatch)] ref object sClasse, [InAttribute()] [OutAttribute()] ref System.Array sRespostas, [InAttribute()] [OutAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(true)] ref bool bMSG);
        
        /// <summary>
        /// This has the same class/field/value/array shape as EnviaRajada1A below, plus the
        /// optional bMSG that EnviaRajada1A lacks.
        /// </summary>
        [DispIdAttribute(1610809569)]
        bool EnviaRajadaH32A([InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.IDispatch)] ref object sClasse, [InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string sCampoCont, [InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string sValorCont, [InAttribute()] [OutAttribute()] ref System.Array sRespostas, [InAttribute()] [OutAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(true)] ref bool bMSG);
        
        [DispIdAttribute(1610809570)]
        short gfunTranSca([InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.IDispatch)] ref object sClasse);
        
        [DispIdAttribute(1610809572)]
        void CancelaTransacao();
        
        /// <summary>
        /// bSCA is required and comes before the optional bMSG, so it can never be omitted. Both
        /// are in/out refs whose values may change during the call.
        /// </summary>
        [DispIdAttribute(1610809573)]
        bool EnviaTransacaoGen([InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.IDispatch)] ref object sClasse, [InAttribute()] [OutAttribute()] ref bool bSCA, [InAttribute()] [OutAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(true)] ref bool bMSG);
        
        [DispIdAttribute(1745027269)]
        string Fone
        {
            [DispIdAttribute(1745027269)]
            [return: MarshalAsAttribute(UnmanagedType.BStr)]
            get;
        }
        
        [DispIdAttribute(1745027268)]
        string CGC
        {
            [DispIdAttribute(1745027268)]
            [return: MarshalAsAttribute(UnmanagedType.BStr)]
            get;
        }
        
        [DispIdAttribute(1745027267)]
        string Hora
        {
            [DispIdAttribute(1745027267)]
            [return: MarshalAsAttribute(UnmanagedType.BStr)]
            get;
        }
        
        [DispIdAttribute(1745027266)]
        string SAMD
        {
            [DispIdAttribute(1745027266)]
            [return: MarshalAsAttribute(UnmanagedType.BStr)]
            get;
        }
        
        /// <summary>
        /// CEP, CodLogr and CodMunic are 32-bit ints, while the neighbouring properties are BSTR
        /// strings. Formatting such an int as text gives no leading zeros: 1234 becomes "1234". Pad
        /// explicitly if a fixed width is needed.
        /// </summary>
        [DispIdAttribute(1745027265)]
        int CEP
        {
            [DispIdAttribute(1745027265)]
            get;
        }
        
        [DispIdAttribute(1745027264)]
        string Compl
        {
            [DispIdAttribute(1745027264)]
            [return: MarshalAsAttribute(UnmanagedType.BStr)]
            get;
        }
        
        [DispIdAttribute(1745027263)]
        string Nro
        {
            [DispIdAttribute(1745027263)]
            [return: MarshalAsAttribute(UnmanagedType.BStr)]
            get;
        }
        
        [DispIdAttribute(1745027262)]
        int CodLogr
        {
            [DispIdAttribute(1745027262)]
            get;
        }
        
        [DispIdAttribute(1745027261)]
        int CodMunic
        {
            [DispIdAttribute(1745027261)]
            get;
        }
        
        [DispIdAttribute(1745027260)]
        string RzSocial
        {
            [DispIdAttribute(1745027260)]
            [return: MarshalAsAttribute(UnmanagedType.BStr)]
            get;
        }
        
        [DispIdAttribute(1745027259)]
        string Cliente
        {
            [DispIdAttribute(1745027259)]
            [return: MarshalAsAttribute(UnmanagedType.BStr)]
            get;
        }
        
        [DispIdAttribute(1745027258)]
        string Operador
        {
            [DispIdAttribute(1745027258)]
            [return: MarshalAsAttribute(UnmanagedType.BStr)]
            get;
        }
        
        [DispIdAttribute(1745027257)]
        string NomeOperador
        {
            [DispIdAttribute(1745027257)]
            [return: MarshalAsAttribute(UnmanagedType.BStr)]
            get;
        }
        
        [DispIdAttribute(1745027256)]
        string Setor
        {
            [DispIdAttribute(1745027256)]
            [return: MarshalAsAttribute(UnmanagedType.BStr)]
            get;
        }
        
        [DispIdAttribute(1745027255)]
        bool Logado
        {
            [DispIdAttribute(1745027255)]
            get;
        }
        
        [DispIdAttribute(1745027254)]
        bool Logando
        {
            [DispIdAttribute(1745027254)]
            get;
        }
        
        /// <summary>
        /// TrocaSenha, EfetuaLogon and EfetuaLogoff take no arguments. Of the three, only
        /// EfetuaLogon reports an outcome, as a bool.
        /// </summary>
        [DispIdAttribute(1610809574)]
        void TrocaSenha();
        
        [DispIdAttribute(1610809575)]
        bool EfetuaLogon();
        
        [DispIdAttribute(1610809576)]
        void EfetuaLogoff();
        
        /// <summary>
        /// sFuncao defaults to an empty string. botao is optional and carries IDispatchConstant, so
        /// an omitted botao is passed as a DispatchWrapper around null, which arrives as a null
        /// IDispatch pointer. Unlike PossuiPerm2, every argument here is an in/out ref.
        /// </summary>
        [DispIdAttribute(1610809578)]
        bool PossuiPerm([InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string sTransacao, [InAttribute()] [OutAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute("")] [MarshalAsAttribute(UnmanagedType.BStr)] ref string sFuncao, [InAttribute()] [OutAttribute()] [OptionalAttribute()] [MarshalAsAttribute(UnmanagedType.IDispatch)] [IDispatchConstant()] ref object botao);
        
        /// <summary>
        /// All four arguments are required in/out BSTR refs, so this interface offers no shorter
        /// form without sSisClasses.
        /// </summary>
        [DispIdAttribute(1610809579)]
        void ForcaLogon([InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string sCliente, [InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string sOperador, [InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string sNomeOper, [InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string sSisClasses);
        
        [DispIdAttribute(1745027253)]
        string Classes
        {
            [DispIdAttribute(1745027253)]
            [return: MarshalAsAttribute(UnmanagedType.BStr)]
            get;
        }
        
        [DispIdAttribute(1610809588)]
        void BloquearSistema();
        
        [DispIdAttribute(1610809594)]
        void LimpaFila1([InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.IDispatch)] ref object sClasse, [InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string sCampoFim, [InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string sValorFim);
        
        /// <summary>
        /// EnviaTransacao1 and EnviaTransacao2 have identical signatures, with bMSG defaulting to
        /// true. Only the DispId and the vtable slot distinguish them.
        /// </summary>
        [DispIdAttribute(1610809595)]
        bool EnviaTransacao1([InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.IDispatch)] ref object sClasse, [InAttribute()] [OutAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(true)] ref bool bMSG);
        
        [DispIdAttribute(1610809596)]
        bool EnviaTransacao2([InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.IDispatch)] ref object sClasse, [InAttribute()] [OutAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(true)] ref bool bMSG);
        
        /// <summary>
        /// Like EnviaRajadaH32, this returns a short and defaults bPas to false, but it has no bMSG
        /// parameter.
        /// </summary>
        [DispIdAttribute(1610809597)]
        short EnviaRajada1([InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.IDispatch)] ref object sClasse, [InAttribute()] [OutAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(false)] ref bool bPas);
        
        /// <summary>
        /// EnviaRajada2 has no optional parameters, so both sClasse and the sRespostas array must
        /// be supplied by ref.
        /// </summary>
        [DispIdAttribute(1610809598)]
        bool EnviaRajada2([InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.IDispatch)] ref object sClasse, [InAttribute()] [OutAttribute()] ref System.Array sRespostas);
        
        [DispIdAttribute(1610809599)]
        bool EnviaRajada1A([InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.IDispatch)] ref object sClasse, [InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string sCampoCont, [InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string sValorCont, [InAttribute()] [OutAttribute()] ref System.Array sRespostas);
        
        /// <summary>
        /// This member is named classe rather than sClasse like its siblings. Named-argument
        /// callers must use this exact name. bVELTADEX defaults to false and bMSG to true.
        /// </summary>
        [DispIdAttribute(1610809600)]
        bool EnviaTransacaoH90([InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.IDispatch)] ref object classe, [InAttribute()] [OutAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(true)] ref bool bMSG, [InAttribute()] [OutAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(false)] ref bool bVELTADEX);
        
        /// <summary>
        /// ValidaCredenciado, ValidaCredenciado2 and ChecarVersoes share one signature: two in/out
        /// BSTR refs and a bool result. Each call is routed only by its own DispId and slot.
        /// </summary>
        [DispIdAttribute(1610809604)]
        bool ValidaCredenciado([InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string sAplicacao, [InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string sVersao);
        
        [DispIdAttribute(1610809605)]
        bool ValidaCredenciado2([InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string sAplicacao, [InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string sVersao);
        
        [DispIdAttribute(1610809606)]
        bool ChecarVersoes([InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string sAplicacao, [InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string sVersao);
        
        /// <summary>
        /// DelObjSessao, SetObjSessao and GetObjSessao share the in-only BSTR key parameter vChave.
        /// No change to the key flows back to the caller.
        /// </summary>
        [DispIdAttribute(1610809607)]
        void DelObjSessao([InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string vChave);
        
        /// <summary>
        /// obj is marshaled as a VARIANT (UnmanagedType.Struct on object), so it can hold strings,
        /// numbers, arrays or IDispatch objects. Because it is in/out, the component may rewrite it
        /// even on this set call.
        /// </summary>
        [DispIdAttribute(1610809608)]
        bool SetObjSessao([InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string vChave, [InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.Struct)] ref object obj);
        
        /// <summary>
        /// C# requires obj to be definitely assigned before a ref call, so initialize it, for
        /// example to null. Whatever the component writes into the VARIANT comes back through that
        /// variable.
        /// </summary>
        [DispIdAttribute(1610809609)]
        bool GetObjSessao([InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string vChave, [InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.Struct)] ref object obj);
        
        [DispIdAttribute(1610809610)]
        void ZeraTimeoutBloqueio();
        
        [DispIdAttribute(1745027251)]
        object pMTM
        {
            [DispIdAttribute(1745027251)]
            [return: MarshalAsAttribute(UnmanagedType.IDispatch)]
            get;
        }
        
        /// <summary>
        /// The Interface return marshaling hands back a typed runtime callable wrapper, so members
        /// of the returned object can be called early-bound.
        /// </summary>
        [DispIdAttribute(1610809611)]
        [return: MarshalAsAttribute(UnmanagedType.Interface)]
        CAutoModulos CreateCAutoModulos();
        
        [DispIdAttribute(1610809612)]
        [return: MarshalAsAttribute(UnmanagedType.Interface)]
        GDD CreateGDD();
        
        [DispIdAttribute(1745027344)]
        bool NaoCredenGID
        {
            [DispIdAttribute(1745027344)]
            get;
        }
        
        [DispIdAttribute(1610809647)]
        [return: MarshalAsAttribute(UnmanagedType.BStr)]
        string InfoOperadorParaRodapes();
        
        [DispIdAttribute(1745027378)]
        bool AguardandoComando
        {
            [DispIdAttribute(1745027378)]
            get;
        }
        
        /// <summary>
        /// This variant additionally takes oApp as an in/out IDispatch ref. The pAutoModulos
        /// property below returns the same interface type.
        /// </summary>
        [DispIdAttribute(1610809680)]
        [return: MarshalAsAttribute(UnmanagedType.Interface)]
        CAutoModulos CreateCAutoModulos2([InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.IDispatch)] ref object oApp);
        
        [DispIdAttribute(1745027411)]
        CAutoModulos pAutoModulos
        {
            [DispIdAttribute(1745027411)]
            [return: MarshalAsAttribute(UnmanagedType.Interface)]
            get;
        }
        
        /// <summary>
        /// cWebComm returns a bare IDispatch object that can only be used late-bound. pWebComm2
        /// further down returns the typed CWebComm2 interface instead.
        /// </summary>
        [DispIdAttribute(1610809688)]
        [return: MarshalAsAttribute(UnmanagedType.IDispatch)]
        object cWebComm();
        
        /// <summary>
        /// The result is a VARIANT surfaced as object, so callers must test its runtime type before
        /// using it. sSenha is passed as an in/out BSTR ref like the other two arguments.
        /// </summary>
        [DispIdAttribute(1610809689)]
        [return: MarshalAsAttribute(UnmanagedType.Struct)]
        object EfetuaLogonJava([InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string sCliente, [InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string sOperador, [InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string sSenha);
        
        [DispIdAttribute(1610809690)]
        [return: MarshalAsAttribute(UnmanagedType.Struct)]
        object EfetuaLogoffJava();
        
        /// <summary>
        /// Parameters here are plain in-only BSTRs, and sFuncao uses a C# default value instead of
        /// DefaultParameterValue. Callers can pass string literals directly, and no value is
        /// written back.
        /// </summary>
        [DispIdAttribute(1610809705)]
        bool PossuiPerm2([InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string sWindow, [InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string sTransacao, [InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string sFuncao = "");
        
        [DispIdAttribute(1610809720)]
        short GetNivelSistema([InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string sSistema);
        
        [DispIdAttribute(1745027452)]
        bool MTMVIAREDE
        {
            [DispIdAttribute(1745027452)]
            get;
        }
        
        [DispIdAttribute(1745027453)]
        string UltimaPossuiPerm
        {
            [DispIdAttribute(1745027453)]
            [return: MarshalAsAttribute(UnmanagedType.BStr)]
            get;
        }
        
        [DispIdAttribute(1610809730)]
        [return: MarshalAsAttribute(UnmanagedType.Interface)]
        CWebComm2 pWebComm2();
        
        /// <summary>
        /// Unlike the get-only members around it, ServidorGVP has a setter. Its place in the
        /// declaration order fixes its vtable slot, so it must not be moved.
        /// </summary>
        [DispIdAttribute(1073938829)]
        string ServidorGVP
        {
            [DispIdAttribute(1073938829)]
            [return: MarshalAsAttribute(UnmanagedType.BStr)]
            get;
            [DispIdAttribute(1073938829)]
            [param: InAttribute()]
            [param: MarshalAsAttribute(UnmanagedType.BStr)]
            set;
        }
        
        [DispIdAttribute(1610809739)]
        short funTipoConexao();
        
        [DispIdAttribute(1745027472)]
        enumNivelCliente NivelCliente
        {
            [DispIdAttribute(1745027472)]
            get;
        }
        
        /// <summary>
        /// iAmbiente is passed in by value, so the enum crosses as its underlying integer and
        /// nothing is written back.
        /// </summary>
        [DispIdAttribute(1610809791)]
        void SetaAmbienteOffLine([InAttribute()] enumAmbiente iAmbiente);
    }
}
#pragma warning restore CS1591
