/*
 * Imports the COM interface through which managed code drives a COM component's database work. By
 * name its members fall into groups: Abre and Fecha calls that pass database objects or paths, Le
 * and Grava pairs for paths and settings, backup calls, table-update calls and Create factories.
 * Most take a short TipoBanco or an enTipoMDB to choose the database, and several also take an
 * Ambiente VARIANT. The interface holds no managed state; each call goes through the
 * runtime-callable wrapper to the implementing object.
 */
namespace ObveTra {
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    
    
    /// <summary>
    /// No InterfaceType attribute is given, so the interface is treated as dual. Declaration order
    /// therefore fixes the vtable slots that early-bound calls use, and reordering members would
    /// call the wrong method. The DispIds serve late-bound callers and must match the component's
    /// type library.
    /// </summary>
    [GuidAttribute("699143CC-1F8C-4690-B07E-E980B6635B80")]
    [ComImport()]
    [TypeLibTypeAttribute(((short)(4304)))]
    public interface _GDDtrataBD {
        
        /// <summary>
        /// Ambiente is marshaled as a VARIANT, so any boxed value can be passed. The short
        /// TipoBanco travels as a 16-bit integer.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809362)]
        void FechaBanco([In()] short TipoBanco, [In()] [MarshalAs(UnmanagedType.Struct)] object Ambiente);
        
