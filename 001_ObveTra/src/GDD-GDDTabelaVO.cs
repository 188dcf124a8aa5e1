using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
namespace ObveTra
{
    #pragma warning disable 1591

    /// <summary>
    /// Dispatch-style interface declared for interop; the Guid and every DispId must match the type
    /// library, since calls are routed by these numbers rather than by name.
    /// </summary>
    [ComImport]
    [Guid("997214B2-23BD-11D7-ADEA-0040A70482AC")]
    [TypeLibType(16)]
    public interface _GDD
    {
        /// <summary>
        /// Read-only here; the transaction state is owned by the component and changes through
        /// CreateTransacaoGDD and CancelaTransacao.
        /// </summary>
        [DispId(1745027223)]
        bool pGDDemTransacao
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027223)]
            get;
        }

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809525)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetAbrevDominio([In][MarshalAs(UnmanagedType.BStr)] string sModuloID, [In] short iVersaoModulo, [In][MarshalAs(UnmanagedType.BStr)] string sCodTab, [In] short iCodDominio, [In][MarshalAs(UnmanagedType.BStr)] string sCaminhoDefaultMDBs);

        /// <summary>
        /// vArray is passed by reference in and out, so the component may replace it with a new
        /// array; callers should read the array after the call, not keep the one they passed.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809527)]
        void RetornaArrayDominio([In][Out] ref Array vArray, [In][MarshalAs(UnmanagedType.BStr)] string sModuloID, [In] short iVersaoModulo, [In][MarshalAs(UnmanagedType.BStr)] string sCodTab, [In][MarshalAs(UnmanagedType.BStr)] string sCaminhoDefaultMDBs);

        /// <summary>
        /// Returns the form as a late-bound IDispatch object; bForcaAbertura is passed straight
        /// through to the component.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809538)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        object RetornaFormAlteracoesSistema([In][MarshalAs(UnmanagedType.BStr)] string sNomeSistema, [In][MarshalAs(UnmanagedType.BStr)] string sVersaoAPP, [In] bool bForcaAbertura);

        /// <summary>
        /// CreateTrataBD and CreateNewTrataBD are separate dispatch entries that both return
        /// GDDtrataBD; which instance each returns is decided inside the component.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809547)]
        [return: MarshalAs(UnmanagedType.Interface)]
        GDDtrataBD CreateTrataBD();

        [DispId(1745027222)]
        CSysCom pSysCom
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027222)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }

        /// <summary>
        /// The list of tables comes back by replacing sItensLista, which is why it is a ref Array;
        /// the element type and bounds are whatever the component builds.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809557)]
        void ConsultaTabelasPorSistema([In][MarshalAs(UnmanagedType.BStr)] string sModuloID, [In][Out] ref Array sItensLista);

        /// <summary>
        /// Same out-array pattern as ConsultaTabelasPorSistema, narrowed by module version;
        /// iVersaoModulo is a 16-bit short to match the COM signature.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809571)]
        void ConsultaTabelasPorSistemaVersao([In][MarshalAs(UnmanagedType.BStr)] string sModuloID, [In] short iVersaoModulo, [In][Out] ref Array sItensLista);

        /// <summary>
        /// Returns a late-bound IDispatch, so members of the transaction are resolved at run time
        /// and a typo shows up only when the call is made.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809614)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        object CreateTransacaoGDD([In] prTipoTransGDD iTrans);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809659)]
        [return: MarshalAs(UnmanagedType.Interface)]
        GDDtrataBD CreateNewTrataBD();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809707)]
        void CancelaTransacao();

        /// <summary>
        /// Separate dispatch entry from ConsultaTabelasPorSistemaVersao with the same parameters;
        /// the two are distinct calls to the component and are not interchangeable by signature
        /// alone.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809721)]
        void ConsultaTabelasPorSistemaVersao2([In][MarshalAs(UnmanagedType.BStr)] string sModuloID, [In] short iVersaoModulo, [In][Out] ref Array sItensLista);

        /// <summary>
        /// Loads details for one table code and version; the bool result is the only status
        /// returned to the caller.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809760)]
        bool CarregaDetalhesTabela([In][MarshalAs(UnmanagedType.BStr)] string sCodTab, [In] short iVerTab);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809796)]
        void ForcaCargaModuloUsaTabela();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809798)]
        void ForcaCargaTabelasHost();

        /// <summary>
        /// oCombo is marshalled as IDispatch, so the control passed in must expose a dispatch
        /// interface; both flags are optional and default to true when omitted.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809844)]
        void MontaCboBancos([In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object oCombo, [In][Out][Optional][DefaultParameterValue(true)] ref bool bCodigoComDescricao, [In][Out][Optional][DefaultParameterValue(true)] ref bool bLinhaEmBranco);

        /// <summary>
        /// Stores the local update sequence for one table version; the sequence is a 32-bit int
        /// while the version is a short, and both types must match the COM signature.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809904)]
        void AtualizaSeqAtuDadosLocal([In][MarshalAs(UnmanagedType.BStr)] string sCodTabela, [In] short iVersaoTabela, [In] int iSeqAtuDados);

        /// <summary>
        /// Reads back the value kept by AtualizaSeqAtuDadosLocal for the same table code and
        /// version.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809905)]
        int GetSeqAtuDadosLocal([In][MarshalAs(UnmanagedType.BStr)] string sCodTabela, [In] short iVersaoTabela);
    }

    // GDD___v1: another build of the class interface, left out (README).
