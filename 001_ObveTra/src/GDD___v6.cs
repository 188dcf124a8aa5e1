/*
 * Declares the same COM member list as GDD___v5 under its own Guid, so the runtime fetches a
 * separate interface pointer from the component when a wrapper is cast to this type. The runtime
 * supplies each body, and calls bind by vtable position or, when late-bound, by the DispIds, which
 * match the other two files member for member. Strings marshal as BSTRs and in/out arrays as
 * SAFEARRAYs.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace ObveTra
{
    /// <summary>
    /// The interface is dual by default, so member order fixes the vtable layout; reordering or
    /// inserting members misroutes early-bound calls to other methods.
    /// </summary>
    [TypeLibType(16)]
    [Guid("B4109116-D339-11D7-AE48-0040A70482AC")]
    [ComImport]
    public interface GDD___v6
    {
        /// <summary>
        /// A get-only property still occupies a vtable slot of its own, and the getter repeats the
        /// property's DispId for late-bound reads.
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
        string GetAbrevDominio([In] [MarshalAs(UnmanagedType.BStr)] string sModuloID, [In] short iVersaoModulo, [In] [MarshalAs(UnmanagedType.BStr)] string sCodTab, [In] short iCodDominio, [In] [MarshalAs(UnmanagedType.BStr)] string sCaminhoDefaultMDBs);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809527)]
        void RetornaArrayDominio([In] [Out] ref Array vArray, [In] [MarshalAs(UnmanagedType.BStr)] string sModuloID, [In] short iVersaoModulo, [In] [MarshalAs(UnmanagedType.BStr)] string sCodTab, [In] [MarshalAs(UnmanagedType.BStr)] string sCaminhoDefaultMDBs);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809538)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        object RetornaFormAlteracoesSistema([In] [MarshalAs(UnmanagedType.BStr)] string sNomeSistema, [In] [MarshalAs(UnmanagedType.BStr)] string sVersaoAPP, [In] bool bForcaAbertura);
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
        /// sItensLista is an in/out SAFEARRAY, so whatever the component assigns to it replaces the
        /// caller's array after the call.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809557)]
        void ConsultaTabelasPorSistema([In] [MarshalAs(UnmanagedType.BStr)] string sModuloID, [In] [Out] ref Array sItensLista);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809571)]
        void ConsultaTabelasPorSistemaVersao([In] [MarshalAs(UnmanagedType.BStr)] string sModuloID, [In] short iVersaoModulo, [In] [Out] ref Array sItensLista);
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
        /// Identical signature to ConsultaTabelasPorSistemaVersao, yet a separate DispId and slot,
        /// so the two are distinct entry points.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809721)]
        void ConsultaTabelasPorSistemaVersao2([In] [MarshalAs(UnmanagedType.BStr)] string sModuloID, [In] short iVersaoModulo, [In] [Out] ref Array sItensLista);
        /// <summary>
        /// bool parameters and results in COM interop marshal as VARIANT_BOOL by default, and
        /// iVerTab passes as a 16-bit short.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809760)]
        bool CarregaDetalhesTabela([In] [MarshalAs(UnmanagedType.BStr)] string sCodTab, [In] short iVerTab);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809796)]
        void ForcaCargaModuloUsaTabela();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809798)]
        void ForcaCargaTabelasHost();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809844)]
        void MontaCboBancos([In] [Out] [MarshalAs(UnmanagedType.IDispatch)] ref object oCombo, [In] [Out] [Optional] [DefaultParameterValue(true)] ref bool bCodigoComDescricao, [In] [Out] [Optional] [DefaultParameterValue(true)] ref bool bLinhaEmBranco);
        /// <summary>
        /// Keyed by the same table code and version pair that GetSeqAtuDadosLocal reads;
        /// iSeqAtuDados passes as a 32-bit int.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809904)]
        void AtualizaSeqAtuDadosLocal([In] [MarshalAs(UnmanagedType.BStr)] string sCodTabela, [In] short iVersaoTabela, [In] int iSeqAtuDados);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809905)]
        int GetSeqAtuDadosLocal([In] [MarshalAs(UnmanagedType.BStr)] string sCodTabela, [In] short iVersaoTabela);
    }
}
