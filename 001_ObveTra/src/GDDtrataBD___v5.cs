/*
 * Declares a COM interface, matched by its GUID, through which .NET code calls a COM object that
 * supplies every member here. Each accessor and method is InternalCall with a DispId, so none has
 * a managed body and the runtime marshals each call across to the COM object. Strings cross as
 * BSTR and object parameters as VARIANT or IDispatch, as each MarshalAs states. Parameters passed
 * by ref with In and Out let the COM side hand back a different object, array or collection.
 * Several methods return other typed interfaces (PRDataBase, PRRecordSet, CEndereco and others),
 * so a caller starts from this object and goes on through those.
 */
namespace ObveTra
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// ComImport means the runtime never supplies an implementation. An instance only exists as a
    /// wrapper around a COM object whose interface ID matches this GUID, and a cast to this type
    /// fails when the object lacks it.
    /// </summary>
    [ComImport, Guid("C356809D-AE58-11D7-AE47-0040A70482AC"), TypeLibType((short) 0x10)]
    public interface GDDtrataBD___v5
    {
        /// <summary>
        /// Getter and setter share one DispId. The setter's value is In only, and bool crosses as a
        /// COM VARIANT_BOOL.
        /// </summary>
        [DispId(0x68030007)]
        bool pNaoEfetuaAutoCompactacao { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030007)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030007)] [param: In] set; }
        /// <summary>
        /// No setter is declared, so assigning this property does not compile.
        /// </summary>
        [DispId(0x68030006)]
        string pArquivoConfiguracao { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030006)] [return: MarshalAs(UnmanagedType.BStr)] get; }

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030012)]
        void FechaBanco([In] short TipoBanco, [In, MarshalAs(UnmanagedType.Struct)] object Ambiente);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030013)]
        void FechaBancoObj([In] short TipoBanco, [In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object objBanco);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030014)]
        void FechaBancoStr([In, MarshalAs(UnmanagedType.BStr)] string sCaminho);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030015)]
        void GravaPathMDB([In] short TipoBanco, [In, MarshalAs(UnmanagedType.BStr)] string Caminho, [In, MarshalAs(UnmanagedType.Struct)] object Ambiente);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030016)] [return: MarshalAs(UnmanagedType.BStr)]
        string LePathMDB([In] short TipoBanco, [In, MarshalAs(UnmanagedType.Struct)] object Ambiente, [Optional, DefaultParameterValue(""), In, MarshalAs(UnmanagedType.BStr)] string CaminhoDefault);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030017)]
        void SetaInfoAmbienteAutoCompactacao([In, MarshalAs(UnmanagedType.Struct)] object Ambiente);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030018)]
        void GravaNroDiasAutoCompactacao([In] short TipoBanco, [In] short iNroDias, [In, MarshalAs(UnmanagedType.Struct)] object iAmbiente);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030019)]
        short LeNroDiasAutoCompactacao([In] short TipoBanco, [In, MarshalAs(UnmanagedType.Struct)] object Ambiente);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003001C)]
        bool ExisteTabela([In, MarshalAs(UnmanagedType.Struct)] object sTabela, [In, MarshalAs(UnmanagedType.IDispatch)] object oMDB);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003001D)]
        bool ExisteCampo([In, MarshalAs(UnmanagedType.Struct)] object sCampo, [In, MarshalAs(UnmanagedType.Struct)] object sTabela, [In, MarshalAs(UnmanagedType.IDispatch)] object MDB);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003001E)] [return: MarshalAs(UnmanagedType.BStr)]
        string MontaPathBackup([In] short TipoBanco);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003001F)] [return: MarshalAs(UnmanagedType.Struct)]
        object MontaNomeArqBackup([In] short iAmb, [In] short vTipoCopia, [Optional, In, MarshalAs(UnmanagedType.Struct)] object vDateTime);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030020)]
        void EfetuaBackup([In] short iTipoBanco, [In] short iAmbiente, [In, MarshalAs(UnmanagedType.BStr)] string sBancoAtual, [In] short vTipoCopia, [Optional, DefaultParameterValue(false), In] bool bCompactaBanco);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030021)] [return: MarshalAs(UnmanagedType.BStr)]
        string LePathBackups();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030022)]
        void GravaPathBackups([In, MarshalAs(UnmanagedType.BStr)] string sPath);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030023)]
        bool LeOptAutoBackup();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030024)] [return: MarshalAs(UnmanagedType.Struct)]
        object GravaOptAutoBackup([In] bool bValor);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030025)] [return: MarshalAs(UnmanagedType.BStr)]
        string DescrTipoBanco([In] short TipoBanco);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030031)]
        void InicializaInfoSistema([In, MarshalAs(UnmanagedType.BStr)] string sModuloID, [In] short iVersaoModulo);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030032)]
        void AtualizaTodasTabelas([In, Out, MarshalAs(UnmanagedType.SafeArray, SafeArraySubType=VarEnum.VT_RECORD, SafeArrayUserDefinedSubType=typeof(tpSistemasGDD))] ref Array vModulosID);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030033)]
        bool AtualizaUmaTabela([In, MarshalAs(UnmanagedType.BStr)] string sCodTabela, [Optional, DefaultParameterValue((short) -1), In] short iVerModuloTab, [Optional, DefaultParameterValue(false), In] bool bForcaAtualizacaoTotal, [Optional, In, MarshalAs(UnmanagedType.Struct)] object vModuloID, [Optional, In, MarshalAs(UnmanagedType.Struct)] object vVersaoModulo);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030034)] [return: MarshalAs(UnmanagedType.BStr)]
        string PathPadraoBancosDados();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030035)] [return: MarshalAs(UnmanagedType.Interface)]
        PRDataBase AbrePRBanco([In] enTipoMDB TipoBanco);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030036)] [return: MarshalAs(UnmanagedType.Interface)]
        CEndereco CreateCEndereco();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030037)] [return: MarshalAs(UnmanagedType.Interface)]
        CFisJur CreateCFisJur();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030038)] [return: MarshalAs(UnmanagedType.Interface)]
        CVeiGen CreateCVeiGen();

        [DispId(0x68030000)]
        GDD pGDD { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030000)] [return: MarshalAs(UnmanagedType.Interface)] get; }

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030039)] [return: MarshalAs(UnmanagedType.BStr)]
        string DescrDominio([In, MarshalAs(UnmanagedType.BStr)] string sCodTabela, [In, MarshalAs(UnmanagedType.Struct)] object vDominio);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003003A)]
        void MontaComboDominio([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oCombo, [In, MarshalAs(UnmanagedType.BStr)] string sCodTabela, [Optional, DefaultParameterValue(true), In] bool bCodigoComDescricao, [Optional, DefaultParameterValue(true), In] bool bLinhaEmBranco);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003003B)] [return: MarshalAs(UnmanagedType.Struct)]
        object RetornaArrayMDBsAbertos([In, Out] ref Array sArrayMDBs);

        [DispId(0x6803003F)]
        string pSiglaSistema { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803003F)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        [DispId(0x6803003E)]
        short pVersaoSistema { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803003E)] get; }

        /// <summary>
        /// The result is typed only as object, so callers must cast it or use late binding to reach
        /// its members.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003004A)] [return: MarshalAs(UnmanagedType.IDispatch)]
        object AbreBancoStr([In] short TipoBanco, [In, MarshalAs(UnmanagedType.BStr)] string sCaminho);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030065)]
        void ConsultaBancosEmUso();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030081)]
        void InicializaInfoSistemaSecundario([In, MarshalAs(UnmanagedType.BStr)] string sModuloIDSecundario, [In] short iVerModuloSecundario);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003009E)]
        void MontaListaTabelas([In, Out, MarshalAs(UnmanagedType.Interface)] ref VBA.Collection cTabelas, [In, MarshalAs(UnmanagedType.BStr)] string sCodTabela, [Optional, DefaultParameterValue((short) -1), In] short iVerModuloTab, [Optional, In, MarshalAs(UnmanagedType.Struct)] object vModuloID, [Optional, In, MarshalAs(UnmanagedType.Struct)] object vVersaoModulo);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003009F)]
        bool AtualizaListaTabelas([In, Out, MarshalAs(UnmanagedType.Interface)] ref VBA.Collection cTabelas, [Optional, DefaultParameterValue(false), In] bool bForcaAtualizacaoTotal);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300AA)]
        void ExecTrans([In] enDAOTransaction iEtapaTrans, [Optional, DefaultParameterValue(true), In] bool bDesprezarErros, [Optional, DefaultParameterValue((short) 0), In] short iWorkSpace);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300BD)] [return: MarshalAs(UnmanagedType.Interface)]
        PRRecordSet AbrePRRecordSet([In] enTipoMDB TipoBanco, [In, MarshalAs(UnmanagedType.BStr)] string Comando, [Optional, In, MarshalAs(UnmanagedType.Struct)] object Tipo, [Optional, In, MarshalAs(UnmanagedType.Struct)] object Opcoes, [Optional, In, MarshalAs(UnmanagedType.Struct)] object LockEdit);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300BE)] [return: MarshalAs(UnmanagedType.Interface)]
        PRRecordSet AbrePRRecordSetStr([In, MarshalAs(UnmanagedType.BStr)] string sCaminhoBanco, [In, MarshalAs(UnmanagedType.BStr)] string Comando, [Optional, In, MarshalAs(UnmanagedType.Struct)] object Tipo, [Optional, In, MarshalAs(UnmanagedType.Struct)] object Opcoes, [Optional, In, MarshalAs(UnmanagedType.Struct)] object LockEdit);

        /// <summary>
        /// A get and set property sharing one DispId. Its bool crosses as VARIANT_BOOL, like
        /// pNaoEfetuaAutoCompactacao.
        /// </summary>
        [DispId(0x400300CF)]
        bool CriarBancoLogradouroAutomaticamente { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x400300CF)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x400300CF)] [param: In] set; }

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300DC)] [return: MarshalAs(UnmanagedType.Interface)]
        CSitGen CreateCSitGen();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300FB)]
        void InicializaInfoModuloAuxiliar([In, MarshalAs(UnmanagedType.BStr)] string sModuloID, [In] short iVerModulo);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003011D)]
        void SetaObjInterface([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oInterface);

        /// <summary>
        /// Read-only and typed as object, so the caller must cast the IDispatch it returns or bind
        /// to it late.
        /// </summary>
        [DispId(0x680300FC)]
        object pInterface { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x680300FC)] [return: MarshalAs(UnmanagedType.IDispatch)] get; }
    }
}