#if OBVETRA_OUTRAS_VERSOES
    /// <summary>
    /// Same members and DispIds as GDD___v0 under a different Guid; both must stay in step with the
    /// component, so a change to one member belongs in both interfaces and in GDDClass.
    /// </summary>
    [ComImport]
    [TypeLibType(16)]
    [Guid("08E3129F-24B8-11D7-ADEC-0040A70482AC")]
    public interface GDD___v1
    {
        [DispId(1745027223)]
        bool pGDDemTransacao
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027223)]
            get;
        }

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809525)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetAbrevDominio([In][MarshalAs(UnmanagedType.BStr)] string sModuloID, [In] short iVersaoModulo, [In][MarshalAs(UnmanagedType.BStr)] string sCodTab, [In] short iCodDominio, [In][MarshalAs(UnmanagedType.BStr)] string sCaminhoDefaultMDBs);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809527)]
        void RetornaArrayDominio([In][Out] ref Array vArray, [In][MarshalAs(UnmanagedType.BStr)] string sModuloID, [In] short iVersaoModulo, [In][MarshalAs(UnmanagedType.BStr)] string sCodTab, [In][MarshalAs(UnmanagedType.BStr)] string sCaminhoDefaultMDBs);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809538)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        object RetornaFormAlteracoesSistema([In][MarshalAs(UnmanagedType.BStr)] string sNomeSistema, [In][MarshalAs(UnmanagedType.BStr)] string sVersaoAPP, [In] bool bForcaAbertura);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809547)]
        [return: MarshalAs(UnmanagedType.Interface)]
        GDDtrataBD CreateTrataBD();

        [DispId(1745027222)]
        CSysCom pSysCom
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027222)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809557)]
        void ConsultaTabelasPorSistema([In][MarshalAs(UnmanagedType.BStr)] string sModuloID, [In][Out] ref Array sItensLista);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809571)]
        void ConsultaTabelasPorSistemaVersao([In][MarshalAs(UnmanagedType.BStr)] string sModuloID, [In] short iVersaoModulo, [In][Out] ref Array sItensLista);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809614)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        object CreateTransacaoGDD([In] prTipoTransGDD iTrans);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809659)]
        [return: MarshalAs(UnmanagedType.Interface)]
        GDDtrataBD CreateNewTrataBD();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809707)]
        void CancelaTransacao();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809721)]
        void ConsultaTabelasPorSistemaVersao2([In][MarshalAs(UnmanagedType.BStr)] string sModuloID, [In] short iVersaoModulo, [In][Out] ref Array sItensLista);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809760)]
        bool CarregaDetalhesTabela([In][MarshalAs(UnmanagedType.BStr)] string sCodTab, [In] short iVerTab);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809796)]
        void ForcaCargaModuloUsaTabela();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809798)]
        void ForcaCargaTabelasHost();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809844)]
        void MontaCboBancos([In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object oCombo, [In][Out][Optional][DefaultParameterValue(true)] ref bool bCodigoComDescricao, [In][Out][Optional][DefaultParameterValue(true)] ref bool bLinhaEmBranco);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809904)]
        void AtualizaSeqAtuDadosLocal([In][MarshalAs(UnmanagedType.BStr)] string sCodTabela, [In] short iVersaoTabela, [In] int iSeqAtuDados);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809905)]
        int GetSeqAtuDadosLocal([In][MarshalAs(UnmanagedType.BStr)] string sCodTabela, [In] short iVersaoTabela);
    }
