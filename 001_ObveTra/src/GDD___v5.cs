/*
 * Declares a COM interface through which managed code calls an unmanaged component, and the
 * runtime supplies every method body. When the component's wrapper is cast to this type, the
 * runtime requests the interface by the Guid below. Calls then go by vtable slot, or by DispId
 * when bound late. GDD___v6 and GDD___v7 declare the same members and DispIds under other Guids.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace ObveTra
{
    /// <summary>
    /// No InterfaceType is given, so the interface is dual and its vtable follows declaration
    /// order; moving, removing or inserting a member shifts every later slot and sends early-bound
    /// calls to the wrong method.
    /// </summary>
    [TypeLibType(16)]
    [Guid("60060814-A702-11D7-AE46-0040A70482AC")]
    [ComImport]
    public interface GDD___v5
    {
        [DispId(1745027223)]
        bool pGDDemTransacao
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027223)]
            get;
        }

        /// <summary>
        /// The BSTR result becomes a managed string; as shorts, iVersaoModulo and iCodDominio must
        /// lie between -32768 and 32767, so a value such as 40000 cannot be passed.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809525)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetAbrevDominio([In] [MarshalAs(UnmanagedType.BStr)] string sModuloID, [In] short iVersaoModulo, [In] [MarshalAs(UnmanagedType.BStr)] string sCodTab, [In] short iCodDominio, [In] [MarshalAs(UnmanagedType.BStr)] string sCaminhoDefaultMDBs);
        /// <summary>
        /// vArray crosses as an in/out SAFEARRAY and the callee may replace it, so read the
        /// variable after the call rather than the array passed in.
        /// </summary>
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

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809557)]
        void ConsultaTabelasPorSistema([In] [MarshalAs(UnmanagedType.BStr)] string sModuloID, [In] [Out] ref Array sItensLista);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809571)]
        void ConsultaTabelasPorSistemaVersao([In] [MarshalAs(UnmanagedType.BStr)] string sModuloID, [In] short iVersaoModulo, [In] [Out] ref Array sItensLista);
        /// <summary>
        /// The result is a bare IDispatch wrapper typed as object; reach its members by late
        /// binding such as dynamic or reflection, or by casting to an interface the object answers
        /// for.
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
        /// oCombo must marshal as IDispatch; both flags are optional ref arguments that default to
        /// true, and C# lets callers of a COM interface omit ref on them.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809844)]
        void MontaCboBancos([In] [Out] [MarshalAs(UnmanagedType.IDispatch)] ref object oCombo, [In] [Out] [Optional] [DefaultParameterValue(true)] ref bool bCodigoComDescricao, [In] [Out] [Optional] [DefaultParameterValue(true)] ref bool bLinhaEmBranco);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809904)]
        void AtualizaSeqAtuDadosLocal([In] [MarshalAs(UnmanagedType.BStr)] string sCodTabela, [In] short iVersaoTabela, [In] int iSeqAtuDados);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809905)]
        int GetSeqAtuDadosLocal([In] [MarshalAs(UnmanagedType.BStr)] string sCodTabela, [In] short iVersaoTabela);
    }
}
