/*
 * Declares the managed view of a COM object so .NET code can call its properties and methods
 * through a runtime callable wrapper. No member has a managed body: each accessor and method is
 * InternalCall, and the runtime forwards the call to the COM object, converting strings to BSTR,
 * booleans to VARIANT_BOOL, and objects to IDispatch pointers or VARIANTs. Some settable values
 * are exposed as get_/set_ method pairs that pass the new value by reference, while others are
 * ordinary C# properties. Many methods take every argument by ref, so a value the COM side writes
 * back lands in the caller's variable.
 */
namespace ObveTra
{
    using System;
    using System.Diagnostics.CodeAnalysis;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    using System.Runtime.InteropServices.CustomMarshalers;
    using System.Security.Permissions;

    /// <summary>
    /// ComImport with this Guid tells the runtime to QueryInterface the COM object for exactly this
    /// IID, so the Guid must match the type library or every cast to this interface fails. With no
    /// InterfaceType attribute the interface defaults to dual, so both the DispIds and the declared
    /// order of members count: each accessor and method takes the next vtable slot after the
    /// IDispatch methods, and reordering, inserting or removing members shifts every later slot.
    /// </summary>
    [ComImport]
    [Guid("8FF599F7-3E2D-48B0-89D1-A1DC1C15B5C2")]
    [TypeLibType(TypeLibTypeFlags.FDispatchable)]
    public interface CSysCom___v4
    {
        /// <summary>
        /// The DispId on the property and on each of its accessors is the same number, and all
        /// three must stay equal so late-bound and early-bound calls reach the same member.
        /// </summary>
        [DispId(1073938617)]
        bool BaixarVersao
        {
            // InternalCall with no body means the runtime supplies the call, passing it through
            // the wrapper to the COM object, so there is nothing to step into on the managed side.
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938617)]
            get;
            // A plain In setter means the new value is passed by value, unlike the
            // TimeoutVELTADEX-style pairs further down.
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938617)]
            [param: In]
            set;
        }

        /// <summary>
        /// A C# bool here crosses as a VARIANT_BOOL, so the COM side sees true as -1 and false as
        /// 0.
        /// </summary>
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
        /// The getter's BSTR is copied into a managed string and freed by the marshaller; the
        /// setter allocates a fresh BSTR from the value for each call.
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

        /// <summary>
        /// Settable bool exposed as an ordinary C# property, so callers can assign it directly,
        /// unlike the get_/set_ pairs declared further down.
        /// </summary>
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
        /// Both accessors marshal the value as an IDispatch pointer, so an object assigned here
        /// must be reachable through IDispatch, and the getter hands back a wrapper around whatever
        /// object the COM side holds.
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
        /// Declared as a SpecialName method rather than a property because its setter takes the
        /// value by reference, which a C# property setter cannot express; callers therefore call
        /// get_TimeoutVELTADEX() directly.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027282)]
        short get_TimeoutVELTADEX();

        /// <summary>
        /// The In/Out ref short means the caller must pass a variable, and any value the COM side
        /// writes into it during the call is copied back into that variable.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027282)]
        void set_TimeoutVELTADEX([In] [Out] ref short p0);

        /// <summary>
        /// Only a getter is declared, so assigning this property does not compile; the same holds
        /// for every property below that lists just get.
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
        /// Takes its one string by value, with In and no ref, so a literal can be passed and
        /// nothing is copied back, unlike most methods here.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809555)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string EnviaString([In] [MarshalAs(UnmanagedType.BStr)] string sTransacao);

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
        /// Returns an enumAmbiente, which crosses the boundary as the enum's underlying integer;
        /// the only member here that takes that type as input is SetaAmbienteOffLine.
        /// </summary>
        [DispId(1745027277)]
        enumAmbiente Ambiente
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027277)]
            get;
        }

        /// <summary>
        /// This is the same ref-setter pattern as TimeoutVELTADEX. Keep the get_ and set_ methods
        /// adjacent and in this order, because each one holds its own vtable slot.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027276)]
        bool get_AplicacaoGID();

        /// <summary>
        /// The ref bool goes out as a VARIANT_BOOL by reference, and whatever the COM side leaves
        /// in it is written back into the caller's variable.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027276)]
        void set_AplicacaoGID([In] [Out] ref bool p0);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027275)]
        bool get_AplicacaoGVP();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027275)]
        void set_AplicacaoGVP([In] [Out] ref bool p0);

        /// <summary>
        /// Read-only flag with no matching setter or set_ method, so callers can only observe it.
        /// </summary>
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
        void set_SessaoNaoGid([In] [Out] ref bool p0);

        /// <summary>
        /// Same get_/set_ by-reference pair as AplicacaoGID; setting needs a bool variable because
        /// set_ModoServer takes it by ref.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027272)]
        bool get_ModoServer();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027272)]
        void set_ModoServer([In] [Out] ref bool p0);

        /// <summary>
        /// The getter returns the object as an IDispatch pointer wrapped for managed use, while the
        /// setter takes it by ref, so the two are not a plain property pair.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027271)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        object get_Modulo();

        /// <summary>
        /// Because the object is passed by ref as IDispatch, the caller's variable may refer to a
        /// different wrapper after the call if the COM side replaces it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027271)]
        void set_Modulo([In] [Out] [MarshalAs(UnmanagedType.IDispatch)] ref object p0);

        [DispId(1745027270)]
        string ClienteMTM
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027270)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }

        /// <summary>
        /// All three arguments are In/Out by ref, so the caller passes variables, and both strings
        /// and the object may be rewritten on return.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809560)]
        void LimpaFilaH32(
            [In] [Out] [MarshalAs(UnmanagedType.IDispatch)] ref object sClasse,
            [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string sCampoFim,
            [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string sValorFim);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809563)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string MtmVersao();

        /// <summary>
        /// bMSG is Optional with a default of true, so a C# caller may omit it and the compiler
        /// passes true through a hidden temporary; sClasse must still be supplied.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809564)]
        bool EnviaTransacaoH32(
            [In] [Out] [MarshalAs(UnmanagedType.IDispatch)] ref object sClasse,
            [In] [Out] [Optional] [DefaultParameterValue(true)] ref bool bMSG);

        /// <summary>
        /// Returns a short rather than a bool; bPas defaults to false and bMSG to true when
        /// omitted, and they keep that order, so naming the argument is the way to set only bMSG.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809567)]
        short EnviaRajadaH32(
            [In] [Out] [MarshalAs(UnmanagedType.IDispatch)] ref object sClasse,
            [In] [Out] [Optional] [DefaultParameterValue(false)] ref bool bPas,
            [In] [Out] [Optional] [DefaultParameterValue(true)] ref bool bMSG);

        /// <summary>
        /// sRespostas is a ref Array with no default, so the caller must pass an array variable,
        /// and after the call that variable may hold a different array than the one passed in.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809568)]
        bool EnviaRajadaH90(
            [In] [Out] [MarshalAs(UnmanagedType.IDispatch)] ref object sClasse,
            [In] [Out] ref Array sRespostas,
            [In] [Out] [Optional] [DefaultParameterValue(true)] ref bool bMSG);

        /// <summary>
        /// The two string pairs and the response array are all ref, so a caller can read changed
        /// values from each of them after the call; only bMSG can be omitted, defaulting to true.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809569)]
        bool EnviaRajadaH32A(
            [In] [Out] [MarshalAs(UnmanagedType.IDispatch)] ref object sClasse,
            [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string sCampoCont,
            [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string sValorCont,
            [In] [Out] ref Array sRespostas,
            [In] [Out] [Optional] [DefaultParameterValue(true)] ref bool bMSG);

        /// <summary>
        /// Takes only the object, by ref, and returns a short; there is no optional message flag as
        /// on the neighbouring methods.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809570)]
        short gfunTranSca([In] [Out] [MarshalAs(UnmanagedType.IDispatch)] ref object sClasse);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809572)]
        void CancelaTransacao();

        /// <summary>
        /// bSCA has no default and sits before the optional bMSG, so callers must always supply
        /// bSCA, while bMSG falls back to true.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809573)]
        bool EnviaTransacaoGen(
            [In] [Out] [MarshalAs(UnmanagedType.IDispatch)] ref object sClasse,
            [In] [Out] ref bool bSCA,
            [In] [Out] [Optional] [DefaultParameterValue(true)] ref bool bMSG);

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

        /// <summary>
        /// Returns an int, not a string, so the COM side's value is read as a 32-bit integer.
        /// </summary>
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

        /// <summary>
        /// Returns a bool result with no arguments, while the logoff and password methods beside it
        /// return nothing.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809575)]
        bool EfetuaLogon();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809576)]
        void EfetuaLogoff();

        /// <summary>
        /// sFuncao defaults to an empty string when omitted; botao is Optional with
        /// IDispatchConstant, so an omitted botao is sent as a null IDispatch rather than as a
        /// missing argument.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809578)]
        bool PossuiPerm(
            [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string sTransacao,
            [In] [Out] [Optional] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string sFuncao,
            [In] [Out] [Optional] [MarshalAs(UnmanagedType.IDispatch)] [IDispatchConstant] ref object botao);

        /// <summary>
        /// All four strings are ref, so each must be a variable, and any of them may come back
        /// changed.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809579)]
        void ForcaLogon(
            [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string sCliente,
            [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string sOperador,
            [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string sNomeOper,
            [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string sSisClasses);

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
        void LimpaFila1(
            [In] [Out] [MarshalAs(UnmanagedType.IDispatch)] ref object sClasse,
            [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string sCampoFim,
            [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string sValorFim);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809595)]
        bool EnviaTransacao1(
            [In] [Out] [MarshalAs(UnmanagedType.IDispatch)] ref object sClasse,
            [In] [Out] [Optional] [DefaultParameterValue(true)] ref bool bMSG);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809596)]
        bool EnviaTransacao2(
            [In] [Out] [MarshalAs(UnmanagedType.IDispatch)] ref object sClasse,
            [In] [Out] [Optional] [DefaultParameterValue(true)] ref bool bMSG);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809597)]
        short EnviaRajada1(
            [In] [Out] [MarshalAs(UnmanagedType.IDispatch)] ref object sClasse,
            [In] [Out] [Optional] [DefaultParameterValue(false)] ref bool bPas);

        /// <summary>
        /// Unlike EnviaRajadaH90, this has no bMSG parameter, so both arguments are required.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809598)]
        bool EnviaRajada2(
            [In] [Out] [MarshalAs(UnmanagedType.IDispatch)] ref object sClasse,
            [In] [Out] ref Array sRespostas);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809599)]
        bool EnviaRajada1A(
            [In] [Out] [MarshalAs(UnmanagedType.IDispatch)] ref object sClasse,
            [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string sCampoCont,
            [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string sValorCont,
            [In] [Out] ref Array sRespostas);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809600)]
        bool EnviaTransacaoH90(
            [In] [Out] [MarshalAs(UnmanagedType.IDispatch)] ref object classe,
            [In] [Out] [Optional] [DefaultParameterValue(true)] ref bool bMSG,
            [In] [Out] [Optional] [DefaultParameterValue(false)] ref bool bVELTADEX);

        /// <summary>
        /// The two strings are ref even though they look like inputs, so callers pass variables;
        /// ValidaCredenciado2 and ChecarVersoes below use the same shape.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809604)]
        bool ValidaCredenciado(
            [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string sAplicacao,
            [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string sVersao);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809605)]
        bool ValidaCredenciado2(
            [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string sAplicacao,
            [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string sVersao);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809606)]
        bool ChecarVersoes(
            [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string sAplicacao,
            [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string sVersao);

        /// <summary>
        /// The key goes by value as a BSTR, so a literal works and nothing is copied back.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809607)]
        void DelObjSessao([In] [MarshalAs(UnmanagedType.BStr)] string vChave);

        /// <summary>
        /// obj is marshalled as a VARIANT, so it can carry strings, numbers or objects, not only
        /// IDispatch; it is ref, so the stored value may be written back into the caller's
        /// variable.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809608)]
        bool SetObjSessao(
            [In] [MarshalAs(UnmanagedType.BStr)] string vChave,
            [In] [Out] [MarshalAs(UnmanagedType.Struct)] ref object obj);

        /// <summary>
        /// The value read back arrives through the ref obj argument, and the bool result is the
        /// method's return; callers should check the bool before using obj.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809609)]
        bool GetObjSessao(
            [In] [MarshalAs(UnmanagedType.BStr)] string vChave,
            [In] [Out] [MarshalAs(UnmanagedType.Struct)] ref object obj);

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
        /// Returns a typed interface pointer, so the result is a wrapper already cast to
        /// CAutoModulos rather than a bare IDispatch object.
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
        /// Same return type as CreateCAutoModulos but takes an IDispatch object by ref, which may
        /// refer to something else after the call.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809680)]
        [return: MarshalAs(UnmanagedType.Interface)]
        CAutoModulos CreateCAutoModulos2([In] [Out] [MarshalAs(UnmanagedType.IDispatch)] ref object oApp);

        /// <summary>
        /// A getter returning a CAutoModulos wrapper; nothing here ties it to the objects returned
        /// by the Create methods.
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
        /// Returns a late-bound IDispatch object, while pWebComm2 below returns a typed interface.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809688)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        object cWebComm();

        /// <summary>
        /// The result is marshalled as a VARIANT and surfaces as object, so callers must cast it to
        /// whatever type the COM side placed in it; the three string inputs are all ref.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809689)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object EfetuaLogonJava(
            [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string sCliente,
            [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string sOperador,
            [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string sSenha);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809690)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object EfetuaLogoffJava();

        /// <summary>
        /// Unlike PossuiPerm, these strings go by value, and the C# default of an empty string for
        /// sFuncao is compiled into the caller, so omitting it sends an empty BSTR.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809705)]
        bool PossuiPerm2(
            [In] [MarshalAs(UnmanagedType.BStr)] string sWindow,
            [In] [MarshalAs(UnmanagedType.BStr)] string sTransacao,
            [In] [MarshalAs(UnmanagedType.BStr)] string sFuncao = "");

        /// <summary>
        /// Takes the string by value and returns a short, so no value comes back through the
        /// argument.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809720)]
        short GetNivelSistema([In] [MarshalAs(UnmanagedType.BStr)] string sSistema);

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
        /// A settable string property with BSTR marshalling both ways, declared as an ordinary
        /// property in the same way as AppTitle.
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

        /// <summary>
        /// No arguments; the result is a 16-bit short, like the other short-returning methods here.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809739)]
        short funTipoConexao();

        /// <summary>
        /// Read-only enum property that crosses the boundary as the enum's underlying integer.
        /// </summary>
        [DispId(1745027472)]
        enumNivelCliente NivelCliente
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027472)]
            get;
        }

        /// <summary>
        /// Takes an enumAmbiente by value; since the Ambiente property has only a getter, this
        /// method is the one member here that sends that enum to the COM side.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809791)]
        void SetaAmbienteOffLine([In] enumAmbiente iAmbiente);
    }
}
