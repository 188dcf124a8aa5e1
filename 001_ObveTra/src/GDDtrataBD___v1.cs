/*
 * Declares a COM interface through which .NET code calls into a COM object; no member has a
 * managed body, because ComImport together with InternalCall makes the runtime forward each call
 * through the interface pointer. Arguments go out and results come back through the marshalling
 * attributes, which map bool to VARIANT_BOOL, string to BSTR, object to VARIANT or IDispatch, and
 * System.Array to SAFEARRAY. The members share no managed state, so anything a property reports is
 * kept by the COM object. No InterfaceType attribute is given, so the interface is treated as
 * dual, and early-bound calls use vtable slots in declaration order. Reordering, inserting or
 * removing members, including property accessors, shifts those slots and sends calls to the wrong
 * COM method.
 */
namespace ObveTra {
    using System;
    using System.Runtime.InteropServices;
    
    /// <summary>
    /// FHidden only hides the interface when a type library is browsed. The Guid is the IID the
    /// runtime passes to QueryInterface when a COM object is cast to this type; if the object does
    /// not support it, the cast throws InvalidCastException.
    /// </summary>
    [System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FHidden)]
    [System.Runtime.InteropServices.GuidAttribute("08E312AB-24B8-11D7-ADEC-0040A70482AC")]
    [System.Runtime.InteropServices.ComImportAttribute()]
    public interface GDDtrataBD___v1 {
        
        /// <summary>
        /// A read-write property: COM property get and put share one dispatch id, so the same
        /// DispId appears on the property and on both accessors and must stay identical on all
        /// three.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027079)]
        bool pNaoEfetuaAutoCompactacao {
            // The VARIANT_BOOL result converts to a managed bool: 0 becomes false and any other
            // value becomes true.
            [System.Runtime.InteropServices.DispIdAttribute(1745027079)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.VariantBool)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            // The value is marshalled in as VARIANT_BOOL, with true sent as -1 and false as 0.
            // Because the parameter is [In] only, nothing is copied back to the caller.
            [System.Runtime.InteropServices.DispIdAttribute(1745027079)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.VariantBool)]
            [param: System.Runtime.InteropServices.In()]
            set;
        }
        
        /// <summary>
        /// Only a getter is declared, so assigning this property from C# does not compile.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027078)]
        string pArquivoConfiguracao {
            // The marshaller converts the returned BSTR into a managed string and frees the BSTR;
            // a null BSTR arrives as null.
            [System.Runtime.InteropServices.DispIdAttribute(1745027078)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// TipoBanco is a 16-bit short, so a C# int variable needs an explicit cast, and values
        /// outside -32768..32767 cannot be passed. Ambiente is marshalled as a VARIANT whose type
        /// follows the boxed value; for example, a boxed int becomes VT_I4 and a string becomes
        /// VT_BSTR.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809362)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void FechaBanco([System.Runtime.InteropServices.In()] short TipoBanco, [System.Runtime.InteropServices.In(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object Ambiente);
        
        /// <summary>
        /// objBanco crosses as an IDispatch pointer in both directions. Whatever the callee leaves
        /// in the parameter replaces the caller's variable, so if the callee clears it, the
        /// caller's variable becomes null. The passed object must expose IDispatch for marshalling
        /// to succeed.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809363)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void FechaBancoObj([System.Runtime.InteropServices.In()] short TipoBanco, [System.Runtime.InteropServices.In(), System.Runtime.InteropServices.Out(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object objBanco);
        
        /// <summary>
        /// The path crosses as a BSTR; a null string is passed as a null BSTR rather than an empty
        /// one.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809364)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void FechaBancoStr([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] [System.Runtime.InteropServices.In()] string sCaminho);
        
        /// <summary>
        /// Arguments go in declared order: a short, a BSTR and a VARIANT. The object type of
        /// Ambiente lets any boxed value compile, so a wrong type surfaces only at run time on the
        /// COM side.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809365)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void GravaPathMDB([System.Runtime.InteropServices.In()] short TipoBanco, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] [System.Runtime.InteropServices.In()] string Caminho, [System.Runtime.InteropServices.In(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object Ambiente);
        
        /// <summary>
        /// CaminhoDefault is optional for C# callers. The default is compiled into each call site,
        /// so changing it here affects a caller only after that caller is recompiled; the COM side
        /// always receives an ordinary BSTR argument.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809366)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string LePathMDB([System.Runtime.InteropServices.In()] short TipoBanco, [System.Runtime.InteropServices.In(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object Ambiente, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] [System.Runtime.InteropServices.In()] string CaminhoDefault = "");
        
        /// <summary>
        /// Takes a single VARIANT and returns nothing, so any outcome can reach the caller only as
        /// a COM error turned into an exception, or through later reads of other members.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809367)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SetaInfoAmbienteAutoCompactacao([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] [System.Runtime.InteropServices.In()] object Ambiente);
        
        /// <summary>
        /// The first two parameters are both short, so swapping TipoBanco and iNroDias at a call
        /// site compiles silently. Keep the argument order exactly as declared.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809368)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void GravaNroDiasAutoCompactacao([System.Runtime.InteropServices.In()] short TipoBanco, [System.Runtime.InteropServices.In()] short iNroDias, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] [System.Runtime.InteropServices.In()] object iAmbiente);
        
        /// <summary>
        /// The short result returns as a plain 16-bit value with no MarshalAs needed; a caller that
        /// widens it to int keeps the same numeric value.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809369)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        short LeNroDiasAutoCompactacao([System.Runtime.InteropServices.In()] short TipoBanco, [System.Runtime.InteropServices.In(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object Ambiente);
        
        /// <summary>
        /// sTabela goes as a VARIANT, so strings and numbers both compile, while oMDB must be an
        /// object exposing IDispatch. The VARIANT_BOOL result converts to bool as described for the
        /// properties.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809372)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.VariantBool)]
        bool ExisteTabela([System.Runtime.InteropServices.In(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object sTabela, [System.Runtime.InteropServices.In(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)] object oMDB);
        
        /// <summary>
        /// sCampo and sTabela are both typed object, so passing them in the wrong order compiles
        /// silently. MDB goes as IDispatch, like oMDB in ExisteTabela.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809373)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.VariantBool)]
        bool ExisteCampo([System.Runtime.InteropServices.In(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object sCampo, [System.Runtime.InteropServices.In(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object sTabela, [System.Runtime.InteropServices.In(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)] object MDB);
        
        /// <summary>
        /// Takes only a short and returns a BSTR converted to a managed string, or null if the COM
        /// side returns a null BSTR.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809374)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string MontaPathBackup([System.Runtime.InteropServices.In()] short TipoBanco);
        
        /// <summary>
        /// The result is a VARIANT surfaced as object, so callers must test its runtime type; an
        /// empty VARIANT arrives as null. vDateTime is [Optional] with no default value, so C#
        /// supplies Type.Missing when it is omitted, which COM receives as a missing argument.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809375)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
        object MontaNomeArqBackup([System.Runtime.InteropServices.In()] short iAmb, [System.Runtime.InteropServices.In()] short vTipoCopia, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Optional] object vDateTime);
        
        /// <summary>
        /// Three short parameters sit at positions one, two and four, so mixing them up compiles
        /// silently. bCompactaBanco may be omitted, and its compiled-in default of false then
        /// crosses as VARIANT_BOOL 0.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809376)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void EfetuaBackup([System.Runtime.InteropServices.In()] short iTipoBanco, [System.Runtime.InteropServices.In()] short iAmbiente, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] [System.Runtime.InteropServices.In()] string sBancoAtual, [System.Runtime.InteropServices.In()] short vTipoCopia, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.VariantBool)] [System.Runtime.InteropServices.In()] bool bCompactaBanco = false);
        
        /// <summary>
        /// Has no arguments and returns a BSTR converted to a managed string.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809377)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string LePathBackups();
        
        /// <summary>
        /// The path goes as an [In] BSTR, and nothing is returned to show whether it was accepted.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809378)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void GravaPathBackups([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] [System.Runtime.InteropServices.In()] string sPath);
        
        /// <summary>
        /// Has no arguments; the VARIANT_BOOL result becomes a managed bool.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809379)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.VariantBool)]
        bool LeOptAutoBackup();
        
        /// <summary>
        /// Takes a bool but returns a VARIANT as object, so the caller must check its runtime type,
        /// and an empty VARIANT comes back as null.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809380)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
        object GravaOptAutoBackup([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.VariantBool)] [System.Runtime.InteropServices.In()] bool bValor);
        
        /// <summary>
        /// Maps a short argument to a BSTR result converted to a managed string.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809381)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string DescrTipoBanco([System.Runtime.InteropServices.In()] short TipoBanco);
        
        /// <summary>
        /// Takes a BSTR and a short in that order. It returns nothing, so its effect can be seen
        /// only through the other members.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809393)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void InicializaInfoSistema([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] [System.Runtime.InteropServices.In()] string sModuloID, [System.Runtime.InteropServices.In()] short iVersaoModulo);
        
        /// <summary>
        /// vModulosID crosses as a SAFEARRAY of VT_RECORD elements laid out as tpSistemasGDD, so
        /// the array must hold that struct type. Because it is ref and In/Out, the caller's array
        /// reference may be replaced by the array the callee leaves behind.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809394)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void AtualizaTodasTabelas([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.SafeArray, SafeArraySubType=System.Runtime.InteropServices.VarEnum.VT_RECORD, SafeArrayUserDefinedSubType=typeof(tpSistemasGDD))] [System.Runtime.InteropServices.In(), System.Runtime.InteropServices.Out()] ref System.Array vModulosID);
        
        /// <summary>
        /// Only sCodTabela is required. iVerModuloTab defaults to -1 and bForcaAtualizacaoTotal to
        /// false through DefaultParameterValue, and omitted vModuloID and vVersaoModulo arrive as
        /// Type.Missing. To pass vModuloID while keeping the earlier defaults, use a C# named
        /// argument.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809395)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.VariantBool)]
        bool AtualizaUmaTabela([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] [System.Runtime.InteropServices.In()] string sCodTabela, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Optional] [System.Runtime.InteropServices.DefaultParameterValue((short)(-1))] short iVerModuloTab, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Optional] [System.Runtime.InteropServices.DefaultParameterValue(false)] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.VariantBool)] bool bForcaAtualizacaoTotal, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Optional] object vModuloID, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Optional] object vVersaoModulo);
        
        /// <summary>
        /// Has no arguments and returns a BSTR converted to a managed string.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809396)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string PathPadraoBancosDados();
        
        /// <summary>
        /// Takes an enTipoMDB value and returns an interface pointer that the runtime wraps as
        /// PRDataBase; casting that wrapper to another interface performs a new QueryInterface.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809397)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
        PRDataBase AbrePRBanco([System.Runtime.InteropServices.In()] enTipoMDB TipoBanco);
        
        /// <summary>
        /// Has no arguments and returns an interface pointer typed as CEndereco;
        /// UnmanagedType.Interface means the pointer is of that declared interface, not a bare
        /// IDispatch.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809398)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
        CEndereco CreateCEndereco();
        
        /// <summary>
        /// Same shape as CreateCEndereco, but the returned pointer is typed as CFisJur.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809399)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
        CFisJur CreateCFisJur();
        
        /// <summary>
        /// Same shape as CreateCEndereco, but the returned pointer is typed as CVeiGen.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809400)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
        CVeiGen CreateCVeiGen();
        
        /// <summary>
        /// A read-only property returning a GDD interface pointer; each read is a COM call, so
        /// cache the result when using it repeatedly.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027072)]
        GDD pGDD {
            // UnmanagedType.Interface returns the pointer typed as GDD, and a null pointer arrives
            // as null.
            [System.Runtime.InteropServices.DispIdAttribute(1745027072)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// sCodTabela is a BSTR while vDominio is a VARIANT, so vDominio accepts any boxed value
        /// without compile-time checking.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809401)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string DescrDominio([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] [System.Runtime.InteropServices.In()] string sCodTabela, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] [System.Runtime.InteropServices.In()] object vDominio);
        
        /// <summary>
        /// oCombo goes as IDispatch and is ref In/Out, so the caller's variable ends up holding
        /// whatever object the callee leaves there. Both trailing bools default to true when
        /// omitted.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809402)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void MontaComboDominio([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)] [System.Runtime.InteropServices.In(), System.Runtime.InteropServices.Out()] ref object oCombo, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] [System.Runtime.InteropServices.In()] string sCodTabela, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.VariantBool)] [System.Runtime.InteropServices.In()] bool bCodigoComDescricao = true, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.VariantBool)] [System.Runtime.InteropServices.In()] bool bLinhaEmBranco = true);
        
        /// <summary>
        /// sArrayMDBs is ref In/Out, so the callee may replace the caller's array, and a separate
        /// VARIANT is also returned as object.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809403)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
        object RetornaArrayMDBsAbertos([System.Runtime.InteropServices.In(), System.Runtime.InteropServices.Out()] ref System.Array sArrayMDBs);
        
        /// <summary>
        /// Read-only; a BSTR result converted to a managed string on each read.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027135)]
        string pSiglaSistema {
            // The getter carries the same DispId as the property, as COM requires for property
            // accessors.
            [System.Runtime.InteropServices.DispIdAttribute(1745027135)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Read-only; its short value needs no MarshalAs because it maps directly to VT_I2.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027134)]
        short pVersaoSistema {
            // Has no MarshalAs because a short return needs no conversion.
            [System.Runtime.InteropServices.DispIdAttribute(1745027134)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Returns IDispatch as a plain object, so callers reach its members late-bound, for
        /// example through dynamic, or cast it to a known COM interface.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809418)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)]
        object AbreBancoStr([System.Runtime.InteropServices.In()] short TipoBanco, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] [System.Runtime.InteropServices.In()] string sCaminho);
        
        /// <summary>
        /// Has no arguments and no result, so it acts only through the COM object's own state.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809445)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ConsultaBancosEmUso();
        
        /// <summary>
        /// Same argument shape as InicializaInfoSistema, a BSTR followed by a short, but it is
        /// reached through a different DispId and vtable slot.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809473)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void InicializaInfoSistemaSecundario([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] [System.Runtime.InteropServices.In()] string sModuloIDSecundario, [System.Runtime.InteropServices.In()] short iVerModuloSecundario);
        
        /// <summary>
        /// cTabelas is a VBA.Collection pointer passed ref In/Out, so the caller's reference may be
        /// replaced. iVerModuloTab defaults to -1, and the two trailing objects arrive as
        /// Type.Missing when omitted.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809502)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void MontaListaTabelas([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] [System.Runtime.InteropServices.In(), System.Runtime.InteropServices.Out()] ref VBA.Collection cTabelas, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] [System.Runtime.InteropServices.In()] string sCodTabela, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Optional] [System.Runtime.InteropServices.DefaultParameterValue((short)(-1))] short iVerModuloTab, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Optional] object vModuloID, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Optional] object vVersaoModulo);
        
        /// <summary>
        /// Takes the same ref VBA.Collection as MontaListaTabelas, so a collection filled there can
        /// be passed here. bForcaAtualizacaoTotal defaults to false, and the VARIANT_BOOL result
        /// becomes bool.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809503)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.VariantBool)]
        bool AtualizaListaTabelas([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] [System.Runtime.InteropServices.In(), System.Runtime.InteropServices.Out()] ref VBA.Collection cTabelas, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.VariantBool)] [System.Runtime.InteropServices.In()] bool bForcaAtualizacaoTotal = false);
        
        /// <summary>
        /// iEtapaTrans is an enDAOTransaction value. When omitted, bDesprezarErros defaults to true
        /// and iWorkSpace to 0; these defaults are fixed at each call site when it is compiled.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809514)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ExecTrans([System.Runtime.InteropServices.In()] enDAOTransaction iEtapaTrans, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.VariantBool)] [System.Runtime.InteropServices.In()] bool bDesprezarErros = true, [System.Runtime.InteropServices.In()] short iWorkSpace = 0);
        
        /// <summary>
        /// Tipo, Opcoes and LockEdit are optional VARIANTs, and each omitted one arrives as
        /// Type.Missing. The result is wrapped as PRRecordSet.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809533)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
        PRRecordSet AbrePRRecordSet([System.Runtime.InteropServices.In()] enTipoMDB TipoBanco, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] [System.Runtime.InteropServices.In()] string Comando, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Optional] object Tipo, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Optional] object Opcoes, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Optional] object LockEdit);
        
        /// <summary>
        /// Mirrors AbrePRRecordSet but identifies the database by a BSTR path instead of an
        /// enTipoMDB value; the three optional VARIANTs behave the same way.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809534)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
        PRRecordSet AbrePRRecordSetStr([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] [System.Runtime.InteropServices.In()] string sCaminhoBanco, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] [System.Runtime.InteropServices.In()] string Comando, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Optional] object Tipo, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Optional] object Opcoes, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Optional] object LockEdit);
        
        /// <summary>
        /// A read-write bool property whose get and put share one DispId, as COM requires.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1073938639)]
        bool CriarBancoLogradouroAutomaticamente {
            // The VARIANT_BOOL result converts as 0 to false and any other value to true.
            [System.Runtime.InteropServices.DispIdAttribute(1073938639)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.VariantBool)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            // The setter sends true as -1 and false as 0, and nothing is copied back.
            [System.Runtime.InteropServices.DispIdAttribute(1073938639)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.VariantBool)]
            [param: System.Runtime.InteropServices.In()]
            set;
        }
        
        /// <summary>
        /// Same shape as the other Create members, but the returned pointer is typed as CSitGen.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809564)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
        CSitGen CreateCSitGen();
        
        /// <summary>
        /// Same argument shape as InicializaInfoSistema, a BSTR followed by a short, reached
        /// through its own DispId and vtable slot.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809595)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void InicializaInfoModuloAuxiliar([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] [System.Runtime.InteropServices.In()] string sModuloID, [System.Runtime.InteropServices.In()] short iVerModulo);
        
        /// <summary>
        /// oInterface goes as IDispatch and is ref In/Out, so after the call the caller's variable
        /// holds whatever object the callee left there.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809629)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SetaObjInterface([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)] [System.Runtime.InteropServices.In(), System.Runtime.InteropServices.Out()] ref object oInterface);
        
        /// <summary>
        /// A read-only property returning an IDispatch pointer as a plain object, so callers must
        /// cast it or call it late-bound.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027324)]
        object pInterface {
            // A null IDispatch pointer arrives as null; check for null before using the result.
            [System.Runtime.InteropServices.DispIdAttribute(1745027324)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
    }
}
