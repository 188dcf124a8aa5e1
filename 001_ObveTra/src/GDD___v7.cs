/*
 * Gives managed code a third typed view of the same COM member list as GDD___v5 and GDD___v6. It
 * differs only in its Guid, which the runtime uses as the interface ID when a wrapper is cast to
 * this type. The runtime supplies the bodies, and a call goes through the vtable slot set by
 * declaration order, or through IDispatch with the listed DispId.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace ObveTra
{
    /// <summary>
    /// Being dual by default, the interface must keep its members in this exact order; a shifted
    /// slot makes early-bound calls land on a different method.
    /// </summary>
    [TypeLibType(16)]
    [Guid("1752323F-63D7-48F7-8F19-E81A6283816B")]
    [ComImport]
    public interface GDD___v7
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
        string GetAbrevDominio([In] [MarshalAs(UnmanagedType.BStr)] string sModuloID, [In] short iVersaoModulo, [In] [MarshalAs(UnmanagedType.BStr)] string sCodTab, [In] short iCodDominio, [In] [MarshalAs(UnmanagedType.BStr)] string sCaminhoDefaultMDBs);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809527)]
        void RetornaArrayDominio([In] [Out] ref Array vArray, [In] [MarshalAs(UnmanagedType.BStr)] string sModuloID, [In] short iVersaoModulo, [In] [MarshalAs(UnmanagedType.BStr)] string sCodTab, [In] [MarshalAs(UnmanagedType.BStr)] string sCaminhoDefaultMDBs);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809538)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        object RetornaFormAlteracoesSistema([In] [MarshalAs(UnmanagedType.BStr)] string sNomeSistema, [In] [MarshalAs(UnmanagedType.BStr)] string sVersaoAPP, [In] bool bForcaAbertura);
        /// <summary>
        /// CreateTrataBD and CreateNewTrataBD both take no arguments and hand back a GDDtrataBD
        /// interface, but they are separate slots and DispIds.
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

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809557)]
        void ConsultaTabelasPorSistema([In] [MarshalAs(UnmanagedType.BStr)] string sModuloID, [In] [Out] ref Array sItensLista);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809571)]
        void ConsultaTabelasPorSistemaVersao([In] [MarshalAs(UnmanagedType.BStr)] string sModuloID, [In] short iVersaoModulo, [In] [Out] ref Array sItensLista);
        /// <summary>
        /// Comes back as a late-bound IDispatch wrapper typed as object; use dynamic or reflection,
        /// or cast to an interface the object answers for.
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
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809721)]
        void ConsultaTabelasPorSistemaVersao2([In] [MarshalAs(UnmanagedType.BStr)] string sModuloID, [In] short iVersaoModulo, [In] [Out] ref Array sItensLista);
        /// <summary>
        /// Both arguments are inputs only, and the result marshals as VARIANT_BOOL by default.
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
        /// <summary>
        /// The combo object passes by reference as IDispatch and may come back changed; the two
        /// optional flags default to true when omitted.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809844)]
        void MontaCboBancos([In] [Out] [MarshalAs(UnmanagedType.IDispatch)] ref object oCombo, [In] [Out] [Optional] [DefaultParameterValue(true)] ref bool bCodigoComDescricao, [In] [Out] [Optional] [DefaultParameterValue(true)] ref bool bLinhaEmBranco);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809904)]
        void AtualizaSeqAtuDadosLocal([In] [MarshalAs(UnmanagedType.BStr)] string sCodTabela, [In] short iVersaoTabela, [In] int iSeqAtuDados);
        /// <summary>
        /// Returns a 32-bit int for the given table code and version, the same pair that
        /// AtualizaSeqAtuDadosLocal takes.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809905)]
        int GetSeqAtuDadosLocal([In] [MarshalAs(UnmanagedType.BStr)] string sCodTabela, [In] short iVersaoTabela);
    }
}
