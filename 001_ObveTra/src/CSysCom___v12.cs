/*
 * Declares the managed view of a COM object that the program reaches through interop and does not
 * implement itself. A caller gets the object elsewhere and casts it to this interface. The runtime
 * then forwards each member call to the COM server, turning strings into BSTRs, object references
 * into IDispatch pointers or VARIANTs, and arrays into SAFEARRAYs. The members are read/write
 * settings, getter-only values, explicit get_/set_ method pairs for setters that take their value
 * by reference, and methods whose In/Out ref parameters the server may write back into the
 * caller's variables.
 */
namespace ObveTra
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    
    
    /// <summary>
    /// ComImport with this Guid gives the interface its COM identity, so casting a COM object to it
    /// asks that object for this interface ID. The attribute also means there is no managed
    /// implementation. No InterfaceType attribute is applied, so the runtime treats the interface
    /// as dual and calls each member through the vtable slot that matches its declaration position.
    /// Adding, removing or reordering members shifts every later slot and sends calls to the wrong
    /// COM method. The TypeLibType value is metadata carried over from the type library and does
    /// not change how calls are made.
    /// </summary>
    [ComImport()]
    [Guid("110B2603-0E0A-4A21-8FDE-7DC0CFE82577")]
    [TypeLibType(((short)(16)))]
    public interface CSysCom___v12
    {
        
        /// <summary>
        /// The DispId is the member ID that late-bound IDispatch callers use, and the getter and
        /// setter share it as propget and propput. Early-bound calls from this interface go through
        /// the vtable instead, so both the DispId and the position must match the server.
        /// </summary>
        [DispId(1073938617)]
        bool BaixarVersao
        {
            // InternalCall marks the accessor as one whose body the runtime supplies; the runtime
            // forwards the call to the COM object instead of running managed code.
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938617)]
            get;
            // In on the setter's value means it is marshalled only into the server, never copied
            // back, unlike the In/Out ref parameters used by the methods further down.
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938617)]
            [param: In()]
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
            [param: In()]
            set;
        }
        
        /// <summary>
        /// The string is converted to a BSTR when set, and the BSTR the server returns from the
        /// getter is converted back into a managed string. The same handling applies to every BStr
        /// member in this interface.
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
            [param: In()]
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
            [param: In()]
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
            [param: In()]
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
            [param: In()]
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
            [param: In()]
            set;
        }
        
        /// <summary>
        /// The setter requires an object that can be handed out as an IDispatch pointer. The getter
        /// returns the server's object wrapped for managed use and typed only as object, so callers
        /// reach its members late-bound or by casting.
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
            [param: In()]
            [param: MarshalAs(UnmanagedType.IDispatch)]
            set;
        }
        
        /// <summary>
        /// TimeoutVELTADEX is written as a get/set method pair, not a C# property, because its setter
        /// takes the value by reference. A C# property setter cannot do that. Both methods share
        /// one DispId and must stay next to each other in this order.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        [DispId(1745027282)]
        short get_TimeoutVELTADEX();

        /// <summary>
        /// The setter takes a short by reference, so a caller must pass a short variable, limited
        /// to -32768..32767. Because the parameter is In/Out, the server may leave a different
        /// value in that variable after the call.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        [DispId(1745027282)]
        void set_TimeoutVELTADEX([In()] [Out()] ref short p0);

        /// <summary>
        /// Only a getter is declared, so assigning NumeroIP does not compile. The same holds for
        /// every property below that declares only get.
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
            [param: In()]
            set;
        }
        
        /// <summary>
        /// The transaction string goes in by value and a new string comes back as the result, so
        /// nothing the caller passes is modified. This differs from most methods here, which use
        /// ref parameters.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809555)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string EnviaString([In()] [MarshalAs(UnmanagedType.BStr)] string sTransacao);
        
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
        /// Returns an enumAmbiente, marshalled as the enum's underlying integer.
        /// SetaAmbienteOffLine at the end of the interface takes the same type by value.
        /// </summary>
        [DispId(1745027277)]
        enumAmbiente Ambiente
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027277)]
            get;
        }
        
        /// <summary>
        /// Same pattern as TimeoutVELTADEX: a by-reference setter forces explicit get_/set_ methods
        /// sharing one DispId.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        [DispId(1745027276)]
        bool get_AplicacaoGID();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        [DispId(1745027276)]
        void set_AplicacaoGID([In()] [Out()] ref bool p0);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        [DispId(1745027275)]
        bool get_AplicacaoGVP();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        [DispId(1745027275)]
        void set_AplicacaoGVP([In()] [Out()] ref bool p0);
        
        [DispId(1745027274)]
        bool RENPAC
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027274)]
            get;
        }
        
        /// <summary>
        /// As with the other get_/set_ pairs, C# sees these only as methods, so callers write
        /// get_SessaoNaoGid() and set_SessaoNaoGid(ref value) instead of property syntax.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        [DispId(1745027273)]
        bool get_SessaoNaoGid();
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        [DispId(1745027273)]
        void set_SessaoNaoGid([In()] [Out()] ref bool p0);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        [DispId(1745027272)]
        bool get_ModoServer();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        [DispId(1745027272)]
        void set_ModoServer([In()] [Out()] ref bool p0);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        [DispId(1745027271)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        object get_Modulo();
        
        /// <summary>
        /// The object goes in as an IDispatch pointer by reference. Because it is In/Out, the
        /// server may replace the caller's reference, so callers should not assume the variable
        /// still holds the object they passed.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        [DispId(1745027271)]
        void set_Modulo([In()] [Out()] [MarshalAs(UnmanagedType.IDispatch)] ref object p0);
        
        [DispId(1745027270)]
        string ClienteMTM
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027270)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }
        
        /// <summary>
        /// All three arguments are In/Out refs, so the class object and both strings may come back
        /// changed. LimpaFila1 below has the same parameter shape under a different DispId.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809560)]
        void LimpaFilaH32([In()] [Out()] [MarshalAs(UnmanagedType.IDispatch)] ref object sClasse, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string sCampoFim, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string sValorFim);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809563)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string MtmVersao();
        
        /// <summary>
        /// bMSG is optional and defaults to true. C# lets callers of a ComImport interface leave it
        /// out and also drop the ref keyword, in which case the compiler passes a temporary and any
        /// value written back is lost.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809564)]
        bool EnviaTransacaoH32([In()] [Out()] [MarshalAs(UnmanagedType.IDispatch)] ref object sClasse, [In()] [Out()] [Optional()] [DefaultParameterValue(true)] ref bool bMSG);
        
        /// <summary>
        /// Returns a short instead of a bool. When omitted, bPas defaults to false and bMSG to
        /// true; because both are positional, supplying bMSG without naming it requires bPas to be
        /// passed first.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809567)]
        short EnviaRajadaH32([In()] [Out()] [MarshalAs(UnmanagedType.IDispatch)] ref object sClasse, [In()] [Out()] [Optional()] [DefaultParameterValue(false)] ref bool bPas, [In()] [Out()] [Optional()] [DefaultParameterValue(true)] ref bool bMSG);
        
        /// <summary>
        /// sRespostas crosses as a SAFEARRAY by reference, so the server can fill or replace the
        /// caller's array. Callers read the responses from that variable after the call, alongside
        /// the bool result.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809568)]
        bool EnviaRajadaH90([In()] [Out()] [MarshalAs(UnmanagedType.IDispatch)] ref object sClasse, [In()] [Out()] ref Array sRespostas, [In()] [Out()] [Optional()] [DefaultParameterValue(true)] ref bool bMSG);
        
        /// <summary>
        /// Argument order is class object, field-name string, field-value string, responses array,
        /// then the optional bMSG defaulting to true. Every one is In/Out, so the two strings may
        /// also be rewritten.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809569)]
        bool EnviaRajadaH32A([In()] [Out()] [MarshalAs(UnmanagedType.IDispatch)] ref object sClasse, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string sCampoCont, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string sValorCont, [In()] [Out()] ref Array sRespostas, [In()] [Out()] [Optional()] [DefaultParameterValue(true)] ref bool bMSG);
        
        /// <summary>
        /// Takes only the class object by reference and returns a short, not a bool like the
        /// EnviaTransacao family.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809570)]
        short gfunTranSca([In()] [Out()] [MarshalAs(UnmanagedType.IDispatch)] ref object sClasse);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809572)]
        void CancelaTransacao();
        
        /// <summary>
        /// bSCA is required and comes before the optional bMSG (default true), so it must always be
        /// supplied. Both flags are In/Out and may be changed by the server.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809573)]
        bool EnviaTransacaoGen([In()] [Out()] [MarshalAs(UnmanagedType.IDispatch)] ref object sClasse, [In()] [Out()] ref bool bSCA, [In()] [Out()] [Optional()] [DefaultParameterValue(true)] ref bool bMSG);
        
        /// <summary>
        /// From here through Setor the members are getter-only. They return BSTR strings, except
        /// CEP, CodLogr and CodMunic, which return 32-bit ints, so callers must not treat the whole
        /// run as strings.
        /// </summary>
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
        
        /// <summary>
        /// Logado and Logando are separate getter-only flags read from the server, and nothing on
        /// this side ties one to the other.
        /// </summary>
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
        
        /// <summary>
        /// Returns a bool. EfetuaLogoff below takes no arguments and returns nothing, so its
        /// outcome has to be read back through members such as Logado.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809575)]
        bool EfetuaLogon();
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809576)]
        void EfetuaLogoff();
        
        /// <summary>
        /// Only sTransacao is required. sFuncao defaults to an empty string, and when botao is
        /// omitted IDispatchConstant makes the default a DispatchWrapper around null, sent as a
        /// null IDispatch. All three are In/Out refs.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809578)]
        bool PossuiPerm([In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string sTransacao, [In()] [Out()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string sFuncao, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.IDispatch)] [IDispatchConstant()] ref object botao);
        
        /// <summary>
        /// All four strings are In/Out refs, so the caller's variables may hold different values
        /// after the call.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809579)]
        void ForcaLogon([In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string sCliente, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string sOperador, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string sNomeOper, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string sSisClasses);
        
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
        
        /// <summary>
        /// Same parameter shape as LimpaFilaH32 but a different DispId and vtable slot, so the two
        /// are separate server entry points and cannot be swapped.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809594)]
        void LimpaFila1([In()] [Out()] [MarshalAs(UnmanagedType.IDispatch)] ref object sClasse, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string sCampoFim, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string sValorFim);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809595)]
        bool EnviaTransacao1([In()] [Out()] [MarshalAs(UnmanagedType.IDispatch)] ref object sClasse, [In()] [Out()] [Optional()] [DefaultParameterValue(true)] ref bool bMSG);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809596)]
        bool EnviaTransacao2([In()] [Out()] [MarshalAs(UnmanagedType.IDispatch)] ref object sClasse, [In()] [Out()] [Optional()] [DefaultParameterValue(true)] ref bool bMSG);

        /// <summary>
        /// Unlike EnviaRajadaH32 this takes no bMSG; only bPas is optional, defaulting to false.
        /// The short result matches EnviaRajadaH32.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809597)]
        short EnviaRajada1([In()] [Out()] [MarshalAs(UnmanagedType.IDispatch)] ref object sClasse, [In()] [Out()] [Optional()] [DefaultParameterValue(false)] ref bool bPas);
        
        /// <summary>
        /// Both arguments are required In/Out refs; the responses array may be filled or replaced
        /// by the server, as in EnviaRajadaH90.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809598)]
        bool EnviaRajada2([In()] [Out()] [MarshalAs(UnmanagedType.IDispatch)] ref object sClasse, [In()] [Out()] ref Array sRespostas);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809599)]
        bool EnviaRajada1A([In()] [Out()] [MarshalAs(UnmanagedType.IDispatch)] ref object sClasse, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string sCampoCont, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string sValorCont, [In()] [Out()] ref Array sRespostas);
        
        /// <summary>
        /// Defaults when omitted: bMSG is true and bVELTADEX is false.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809600)]
        bool EnviaTransacaoH90([In()] [Out()] [MarshalAs(UnmanagedType.IDispatch)] ref object classe, [In()] [Out()] [Optional()] [DefaultParameterValue(true)] ref bool bMSG, [In()] [Out()] [Optional()] [DefaultParameterValue(false)] ref bool bVELTADEX);
        
        /// <summary>
        /// ValidaCredenciado, ValidaCredenciado2 and ChecarVersoes share one signature of two
        /// In/Out strings and a bool result, so a wrong name still compiles and the call silently
        /// goes to a different server method.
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
        /// The key is passed by value as a BSTR, and nothing is returned to say whether the key
        /// existed.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809607)]
        void DelObjSessao([In()] [MarshalAs(UnmanagedType.BStr)] string vChave);
        
        /// <summary>
        /// obj crosses as a VARIANT (UnmanagedType.Struct on an object), so it can carry strings,
        /// numbers or object references. The key is by value and the bool result comes from the
        /// server.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809608)]
        bool SetObjSessao([In()] [MarshalAs(UnmanagedType.BStr)] string vChave, [In()] [Out()] [MarshalAs(UnmanagedType.Struct)] ref object obj);
        
        /// <summary>
        /// Same signature as SetObjSessao. Because obj is In/Out, the value stored under the key
        /// comes back in the caller's variable, and the bool result reports the server's outcome.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809609)]
        bool GetObjSessao([In()] [MarshalAs(UnmanagedType.BStr)] string vChave, [In()] [Out()] [MarshalAs(UnmanagedType.Struct)] ref object obj);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809610)]
        void ZeraTimeoutBloqueio();
        
        [DispId(1745027251)]
        object pMTM
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027251)]
            [return: MarshalAs(UnmanagedType.IDispatch)]
            get;
        }
        
        /// <summary>
        /// The result is marshalled as an interface pointer and handed back typed as CAutoModulos.
        /// CreateCAutoModulos2 and the pAutoModulos getter below return the same type.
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
        /// oApp goes in as an IDispatch pointer by reference and, being In/Out, may be replaced by
        /// the server on return.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809680)]
        [return: MarshalAs(UnmanagedType.Interface)]
        CAutoModulos CreateCAutoModulos2([In()] [Out()] [MarshalAs(UnmanagedType.IDispatch)] ref object oApp);

        [DispId(1745027411)]
        CAutoModulos pAutoModulos
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027411)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
        
        /// <summary>
        /// Returns a late-bound IDispatch object typed as object. pWebComm2 further down returns a
        /// typed CWebComm2 interface.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809688)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        object cWebComm();
        
        /// <summary>
        /// Returns a VARIANT as object, so callers must check its runtime type before use. The
        /// three credential strings are In/Out refs.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809689)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object EfetuaLogonJava([In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string sCliente, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string sOperador, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string sSenha);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809690)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object EfetuaLogoffJava();
        
        /// <summary>
        /// Unlike PossuiPerm, every argument is passed by value and cannot be changed by the
        /// server. sFuncao is an ordinary C# optional parameter with an empty-string default.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809705)]
        bool PossuiPerm2([In()] [MarshalAs(UnmanagedType.BStr)] string sWindow, [In()] [MarshalAs(UnmanagedType.BStr)] string sTransacao, [In()] [MarshalAs(UnmanagedType.BStr)] string sFuncao = "");
        
        /// <summary>
        /// The system name goes in by value and a short comes back, so results are limited to the
        /// 16-bit signed range.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809720)]
        short GetNivelSistema([In()] [MarshalAs(UnmanagedType.BStr)] string sSistema);
        
        [DispId(1745027452)]
        bool MTMVIAREDE
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027452)]
            get;
        }
        
        /// <summary>
        /// Read-only string, next to PossuiPerm and PossuiPerm2 in name only; this interface
        /// declares no link between them.
        /// </summary>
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
        /// Read/write string property. Its setter passes the value In only, as with the settings at
        /// the top of the interface.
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
            [param: In()]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }
        
        /// <summary>
        /// Takes no arguments and returns a 16-bit short.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809739)]
        short funTipoConexao();

        [DispId(1745027472)]
        enumNivelCliente NivelCliente
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027472)]
            get;
        }
        
        /// <summary>
        /// Takes the same enumAmbiente type that the Ambiente getter returns, passed by value with
        /// In only, so the caller's variable is never changed.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809791)]
        void SetaAmbienteOffLine([In()] enumAmbiente iAmbiente);
    }
}
