/*
 * Declares the managed view of a COM component's dual interface so .NET code can call into it. The
 * runtime maps each member, in declared order, to a vtable slot of the object that answers to the
 * Guid, and late-bound IDispatch callers reach the same members through the DispId on each one.
 * The members fall into several groups: settable flags and texts, read-only values the component
 * reports, send calls that take an IDispatch object plus optional ref flags, store, fetch and
 * delete calls keyed by a string, and factories that return further interfaces. No managed code
 * runs here, since every member is implemented by the COM object behind the runtime's interop
 * stubs. Reordering, inserting or removing members shifts the slots, and calls then land on the
 * wrong native function.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace ObveTra
{

    /// <summary>
    /// Casting a COM object to this interface makes the runtime QueryInterface for this Guid, and
    /// an object that lacks it makes the cast throw InvalidCastException. ComImport tells the
    /// runtime that the implementation comes from COM. FHidden only marks the interface as hidden
    /// in type library browsers.
    /// </summary>
    [Guid("4181D3AD-D59E-4E74-9E56-BCE6096274E9")]
    [ComImport]
    [TypeLibType(TypeLibTypeFlags.FHidden)]
    public interface CSysCom___v11
    {
        /// <summary>
        /// The getter and setter share one DispId, and late-bound callers tell them apart by the
        /// invoke kind (property get or put). On a COM interface a bool is marshalled by default as
        /// a two-byte VARIANT_BOOL, not a one-byte C bool.
        /// </summary>
        [DispId(1073938617)]
        bool BaixarVersao
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938617)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938617)]
            [param: In]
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
            [param: In]
            set;
        }

        /// <summary>
        /// The BStr marshalling turns the assigned string into a BSTR for the call, and turns the
        /// BSTR that comes back into a managed string. A null managed string crosses as a null
        /// BSTR, and the reverse also holds.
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
        /// The setter needs an object that the runtime can hand out as an IDispatch pointer. The
        /// getter returns a runtime wrapper typed only as object, so callers must cast it to a
        /// known interface or use late binding.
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
        /// This value is exposed as two explicit SpecialName methods and not as a property, because
        /// the setter takes its argument by ref, which a C# property setter cannot declare. The two
        /// methods still take the same two vtable slots that a property's accessors would, which
        /// keeps the slot order intact.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027282)]
        short get_TimeoutVELTADEX();

        /// <summary>
        /// The argument must be a short variable, not a literal or a property, because of the ref
        /// modifier. For example, short t = 30; set_TimeoutVELTADEX(ref t); compiles, and t holds
        /// whatever the callee left in it when the call returns.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027282)]
        void set_TimeoutVELTADEX([In][Out] ref short value);

        /// <summary>
        /// Only a getter is declared, so this member takes a single slot, and any assignment to it
        /// fails at compile time.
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
        /// This call takes its argument by value ([In] only), so unlike most calls here nothing is
        /// copied back into the caller's variable. The result arrives only as the returned BSTR.
        /// </summary>
        [DispId(1610809555)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string EnviaString([In][MarshalAs(UnmanagedType.BStr)] string sTransacao);

        /// <summary>
        /// None of the members use PreserveSig, so when the component returns a failing HRESULT,
        /// from this call or any other here, the runtime raises it as an exception (typically
        /// COMException) rather than a return value.
        /// </summary>
        [DispId(1610809556)]
        [MethodImpl(MethodImplOptions.InternalCall)]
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
        /// The enum crosses as its underlying integer, and the runtime does not check it, so a
        /// value that enumAmbiente does not define can still arrive. The same type is passed back
        /// in by SetaAmbienteOffLine.
        /// </summary>
        [DispId(1745027277)]
        enumAmbiente Ambiente
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027277)]
            get;
        }

        /// <summary>
        /// Same ref-setter pattern as get_TimeoutVELTADEX/set_TimeoutVELTADEX: the pair cannot be used as a
        /// property, and the setter's bool argument may be overwritten by the callee.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027276)]
        bool get_AplicacaoGID();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027276)]
        void set_AplicacaoGID([In][Out] ref bool value);

        /// <summary>
        /// This is the same explicit get_/set_ pair layout as get_AplicacaoGID, with its own DispId
        /// and its own pair of slots.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027275)]
        bool get_AplicacaoGVP();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027275)]
        void set_AplicacaoGVP([In][Out] ref bool value);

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
        void set_SessaoNaoGid([In][Out] ref bool value);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027272)]
        bool get_ModoServer();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027272)]
        void set_ModoServer([In][Out] ref bool value);

        /// <summary>
        /// Because the setter takes the IDispatch object by ref, the caller's variable may refer to
        /// a different COM object after the call than the one it passed.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027271)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        object get_Modulo();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027271)]
        void set_Modulo([In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object value);

        [DispId(1745027270)]
        string ClienteMTM
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027270)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }

        /// <summary>
        /// All three arguments are [In][Out] refs, so the caller must pass variables. The void
        /// return means that any result can only show up in those variables, or as an exception.
        /// </summary>
        [DispId(1610809560)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void LimpaFilaH32(
            [In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object sClasse,
            [In][Out][MarshalAs(UnmanagedType.BStr)] ref string sCampoFim,
            [In][Out][MarshalAs(UnmanagedType.BStr)] ref string sValorFim);

        [DispId(1610809563)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string MtmVersao();

        /// <summary>
        /// Because the interface is ComImport, C# lets callers leave out optional ref arguments and
        /// even the ref keyword. The compiler then passes a temporary that holds the default, so
        /// EnviaTransacaoH32(ref cls) sends with bMSG set to true.
        /// </summary>
        [DispId(1610809564)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool EnviaTransacaoH32(
            [In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object sClasse,
            [In][Out][Optional][DefaultParameterValue(true)] ref bool bMSG);

        /// <summary>
        /// bPas comes before bMSG, so a caller who wants to change only bMSG must use a named
        /// argument, for example bMSG: false; a plain positional false would set bPas. This call
        /// returns a short, not a bool.
        /// </summary>
        [DispId(1610809567)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        short EnviaRajadaH32(
            [In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object sClasse,
            [In][Out][Optional][DefaultParameterValue(false)] ref bool bPas,
            [In][Out][Optional][DefaultParameterValue(true)] ref bool bMSG);

        /// <summary>
        /// sRespostas is a ref Array that the callee may replace, so the responses should be read
        /// from the caller's variable after the call and not from an earlier reference to the
        /// array.
        /// </summary>
        [DispId(1610809568)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool EnviaRajadaH90(
            [In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object sClasse,
            [In][Out] ref Array sRespostas,
            [In][Out][Optional][DefaultParameterValue(true)] ref bool bMSG);

        /// <summary>
        /// This is the same send as EnviaRajadaH32, except that it adds a pair of ref strings ahead
        /// of the response array. All three of these are required, and only bMSG may be left out.
        /// </summary>
        [DispId(1610809569)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool EnviaRajadaH32A(
            [In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object sClasse,
            [In][Out][MarshalAs(UnmanagedType.BStr)] ref string sCampoCont,
            [In][Out][MarshalAs(UnmanagedType.BStr)] ref string sValorCont,
            [In][Out] ref Array sRespostas,
            [In][Out][Optional][DefaultParameterValue(true)] ref bool bMSG);

        /// <summary>
        /// The only argument is the IDispatch object, and the short result is whatever the
        /// component returns.
        /// </summary>
        [DispId(1610809570)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        short gfunTranSca([In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object sClasse);

        [DispId(1610809572)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void CancelaTransacao();

        /// <summary>
        /// bSCA has no Optional attribute, so callers must always supply it, even though the bMSG
        /// that follows it can be left out.
        /// </summary>
        [DispId(1610809573)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool EnviaTransacaoGen(
            [In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object sClasse,
            [In][Out] ref bool bSCA,
            [In][Out][Optional][DefaultParameterValue(true)] ref bool bMSG);

        /// <summary>
        /// This is the first of a run of get-only string values that are read straight from the
        /// component on each access. A null BSTR from the callee becomes a null managed string, so
        /// callers should check for null before using the value.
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

        /// <summary>
        /// CEP and the two Cod properties below it cross as 32-bit integers rather than text.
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

        /// <summary>
        /// Logado and Logando are read-only VARIANT_BOOL flags that the component reports. Nothing
        /// in this interface sets them directly.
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

        [DispId(1610809574)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void TrocaSenha();

        [DispId(1610809575)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool EfetuaLogon();

        [DispId(1610809576)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void EfetuaLogoff();

        /// <summary>
        /// sFuncao defaults to an empty string when it is left out. botao is marked
        /// IDispatchConstant, so leaving it out makes the C# compiler pass a null pointer wrapped
        /// as IDispatch instead of Type.Missing.
        /// </summary>
        [DispId(1610809578)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool PossuiPerm(
            [In][Out][MarshalAs(UnmanagedType.BStr)] ref string sTransacao,
            [In][Out][Optional][DefaultParameterValue("")][MarshalAs(UnmanagedType.BStr)] ref string sFuncao,
            [In][Out][Optional][MarshalAs(UnmanagedType.IDispatch)][IDispatchConstant] ref object botao);

        /// <summary>
        /// All four strings are required [In][Out] refs, so each variable the caller passes may
        /// hold a different value once the call returns.
        /// </summary>
        [DispId(1610809579)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ForcaLogon(
            [In][Out][MarshalAs(UnmanagedType.BStr)] ref string sCliente,
            [In][Out][MarshalAs(UnmanagedType.BStr)] ref string sOperador,
            [In][Out][MarshalAs(UnmanagedType.BStr)] ref string sNomeOper,
            [In][Out][MarshalAs(UnmanagedType.BStr)] ref string sSisClasses);

        [DispId(1745027253)]
        string Classes
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027253)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }

        [DispId(1610809588)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void BloquearSistema();

        /// <summary>
        /// This has the same signature as LimpaFilaH32 but a different DispId and vtable slot, so
        /// the two reach separate native functions.
        /// </summary>
        [DispId(1610809594)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void LimpaFila1(
            [In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object sClasse,
            [In][Out][MarshalAs(UnmanagedType.BStr)] ref string sCampoFim,
            [In][Out][MarshalAs(UnmanagedType.BStr)] ref string sValorFim);

        /// <summary>
        /// EnviaTransacao1 and EnviaTransacao2 share this exact signature. Only the DispId and the
        /// slot tell them apart.
        /// </summary>
        [DispId(1610809595)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool EnviaTransacao1(
            [In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object sClasse,
            [In][Out][Optional][DefaultParameterValue(true)] ref bool bMSG);

        [DispId(1610809596)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool EnviaTransacao2(
            [In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object sClasse,
            [In][Out][Optional][DefaultParameterValue(true)] ref bool bMSG);

        /// <summary>
        /// Unlike EnviaRajadaH32, this call has no bMSG parameter, so the only thing a caller can
        /// leave out is bPas, which defaults to false.
        /// </summary>
        [DispId(1610809597)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        short EnviaRajada1(
            [In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object sClasse,
            [In][Out][Optional][DefaultParameterValue(false)] ref bool bPas);

        [DispId(1610809598)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool EnviaRajada2(
            [In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object sClasse,
            [In][Out] ref Array sRespostas);

        [DispId(1610809599)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool EnviaRajada1A(
            [In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object sClasse,
            [In][Out][MarshalAs(UnmanagedType.BStr)] ref string sCampoCont,
            [In][Out][MarshalAs(UnmanagedType.BStr)] ref string sValorCont,
            [In][Out] ref Array sRespostas);

        /// <summary>
        /// This is the only transaction send with a bVELTADEX flag, which defaults to false. bMSG
        /// defaults to true.
        /// </summary>
        [DispId(1610809600)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool EnviaTransacaoH90(
            [In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object classe,
            [In][Out][Optional][DefaultParameterValue(true)] ref bool bMSG,
            [In][Out][Optional][DefaultParameterValue(false)] ref bool bVELTADEX);

        /// <summary>
        /// ValidaCredenciado, ValidaCredenciado2 and ChecarVersoes all take the same two ref
        /// strings and return a bool, so a call placed on the wrong one still compiles.
        /// </summary>
        [DispId(1610809604)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool ValidaCredenciado(
            [In][Out][MarshalAs(UnmanagedType.BStr)] ref string sAplicacao,
            [In][Out][MarshalAs(UnmanagedType.BStr)] ref string sVersao);

        [DispId(1610809605)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool ValidaCredenciado2(
            [In][Out][MarshalAs(UnmanagedType.BStr)] ref string sAplicacao,
            [In][Out][MarshalAs(UnmanagedType.BStr)] ref string sVersao);

        [DispId(1610809606)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool ChecarVersoes(
            [In][Out][MarshalAs(UnmanagedType.BStr)] ref string sAplicacao,
            [In][Out][MarshalAs(UnmanagedType.BStr)] ref string sVersao);

        /// <summary>
        /// The key is passed by value and is not copied back. It is the same string key that
        /// SetObjSessao and GetObjSessao take.
        /// </summary>
        [DispId(1610809607)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void DelObjSessao([In][MarshalAs(UnmanagedType.BStr)] string vChave);

        /// <summary>
        /// UnmanagedType.Struct marshals obj as a VARIANT, so a managed int crosses as VT_I4 and a
        /// string as VT_BSTR. Because obj is a ref, the callee may also change the caller's
        /// variable.
        /// </summary>
        [DispId(1610809608)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool SetObjSessao(
            [In][MarshalAs(UnmanagedType.BStr)] string vChave,
            [In][Out][MarshalAs(UnmanagedType.Struct)] ref object obj);

        /// <summary>
        /// The fetched value is written back through the ref VARIANT obj, so the caller must pass a
        /// variable and read it after the call, alongside the returned bool.
        /// </summary>
        [DispId(1610809609)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool GetObjSessao(
            [In][MarshalAs(UnmanagedType.BStr)] string vChave,
            [In][Out][MarshalAs(UnmanagedType.Struct)] ref object obj);

        [DispId(1610809610)]
        [MethodImpl(MethodImplOptions.InternalCall)]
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
        /// The result is marshalled as an interface pointer and wrapped in a runtime callable
        /// wrapper typed as CAutoModulos.
        /// </summary>
        [DispId(1610809611)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        CAutoModulos CreateCAutoModulos();

        [DispId(1610809612)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        GDD CreateGDD();

        [DispId(1745027344)]
        bool NaoCredenGID
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027344)]
            get;
        }

        [DispId(1610809647)]
        [MethodImpl(MethodImplOptions.InternalCall)]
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
        /// This factory takes an IDispatch object by ref, which the callee may replace.
        /// pAutoModulos, just below it, reads a CAutoModulos without creating one.
        /// </summary>
        [DispId(1610809680)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        CAutoModulos CreateCAutoModulos2([In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object oApp);

        [DispId(1745027411)]
        CAutoModulos pAutoModulos
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027411)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }

        /// <summary>
        /// The result is returned as an untyped IDispatch object, whereas pWebComm2 further down
        /// returns the typed CWebComm2 interface.
        /// </summary>
        [DispId(1610809688)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        object cWebComm();

        /// <summary>
        /// The three strings are required [In][Out] refs, and the result comes back as a VARIANT
        /// that the runtime converts to the matching managed type, or to null for an empty VARIANT.
        /// </summary>
        [DispId(1610809689)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object EfetuaLogonJava(
            [In][Out][MarshalAs(UnmanagedType.BStr)] ref string sCliente,
            [In][Out][MarshalAs(UnmanagedType.BStr)] ref string sOperador,
            [In][Out][MarshalAs(UnmanagedType.BStr)] ref string sSenha);

        [DispId(1610809690)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object EfetuaLogoffJava();

        /// <summary>
        /// Unlike PossuiPerm, every argument here is [In] by value, so none is copied back, and the
        /// C# default of an empty string for sFuncao works as an ordinary optional parameter.
        /// </summary>
        [DispId(1610809705)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool PossuiPerm2(
            [In][MarshalAs(UnmanagedType.BStr)] string sWindow,
            [In][MarshalAs(UnmanagedType.BStr)] string sTransacao,
            [In][MarshalAs(UnmanagedType.BStr)] string sFuncao = "");

        [DispId(1610809720)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        short GetNivelSistema([In][MarshalAs(UnmanagedType.BStr)] string sSistema);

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

        [DispId(1610809730)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        CWebComm2 pWebComm2();

        /// <summary>
        /// Unlike most text values in the later part of the interface, this one can be both read
        /// and written, with the getter and the setter sharing one DispId.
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
        /// The connection kind comes back as a raw short, with no enum to give it meaning in this
        /// interface.
        /// </summary>
        [DispId(1610809739)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        short funTipoConexao();

        [DispId(1745027472)]
        enumNivelCliente NivelCliente
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027472)]
            get;
        }

        /// <summary>
        /// The enum is passed by value and [In] only, so the caller's argument is never changed.
        /// </summary>
        [DispId(1610809791)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SetaAmbienteOffLine([In] enumAmbiente iAmbiente);
    }
}
