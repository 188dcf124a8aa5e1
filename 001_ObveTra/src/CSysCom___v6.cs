/*
 * Declares a COM interface that lets managed code call an existing COM object; the runtime
 * supplies every member body and forwards each call to that object. Its members are of three
 * kinds: properties marshaled as BSTR strings, VARIANT_BOOL flags, integers, enums and IDispatch
 * objects; methods that take an IDispatch object by reference along with optional flags or in/out
 * strings and arrays; and factory methods that return further COM interfaces. Values set through
 * the setters are kept by the COM object and read back through the getters. The order of the
 * declarations is part of the binary contract, because early-bound calls are dispatched by vtable
 * slot.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace ObveTra
{
    /// <summary>
    /// The GUID must equal the IID the COM object answers to in QueryInterface; otherwise casting
    /// its runtime callable wrapper to this interface throws InvalidCastException. No InterfaceType
    /// attribute is given, so the interface is treated as dual. Its vtable slots therefore follow
    /// declaration order after IUnknown's three methods and IDispatch's four: the BaixarVersao
    /// getter is slot 7 and its setter slot 8. Inserting, removing or reordering any member shifts
    /// every later slot and breaks early-bound calls. FHidden only hides the interface in
    /// type-library browsers.
    /// </summary>
    [Guid("3E3A0A70-27A9-45F7-87D6-7DDE3D871849")]
    [TypeLibType(TypeLibTypeFlags.FHidden)]
    [ComImport]
    public interface CSysCom___v6
    {
        /// <summary>
        /// The getter and setter share one DispId but take two vtable slots. A bool here is
        /// marshaled by default as a COM VARIANT_BOOL, not as a 4-byte Win32 BOOL.
        /// </summary>
        [DispId(1073938617)]
        bool BaixarVersao
        {
            // InternalCall with MethodCodeType.Runtime means there is no managed body; the CLR
            // forwards the call to the COM object. PreserveSig is not set, so a failing HRESULT
            // from any member is raised as an exception instead of being returned.
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [DispId(1073938617)]
            get;
            // [param: In] copies the value to the callee only, so nothing the COM side does can
            // change the caller's variable; the split set_ methods below differ on exactly this
            // point.
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [DispId(1073938617)]
            [param: In]
            set;
        }

        [DispId(1073938618)]
        bool SOE
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [DispId(1073938618)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [DispId(1073938618)]
            [param: In]
            set;
        }

        /// <summary>
        /// For the setter, the marshaler allocates a BSTR copy of the managed string and frees it
        /// after the call. For the getter, it converts the returned BSTR into a new string and
        /// frees the BSTR.
        /// </summary>
        [DispId(1073938619)]
        string MsgCancel
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [DispId(1073938619)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [DispId(1073938619)]
            [param: In]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }

        [DispId(1073938620)]
        string MsgTransmissao
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [DispId(1073938620)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [DispId(1073938620)]
            [param: In]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }

        [DispId(1073938621)]
        string AppTitle
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [DispId(1073938621)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [DispId(1073938621)]
            [param: In]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }

        [DispId(1073938622)]
        string WindowPadrao
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [DispId(1073938622)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [DispId(1073938622)]
            [param: In]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }

        [DispId(1073938623)]
        bool TransCancelada
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [DispId(1073938623)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [DispId(1073938623)]
            [param: In]
            set;
        }

        /// <summary>
        /// Both accessors cross as IDispatch. The getter yields a runtime callable wrapper, or null
        /// for a null pointer, and setting null passes a null IDispatch pointer.
        /// </summary>
        [DispId(1073938624)]
        object MDIApp
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [DispId(1073938624)]
            [return: MarshalAs(UnmanagedType.IDispatch)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [DispId(1073938624)]
            [param: In]
            [param: MarshalAs(UnmanagedType.IDispatch)]
            set;
        }

        /// <summary>
        /// Callers reach these through get_TimeoutVELTADEX() and set_TimeoutVELTADEX(ref t); C#
        /// does not expose them as a TimeoutVELTADEX property. Because the parameter is [In][Out],
        /// a variable t holding 30 may hold a different value after the setter returns. short
        /// limits the value to -32768..32767.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        [DispId(1745027282)]
        short get_TimeoutVELTADEX();

        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        [DispId(1745027282)]
        void set_TimeoutVELTADEX([In][Out] ref short p0);

        /// <summary>
        /// Only a getter is declared, so this property takes a single vtable slot; adding a setter
        /// here would shift every later member.
        /// </summary>
        [DispId(1745027281)]
        string NumeroIP
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [DispId(1745027281)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }

        [DispId(1745027280)]
        bool MostraTela
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [DispId(1745027280)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [DispId(1745027280)]
            [param: In]
            set;
        }

        /// <summary>
        /// The transaction string goes in by value, so the caller's string is never altered, and
        /// the result comes back as a new string built from the returned BSTR.
        /// </summary>
        [DispId(1610809555)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        string EnviaString([In][MarshalAs(UnmanagedType.BStr)] string sTransacao);

        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1610809556)]
        void Finaliza();

        [DispId(1745027279)]
        bool CalmetecLogado
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [DispId(1745027279)]
            get;
        }

        [DispId(1745027278)]
        bool TeltalixLogado
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [DispId(1745027278)]
            get;
        }

        /// <summary>
        /// The enum crosses as its underlying integer, so a number the COM side returns that
        /// matches no declared enumAmbiente member still arrives without error.
        /// </summary>
        [DispId(1745027277)]
        enumAmbiente Ambiente
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [DispId(1745027277)]
            get;
        }

        /// <summary>
        /// Same split getter and setter pattern as TimeoutVELTADEX: the shared DispId ties both methods
        /// to one COM property, and the setter needs a by-reference variable.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        [DispId(1745027276)]
        bool get_AplicacaoGID();

        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        [DispId(1745027276)]
        void set_AplicacaoGID([In][Out] ref bool p0);

        /// <summary>
        /// The parameter is [In][Out], so the caller's variable reflects whatever the COM side
        /// leaves in it after set_AplicacaoGVP returns.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        [DispId(1745027275)]
        bool get_AplicacaoGVP();

        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        [DispId(1745027275)]
        void set_AplicacaoGVP([In][Out] ref bool p0);

        [DispId(1745027274)]
        bool RENPAC
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [DispId(1745027274)]
            get;
        }

        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        [DispId(1745027273)]
        bool get_SessaoNaoGid();

        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        [DispId(1745027273)]
        void set_SessaoNaoGid([In][Out] ref bool p0);

        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        [DispId(1745027272)]
        bool get_ModoServer();

        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        [DispId(1745027272)]
        void set_ModoServer([In][Out] ref bool p0);

        /// <summary>
        /// The setter passes the object by reference as IDispatch, so after set_Modulo the caller's
        /// variable may refer to a different wrapper than the one passed in.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        [DispId(1745027271)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        object get_Modulo();

        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        [DispId(1745027271)]
        void set_Modulo([In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object p0);

        [DispId(1745027270)]
        string ClienteMTM
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [DispId(1745027270)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }

        /// <summary>
        /// All three arguments are [In][Out] by reference. Because the interface is ComImport, C#
        /// lets callers omit ref here; the compiler then passes temporaries, and any value the
        /// callee writes back is discarded.
        /// </summary>
        [DispId(1610809560)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void LimpaFilaH32([In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object sClasse, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string sCampoFim, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string sValorFim);

        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1610809563)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string MtmVersao();

        /// <summary>
        /// bMSG is optional with default true, so EnviaTransacaoH32(ref obj) sends true. The class
        /// object goes as IDispatch by reference and may be replaced by the callee.
        /// </summary>
        [DispId(1610809564)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        bool EnviaTransacaoH32([In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object sClasse, [In][Out][Optional][DefaultParameterValue(true)] ref bool bMSG);

        /// <summary>
        /// Returns a 16-bit count or code rather than a bool. The defaults are bPas false and bMSG
        /// true; a named argument can set bMSG alone while bPas keeps false.
        /// </summary>
        [DispId(1610809567)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        short EnviaRajadaH32([In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object sClasse, [In][Out][Optional][DefaultParameterValue(false)] ref bool bPas, [In][Out][Optional][DefaultParameterValue(true)] ref bool bMSG);

        /// <summary>
        /// sRespostas crosses as a SAFEARRAY by reference, so the callee may replace it with an
        /// array of another length or element type. Read the variable after the call instead of
        /// keeping the original array reference.
        /// </summary>
        [DispId(1610809568)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        bool EnviaRajadaH90([In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object sClasse, [In][Out] ref Array sRespostas, [In][Out][Optional][DefaultParameterValue(true)] ref bool bMSG);

        /// <summary>
        /// Like EnviaRajadaH90 but adds two in/out strings ahead of the response array. Only bMSG
        /// is optional, so the class, both strings and the array must always be supplied.
        /// </summary>
        [DispId(1610809569)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        bool EnviaRajadaH32A([In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object sClasse, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string sCampoCont, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string sValorCont, [In][Out] ref Array sRespostas, [In][Out][Optional][DefaultParameterValue(true)] ref bool bMSG);

        /// <summary>
        /// Takes only the class object and returns a 16-bit result; it has no optional message
        /// flag.
        /// </summary>
        [DispId(1610809570)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        short gfunTranSca([In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object sClasse);

        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1610809572)]
        void CancelaTransacao();

        /// <summary>
        /// bSCA has no Optional attribute, so it must always be passed, while bMSG still defaults
        /// to true.
        /// </summary>
        [DispId(1610809573)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        bool EnviaTransacaoGen([In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object sClasse, [In][Out] ref bool bSCA, [In][Out][Optional][DefaultParameterValue(true)] ref bool bMSG);

        [DispId(1745027269)]
        string Fone
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [DispId(1745027269)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }

        [DispId(1745027268)]
        string CGC
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [DispId(1745027268)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }

        [DispId(1745027267)]
        string Hora
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [DispId(1745027267)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }

        [DispId(1745027266)]
        string SAMD
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [DispId(1745027266)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }

        /// <summary>
        /// int maps to a 32-bit COM integer; the value arrives as a number, so any leading zeros
        /// the COM side may hold are not kept.
        /// </summary>
        [DispId(1745027265)]
        int CEP
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [DispId(1745027265)]
            get;
        }

        [DispId(1745027264)]
        string Compl
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [DispId(1745027264)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }

        [DispId(1745027263)]
        string Nro
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [DispId(1745027263)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }

        [DispId(1745027262)]
        int CodLogr
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [DispId(1745027262)]
            get;
        }

        [DispId(1745027261)]
        int CodMunic
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [DispId(1745027261)]
            get;
        }

        [DispId(1745027260)]
        string RzSocial
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [DispId(1745027260)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }

        [DispId(1745027259)]
        string Cliente
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [DispId(1745027259)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }

        [DispId(1745027258)]
        string Operador
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [DispId(1745027258)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }

        [DispId(1745027257)]
        string NomeOperador
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [DispId(1745027257)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }

        [DispId(1745027256)]
        string Setor
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [DispId(1745027256)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }

        /// <summary>
        /// Logado and Logando are separate read-only flags, each with its own DispId and slot;
        /// neither can be set from this interface.
        /// </summary>
        [DispId(1745027255)]
        bool Logado
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [DispId(1745027255)]
            get;
        }

        [DispId(1745027254)]
        bool Logando
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [DispId(1745027254)]
            get;
        }

        [DispId(1610809574)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void TrocaSenha();

        [DispId(1610809575)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        bool EfetuaLogon();

        [DispId(1610809576)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void EfetuaLogoff();

        /// <summary>
        /// sFuncao defaults to an empty string when omitted. botao has no default value, and
        /// IDispatchConstant makes an omitted botao go across as a null IDispatch rather than as a
        /// missing-argument marker. All three are in/out by reference.
        /// </summary>
        [DispId(1610809578)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        bool PossuiPerm([In][Out][MarshalAs(UnmanagedType.BStr)] ref string sTransacao, [In][Out][Optional][DefaultParameterValue("")][MarshalAs(UnmanagedType.BStr)] ref string sFuncao, [In][Out][Optional][MarshalAs(UnmanagedType.IDispatch)][IDispatchConstant] ref object botao);

        /// <summary>
        /// All four strings are in/out by reference, so the callee may rewrite any of them. Using
        /// ref variables is the only way to see those changes.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1610809579)]
        void ForcaLogon([In][Out][MarshalAs(UnmanagedType.BStr)] ref string sCliente, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string sOperador, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string sNomeOper, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string sSisClasses);

        [DispId(1745027253)]
        string Classes
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [DispId(1745027253)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }

        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1610809588)]
        void BloquearSistema();

        /// <summary>
        /// Same parameter shape as LimpaFilaH32 but with its own DispId and vtable slot, so the two
        /// are distinct COM methods and the one called is chosen by name alone.
        /// </summary>
        [DispId(1610809594)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void LimpaFila1([In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object sClasse, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string sCampoFim, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string sValorFim);

        [DispId(1610809595)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        bool EnviaTransacao1([In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object sClasse, [In][Out][Optional][DefaultParameterValue(true)] ref bool bMSG);

        [DispId(1610809596)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        bool EnviaTransacao2([In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object sClasse, [In][Out][Optional][DefaultParameterValue(true)] ref bool bMSG);

        /// <summary>
        /// Unlike EnviaRajadaH32, this takes no bMSG flag; only bPas is optional, with default
        /// false.
        /// </summary>
        [DispId(1610809597)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        short EnviaRajada1([In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object sClasse, [In][Out][Optional][DefaultParameterValue(false)] ref bool bPas);

        [DispId(1610809598)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        bool EnviaRajada2([In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object sClasse, [In][Out] ref Array sRespostas);

        [DispId(1610809599)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        bool EnviaRajada1A([In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object sClasse, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string sCampoCont, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string sValorCont, [In][Out] ref Array sRespostas);

        /// <summary>
        /// Both flags are optional: bMSG defaults to true and bVELTADEX to false. The class object goes
        /// by reference as IDispatch.
        /// </summary>
        [DispId(1610809600)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        bool EnviaTransacaoH90([In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object classe, [In][Out][Optional][DefaultParameterValue(true)] ref bool bMSG, [In][Out][Optional][DefaultParameterValue(false)] ref bool bVELTADEX);

        /// <summary>
        /// ValidaCredenciado, ValidaCredenciado2 and ChecarVersoes have identical signatures but
        /// separate DispIds and slots. Swapping them compiles cleanly and calls a different COM
        /// method.
        /// </summary>
        [DispId(1610809604)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        bool ValidaCredenciado([In][Out][MarshalAs(UnmanagedType.BStr)] ref string sAplicacao, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string sVersao);

        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1610809605)]
        bool ValidaCredenciado2([In][Out][MarshalAs(UnmanagedType.BStr)] ref string sAplicacao, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string sVersao);

        [DispId(1610809606)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        bool ChecarVersoes([In][Out][MarshalAs(UnmanagedType.BStr)] ref string sAplicacao, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string sVersao);

        /// <summary>
        /// The key goes by value only. The method returns nothing, so no result is reported back to
        /// the caller.
        /// </summary>
        [DispId(1610809607)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void DelObjSessao([In][MarshalAs(UnmanagedType.BStr)] string vChave);

        /// <summary>
        /// obj is marshaled as a VARIANT by reference: an int becomes VT_I4, a string VT_BSTR and
        /// null VT_EMPTY, so the stored value's COM type follows the managed type passed in.
        /// </summary>
        [DispId(1610809608)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        bool SetObjSessao([In][MarshalAs(UnmanagedType.BStr)] string vChave, [In][Out][MarshalAs(UnmanagedType.Struct)] ref object obj);
        
        /// <summary>
        /// The value comes back through obj rather than as the return value, so the caller passes a
        /// variable (null is enough) and reads it after the call; the bool result is the only
        /// success indication.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1610809609)]
        bool GetObjSessao([In][MarshalAs(UnmanagedType.BStr)] string vChave, [In][Out][MarshalAs(UnmanagedType.Struct)] ref object obj);

        [DispId(1610809610)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void ZeraTimeoutBloqueio();

        [DispId(1745027251)]
        object pMTM
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [DispId(1745027251)]
            [return: MarshalAs(UnmanagedType.IDispatch)]
            get;
        }

        /// <summary>
        /// The return is marshaled as an interface pointer and cast to CAutoModulos; if the object
        /// returned does not support that interface, the call fails with an exception.
        /// </summary>
        [DispId(1610809611)]
        [return: MarshalAs(UnmanagedType.Interface)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        CAutoModulos CreateCAutoModulos();

        [DispId(1610809612)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.Interface)]
        GDD CreateGDD();

        [DispId(1745027344)]
        bool NaoCredenGID
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [DispId(1745027344)]
            get;
        }

        [DispId(1610809647)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string InfoOperadorParaRodapes();

        [DispId(1745027378)]
        bool AguardandoComando
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [DispId(1745027378)]
            get;
        }

        /// <summary>
        /// Same result type as CreateCAutoModulos, but it takes an IDispatch argument by reference,
        /// which the callee may replace.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1610809680)]
        [return: MarshalAs(UnmanagedType.Interface)]
        CAutoModulos CreateCAutoModulos2([In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object oApp);

        [DispId(1745027411)]
        CAutoModulos pAutoModulos
        {
            [DispId(1745027411)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }

        [DispId(1610809688)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        object cWebComm();

        /// <summary>
        /// Returns a VARIANT as object, so the caller must test its runtime type before use. All
        /// three strings are in/out by reference.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1610809689)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object EfetuaLogonJava([In][Out][MarshalAs(UnmanagedType.BStr)] ref string sCliente, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string sOperador, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string sSenha);

        [DispId(1610809690)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object EfetuaLogoffJava();

        /// <summary>
        /// Unlike PossuiPerm, every argument goes by value, so callee changes are never seen.
        /// sFuncao is a C# optional with default "", compiled into Optional and
        /// DefaultParameterValue.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1610809705)]
        bool PossuiPerm2([In][MarshalAs(UnmanagedType.BStr)] string sWindow, [In][MarshalAs(UnmanagedType.BStr)] string sTransacao, [In][MarshalAs(UnmanagedType.BStr)] string sFuncao = "");

        [DispId(1610809720)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        short GetNivelSistema([In][MarshalAs(UnmanagedType.BStr)] string sSistema);

        [DispId(1745027452)]
        bool MTMVIAREDE
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [DispId(1745027452)]
            get;
        }

        [DispId(1745027453)]
        string UltimaPossuiPerm
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [DispId(1745027453)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }

        /// <summary>
        /// Declared as a method, not a property, so each call goes to the COM object. Its result
        /// crosses as an interface pointer cast to CWebComm2.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1610809730)]
        [return: MarshalAs(UnmanagedType.Interface)]
        CWebComm2 pWebComm2();

        /// <summary>
        /// A read/write BSTR property declared near the end, so its two slots come after pWebComm2;
        /// moving it would shift the members that follow.
        /// </summary>
        [DispId(1073938829)]
        string ServidorGVP
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [DispId(1073938829)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [DispId(1073938829)]
            [param: In]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }

        [DispId(1610809739)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        short funTipoConexao();

        /// <summary>
        /// Read-only enum crossing as its underlying integer; values outside enumNivelCliente are
        /// not rejected.
        /// </summary>
        [DispId(1745027472)]
        enumNivelCliente NivelCliente
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [DispId(1745027472)]
            get;
        }

        /// <summary>
        /// The only way in this interface to pass an enumAmbiente to the COM side, since Ambiente
        /// has just a getter. The value goes by value as its underlying integer.
        /// </summary>
        [DispId(1610809791)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void SetaAmbienteOffLine([In] enumAmbiente iAmbiente);
    }
}
