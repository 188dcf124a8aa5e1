/*
 * Declares a hidden COM interface through which managed code calls an unmanaged component; no
 * logic runs on the managed side, and each call is forwarded by the runtime to the COM object
 * using the DispIds and marshaling rules listed on each member. Database type codes travel as
 * 16-bit shorts, paths and names as BSTR strings, loosely typed values as VARIANTs, and live
 * objects as IDispatch or interface pointers. Several members hand back further COM interfaces,
 * and those objects are governed by COM reference counting rather than the garbage collector
 * alone. These declarations enforce no call order between members.
 */
namespace ObveTra {
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    
    
    /// <summary>
    /// FHidden hides the interface from type-library browsers, the Guid is the interface ID used
    /// when the runtime queries the object, and ComImport marks the implementation as external.
    /// With no InterfaceType attribute the interface is treated as dual, so the order of member
    /// declarations fixes the vtable slots: moving, inserting or deleting a member shifts every
    /// later slot and misroutes calls.
    /// </summary>
    [TypeLibType(TypeLibTypeFlags.FHidden)]
    [Guid("1EDFB7A8-2D23-11D7-ADF4-0040A70482AC")]
    [ComImport()]
    public interface GDDtrataBD___v2 {
        
        /// <summary>
        /// Getter and setter share one DispId, as a COM property get/put pair does; the setter's
        /// value is input only.
        /// </summary>
        [DispId(1745027079)]
        bool pNaoEfetuaAutoCompactacao {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027079)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027079)]
            [param: In()]
            set;
        }
        
        /// <summary>
        /// Read-only: only a getter is declared, and the returned BSTR is converted to a managed
        /// string.
        /// </summary>
        [DispId(1745027078)]
        string pArquivoConfiguracao {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027078)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }
        
        /// <summary>
        /// UnmanagedType.Struct sends Ambiente as a VARIANT, so any VARIANT-compatible value can be
        /// passed; a null reference goes across as an empty VARIANT.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809362)]
        void FechaBanco([In()] short TipoBanco, [In()] [MarshalAs(UnmanagedType.Struct)] object Ambiente);
        
        /// <summary>
        /// Passed by reference in both directions, so the component may replace the IDispatch
        /// pointer and the caller's variable holds whatever comes back after the call.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809363)]
        void FechaBancoObj([In()] short TipoBanco, [In()] [Out()] [MarshalAs(UnmanagedType.IDispatch)] ref object objBanco);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809364)]
        void FechaBancoStr([In()] [MarshalAs(UnmanagedType.BStr)] string sCaminho);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809365)]
        void GravaPathMDB([In()] short TipoBanco, [In()] [MarshalAs(UnmanagedType.BStr)] string Caminho, [In()] [MarshalAs(UnmanagedType.Struct)] object Ambiente);
        
        /// <summary>
        /// C# callers that omit CaminhoDefault pass an empty string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809366)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string LePathMDB([In()] short TipoBanco, [In()] [MarshalAs(UnmanagedType.Struct)] object Ambiente, [In()] [MarshalAs(UnmanagedType.BStr)] string CaminhoDefault = "");
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809367)]
        void SetaInfoAmbienteAutoCompactacao([In()] [MarshalAs(UnmanagedType.Struct)] object Ambiente);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809368)]
        void GravaNroDiasAutoCompactacao([In()] short TipoBanco, [In()] short iNroDias, [In()] [MarshalAs(UnmanagedType.Struct)] object iAmbiente);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809369)]
        short LeNroDiasAutoCompactacao([In()] short TipoBanco, [In()] [MarshalAs(UnmanagedType.Struct)] object Ambiente);
        
        /// <summary>
        /// The table name is typed as a VARIANT, not a BSTR, while the database object must be
        /// passable as an IDispatch pointer.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809372)]
        bool ExisteTabela([In()] [MarshalAs(UnmanagedType.Struct)] object sTabela, [In()] [MarshalAs(UnmanagedType.IDispatch)] object oMDB);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809373)]
        bool ExisteCampo([In()] [MarshalAs(UnmanagedType.Struct)] object sCampo, [In()] [MarshalAs(UnmanagedType.Struct)] object sTabela, [In()] [MarshalAs(UnmanagedType.IDispatch)] object MDB);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809374)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string MontaPathBackup([In()] short TipoBanco);
        
        /// <summary>
        /// vDateTime is optional with no default; a C# caller that omits it passes Type.Missing,
        /// which arrives as a missing-parameter VARIANT. The result is a VARIANT unboxed to object.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809375)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object MontaNomeArqBackup([In()] short iAmb, [In()] short vTipoCopia, [In()] [MarshalAs(UnmanagedType.Struct)] [Optional()] object vDateTime);
        
        /// <summary>
        /// bCompactaBanco defaults to false when omitted.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809376)]
        void EfetuaBackup([In()] short iTipoBanco, [In()] short iAmbiente, [In()] [MarshalAs(UnmanagedType.BStr)] string sBancoAtual, [In()] short vTipoCopia, [In()] bool bCompactaBanco = false);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809377)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string LePathBackups();
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809378)]
        void GravaPathBackups([In()] [MarshalAs(UnmanagedType.BStr)] string sPath);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809379)]
        bool LeOptAutoBackup();
        
        /// <summary>
        /// Returns a VARIANT rather than a typed value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809380)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object GravaOptAutoBackup([In()] bool bValor);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809381)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string DescrTipoBanco([In()] short TipoBanco);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809393)]
        void InicializaInfoSistema([In()] [MarshalAs(UnmanagedType.BStr)] string sModuloID, [In()] short iVersaoModulo);
        
        /// <summary>
        /// Crosses as a SAFEARRAY of user-defined records laid out as tpSistemasGDD; because it is
        /// by-ref in and out, the caller's array variable may be replaced by the one the component
        /// returns.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809394)]
        void AtualizaTodasTabelas([In()] [Out()] [MarshalAs(UnmanagedType.SafeArray, SafeArraySubType=VarEnum.VT_RECORD, SafeArrayUserDefinedSubType=typeof(tpSistemasGDD))] ref System.Array vModulosID);
        
        /// <summary>
        /// Omitted arguments become -1 for iVerModuloTab, false for bForcaAtualizacaoTotal, and
        /// Type.Missing for the two trailing VARIANTs.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809395)]
        bool AtualizaUmaTabela([In()] [MarshalAs(UnmanagedType.BStr)] string sCodTabela, [In()] [DefaultParameterValue((short)(-1))] [Optional()] short iVerModuloTab, [In()] [DefaultParameterValue(false)] [Optional()] bool bForcaAtualizacaoTotal, [In()] [MarshalAs(UnmanagedType.Struct)] [Optional()] object vModuloID, [In()] [MarshalAs(UnmanagedType.Struct)] [Optional()] object vVersaoModulo);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809396)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string PathPadraoBancosDados();
        
        /// <summary>
        /// TipoBanco is typed as enTipoMDB here, while most other members take a plain short; the
        /// enum is marshaled as its underlying integer type.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809397)]
        [return: MarshalAs(UnmanagedType.Interface)]
        PRDataBase AbrePRBanco([In()] enTipoMDB TipoBanco);
        
        /// <summary>
        /// Each Create member returns an interface pointer of the named type.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809398)]
        [return: MarshalAs(UnmanagedType.Interface)]
        CEndereco CreateCEndereco();
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809399)]
        [return: MarshalAs(UnmanagedType.Interface)]
        CFisJur CreateCFisJur();
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809400)]
        [return: MarshalAs(UnmanagedType.Interface)]
        CVeiGen CreateCVeiGen();
        
        /// <summary>
        /// Read-only property returning an interface pointer typed as GDD.
        /// </summary>
        [DispId(1745027072)]
        GDD pGDD {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027072)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809401)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string DescrDominio([In()] [MarshalAs(UnmanagedType.BStr)] string sCodTabela, [In()] [MarshalAs(UnmanagedType.Struct)] object vDominio);
        
        /// <summary>
        /// The combo object is passed in and out as IDispatch; bCodigoComDescricao and
        /// bLinhaEmBranco both default to true.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809402)]
        void MontaComboDominio([In()] [Out()] [MarshalAs(UnmanagedType.IDispatch)] ref object oCombo, [In()] [MarshalAs(UnmanagedType.BStr)] string sCodTabela, [In()] bool bCodigoComDescricao = true, [In()] bool bLinhaEmBranco = true);
        
        /// <summary>
        /// The array is passed by reference, so the caller's variable may be replaced on return,
        /// and the VARIANT result is returned separately.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809403)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object RetornaArrayMDBsAbertos([In()] [Out()] ref System.Array sArrayMDBs);
        
        /// <summary>
        /// Read-only; the BSTR is converted to a managed string.
        /// </summary>
        [DispId(1745027135)]
        string pSiglaSistema {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027135)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }
        
        [DispId(1745027134)]
        short pVersaoSistema {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027134)]
            get;
        }
        
        /// <summary>
        /// Returns the opened object as a late-bound IDispatch reference, typed only as object.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809418)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        object AbreBancoStr([In()] short TipoBanco, [In()] [MarshalAs(UnmanagedType.BStr)] string sCaminho);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809445)]
        void ConsultaBancosEmUso();
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809473)]
        void InicializaInfoSistemaSecundario([In()] [MarshalAs(UnmanagedType.BStr)] string sModuloIDSecundario, [In()] short iVerModuloSecundario);
        
        /// <summary>
        /// The VBA.Collection is passed in and out as an interface pointer, so the caller's
        /// reference may be replaced; iVerModuloTab defaults to -1 and the two trailing VARIANTs
        /// default to Type.Missing.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809502)]
        void MontaListaTabelas([In()] [Out()] [MarshalAs(UnmanagedType.Interface)] ref VBA.Collection cTabelas, [In()] [MarshalAs(UnmanagedType.BStr)] string sCodTabela, [In()] [DefaultParameterValue((short)(-1))] [Optional()] short iVerModuloTab, [In()] [MarshalAs(UnmanagedType.Struct)] [Optional()] object vModuloID, [In()] [MarshalAs(UnmanagedType.Struct)] [Optional()] object vVersaoModulo);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809503)]
        bool AtualizaListaTabelas([In()] [Out()] [MarshalAs(UnmanagedType.Interface)] ref VBA.Collection cTabelas, [In()] bool bForcaAtualizacaoTotal = false);
        
        /// <summary>
        /// bDesprezarErros defaults to true and iWorkSpace to 0 when omitted.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809514)]
        void ExecTrans([In()] enDAOTransaction iEtapaTrans, [In()] bool bDesprezarErros = true, [In()] short iWorkSpace = 0);
        
        /// <summary>
        /// Tipo, Opcoes and LockEdit are optional VARIANTs; any left out arrive as Type.Missing.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809533)]
        [return: MarshalAs(UnmanagedType.Interface)]
        PRRecordSet AbrePRRecordSet([In()] enTipoMDB TipoBanco, [In()] [MarshalAs(UnmanagedType.BStr)] string Comando, [In()] [MarshalAs(UnmanagedType.Struct)] [Optional()] object Tipo, [In()] [MarshalAs(UnmanagedType.Struct)] [Optional()] object Opcoes, [In()] [MarshalAs(UnmanagedType.Struct)] [Optional()] object LockEdit);
        
        /// <summary>
        /// Same argument shape as AbrePRRecordSet, except that the database is named by a path
        /// string instead of an enTipoMDB value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809534)]
        [return: MarshalAs(UnmanagedType.Interface)]
        PRRecordSet AbrePRRecordSetStr([In()] [MarshalAs(UnmanagedType.BStr)] string sCaminhoBanco, [In()] [MarshalAs(UnmanagedType.BStr)] string Comando, [In()] [MarshalAs(UnmanagedType.Struct)] [Optional()] object Tipo, [In()] [MarshalAs(UnmanagedType.Struct)] [Optional()] object Opcoes, [In()] [MarshalAs(UnmanagedType.Struct)] [Optional()] object LockEdit);
        
        /// <summary>
        /// A get/put pair sharing one DispId; the setter's value is input only.
        /// </summary>
        [DispId(1073938639)]
        bool CriarBancoLogradouroAutomaticamente {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938639)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938639)]
            [param: In()]
            set;
        }
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809564)]
        [return: MarshalAs(UnmanagedType.Interface)]
        CSitGen CreateCSitGen();
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809595)]
        void InicializaInfoModuloAuxiliar([In()] [MarshalAs(UnmanagedType.BStr)] string sModuloID, [In()] short iVerModulo);
        
        /// <summary>
        /// oInterface is by-ref IDispatch in both directions, so the component may hand back a
        /// different reference.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809629)]
        void SetaObjInterface([In()] [Out()] [MarshalAs(UnmanagedType.IDispatch)] ref object oInterface);
        
        /// <summary>
        /// Read-only; the value comes back as a late-bound IDispatch reference.
        /// </summary>
        [DispId(1745027324)]
        object pInterface {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027324)]
            [return: MarshalAs(UnmanagedType.IDispatch)]
            get;
        }
    }
}