#endif

    /// <summary>
    /// Coclass wrapper: its Guid must match the registered CLSID, or creating it through COM fails
    /// with class-not-registered; the method bodies live in the COM object, not in .NET.
    /// </summary>
    [ComImport]
    [Guid("997214B3-23BD-11D7-ADEA-0040A70482AC")]
    [ClassInterface(ClassInterfaceType.None)]
    [ComSourceInterfaces("ObveTra.__GDD\0\0")]
    public class GDDClass : _GDD, GDD, __GDD_Event
    {
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809525)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetAbrevDominio([In][MarshalAs(UnmanagedType.BStr)] string sModuloID, [In] short iVersaoModulo, [In][MarshalAs(UnmanagedType.BStr)] string sCodTab, [In] short iCodDominio, [In][MarshalAs(UnmanagedType.BStr)] string sCaminhoDefaultMDBs);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809527)]
        public virtual extern void RetornaArrayDominio([In][Out] ref Array vArray, [In][MarshalAs(UnmanagedType.BStr)] string sModuloID, [In] short iVersaoModulo, [In][MarshalAs(UnmanagedType.BStr)] string sCodTab, [In][MarshalAs(UnmanagedType.BStr)] string sCaminhoDefaultMDBs);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809538)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        public virtual extern object RetornaFormAlteracoesSistema([In][MarshalAs(UnmanagedType.BStr)] string sNomeSistema, [In][MarshalAs(UnmanagedType.BStr)] string sVersaoAPP, [In] bool bForcaAbertura);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809547)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern GDDtrataBD CreateTrataBD();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809557)]
        public virtual extern void ConsultaTabelasPorSistema([In][MarshalAs(UnmanagedType.BStr)] string sModuloID, [In][Out] ref Array sItensLista);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809571)]
        public virtual extern void ConsultaTabelasPorSistemaVersao([In][MarshalAs(UnmanagedType.BStr)] string sModuloID, [In] short iVersaoModulo, [In][Out] ref Array sItensLista);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809614)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        public virtual extern object CreateTransacaoGDD([In] prTipoTransGDD iTrans);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809659)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern GDDtrataBD CreateNewTrataBD();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809707)]
        public virtual extern void CancelaTransacao();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809721)]
        public virtual extern void ConsultaTabelasPorSistemaVersao2([In][MarshalAs(UnmanagedType.BStr)] string sModuloID, [In] short iVersaoModulo, [In][Out] ref Array sItensLista);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809760)]
        public virtual extern bool CarregaDetalhesTabela([In][MarshalAs(UnmanagedType.BStr)] string sCodTab, [In] short iVerTab);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809796)]
        public virtual extern void ForcaCargaModuloUsaTabela();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809798)]
        public virtual extern void ForcaCargaTabelasHost();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809844)]
        public virtual extern void MontaCboBancos([In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object oCombo, [In][Out][Optional][DefaultParameterValue(true)] ref bool bCodigoComDescricao, [In][Out][Optional][DefaultParameterValue(true)] ref bool bLinhaEmBranco);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809904)]
        public virtual extern void AtualizaSeqAtuDadosLocal([In][MarshalAs(UnmanagedType.BStr)] string sCodTabela, [In] short iVersaoTabela, [In] int iSeqAtuDados);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809905)]
        public virtual extern int GetSeqAtuDadosLocal([In][MarshalAs(UnmanagedType.BStr)] string sCodTabela, [In] short iVersaoTabela);

        // The class interface's properties and events, which this class lacked.
        [DispId(1745027223)]
        public virtual extern bool pGDDemTransacao { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1745027223)] get; }
        [DispId(1745027222)]
        public virtual extern CSysCom pSysCom { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1745027222)] [return: MarshalAs(UnmanagedType.Interface)] get; }
        public virtual extern event __GDD_BarraProgressoEventHandler BarraProgresso;
        public virtual extern event __GDD_VerificaProgressoCanceladoEventHandler VerificaProgressoCancelado;
    }

    /// <summary>
    /// Value-object coclass for a table; TypeLibType 2 marks it as creatable from the type library.
    /// </summary>
    [ComImport]
    [Guid("60060850-A702-11D7-AE46-0040A70482AC")]
    [TypeLibType(2)]
    [ClassInterface(ClassInterfaceType.None)]
    public class GDDTabelaVOClass : _GDDTabelaVO, GDDTabelaVO
    {
        /// <summary>
        /// Campos is a Variant property: the getter and both setters share one DispId and differ
        /// only by the kind of property access.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1073938434)]
        [return: MarshalAs(UnmanagedType.Struct)]
        public virtual extern object get_Campos();

        /// <summary>
        /// let_Campos assigns by value, whereas set_Campos assigns an object reference; pick the
        /// one that matches what Campos holds.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1073938434)]
        public virtual extern void let_Campos([In][MarshalAs(UnmanagedType.Struct)] ref object Campos);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1073938434)]
        public virtual extern void set_Campos([In][MarshalAs(UnmanagedType.Struct)] ref object Campos);
    }
    #pragma warning restore 1591
}
