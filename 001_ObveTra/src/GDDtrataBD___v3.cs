/*
 * Declares the managed view of a COM interface identified by the GUID above, so .NET code can call
 * a COM object through its runtime-callable wrapper. Code gets an instance by casting a COM object
 * to this type; the cast runs QueryInterface with that GUID and throws InvalidCastException if the
 * object lacks it. Each call passes through the interop marshaler, which turns strings into BSTRs,
 * object parameters into VARIANT or IDispatch and bool into VARIANT_BOOL, then reaches the COM
 * object. A failing HRESULT comes back as an exception. No InterfaceType attribute is given, so
 * the interface is dual: declaration order fixes the vtable slots, and the DispIds serve late
 * binding.
 */
namespace ObveTra {
    [System.Runtime.InteropServices.ComImport ()]
    [System.Runtime.InteropServices.TypeLibType(System.Runtime.InteropServices.TypeLibTypeFlags.FHidden)]
    [System.Runtime.InteropServices.Guid("7A0D6B69-3F67-11D7-AE05-0040A70482AC")]
    public interface GDDtrataBD___v3 {
        /// <summary>
        /// Read/write bool property. Both accessors carry the property's DispId because IDispatch
        /// tells reads from writes by invoke flags, not by separate ids. On the wire true travels
        /// as VARIANT_BOOL -1 and false as 0.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1745027079)]
        bool pNaoEfetuaAutoCompactacao {
            // Early-bound callers reach this getter by vtable slot, so keep it declared before the
            // setter; swapping or removing an accessor shifts every later slot in the interface.
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispId(1745027079)]
            get;
            // The value is marshaled only toward the COM object; nothing is copied back into the
            // caller's variable after the put.
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispId(1745027079)]
            [param: System.Runtime.InteropServices.In()]
            set;
        }
        
        /// <summary>
        /// Read-only: there is no setter, so assigning it in C# does not compile.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1745027078)]
        string pArquivoConfiguracao {
            // The marshaler converts the returned BSTR to a managed string and frees the BSTR; a
            // null BSTR arrives as null, so callers should not assume a non-null string.
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispId(1745027078)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
        }
        
        /// <summary>
        /// The short maps to a 16-bit COM integer, and the object goes across as a VARIANT, so any
        /// value convertible to VARIANT fits; a null reference becomes an empty VARIANT. Both
        /// arguments are input only.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610809362)]
        void FechaBanco([System.Runtime.InteropServices.In()] short TipoBanco, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object Ambiente);
    
        /// <summary>
        /// objBanco must implement IDispatch going in. Because it is In/Out by reference, after the
        /// call the caller's variable holds whatever the COM side wrote back, which may be a
        /// different object or null.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610809363)]
        void FechaBancoObj([System.Runtime.InteropServices.In()] short TipoBanco, [System.Runtime.InteropServices.In(), System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object objBanco);
    
        /// <summary>
        /// The marshaler allocates a BSTR copy of sCaminho for the call and frees it afterwards; a
        /// null string passes as a null BSTR.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610809364)]
        void FechaBancoStr([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sCaminho);
    
        /// <summary>
        /// All three arguments are input only, so nothing flows back through them. The string and
        /// the VARIANT are converted separately, each under its own marshaling rule.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610809365)]
        void GravaPathMDB([System.Runtime.InteropServices.In()] short TipoBanco, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Caminho, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object Ambiente);
    
        /// <summary>
        /// The C# default for CaminhoDefault is compiled into each call site, so changing it here
        /// does not affect callers built earlier until they are rebuilt. The result is a BSTR
        /// converted to a managed string.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610809366)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string LePathMDB([System.Runtime.InteropServices.In()] short TipoBanco, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object Ambiente, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string CaminhoDefault = "");
        
        /// <summary>
        /// A single VARIANT input with no result. Any managed value the marshaler can wrap in a
        /// VARIANT is accepted.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610809367)]
        void SetaInfoAmbienteAutoCompactacao([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object Ambiente);
        
        /// <summary>
        /// iNroDias is a 16-bit short, range -32768 to 32767. An int such as 40000 needs an
        /// explicit cast, and in an unchecked context that cast wraps it to 40000 - 65536 = -25536
        /// before it crosses.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610809368)]
        void GravaNroDiasAutoCompactacao([System.Runtime.InteropServices.In()] short TipoBanco, [System.Runtime.InteropServices.In()] short iNroDias, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object iAmbiente);
    
        /// <summary>
        /// Takes the same argument shapes as the method above minus the count, and returns a 16-bit
        /// short.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610809369)]
        short LeNroDiasAutoCompactacao([System.Runtime.InteropServices.In()] short TipoBanco, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object Ambiente);
    
        /// <summary>
        /// sTabela travels as a VARIANT, so a string goes across as a VT_BSTR inside it, while oMDB
        /// must implement IDispatch. The bool result comes back from a VARIANT_BOOL.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610809372)]
        bool ExisteTabela([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object sTabela, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)] object oMDB);
    
        /// <summary>
        /// Parameters are positional and both sCampo and sTabela are typed object, so swapping them
        /// still compiles; the argument order must match the declared order sCampo, sTabela, MDB.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610809373)]
        bool ExisteCampo([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object sCampo, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object sTabela, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)] object MDB);
    
        /// <summary>
        /// A single short input and a BSTR result converted to a managed string.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610809374)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string MontaPathBackup([System.Runtime.InteropServices.In()] short TipoBanco);
        
        /// <summary>
        /// The result is a VARIANT surfaced as object, so callers must check its runtime type
        /// before casting. vDateTime is optional with no default: if a C# caller omits it,
        /// Type.Missing is sent, which crosses as the COM missing-argument VARIANT.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610809375)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
        object MontaNomeArqBackup([System.Runtime.InteropServices.In()] short iAmb, [System.Runtime.InteropServices.In()] short vTipoCopia, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Optional] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object vDateTime);
    
        /// <summary>
        /// Three shorts sit in this list (iTipoBanco, iAmbiente, vTipoCopia) with a string between,
        /// so mixing their order compiles silently. Omitting bCompactaBanco sends false, a value
        /// fixed at the call site.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610809376)]
        void EfetuaBackup([System.Runtime.InteropServices.In()] short iTipoBanco, [System.Runtime.InteropServices.In()] short iAmbiente, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sBancoAtual, [System.Runtime.InteropServices.In()] short vTipoCopia, [System.Runtime.InteropServices.In()] bool bCompactaBanco = false);
    
        /// <summary>
        /// Takes no arguments and returns a BSTR converted to a managed string.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610809377)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string LePathBackups();
        
        /// <summary>
        /// sPath is input only; the marshaler builds a temporary BSTR for the call.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610809378)]
        void GravaPathBackups([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sPath);
        
        /// <summary>
        /// Takes no arguments; the VARIANT_BOOL result is converted to a managed bool.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610809379)]
        bool LeOptAutoBackup();
    
        /// <summary>
        /// Returns a VARIANT as object even though its input is a single bool; a VT_EMPTY result
        /// arrives as null, so callers that read it must allow for null.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610809380)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
        object GravaOptAutoBackup([System.Runtime.InteropServices.In()] bool bValor);
        
        /// <summary>
        /// Maps a 16-bit short input to a BSTR result.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610809381)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string DescrTipoBanco([System.Runtime.InteropServices.In()] short TipoBanco);
    
        /// <summary>
        /// Both arguments are input only: a BSTR and a 16-bit short.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610809393)]
        void InicializaInfoSistema([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sModuloID, [System.Runtime.InteropServices.In()] short iVersaoModulo);
        
        /// <summary>
        /// vModulosID crosses as a SAFEARRAY of VT_RECORD elements laid out as tpSistemasGDD, so
        /// the managed array must hold tpSistemasGDD values. Being In/Out by reference, it may come
        /// back as a different array with other bounds, so read its length after the call, not
        /// before.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610809394)]
        void AtualizaTodasTabelas([System.Runtime.InteropServices.In(), System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.SafeArray, SafeArraySubType=System.Runtime.InteropServices.VarEnum.VT_RECORD, SafeArrayUserDefinedSubType=typeof(tpSistemasGDD))] ref System.Array vModulosID);
        
        /// <summary>
        /// Only sCodTabela is required. Omitted arguments take the declared defaults: iVerModuloTab
        /// -1, bForcaAtualizacaoTotal false, and Type.Missing for the two VARIANTs. For example,
        /// AtualizaUmaTabela("X") sends ("X", -1, false, missing, missing).
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610809395)]
        bool AtualizaUmaTabela([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sCodTabela, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.DefaultParameterValue(((short)(-1)))] short iVerModuloTab, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.DefaultParameterValue(false)] bool bForcaAtualizacaoTotal, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Optional] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object vModuloID, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Optional] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object vVersaoModulo);
        
        /// <summary>
        /// Takes no arguments and returns a BSTR as a managed string.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610809396)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string PathPadraoBancosDados();
        
        /// <summary>
        /// The enTipoMDB argument crosses as its underlying integer. The returned PRDataBase
        /// interface pointer is wrapped in a runtime-callable wrapper, whose COM reference is
        /// released when the wrapper is collected or released with Marshal.ReleaseComObject.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610809397)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
        PRDataBase AbrePRBanco([System.Runtime.InteropServices.In()] enTipoMDB TipoBanco);
    
        /// <summary>
        /// Returns a CEndereco interface pointer wrapped in a runtime-callable wrapper; the same
        /// release rule applies as for the other interface results.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610809398)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
        CEndereco CreateCEndereco();
    
        /// <summary>
        /// Returns a CFisJur interface pointer in a runtime-callable wrapper; its COM lifetime
        /// follows that wrapper.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610809399)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
        CFisJur CreateCFisJur();
    
        /// <summary>
        /// Returns a CVeiGen interface pointer in a runtime-callable wrapper; its COM lifetime
        /// follows that wrapper.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610809400)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
        CVeiGen CreateCVeiGen();
        
        /// <summary>
        /// Read-only property whose value is a GDD interface; there is no setter, so it cannot be
        /// assigned from C#.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1745027072)]
        GDD pGDD {
            // The interface pointer returned by the get is wrapped for managed use; each read
            // crosses into the COM object again.
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispId(1745027072)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }
        
        /// <summary>
        /// sCodTabela goes across as a BSTR and vDominio as a VARIANT, so vDominio may carry a
        /// number or a string. The result is a BSTR converted to a managed string.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610809401)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string DescrDominio([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sCodTabela, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object vDominio);
    
        /// <summary>
        /// oCombo must implement IDispatch and is In/Out by reference, so the caller's variable may
        /// point elsewhere after the call. The two bool options sit next to each other and both
        /// default to true, so passing them positionally in the wrong order compiles silently.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610809402)]
        void MontaComboDominio([System.Runtime.InteropServices.In(), System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object oCombo, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sCodTabela, [System.Runtime.InteropServices.In()] bool bCodigoComDescricao = true, [System.Runtime.InteropServices.In()] bool bLinhaEmBranco = true);
    
        /// <summary>
        /// Two channels return data: the In/Out sArrayMDBs reference, which may come back replaced,
        /// and a VARIANT result surfaced as object.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610809403)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
        object RetornaArrayMDBsAbertos([System.Runtime.InteropServices.In(), System.Runtime.InteropServices.Out()] ref System.Array sArrayMDBs);
        
        /// <summary>
        /// Read-only BSTR property; a null BSTR surfaces as a null string.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1745027135)]
        string pSiglaSistema {
            // The getter alone carries the DispId; there is no put entry for this property.
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispId(1745027135)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
        }
        
        /// <summary>
        /// Read-only 16-bit short property.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1745027134)]
        short pVersaoSistema {
            // Reading it crosses into the COM object on each access; nothing is cached on the
            // managed side.
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispId(1745027134)]
            get;
        }

        /// <summary>
        /// The result is typed as a bare IDispatch object, so members on it can be reached only
        /// through dynamic, reflection or a cast to a known COM interface.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610809418)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)]
        object AbreBancoStr([System.Runtime.InteropServices.In()] short TipoBanco, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sCaminho);

        /// <summary>
        /// Takes and returns nothing across the boundary, so its only managed-visible outcome is
        /// success or an exception from a failing HRESULT.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610809445)]
        void ConsultaBancosEmUso();
        
        /// <summary>
        /// Both arguments are input only: a BSTR and a 16-bit short.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610809473)]
        void InicializaInfoSistemaSecundario([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sModuloIDSecundario, [System.Runtime.InteropServices.In()] short iVerModuloSecundario);
    
        /// <summary>
        /// cTabelas is an In/Out reference to a VBA.Collection interface, so the collection passed
        /// in may be replaced on return. Omitted optional arguments send iVerModuloTab -1 and
        /// Type.Missing for vModuloID and vVersaoModulo.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610809502)]
        void MontaListaTabelas([System.Runtime.InteropServices.In(), System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref VBA.Collection cTabelas, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sCodTabela, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.DefaultParameterValue(((short)(-1)))] short iVerModuloTab, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Optional] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object vModuloID, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Optional] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object vVersaoModulo);
        
        /// <summary>
        /// cTabelas is passed In/Out by reference, as in the method above. Omitting
        /// bForcaAtualizacaoTotal sends false, fixed at the call site.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610809503)]
        bool AtualizaListaTabelas([System.Runtime.InteropServices.In(), System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref VBA.Collection cTabelas, [System.Runtime.InteropServices.In()] bool bForcaAtualizacaoTotal = false);
    
        /// <summary>
        /// The enDAOTransaction value crosses as its underlying integer. The defaults
        /// bDesprezarErros true and iWorkSpace 0 are fixed in each caller when it is built.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610809514)]
        void ExecTrans([System.Runtime.InteropServices.In()] enDAOTransaction iEtapaTrans, [System.Runtime.InteropServices.In()] bool bDesprezarErros = true, [System.Runtime.InteropServices.In()] short iWorkSpace = 0);
    
        /// <summary>
        /// Tipo, Opcoes and LockEdit are optional VARIANTs with no default, so each one omitted is
        /// sent as Type.Missing. Named arguments let a caller supply LockEdit alone while the other
        /// two still go as missing.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610809533)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
        PRRecordSet AbrePRRecordSet([System.Runtime.InteropServices.In()] enTipoMDB TipoBanco, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Comando, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Optional] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object Tipo, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Optional] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object Opcoes, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Optional] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object LockEdit);
    
        /// <summary>
        /// Same shape as the method above except that the first argument is a BSTR path rather than
        /// an enTipoMDB value; the three optional VARIANTs behave the same way.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610809534)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
        PRRecordSet AbrePRRecordSetStr([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sCaminhoBanco, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Comando, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Optional] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object Tipo, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Optional] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object Opcoes, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Optional] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object LockEdit);
        
        /// <summary>
        /// Read/write bool property; its get and set share this DispId and are told apart by
        /// IDispatch invoke flags.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1073938639)]
        bool CriarBancoLogradouroAutomaticamente {
            // Keep this getter declared before the setter, since early-bound calls find them by
            // vtable position.
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispId(1073938639)]
            get;
            // The new value crosses as a VARIANT_BOOL, -1 for true and 0 for false, and is not
            // copied back.
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispId(1073938639)]
            [param: System.Runtime.InteropServices.In()]
            set;
        }
        
        /// <summary>
        /// Returns a CSitGen interface pointer wrapped in a runtime-callable wrapper.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610809564)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
        CSitGen CreateCSitGen();
    
        /// <summary>
        /// Both arguments are input only: a BSTR and a 16-bit short.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610809595)]
        void InicializaInfoModuloAuxiliar([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sModuloID, [System.Runtime.InteropServices.In()] short iVerModulo);
        
        /// <summary>
        /// oInterface must implement IDispatch and is In/Out by reference, so after the call the
        /// caller's variable holds whatever the COM side wrote back.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610809629)]
        void SetaObjInterface([System.Runtime.InteropServices.In(), System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object oInterface);
        
        /// <summary>
        /// Read-only property typed as object; its value crosses as IDispatch, so it can be used
        /// only through late binding or a cast to a known COM interface.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1745027324)]
        object pInterface {
            // There is no setter, so C# code cannot assign this property directly.
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispId(1745027324)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)]
            get;
        }
    }
}
