/*
 * Declares a COM interface for an existing COM object, so managed code can call into it. Every
 * member is marked InternalCall and has no body, so the runtime forwards each call to the COM
 * object instead of running managed code. Each member's DispId sets its dispatch identifier. The
 * marshaling attributes decide how arguments cross the boundary: BStr for strings, Struct for
 * VARIANT-typed object parameters, IDispatch or Interface for object references, and SafeArray for
 * arrays.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace ObveTra
{
    /// <summary>
    /// ComImport means the runtime never generates an implementation. With no InterfaceType
    /// attribute the interface is dual, so vtable calls follow declaration order, and reordering,
    /// inserting or removing members breaks calls.
    /// </summary>
    [TypeLibType(16)]
    [Guid("997214CE-23BD-11D7-ADEA-0040A70482AC")]
    [ComImport]
    public interface _GDDtrataBD
    {
        /// <summary>
        /// The getter and setter repeat the property's DispId, which is how dispatch pairs both
        /// accessors with one member.
        /// </summary>
        [DispId(1745027079)]
        bool pNaoEfetuaAutoCompactacao { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1745027079)] get; [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1745027079)] [param: In] set; }

        /// <summary>
        /// This property is read-only from managed code because no setter is declared; the returned
        /// BSTR is turned into a managed string by the marshaler.
        /// </summary>
        [DispId(1745027078)]
        string pArquivoConfiguracao { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1745027078)] [return: MarshalAs(UnmanagedType.BStr)] get; }

        /// <summary>
        /// Ambiente is marshaled as a VARIANT, so any boxed value of a VARIANT-compatible type can
        /// be passed; TipoBanco crosses as a 16-bit integer.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809362)]
        void FechaBanco([In] short TipoBanco, [In] [MarshalAs(UnmanagedType.Struct)] object Ambiente);

        /// <summary>
        /// objBanco is passed by reference as IDispatch, so the callee can replace or clear it and
        /// the caller's variable holds that value after return.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809363)]
        void FechaBancoObj([In] short TipoBanco, [In] [Out] [MarshalAs(UnmanagedType.IDispatch)] ref object objBanco);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809364)]
        void FechaBancoStr([In] [MarshalAs(UnmanagedType.BStr)] string sCaminho);

        /// <summary>
        /// The order of attributes on a parameter has no effect; Ambiente is still marshaled as a
        /// VARIANT, as in the other members.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809365)]
        void GravaPathMDB([In] short TipoBanco, [In] [MarshalAs(UnmanagedType.BStr)] string Caminho, [MarshalAs(UnmanagedType.Struct)] [In] object Ambiente);

        /// <summary>
        /// CaminhoDefault has a C# default, so the compiler writes that value into each call that
        /// leaves it out.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809366)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string LePathMDB([In] short TipoBanco, [In] [MarshalAs(UnmanagedType.Struct)] object Ambiente, [MarshalAs(UnmanagedType.BStr)] [In] string CaminhoDefault = "");

        [DispId(1610809367)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SetaInfoAmbienteAutoCompactacao([In] [MarshalAs(UnmanagedType.Struct)] object Ambiente);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809368)]
        void GravaNroDiasAutoCompactacao([In] short TipoBanco, [In] short iNroDias, [MarshalAs(UnmanagedType.Struct)] [In] object iAmbiente);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809369)]
        short LeNroDiasAutoCompactacao([In] short TipoBanco, [MarshalAs(UnmanagedType.Struct)] [In] object Ambiente);

        /// <summary>
        /// sTabela is a VARIANT rather than a BSTR, so the caller may pass any VARIANT-compatible
        /// value; oMDB must be an object that exposes IDispatch.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809372)]
        bool ExisteTabela([In] [MarshalAs(UnmanagedType.Struct)] object sTabela, [In] [MarshalAs(UnmanagedType.IDispatch)] object oMDB);

        [DispId(1610809373)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool ExisteCampo([In] [MarshalAs(UnmanagedType.Struct)] object sCampo, [MarshalAs(UnmanagedType.Struct)] [In] object sTabela, [MarshalAs(UnmanagedType.IDispatch)] [In] object MDB);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809374)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string MontaPathBackup([In] short TipoBanco);

        /// <summary>
        /// vDateTime is Optional with no default, so a C# caller that leaves it out passes
        /// Type.Missing. That reaches the callee as a VARIANT marking the parameter as not
        /// supplied. The result comes back as a boxed VARIANT whose runtime type the caller must
        /// check.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809375)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object MontaNomeArqBackup([In] short iAmb, [In] short vTipoCopia, [MarshalAs(UnmanagedType.Struct)] [In] [Optional] object vDateTime);

        /// <summary>
        /// bCompactaBanco defaults to false at the call site when it is left out.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809376)]
        void EfetuaBackup([In] short iTipoBanco, [In] short iAmbiente, [In] [MarshalAs(UnmanagedType.BStr)] string sBancoAtual, [In] short vTipoCopia, [In] bool bCompactaBanco = false);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(1610809377)]
        string LePathBackups();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809378)]
        void GravaPathBackups([MarshalAs(UnmanagedType.BStr)] [In] string sPath);

        [DispId(1610809379)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool LeOptAutoBackup();

        /// <summary>
        /// The VARIANT return arrives as a boxed object, or null for an empty VARIANT, so the
        /// caller has to test its type before using it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809380)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object GravaOptAutoBackup([In] bool bValor);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809381)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string DescrTipoBanco([In] short TipoBanco);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809393)]
        void InicializaInfoSistema([MarshalAs(UnmanagedType.BStr)] [In] string sModuloID, [In] short iVersaoModulo);

        /// <summary>
        /// vModulosID crosses as a SAFEARRAY of user-defined records. Its element type must be
        /// tpSistemasGDD, and because it is passed by ref, the caller may get back a different
        /// array.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809394)]
        void AtualizaTodasTabelas([In] [Out] [MarshalAs(UnmanagedType.SafeArray, SafeArraySubType = VarEnum.VT_RECORD, SafeArrayUserDefinedSubType = typeof(tpSistemasGDD))] ref Array vModulosID);

        /// <summary>
        /// If iVerModuloTab and bForcaAtualizacaoTotal are left out, they become -1 and false
        /// through DefaultParameterValue. The two VARIANT parameters are Optional with no default
        /// and arrive as not supplied.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809395)]
        bool AtualizaUmaTabela([In] [MarshalAs(UnmanagedType.BStr)] string sCodTabela, [Optional] [DefaultParameterValue((short)(-1))] [In] short iVerModuloTab, [Optional] [DefaultParameterValue(false)] [In] bool bForcaAtualizacaoTotal, [MarshalAs(UnmanagedType.Struct)] [Optional] [In] object vModuloID, [In] [Optional] [MarshalAs(UnmanagedType.Struct)] object vVersaoModulo);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(1610809396)]
        string PathPadraoBancosDados();

        /// <summary>
        /// Without an argument it opens the module's database (99), the one the other callers name.
        /// </summary>
        [DispId(1610809397)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        PRDataBase AbrePRBanco([In] enTipoMDB TipoBanco = (enTipoMDB)99);

        /// <summary>
        /// Each call returns an interface pointer wrapped in a runtime-callable wrapper, typed as
        /// CEndereco.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809398)]
        [return: MarshalAs(UnmanagedType.Interface)]
        CEndereco CreateCEndereco();

        [DispId(1610809399)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        CFisJur CreateCFisJur();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        [DispId(1610809400)]
        CVeiGen CreateCVeiGen();

        /// <summary>
        /// Read-only; the getter returns an interface typed as GDD.
        /// </summary>
        [DispId(1745027072)]
        GDD pGDD { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1745027072)] [return: MarshalAs(UnmanagedType.Interface)] get; }

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809401)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string DescrDominio([In] [MarshalAs(UnmanagedType.BStr)] string sCodTabela, [MarshalAs(UnmanagedType.Struct)] [In] object vDominio);

        /// <summary>
        /// oCombo is by-ref IDispatch, so the callee may replace the reference. Both flags default
        /// to true when left out.
        /// </summary>
        [DispId(1610809402)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void MontaComboDominio([In] [Out] [MarshalAs(UnmanagedType.IDispatch)] ref object oCombo, [MarshalAs(UnmanagedType.BStr)] [In] string sCodTabela, [In] bool bCodigoComDescricao = true, [In] bool bLinhaEmBranco = true);

        /// <summary>
        /// With no MarshalAs, a by-ref System.Array is marshaled as a SAFEARRAY. The caller's
        /// variable may receive a new array, and the result comes back as a boxed VARIANT.
        /// </summary>
        [DispId(1610809403)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object RetornaArrayMDBsAbertos([In] [Out] ref Array sArrayMDBs);

        [DispId(1745027135)]
        string pSiglaSistema { [MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.BStr)] [DispId(1745027135)] get; }

        /// <summary>
        /// Read-only and returned as a 16-bit integer.
        /// </summary>
        [DispId(1745027134)]
        short pVersaoSistema { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1745027134)] get; }

        /// <summary>
        /// The result is typed only as an IDispatch object, so its members can be reached only
        /// through late binding or a cast.
        /// </summary>
        [DispId(1610809418)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        object AbreBancoStr([In] short TipoBanco, [In] [MarshalAs(UnmanagedType.BStr)] string sCaminho);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809445)]
        void ConsultaBancosEmUso();

        [DispId(1610809473)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void InicializaInfoSistemaSecundario([MarshalAs(UnmanagedType.BStr)] [In] string sModuloIDSecundario, [In] short iVerModuloSecundario);

        /// <summary>
        /// cTabelas is a by-ref VBA.Collection interface. iVerModuloTab defaults to -1, and the two
        /// VARIANT parameters arrive as not supplied when left out.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809502)]
        void MontaListaTabelas([MarshalAs(UnmanagedType.Interface)] [In] [Out] ref VBA.Collection cTabelas, [MarshalAs(UnmanagedType.BStr)] [In] string sCodTabela, [In] [Optional] [DefaultParameterValue((short)(-1))] short iVerModuloTab, [Optional] [MarshalAs(UnmanagedType.Struct)] [In] object vModuloID, [Optional] [In] [MarshalAs(UnmanagedType.Struct)] object vVersaoModulo);

        /// <summary>
        /// The first parameter has the same VBA.Collection type as in MontaListaTabelas, so a
        /// collection from that call can be passed here unchanged.
        /// </summary>
        [DispId(1610809503)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool AtualizaListaTabelas([MarshalAs(UnmanagedType.Interface)] [Out] [In] ref VBA.Collection cTabelas, [In] bool bForcaAtualizacaoTotal = false);

        /// <summary>
        /// iEtapaTrans crosses as the underlying integer of enDAOTransaction. When left out,
        /// bDesprezarErros becomes true and iWorkSpace becomes 0.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809514)]
        void ExecTrans([In] enDAOTransaction iEtapaTrans, [In] bool bDesprezarErros = true, [In] short iWorkSpace = 0);

        /// <summary>
        /// The three trailing VARIANT parameters are Optional without defaults, so any that are
        /// left out are passed as not supplied.
        /// </summary>
        [DispId(1610809533)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        PRRecordSet AbrePRRecordSet([In] enTipoMDB TipoBanco, [In] [MarshalAs(UnmanagedType.BStr)] string Comando, [MarshalAs(UnmanagedType.Struct)] [In] [Optional] object Tipo, [Optional] [In] [MarshalAs(UnmanagedType.Struct)] object Opcoes, [MarshalAs(UnmanagedType.Struct)] [In] [Optional] object LockEdit);

        /// <summary>
        /// It takes the same optional trio as AbrePRRecordSet, but the first argument is a BSTR
        /// path instead of an enTipoMDB value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809534)]
        [return: MarshalAs(UnmanagedType.Interface)]
        PRRecordSet AbrePRRecordSetStr([In] [MarshalAs(UnmanagedType.BStr)] string sCaminhoBanco, [In] [MarshalAs(UnmanagedType.BStr)] string Comando, [MarshalAs(UnmanagedType.Struct)] [In] [Optional] object Tipo, [MarshalAs(UnmanagedType.Struct)] [In] [Optional] object Opcoes, [Optional] [In] [MarshalAs(UnmanagedType.Struct)] object LockEdit);

        /// <summary>
        /// Both accessors share one DispId, so reads and writes go to the same dispatch member.
        /// </summary>
        [DispId(1073938639)]
        bool CriarBancoLogradouroAutomaticamente { [DispId(1073938639)] [MethodImpl(MethodImplOptions.InternalCall)] get; [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1073938639)] [param: In] set; }

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809564)]
        [return: MarshalAs(UnmanagedType.Interface)]
        CSitGen CreateCSitGen();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809595)]
        void InicializaInfoModuloAuxiliar([In] [MarshalAs(UnmanagedType.BStr)] string sModuloID, [In] short iVerModulo);

        /// <summary>
        /// oInterface is by-ref IDispatch, so after return the caller's variable holds whatever
        /// reference the callee left in it.
        /// </summary>
        [DispId(1610809629)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SetaObjInterface([In] [Out] [MarshalAs(UnmanagedType.IDispatch)] ref object oInterface);

        /// <summary>
        /// This property is read-only from managed code and returns an IDispatch object typed as
        /// object.
        /// </summary>
        [DispId(1745027324)]
        object pInterface { [MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.IDispatch)] [DispId(1745027324)] get; }
    }
}
