/*
 * Declares a COM interface that .NET code uses to call into an external COM object. The object
 * supplies every member, and the interop marshaler converts each argument at the boundary. Strings
 * become BSTRs, object parameters marked Struct become VARIANTs, those marked IDispatch or
 * Interface become COM interface pointers, short stays a 16-bit integer and bool becomes a
 * VARIANT_BOOL. Databases are picked in one of three ways: by a short or enum type code, by a path
 * string, or by a passed database object. Because the interface is imported rather than
 * implemented, its member order and signatures must match what the COM server exposes.
 */
namespace ObveTra {
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    using System;
    
    
    /// <summary>
    /// The Guid is the interface ID requested through QueryInterface when a COM object is cast to
    /// this type. If the server does not answer to that ID, the cast throws InvalidCastException.
    /// FHidden only hides the interface in type-library browsers and does not change calls. With no
    /// InterfaceType attribute the interface is treated as dual: early-bound calls use vtable slots
    /// in declaration order, so inserting or reordering members misroutes calls, while late-bound
    /// callers use the DispId values.
    /// </summary>
    [ComImport()]
    [Guid("B10206BC-E475-4638-9697-559B43ADCB36")]
    [TypeLibType(TypeLibTypeFlags.FHidden)]
    public interface GDDtrataBD___v8 {
        /// <summary>
        /// The getter and setter share one DispId, which is how IDispatch pairs them as a single
        /// property. The value crosses as a VARIANT_BOOL.
        /// </summary>
        [DispId(1745027079)]
        bool pNaoEfetuaAutoCompactacao {
            [DispId(1745027079)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            // [param: In] applies to the setter's implicit value argument, so an assignment sends
            // the value one way and nothing is copied back.
            [DispId(1745027079)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In()]
            set;
        }
        
        /// <summary>
        /// Only a getter is declared, so assigning this property from C# is a compile error. The
        /// BSTR result is converted to a .NET string and the native copy is freed by the marshaler.
        /// </summary>
        [DispId(1745027078)]
        string pArquivoConfiguracao {
            [DispId(1745027078)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }
        
        /// <summary>
        /// Ambiente is an object marshaled as Struct, so it crosses as a VARIANT. A boxed short
        /// becomes VT_I2, a string becomes VT_BSTR and null becomes VT_EMPTY. The same rule holds
        /// for every object parameter marked Struct further down.
        /// </summary>
        [DispId(1610809362)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void FechaBanco(
                        [In()]
                        short TipoBanco, 
                        [In()]
                        [MarshalAs(UnmanagedType.Struct)]
                        object Ambiente);
        
        /// <summary>
        /// objBanco is passed by reference with In and Out. The caller's variable goes out as an
        /// IDispatch pointer, and after the call it holds whatever reference the COM side left in
        /// it, which may be a different object or null.
        /// </summary>
        [DispId(1610809363)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void FechaBancoObj(
                           [In()]
                           short TipoBanco, 
                           [In(), 
                           Out()]
                           [MarshalAs(UnmanagedType.IDispatch)]
                           ref object objBanco);
        
        /// <summary>
        /// Selects the target by a path string instead of a TipoBanco code. The string is copied
        /// into a BSTR only for the duration of the call.
        /// </summary>
        [DispId(1610809364)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void FechaBancoStr(
                           [In()]
                           [MarshalAs(UnmanagedType.BStr)]
                           string sCaminho);
        
        /// <summary>
        /// Takes the same TipoBanco and Ambiente pair as FechaBanco, plus a Caminho string. All
        /// three are input only, so nothing is written back to the caller.
        /// </summary>
        [DispId(1610809365)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void GravaPathMDB(
                          [In()]
                          short TipoBanco, 
                          [In()]
                          [MarshalAs(UnmanagedType.BStr)]
                          string Caminho, 
                          [In()]
                          [MarshalAs(UnmanagedType.Struct)]
                          object Ambiente);
        
        /// <summary>
        /// CaminhoDefault is optional. A C# call such as LePathMDB(tipo, amb) compiles, and the
        /// compiler inserts the declared default as the third argument at the call site.
        /// </summary>
        [DispId(1610809366)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string LePathMDB(
                         [In()]
                         short TipoBanco, 
                         [In()]
                         [MarshalAs(UnmanagedType.Struct)]
                         object Ambiente, 
                         [In()]
                         [MarshalAs(UnmanagedType.BStr)]
                         [Optional()]
                         [DefaultParameterValue("")]
                         string CaminhoDefault);
        
        [DispId(1610809367)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SetaInfoAmbienteAutoCompactacao(
                                             [In()]
                                             [MarshalAs(UnmanagedType.Struct)]
                                             object Ambiente);
        
        /// <summary>
        /// iNroDias is a short, so an int variable must be cast, and a constant outside -32768 to
        /// 32767 does not compile. Here the Ambiente VARIANT is named iAmbiente but marshals
        /// exactly like the others.
        /// </summary>
        [DispId(1610809368)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void GravaNroDiasAutoCompactacao(
                                         [In()]
                                         short TipoBanco, 
                                         [In()]
                                         short iNroDias, 
                                         [In()]
                                         [MarshalAs(UnmanagedType.Struct)]
                                         object iAmbiente);
        
        /// <summary>
        /// Returns a plain 16-bit value rather than a VARIANT, so no unboxing or cast is needed on
        /// the C# side.
        /// </summary>
        [DispId(1610809369)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        short LeNroDiasAutoCompactacao(
                                       [In()]
                                       short TipoBanco, 
                                       [In()]
                                       [MarshalAs(UnmanagedType.Struct)]
                                       object Ambiente);
        
        /// <summary>
        /// sTabela is a VARIANT rather than a BSTR, so a string passed here is wrapped as VT_BSTR
        /// inside the variant. oMDB must be an object that exposes IDispatch, otherwise marshaling
        /// fails before the call.
        /// </summary>
        [DispId(1610809372)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool ExisteTabela(
                          [In()]
                          [MarshalAs(UnmanagedType.Struct)]
                          object sTabela, 
                          [In()]
                          [MarshalAs(UnmanagedType.IDispatch)]
                          object oMDB);
        
        /// <summary>
        /// Same pattern as ExisteTabela with one more VARIANT: sCampo and sTabela go in as
        /// variants, and the object is passed under the name MDB.
        /// </summary>
        [DispId(1610809373)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool ExisteCampo(
                         [In()]
                         [MarshalAs(UnmanagedType.Struct)]
                         object sCampo, 
                         [In()]
                         [MarshalAs(UnmanagedType.Struct)]
                         object sTabela, 
                         [In()]
                         [MarshalAs(UnmanagedType.IDispatch)]
                         object MDB);
        
        [DispId(1610809374)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string MontaPathBackup(
                               [In()]
                               short TipoBanco);
        
        /// <summary>
        /// vDateTime is optional with no default value. When a C# caller omits it, the compiler
        /// passes Type.Missing, which the marshaler turns into a VT_ERROR VARIANT holding
        /// DISP_E_PARAMNOTFOUND, the COM convention for an absent argument. The VARIANT result is
        /// unboxed to whatever .NET type matches its variant type.
        /// </summary>
        [DispId(1610809375)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object MontaNomeArqBackup(
                                  [In()]
                                  short iAmb, 
                                  [In()]
                                  short vTipoCopia, 
                                  [In()]
                                  [MarshalAs(UnmanagedType.Struct)]
                                  [Optional()]
                                  object vDateTime);
        
        /// <summary>
        /// Worked case: EfetuaBackup(1, 2, s, 0) sends bCompactaBanco as false because of the
        /// declared default. To pass true, the caller must supply all five arguments or name the
        /// parameter.
        /// </summary>
        [DispId(1610809376)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void EfetuaBackup(
                          [In()]
                          short iTipoBanco, 
                          [In()]
                          short iAmbiente, 
                          [In()]
                          [MarshalAs(UnmanagedType.BStr)]
                          string sBancoAtual, 
                          [In()]
                          short vTipoCopia, 
                          [In()]
                          [Optional()]
                          [DefaultParameterValue(false)]
                          bool bCompactaBanco);
        
        [DispId(1610809377)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string LePathBackups();
        
        /// <summary>
        /// sPath is input only, so the caller's string is never replaced.
        /// </summary>
        [DispId(1610809378)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void GravaPathBackups(
                              [In()]
                              [MarshalAs(UnmanagedType.BStr)]
                              string sPath);
        
        [DispId(1610809379)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool LeOptAutoBackup();
        
        /// <summary>
        /// Although bValor goes in as a bool, the result comes back as a VARIANT, so callers must
        /// test its runtime type before casting.
        /// </summary>
        [DispId(1610809380)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object GravaOptAutoBackup(
                                  [In()]
                                  bool bValor);
        
        [DispId(1610809381)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string DescrTipoBanco(
                              [In()]
                              short TipoBanco);
        
        /// <summary>
        /// Both values are input only: a BSTR and a 16-bit version number.
        /// </summary>
        [DispId(1610809393)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void InicializaInfoSistema(
                                   [In()]
                                   [MarshalAs(UnmanagedType.BStr)]
                                   string sModuloID, 
                                   [In()]
                                   short iVersaoModulo);
        
        /// <summary>
        /// vModulosID is a SAFEARRAY of VT_RECORD elements whose layout is given by tpSistemasGDD,
        /// so the C# array must be a tpSistemasGDD[]. With ref plus In and Out, the array is sent
        /// and then the caller's variable is replaced by the array the COM side returns.
        /// </summary>
        [DispId(1610809394)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void AtualizaTodasTabelas(
                                  [In()]
                                  [MarshalAs(UnmanagedType.SafeArray, SafeArraySubType=VarEnum.VT_RECORD, SafeArrayUserDefinedSubType=typeof(ObveTra.tpSistemasGDD))]
                                  [Out()]
                                  ref System.Array vModulosID);
        
        /// <summary>
        /// Worked case: AtualizaUmaTabela("X") sends iVerModuloTab as -1 and bForcaAtualizacaoTotal
        /// as false from their declared defaults. vModuloID and vVersaoModulo have no defaults, so
        /// they are sent as Type.Missing, which becomes a VT_ERROR VARIANT.
        /// </summary>
        [DispId(1610809395)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool AtualizaUmaTabela(
                               [In()]
                               [MarshalAs(UnmanagedType.BStr)]
                               string sCodTabela, 
                               [In()]
                               [Optional()]
                               [DefaultParameterValue(((short)(-1)))]
                               short iVerModuloTab, 
                               [In()]
                               [Optional()]
                               [DefaultParameterValue(false)]
                               bool bForcaAtualizacaoTotal, 
                               [In()]
                               [MarshalAs(UnmanagedType.Struct)]
                               [Optional()]
                               object vModuloID, 
                               [In()]
                               [MarshalAs(UnmanagedType.Struct)]
                               [Optional()]
                               object vVersaoModulo);
        
        [DispId(1610809396)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string PathPadraoBancosDados();
        
        /// <summary>
        /// Unlike most methods here, TipoBanco is typed as the enTipoMDB enum, which crosses as its
        /// underlying integer. The result is an interface pointer wrapped as PRDataBase.
        /// </summary>
        [DispId(1610809397)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        PRDataBase AbrePRBanco(
                               [In()]
                               ObveTra.enTipoMDB TipoBanco);
        
        /// <summary>
        /// Returns a COM interface reference wrapped in a runtime callable wrapper. The underlying
        /// COM reference is released when the wrapper is collected, unless the caller releases it
        /// earlier with Marshal.ReleaseComObject. The same holds for the other Create methods.
        /// </summary>
        [DispId(1610809398)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        CEndereco CreateCEndereco();
        
        [DispId(1610809399)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        CFisJur CreateCFisJur();
        
        [DispId(1610809400)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        CVeiGen CreateCVeiGen();
        
        /// <summary>
        /// Read-only property returning another COM interface. Each read crosses the COM boundary.
        /// </summary>
        [DispId(1745027072)]
        GDD pGDD {
            [DispId(1745027072)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
        
        /// <summary>
        /// vDominio is a VARIANT, so numeric or string codes can both be passed without changing
        /// the signature.
        /// </summary>
        [DispId(1610809401)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string DescrDominio(
                            [In()]
                            [MarshalAs(UnmanagedType.BStr)]
                            string sCodTabela, 
                            [In()]
                            [MarshalAs(UnmanagedType.Struct)]
                            object vDominio);
        
        /// <summary>
        /// oCombo is a by-reference IDispatch, so the caller passes a variable whose object is sent
        /// and may be replaced. Omitting the last two arguments sends true for both.
        /// </summary>
        [DispId(1610809402)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void MontaComboDominio(
                               [In()]
                               [Out()]
                               [MarshalAs(UnmanagedType.IDispatch)]
                               ref object oCombo, 
                               [In()]
                               [MarshalAs(UnmanagedType.BStr)]
                               string sCodTabela, 
                               [In()]
                               [Optional()]
                               [DefaultParameterValue(true)]
                               bool bCodigoComDescricao, 
                               [In()]
                               [Optional()]
                               [DefaultParameterValue(true)]
                               bool bLinhaEmBranco);
        
        /// <summary>
        /// sArrayMDBs has no MarshalAs, so it uses the default System.Array marshaling, and being
        /// In and Out it is handed back through the caller's variable. The return value is a
        /// separate VARIANT.
        /// </summary>
        [DispId(1610809403)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object RetornaArrayMDBsAbertos(
                                       [In()]
                                       [Out()]
                                       ref System.Array sArrayMDBs);
        
        [DispId(1745027135)]
        string pSiglaSistema {
            [DispId(1745027135)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }
        
        /// <summary>
        /// Read-only 16-bit value, with no setter.
        /// </summary>
        [DispId(1745027134)]
        short pVersaoSistema {
            [DispId(1745027134)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// The result is an IDispatch pointer typed as object. Callers either cast it to a known
        /// COM interface or use dynamic for late-bound calls.
        /// </summary>
        [DispId(1610809418)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        object AbreBancoStr(
                            [In()]
                            short TipoBanco, 
                            [In()]
                            [MarshalAs(UnmanagedType.BStr)]
                            string sCaminho);
        
        [DispId(1610809445)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ConsultaBancosEmUso();
        
        /// <summary>
        /// Same parameter shape as InicializaInfoSistema: a BSTR identifier followed by a short
        /// version.
        /// </summary>
        [DispId(1610809473)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void InicializaInfoSistemaSecundario(
                                             [In()]
                                             [MarshalAs(UnmanagedType.BStr)]
                                             string sModuloIDSecundario, 
                                             [In()]
                                             short iVerModuloSecundario);
        
        /// <summary>
        /// cTabelas is a VBA.Collection passed by reference with In and Out, so the collection
        /// object the caller supplies may be swapped for another. The optional tail follows the
        /// same defaults as AtualizaUmaTabela: -1 for iVerModuloTab, and Type.Missing for the two
        /// VARIANTs.
        /// </summary>
        [DispId(1610809502)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void MontaListaTabelas(
                               [In()]
                               [Out()]
                               [MarshalAs(UnmanagedType.Interface)]
                               ref VBA.Collection cTabelas, 
                               [In()]
                               [MarshalAs(UnmanagedType.BStr)]
                               string sCodTabela, 
                               [In()]
                               [Optional()]
                               [DefaultParameterValue(((short)(-1)))]
                               short iVerModuloTab, 
                               [In()]
                               [MarshalAs(UnmanagedType.Struct)]
                               [Optional()]
                               object vModuloID, 
                               [In()]
                               [MarshalAs(UnmanagedType.Struct)]
                               [Optional()]
                               object vVersaoModulo);
        
        /// <summary>
        /// Takes the same by-reference collection as MontaListaTabelas. bForcaAtualizacaoTotal
        /// defaults to false when omitted.
        /// </summary>
        [DispId(1610809503)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool AtualizaListaTabelas(
                                  [In()]
                                  [Out()]
                                  [MarshalAs(UnmanagedType.Interface)]
                                  ref VBA.Collection cTabelas, 
                                  [In()]
                                  [Optional()]
                                  [DefaultParameterValue(false)]
                                  bool bForcaAtualizacaoTotal);
        
        /// <summary>
        /// Worked case: ExecTrans(etapa) sends bDesprezarErros as true and iWorkSpace as 0 from
        /// their declared defaults. iEtapaTrans is the enDAOTransaction enum and crosses as its
        /// underlying integer.
        /// </summary>
        [DispId(1610809514)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ExecTrans(
                       [In()]
                       ObveTra.enDAOTransaction iEtapaTrans, 
                       [In()]
                       [Optional()]
                       [DefaultParameterValue(true)]
                       bool bDesprezarErros, 
                       [In()]
                       [Optional()]
                       [DefaultParameterValue(((short)(0)))]
                       short iWorkSpace);
        
        /// <summary>
        /// Tipo, Opcoes and LockEdit are optional VARIANTs with no defaults. Any of them left out
        /// arrives as a VT_ERROR VARIANT, so the COM side can tell an omitted argument from an
        /// explicit zero.
        /// </summary>
        [DispId(1610809533)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        ObveTra.PRRecordSet AbrePRRecordSet(
                                             [In()]
                                             ObveTra.enTipoMDB TipoBanco, 
                                             [In()]
                                             [MarshalAs(UnmanagedType.BStr)]
                                             string Comando, 
                                             [In()]
                                             [MarshalAs(UnmanagedType.Struct)]
                                             [Optional()]
                                             object Tipo, 
                                             [In()]
                                             [MarshalAs(UnmanagedType.Struct)]
                                             [Optional()]
                                             object Opcoes, 
                                             [In()]
                                             [MarshalAs(UnmanagedType.Struct)]
                                             [Optional()]
                                             object LockEdit);
        
        /// <summary>
        /// Same optional VARIANT tail as AbrePRRecordSet, but the database is selected by the
        /// sCaminhoBanco path string instead of the enum.
        /// </summary>
        [DispId(1610809534)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        ObveTra.PRRecordSet AbrePRRecordSetStr(
                                                [In()]
                                                [MarshalAs(UnmanagedType.BStr)]
                                                string sCaminhoBanco, 
                                                [In()]
                                                [MarshalAs(UnmanagedType.BStr)]
                                                string Comando, 
                                                [In()]
                                                [MarshalAs(UnmanagedType.Struct)]
                                                [Optional()]
                                                object Tipo, 
                                                [In()]
                                                [MarshalAs(UnmanagedType.Struct)]
                                                [Optional()]
                                                object Opcoes, 
                                                [In()]
                                                [MarshalAs(UnmanagedType.Struct)]
                                                [Optional()]
                                                object LockEdit);
        
        /// <summary>
        /// Readable and writable; both accessors share one DispId, as with
        /// pNaoEfetuaAutoCompactacao.
        /// </summary>
        [DispId(1073938639)]
        bool CriarBancoLogradouroAutomaticamente {
            [DispId(1073938639)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [DispId(1073938639)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In()]
            set;
        }
        
        [DispId(1610809564)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        CSitGen CreateCSitGen();
        
        /// <summary>
        /// Input-only BSTR identifier and 16-bit version, with the same shape as the other
        /// InicializaInfo methods.
        /// </summary>
        [DispId(1610809595)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void InicializaInfoModuloAuxiliar(
                                          [In()]
                                          [MarshalAs(UnmanagedType.BStr)]
                                          string sModuloID, 
                                          [In()]
                                          short iVerModulo);
        
        /// <summary>
        /// oInterface is marshaled as IDispatch by reference with In and Out, so the caller's
        /// variable may point to a different object after the call returns.
        /// </summary>
        [DispId(1610809629)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SetaObjInterface(
                              [In()]
                              [MarshalAs(UnmanagedType.IDispatch)]
                              [Out()]
                              ref object oInterface);
        
        /// <summary>
        /// Read-only and returned as an IDispatch typed object. Nothing in this declaration ties it
        /// to SetaObjInterface, so callers should not assume the two refer to the same object.
        /// </summary>
        [DispId(1745027324)]
        object pInterface {
            [DispId(1745027324)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.IDispatch)]
            get;
        }
    }
}