        /// <summary>
        /// objBanco is passed by reference in both directions as an IDispatch pointer, so the
        /// callee may replace the caller's variable, and the new value is visible after return.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809363)]
        void FechaBancoObj([In()] short TipoBanco, [In()] [Out()] [MarshalAs(UnmanagedType.IDispatch)] ref object objBanco);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809364)]
        void FechaBancoStr([In()] [MarshalAs(UnmanagedType.BStr)] string sCaminho);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809365)]
        void GravaPathMDB([In()] short TipoBanco, [In()] [MarshalAs(UnmanagedType.BStr)] string Caminho, [In()] [MarshalAs(UnmanagedType.Struct)] object Ambiente);
        
        /// <summary>
        /// CaminhoDefault is optional. A C# caller that omits it gets the declared default supplied
        /// at the call site. A null string reaches the COM side as a null BSTR.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispIdAttribute(1610809366)]
        string LePathMDB(
                    [In()] short TipoBanco, 
                    [In()] [MarshalAs(UnmanagedType.Struct)] object Ambiente, 
                    [In()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] string CaminhoDefault);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809367)]
        void SetaInfoAmbienteAutoCompactacao([In()] [MarshalAs(UnmanagedType.Struct)] object Ambiente);
        
        /// <summary>
        /// iNroDias is a short. A day count such as 40000 does not fit; an unchecked (short) cast
        /// wraps it to 40000 − 65536 = −25536 before the call.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809368)]
        void GravaNroDiasAutoCompactacao([In()] short TipoBanco, [In()] short iNroDias, [In()] [MarshalAs(UnmanagedType.Struct)] object iAmbiente);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809369)]
        short LeNroDiasAutoCompactacao([In()] short TipoBanco, [In()] [MarshalAs(UnmanagedType.Struct)] object Ambiente);
        
        /// <summary>
        /// sTabela is a VARIANT rather than a string, while the database object goes as a raw
        /// IDispatch. The bool result is marshaled as a VARIANT_BOOL, the default for bool on COM
        /// interfaces.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809372)]
        bool ExisteTabela([In()] [MarshalAs(UnmanagedType.Struct)] object sTabela, [In()] [MarshalAs(UnmanagedType.IDispatch)] object oMDB);
        
        /// <summary>
        /// Takes the same kinds of arguments as ExisteTabela, with the field name first, and
        /// returns a VARIANT_BOOL in the same way.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809373)]
        bool ExisteCampo([In()] [MarshalAs(UnmanagedType.Struct)] object sCampo, [In()] [MarshalAs(UnmanagedType.Struct)] object sTabela, [In()] [MarshalAs(UnmanagedType.IDispatch)] object MDB);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispIdAttribute(1610809374)]
        string MontaPathBackup([In()] short TipoBanco);
        
        /// <summary>
        /// vDateTime is optional with no default. When a C# caller omits it, a missing-value marker
        /// is passed so the COM side can tell it was not supplied. The result comes back as a
        /// VARIANT.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Struct)]
        [DispIdAttribute(1610809375)]
        object MontaNomeArqBackup(
                    [In()] short iAmb, 
                    [In()] short vTipoCopia, 
                    [In()] [Optional()] [MarshalAs(UnmanagedType.Struct)] object vDateTime);
        
        /// <summary>
        /// bCompactaBanco defaults to false, so EfetuaBackup(t, a, path, c) behaves as if false had
        /// been passed as a fifth argument.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809376)]
        void EfetuaBackup(
                    [In()] short iTipoBanco, 
                    [In()] short iAmbiente, 
                    [In()] [MarshalAs(UnmanagedType.BStr)] string sBancoAtual, 
                    [In()] short vTipoCopia, 
                    [In()] [Optional()] [DefaultParameterValue(false)] bool bCompactaBanco);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispIdAttribute(1610809377)]
        string LePathBackups();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809378)]
        void GravaPathBackups([In()] [MarshalAs(UnmanagedType.BStr)] string sPath);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809379)]
        bool LeOptAutoBackup();
        
        /// <summary>
        /// Unlike LeOptAutoBackup, this returns a VARIANT rather than a bool, so callers must unbox
        /// or test the returned object themselves.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Struct)]
        [DispIdAttribute(1610809380)]
        object GravaOptAutoBackup([In()] bool bValor);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispIdAttribute(1610809381)]
        string DescrTipoBanco([In()] short TipoBanco);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809393)]
        void InicializaInfoSistema([In()] [MarshalAs(UnmanagedType.BStr)] string sModuloID, [In()] short iVersaoModulo);
        
        /// <summary>
        /// The array crosses as a SAFEARRAY of user-defined records laid out as tpSistemasGDD. It
        /// is in/out, so the callee may change the elements or the array, and the caller's
        /// reference is updated.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809394)]
        void AtualizaTodasTabelas([In()] [Out()] [MarshalAs(UnmanagedType.SafeArray, SafeArraySubType=VarEnum.VT_RECORD, SafeArrayUserDefinedSubType=typeof(tpSistemasGDD))] ref System.Array vModulosID);
        
        /// <summary>
        /// Only sCodTabela is required. Omitted arguments send −1 for iVerModuloTab, false for
        /// bForcaAtualizacaoTotal and missing markers for the two VARIANTs. For example,
        /// AtualizaUmaTabela(cod, 3) sends 3, false and two missing values.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809395)]
        bool AtualizaUmaTabela(
                    [In()] [MarshalAs(UnmanagedType.BStr)] string sCodTabela, 
                    [In()] [Optional()] [DefaultParameterValue(((short)(-1)))] short iVerModuloTab, 
                    [In()] [Optional()] [DefaultParameterValue(false)] bool bForcaAtualizacaoTotal, 
                    [In()] [Optional()] [MarshalAs(UnmanagedType.Struct)] object vModuloID, 
                    [In()] [Optional()] [MarshalAs(UnmanagedType.Struct)] object vVersaoModulo);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispIdAttribute(1610809396)]
        string PathPadraoBancosDados();
        
        /// <summary>
        /// Returns a typed PRDataBase interface pointer rather than IDispatch, so the result is
        /// usable early-bound without a cast. The enum argument is marshaled as its underlying
        /// integer.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        [DispIdAttribute(1610809397)]
        PRDataBase AbrePRBanco([In()] enTipoMDB TipoBanco);
        
        /// <summary>
        /// Like CreateCFisJur, CreateCVeiGen and CreateCSitGen, this returns a typed interface
        /// pointer supplied by the component, so managed code calls the result directly.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        [DispIdAttribute(1610809398)]
        CEndereco CreateCEndereco();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        [DispIdAttribute(1610809399)]
        CFisJur CreateCFisJur();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        [DispIdAttribute(1610809400)]
        CVeiGen CreateCVeiGen();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispIdAttribute(1610809401)]
        string DescrDominio([In()] [MarshalAs(UnmanagedType.BStr)] string sCodTabela, [In()] [MarshalAs(UnmanagedType.Struct)] object vDominio);
        
        /// <summary>
        /// oCombo goes in and out as IDispatch, so the callee works on the caller's object
        /// late-bound and may replace the reference. Both flags default to true when omitted.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809402)]
        void MontaComboDominio(
                    [In()] [Out()] [MarshalAs(UnmanagedType.IDispatch)] ref object oCombo, 
                    [In()] [MarshalAs(UnmanagedType.BStr)] string sCodTabela, 
                    [In()] [Optional()] [DefaultParameterValue(true)] bool bCodigoComDescricao, 
                    [In()] [Optional()] [DefaultParameterValue(true)] bool bLinhaEmBranco);
        
        /// <summary>
        /// Results can come back twice: the sArrayMDBs argument is in/out and may be refilled, and
        /// a separate VARIANT is returned as well.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Struct)]
        [DispIdAttribute(1610809403)]
        object RetornaArrayMDBsAbertos([In()] [Out()] ref System.Array sArrayMDBs);
        
        /// <summary>
        /// Returns the opened object typed only as object over IDispatch. Managed callers must cast
        /// it or use late binding to reach its members.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        [DispIdAttribute(1610809418)]
        object AbreBancoStr([In()] short TipoBanco, [In()] [MarshalAs(UnmanagedType.BStr)] string sCaminho);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809445)]
        void ConsultaBancosEmUso();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809473)]
        void InicializaInfoSistemaSecundario([In()] [MarshalAs(UnmanagedType.BStr)] string sModuloIDSecundario, [In()] short iVerModuloSecundario);
        
        /// <summary>
        /// cTabelas is a VBA.Collection passed by reference in both directions, the same type
        /// AtualizaListaTabelas accepts. Omitted trailing arguments follow the same defaults as
        /// AtualizaUmaTabela.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809502)]
        void MontaListaTabelas(
                    [In()] [Out()] [MarshalAs(UnmanagedType.Interface)] ref VBA.Collection cTabelas, 
                    [In()] [MarshalAs(UnmanagedType.BStr)] string sCodTabela, 
                    [In()] [Optional()] [DefaultParameterValue(((short)(-1)))] short iVerModuloTab, 
                    [In()] [Optional()] [MarshalAs(UnmanagedType.Struct)] object vModuloID, 
                    [In()] [Optional()] [MarshalAs(UnmanagedType.Struct)] object vVersaoModulo);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809503)]
        bool AtualizaListaTabelas(
                    [In()] [Out()] [MarshalAs(UnmanagedType.Interface)] ref VBA.Collection cTabelas, 
                    [In()] [Optional()] [DefaultParameterValue(false)] bool bForcaAtualizacaoTotal);
        
        /// <summary>
        /// When omitted, bDesprezarErros is true and iWorkSpace is 0, so ExecTrans(step) is the
        /// same call as ExecTrans(step, true, 0).
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809514)]
        void ExecTrans([In()] enDAOTransaction iEtapaTrans, [In()] [Optional()] [DefaultParameterValue(true)] bool bDesprezarErros, [In()] [Optional()] [DefaultParameterValue(((short)(0)))] short iWorkSpace);
        
        /// <summary>
        /// Tipo, Opcoes and LockEdit are optional VARIANTs with no defaults, so any of them may be
        /// left out and arrive as missing values. AbrePRRecordSetStr differs by naming the database
        /// with a path string instead of an enum.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        [DispIdAttribute(1610809533)]
        PRRecordSet AbrePRRecordSet(
                    [In()] enTipoMDB TipoBanco, 
                    [In()] [MarshalAs(UnmanagedType.BStr)] string Comando, 
                    [In()] [Optional()] [MarshalAs(UnmanagedType.Struct)] object Tipo, 
                    [In()] [Optional()] [MarshalAs(UnmanagedType.Struct)] object Opcoes, 
                    [In()] [Optional()] [MarshalAs(UnmanagedType.Struct)] object LockEdit);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        [DispIdAttribute(1610809534)]
        PRRecordSet AbrePRRecordSetStr(
                    [In()] [MarshalAs(UnmanagedType.BStr)] string sCaminhoBanco, 
                    [In()] [MarshalAs(UnmanagedType.BStr)] string Comando, 
                    [In()] [Optional()] [MarshalAs(UnmanagedType.Struct)] object Tipo, 
                    [In()] [Optional()] [MarshalAs(UnmanagedType.Struct)] object Opcoes, 
                    [In()] [Optional()] [MarshalAs(UnmanagedType.Struct)] object LockEdit);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        [DispIdAttribute(1610809564)]
        CSitGen CreateCSitGen();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809595)]
        void InicializaInfoModuloAuxiliar([In()] [MarshalAs(UnmanagedType.BStr)] string sModuloID, [In()] short iVerModulo);
        
        /// <summary>
        /// The IDispatch reference is in/out, so after the call the caller's variable holds
        /// whatever object the callee leaves in it.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809629)]
        void SetaObjInterface([In()] [Out()] [MarshalAs(UnmanagedType.IDispatch)] ref object oInterface);
    }
}
