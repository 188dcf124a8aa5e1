/*
 * Declares three COM interfaces that managed code calls through runtime callable wrappers.
 * GDD___v2, GDD___v3 and GDD___v4 have the same eighteen members in the same order with the same
 * DispIds, and they differ only in the GUID each one exposes as its IID. No member has a managed
 * body, so every call runs on the COM object behind the wrapper, and state such as the transaction
 * flag lives on that object. A caller gets one of these interfaces by casting a COM object, and
 * the cast succeeds only if that object answers QueryInterface for the matching GUID.
 */
namespace ObveTra
{
    /// <summary>
    /// ComImport with this GUID makes the runtime treat the interface as an existing COM interface,
    /// not as a managed type to implement. No InterfaceType attribute is given, so it defaults to
    /// dual: callers can bind through the vtable or through IDispatch. Member order (vtable slots)
    /// and DispIds both have to stay as they are. FHidden only hides the type in type library
    /// browsers and does not limit who can call it.
    /// </summary>
    [System.Runtime.InteropServices.ComImport, System.Runtime.InteropServices.Guid("439018DD-3919-11D7-AE00-0040A70482AC"), System.Runtime.InteropServices.TypeLibType(System.Runtime.InteropServices.TypeLibTypeFlags.FHidden)]
    public interface GDD___v2
    {
        /// <summary>
        /// Get-only property, so managed callers can read the flag but cannot set it here. Under
        /// COM interop a bool defaults to VARIANT_BOOL marshaling, so the COM side's VARIANT_BOOL
        /// arrives as a plain true or false.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1745027223)]
        bool pGDDemTransacao
        {
            // The getter carries the same DispId as its property. InternalCall means there is no
            // IL body, and the CLR forwards the call to the wrapped COM object.
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(1745027223)]
            get;
        }
        /// <summary>
        /// All five inputs are In only, so nothing is copied back. The strings go across as BSTRs
        /// built for the call, and the returned BSTR becomes a managed string. The short parameters
        /// are 16-bit: a value of 40000 for iCodDominio needs a cast, and an unchecked cast wraps
        /// it to 40000 − 65536 = −25536.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(1610809525)]
        string GetAbrevDominio([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sModuloID, [System.Runtime.InteropServices.In] short iVersaoModulo, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sCodTab, [System.Runtime.InteropServices.In] short iCodDominio, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sCaminhoDefaultMDBs);
        /// <summary>
        /// The result comes back through vArray, not through a return value. Pass a variable,
        /// because the ref parameter lets the COM side fill or replace the array, and read that
        /// same variable after the call. It takes the same lookup inputs as GetAbrevDominio except
        /// iCodDominio.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(1610809527)]
        void RetornaArrayDominio(ref System.Array vArray, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sModuloID, [System.Runtime.InteropServices.In] short iVersaoModulo, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sCodTab, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sCaminhoDefaultMDBs);
        /// <summary>
        /// The return is marshaled as IDispatch into a plain object, so callers reach its members
        /// late-bound, through dynamic or reflection, or cast it to an interface the object
        /// supports. bForcaAbertura is passed by value, so any change the callee makes to it is not
        /// seen.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(1610809538)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)]
        object RetornaFormAlteracoesSistema([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sNomeSistema, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sVersaoAPP, [System.Runtime.InteropServices.In] bool bForcaAbertura);
        /// <summary>
        /// Unlike the object-returning members, this returns the typed GDDtrataBD interface, so
        /// calls on the result bind early through its declared members.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(1610809547)]
        GDDtrataBD CreateTrataBD();
        /// <summary>
        /// Read-only property returning a CSysCom reference from the COM object. Each read is a
        /// fresh call to the getter, so cache the result only where the same reference is wanted.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1745027222)]
        CSysCom pSysCom
        {
            // MarshalAs Interface on the return means the getter hands back a pointer to CSysCom's
            // interface, which the runtime wraps for managed use. It is not an IDispatch-only
            // object.
            [System.Runtime.InteropServices.DispId(1745027222), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }
        /// <summary>
        /// The array parameter comes last here, while in RetornaArrayDominio it comes first. The
        /// positional order is part of the COM signature, so reordering parameters would send
        /// arguments to the wrong slots.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(1610809557)]
        void ConsultaTabelasPorSistema([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sModuloID, ref System.Array sItensLista);
        /// <summary>
        /// Same as ConsultaTabelasPorSistema, with a 16-bit module number inserted between the id
        /// and the array that receives the output.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(1610809571)]
        void ConsultaTabelasPorSistemaVersao([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sModuloID, [System.Runtime.InteropServices.In] short iVersaoModulo, ref System.Array sItensLista);
        /// <summary>
        /// The prTipoTransGDD enum is passed by value as its underlying integer. The result is
        /// late-bound like RetornaFormAlteracoesSistema, and it is not the typed GDDtrataBD that
        /// the CreateTrataBD members return.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(1610809614)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)]
        object CreateTransacaoGDD(prTipoTransGDD iTrans);
        /// <summary>
        /// Same signature and return type as CreateTrataBD, but it has its own DispId and vtable
        /// slot, so the two are separate calls on the COM object.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(1610809659)]
        GDDtrataBD CreateNewTrataBD();
        /// <summary>
        /// Takes nothing and returns nothing. Because PreserveSig is not set, a failing HRESULT
        /// from this or any other member surfaces as an exception, typically COMException, not as a
        /// return code.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809707), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void CancelaTransacao();
        /// <summary>
        /// Its parameter list matches ConsultaTabelasPorSistemaVersao exactly. Only the DispId and
        /// slot differ, so choosing between them is a choice of which COM method runs.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809721), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ConsultaTabelasPorSistemaVersao2([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sModuloID, [System.Runtime.InteropServices.In] short iVersaoModulo, ref System.Array sItensLista);
        /// <summary>
        /// The bool result is marshaled from VARIANT_BOOL. A false return and a failure are
        /// different outcomes: a failed call throws and produces no value at all.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(1610809760)]
        bool CarregaDetalhesTabela([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sCodTab, [System.Runtime.InteropServices.In] short iVerTab);
        /// <summary>
        /// Neither this nor ForcaCargaTabelasHost takes arguments or returns a value. Any effect
        /// stays inside the COM object and shows up only through later calls.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809796), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ForcaCargaModuloUsaTabela();
        [System.Runtime.InteropServices.DispId(1610809798), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ForcaCargaTabelasHost();
        /// <summary>
        /// oCombo is In/Out as IDispatch, so the callee receives the combo reference and may
        /// replace it. The two bools are Optional with DefaultParameterValue(true). For ComImport
        /// interfaces C# lets callers drop ref and omit these arguments, and omitted ones are sent
        /// as true. Since they are also In/Out, a caller that passes variables gets back whatever
        /// the callee wrote into them.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(1610809844)]
        void MontaCboBancos([System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object oCombo, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.DefaultParameterValue(true)] ref bool bCodigoComDescricao, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.DefaultParameterValue(true)] ref bool bLinhaEmBranco);
        /// <summary>
        /// Writes a 32-bit sequence value keyed by the same string-and-short pair that
        /// GetSeqAtuDadosLocal reads. The pair should match exactly between the write and the read.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(1610809904)]
        void AtualizaSeqAtuDadosLocal([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sCodTabela, [System.Runtime.InteropServices.In] short iVersaoTabela, [System.Runtime.InteropServices.In] int iSeqAtuDados);
        /// <summary>
        /// Returns the value as a 32-bit int. Any failure reported through the HRESULT throws, so
        /// the caller never receives a sentinel value from the marshaler.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(1610809905)]
        int GetSeqAtuDadosLocal([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sCodTabela, [System.Runtime.InteropServices.In] short iVersaoTabela);
    }

    /// <summary>
    /// Same member list, order and DispIds as GDD___v2. The different GUID means a cast to GDD___v3
    /// issues a separate QueryInterface, so one COM object may answer for one of these interfaces
    /// and not another.
    /// </summary>
    [System.Runtime.InteropServices.ComImport, System.Runtime.InteropServices.TypeLibType(System.Runtime.InteropServices.TypeLibTypeFlags.FHidden), System.Runtime.InteropServices.Guid("98747F9A-3DB7-11D7-AE03-0040A70482AC")]
    public interface GDD___v3
    {
        /// <summary>
        /// Because the DispId matches the one in GDD___v2, a late-bound caller that knows only the
        /// number reaches the same property through either interface.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1745027223)]
        bool pGDDemTransacao
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(1745027223)]
            get;
        }
        /// <summary>
        /// A null managed string passes as a null BSTR. What the COM side does with that depends on
        /// its own code.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(1610809525)]
        string GetAbrevDominio([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sModuloID, [System.Runtime.InteropServices.In] short iVersaoModulo, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sCodTab, [System.Runtime.InteropServices.In] short iCodDominio, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sCaminhoDefaultMDBs);
        /// <summary>
        /// sCaminhoDefaultMDBs appears in both this method and GetAbrevDominio, so the two lookups
        /// take the same trailing string argument.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(1610809527)]
        void RetornaArrayDominio(ref System.Array vArray, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sModuloID, [System.Runtime.InteropServices.In] short iVersaoModulo, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sCodTab, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sCaminhoDefaultMDBs);
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(1610809538)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)]
        object RetornaFormAlteracoesSistema([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sNomeSistema, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sVersaoAPP, [System.Runtime.InteropServices.In] bool bForcaAbertura);
        /// <summary>
        /// As in GDD___v2, the typed return lets the runtime wrap the pointer as GDDtrataBD
        /// directly, with no cast needed by the caller.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(1610809547)]
        GDDtrataBD CreateTrataBD();
        [System.Runtime.InteropServices.DispId(1745027222)]
        CSysCom pSysCom
        {
            [System.Runtime.InteropServices.DispId(1745027222), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }
        /// <summary>
        /// Binding through this interface uses its own vtable for the call. The GUID alone decides
        /// which interface the COM object is asked for.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(1610809557)]
        void ConsultaTabelasPorSistema([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sModuloID, ref System.Array sItensLista);
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(1610809571)]
        void ConsultaTabelasPorSistemaVersao([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sModuloID, [System.Runtime.InteropServices.In] short iVersaoModulo, ref System.Array sItensLista);
        /// <summary>
        /// The enum value crosses as an integer, so any number cast to prTipoTransGDD is sent
        /// unchanged, even one with no named member.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(1610809614)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)]
        object CreateTransacaoGDD(prTipoTransGDD iTrans);
        /// <summary>
        /// DispId is listed before MethodImpl here, while neighboring declarations put it after.
        /// Attribute order has no effect on marshaling or dispatch.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809659), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        GDDtrataBD CreateNewTrataBD();
        [System.Runtime.InteropServices.DispId(1610809707), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void CancelaTransacao();
        /// <summary>
        /// Separate slot from ConsultaTabelasPorSistemaVersao even though the parameters match.
        /// Moving either declaration would shift the vtable slots of every member after it.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(1610809721)]
        void ConsultaTabelasPorSistemaVersao2([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sModuloID, [System.Runtime.InteropServices.In] short iVersaoModulo, ref System.Array sItensLista);
        [System.Runtime.InteropServices.DispId(1610809760), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool CarregaDetalhesTabela([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sCodTab, [System.Runtime.InteropServices.In] short iVerTab);
        [System.Runtime.InteropServices.DispId(1610809796), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ForcaCargaModuloUsaTabela();
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(1610809798)]
        void ForcaCargaTabelasHost();
        /// <summary>
        /// The Optional defaults only apply when the caller leaves the arguments out. Passing
        /// variables explicitly sends their current values and receives the callee's values back.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(1610809844)]
        void MontaCboBancos([System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object oCombo, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.DefaultParameterValue(true)] ref bool bCodigoComDescricao, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.DefaultParameterValue(true)] ref bool bLinhaEmBranco);
        /// <summary>
        /// iSeqAtuDados is a 32-bit int, while the table number is a 16-bit short. Mixing up the
        /// two positions can fail to compile, or can silently truncate when casts are used.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809904), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void AtualizaSeqAtuDadosLocal([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sCodTabela, [System.Runtime.InteropServices.In] short iVersaoTabela, [System.Runtime.InteropServices.In] int iSeqAtuDados);
        [System.Runtime.InteropServices.DispId(1610809905), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int GetSeqAtuDadosLocal([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sCodTabela, [System.Runtime.InteropServices.In] short iVersaoTabela);
    }

    /// <summary>
    /// Third interface with the identical member list, under its own GUID. Anything said of
    /// GDD___v2 members applies here slot for slot, because order and DispIds match.
    /// </summary>
    [System.Runtime.InteropServices.ComImport, System.Runtime.InteropServices.Guid("5AED8BAC-65FC-11D7-AE1A-0040A70482AC"), System.Runtime.InteropServices.TypeLibType(System.Runtime.InteropServices.TypeLibTypeFlags.FHidden)]
    public interface GDD___v4
    {
        [System.Runtime.InteropServices.DispId(1745027223)]
        bool pGDDemTransacao
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(1745027223)]
            get;
        }
        /// <summary>
        /// The method takes the same inputs and returns a BSTR-backed string, as in the other two
        /// interfaces, and iVersaoModulo and iCodDominio stay 16-bit.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(1610809525)]
        string GetAbrevDominio([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sModuloID, [System.Runtime.InteropServices.In] short iVersaoModulo, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sCodTab, [System.Runtime.InteropServices.In] short iCodDominio, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sCaminhoDefaultMDBs);
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(1610809527)]
        void RetornaArrayDominio(ref System.Array vArray, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sModuloID, [System.Runtime.InteropServices.In] short iVersaoModulo, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sCodTab, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sCaminhoDefaultMDBs);
        [System.Runtime.InteropServices.DispId(1610809538), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)]
        object RetornaFormAlteracoesSistema([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sNomeSistema, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sVersaoAPP, [System.Runtime.InteropServices.In] bool bForcaAbertura);
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(1610809547)]
        GDDtrataBD CreateTrataBD();
        [System.Runtime.InteropServices.DispId(1745027222)]
        CSysCom pSysCom
        {
            [System.Runtime.InteropServices.DispId(1745027222), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }
        /// <summary>
        /// The ref array is read after the call. An array reference saved before the call may not
        /// be the array the COM side leaves in the variable.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809557), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ConsultaTabelasPorSistema([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sModuloID, ref System.Array sItensLista);
        [System.Runtime.InteropServices.DispId(1610809571), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ConsultaTabelasPorSistemaVersao([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sModuloID, [System.Runtime.InteropServices.In] short iVersaoModulo, ref System.Array sItensLista);
        /// <summary>
        /// The result is an untyped object. Holding it past its use keeps the wrapped COM object
        /// alive until the runtime releases the wrapper.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809614), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)]
        object CreateTransacaoGDD(prTipoTransGDD iTrans);
        [System.Runtime.InteropServices.DispId(1610809659), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        GDDtrataBD CreateNewTrataBD();
        /// <summary>
        /// Same slot and DispId as CancelaTransacao in the other interfaces, so it is called the
        /// same way whichever interface the caller holds.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(1610809707)]
        void CancelaTransacao();
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(1610809721)]
        void ConsultaTabelasPorSistemaVersao2([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sModuloID, [System.Runtime.InteropServices.In] short iVersaoModulo, ref System.Array sItensLista);
        /// <summary>
        /// CarregaDetalhesTabela takes the table code as a BSTR and its number as a 16-bit short,
        /// and returns a VARIANT_BOOL mapped to bool.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809760), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool CarregaDetalhesTabela([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sCodTab, [System.Runtime.InteropServices.In] short iVerTab);
        [System.Runtime.InteropServices.DispId(1610809796), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ForcaCargaModuloUsaTabela();
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(1610809798)]
        void ForcaCargaTabelasHost();
        /// <summary>
        /// oCombo must be something that marshals as IDispatch, because the attribute fixes the
        /// marshaling to that interface in both directions.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809844), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void MontaCboBancos([System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object oCombo, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.DefaultParameterValue(true)] ref bool bCodigoComDescricao, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.DefaultParameterValue(true)] ref bool bLinhaEmBranco);
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(1610809904)]
        void AtualizaSeqAtuDadosLocal([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sCodTabela, [System.Runtime.InteropServices.In] short iVersaoTabela, [System.Runtime.InteropServices.In] int iSeqAtuDados);
        /// <summary>
        /// This getter pairs with AtualizaSeqAtuDadosLocal on this same interface, and both use the
        /// same string-and-short key.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809905), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int GetSeqAtuDadosLocal([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sCodTabela, [System.Runtime.InteropServices.In] short iVersaoTabela);
    }
}
