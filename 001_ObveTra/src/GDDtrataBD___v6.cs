/*
 * Declares a COM dual interface so C# code can call an external component through the runtime's
 * COM interop layer. None of the members has a body: each is marked InternalCall, so a call on an
 * object cast to this interface goes through an interop stub. That stub converts the arguments by
 * their MarshalAs rules (strings to BSTR, object to VARIANT or IDispatch, bool and short to their
 * COM forms) and then invokes the matching member on the COM object. With no InterfaceType
 * attribute, the interface counts as dual. Early-bound calls use vtable slots in declaration
 * order, and late-bound calls use each member's DispId. Several members return further COM
 * interfaces, and several take ref parameters that the component may replace.
 */
#pragma warning disable 1591

namespace ObveTra
{
    /// <summary>
    /// Marks the interface as implemented by a COM object rather than by managed code. Casting a
    /// runtime callable wrapper to this type makes the runtime query the object for the GUID below.
    /// If that GUID does not match the component's interface identifier exactly, the cast fails
    /// with InvalidCastException, so the GUID must be kept unchanged.
    /// </summary>
    [global::System.Runtime.InteropServices.ComImportAttribute()]
    [global::System.Runtime.InteropServices.TypeLibTypeAttribute(global::System.Runtime.InteropServices.TypeLibTypeFlags.FHidden)]
    [global::System.Runtime.InteropServices.GuidAttribute("51F0BF6C-C39E-11D7-AE48-0040A70482AC")]
    public interface GDDtrataBD___v6
    {
        /// <summary>
        /// As the first declared member, its getter takes the first vtable slot after the IUnknown
        /// and IDispatch methods. Every later member's slot is counted from here, so inserting,
        /// removing or reordering any member or accessor makes early-bound calls reach the wrong
        /// COM method. The bool crosses as a VARIANT_BOOL.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027079)]
        bool pNaoEfetuaAutoCompactacao
        {
            // The DispId is repeated on each accessor, so the late-bound property get and property
            // put both resolve to the same dispatch member. For early binding, the getter and
            // setter still occupy two separate consecutive slots, getter first.
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027079)]
            get;
            // The In attribute marks the new value as input only, so nothing is copied back to the
            // caller after the setter returns.
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027079)]
            [param: global::System.Runtime.InteropServices.InAttribute()]
            set;
        }

        /// <summary>
        /// Only a getter is declared, so this property reserves a single vtable slot. Adding a
        /// setter here without a matching one on the COM side would shift the slot of every member
        /// declared below it.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027078)]
        string pArquivoConfiguracao
        {
            // The component allocates the BSTR it returns; the marshaller converts it to a managed
            // string and frees the native copy.
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027078)]
            [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
        }

        /// <summary>
        /// Ambiente is marshalled as a VARIANT (UnmanagedType.Struct on object), so whatever boxed
        /// value the caller passes is converted to the matching VARIANT type. For example, a boxed
        /// short becomes VT_I2, a string becomes VT_BSTR and null becomes VT_EMPTY. A component
        /// failure HRESULT is raised in managed code as a COMException, because no member here uses
        /// PreserveSig.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809362)]
        void FechaBanco([global::System.Runtime.InteropServices.InAttribute()] short TipoBanco, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object Ambiente);

        /// <summary>
        /// objBanco is passed by reference as an IDispatch pointer, marked both In and Out. The
        /// component receives the caller's object and may store a different one, or null, which is
        /// written back into the caller's variable when the call returns. An object that does not
        /// expose IDispatch cannot be marshalled for this parameter.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809363)]
        void FechaBancoObj([global::System.Runtime.InteropServices.InAttribute()] short TipoBanco, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object objBanco);

        /// <summary>
        /// The path crosses as a BSTR; a null managed string arrives on the COM side as a null BSTR
        /// rather than an empty one.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809364)]
        void FechaBancoStr([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sCaminho);

        /// <summary>
        /// The arguments are a short, a BSTR and a VARIANT. Early binding passes them by position,
        /// so their order and types must stay exactly as the COM method declares them.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809365)]
        void GravaPathMDB([global::System.Runtime.InteropServices.InAttribute()] short TipoBanco, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string Caminho, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object Ambiente);

        /// <summary>
        /// CaminhoDefault is a C# optional parameter, and its default is copied into each call site
        /// when that caller is built. Changing it here affects only callers rebuilt afterwards. The
        /// component cannot tell whether the argument was written out or filled in by default.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809366)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        string LePathMDB([global::System.Runtime.InteropServices.InAttribute()] short TipoBanco, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object Ambiente, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string CaminhoDefault = "");

        /// <summary>
        /// Takes only a VARIANT and returns nothing; its slot sits between LePathMDB and
        /// GravaNroDiasAutoCompactacao and must stay there.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809367)]
        void SetaInfoAmbienteAutoCompactacao([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object Ambiente);

        /// <summary>
        /// Both counts are 16-bit shorts. A caller holding an int must cast it, and only values
        /// from -32768 to 32767 can be passed; an unchecked cast of 40000, for example, wraps to
        /// -25536.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809368)]
        void GravaNroDiasAutoCompactacao([global::System.Runtime.InteropServices.InAttribute()] short TipoBanco, [global::System.Runtime.InteropServices.InAttribute()] short iNroDias, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object iAmbiente);

        /// <summary>
        /// The short result is returned directly. A failure comes back as a COMException rather
        /// than as a special return value.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809369)]
        short LeNroDiasAutoCompactacao([global::System.Runtime.InteropServices.InAttribute()] short TipoBanco, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object Ambiente);

        /// <summary>
        /// The table name is taken as a VARIANT rather than a BSTR, so a caller may pass any boxed
        /// value. oMDB must be an IDispatch-capable object and is passed in only.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809372)]
        bool ExisteTabela([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object sTabela, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)] object oMDB);

        /// <summary>
        /// Follows the same pattern as ExisteTabela, with an extra leading VARIANT. MDB is an
        /// In-only IDispatch parameter, so the component cannot replace the caller's reference.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809373)]
        bool ExisteCampo([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object sCampo, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object sTabela, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)] object MDB);

        /// <summary>
        /// Takes only a short and returns a BSTR, converted to a managed string as with the other
        /// string returns.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809374)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        string MontaPathBackup([global::System.Runtime.InteropServices.InAttribute()] short TipoBanco);

        /// <summary>
        /// vDateTime is Optional with no default value. When a C# caller leaves it out,
        /// Type.Missing is supplied, and the interop layer sends that as a missing-argument VARIANT
        /// (VT_ERROR holding DISP_E_PARAMNOTFOUND). The result comes back as a VARIANT unboxed into
        /// object, so callers must check its runtime type.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809375)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)]
        object MontaNomeArqBackup([global::System.Runtime.InteropServices.InAttribute()] short iAmb, [global::System.Runtime.InteropServices.InAttribute()] short vTipoCopia, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object vDateTime);

        /// <summary>
        /// bCompactaBanco defaults to false at the call site. A call with four arguments therefore
        /// sends false as the fifth, and all five must keep their declared order and types.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809376)]
        void EfetuaBackup([global::System.Runtime.InteropServices.InAttribute()] short iTipoBanco, [global::System.Runtime.InteropServices.InAttribute()] short iAmbiente, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sBancoAtual, [global::System.Runtime.InteropServices.InAttribute()] short vTipoCopia, [global::System.Runtime.InteropServices.InAttribute()] bool bCompactaBanco = false);

        /// <summary>
        /// Declared immediately before GravaPathBackups, and the two must keep this relative order
        /// so their vtable slots stay aligned with the component.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809377)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        string LePathBackups();

        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809378)]
        void GravaPathBackups([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sPath);

        /// <summary>
        /// Returns a bool converted from the component's VARIANT_BOOL.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809379)]
        bool LeOptAutoBackup();

        /// <summary>
        /// Unlike LeOptAutoBackup, which returns a bool, this method returns a VARIANT, so callers
        /// receive an object whose type they must inspect before using it.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809380)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)]
        object GravaOptAutoBackup([global::System.Runtime.InteropServices.InAttribute()] bool bValor);

        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809381)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        string DescrTipoBanco([global::System.Runtime.InteropServices.InAttribute()] short TipoBanco);

        /// <summary>
        /// Both arguments are In only; the string crosses as a BSTR and the number as a 16-bit
        /// short.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809393)]
        void InicializaInfoSistema([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sModuloID, [global::System.Runtime.InteropServices.InAttribute()] short iVersaoModulo);

        /// <summary>
        /// vModulosID is marshalled as a SAFEARRAY of user-defined records of type tpSistemasGDD
        /// and passed by reference in both directions. The managed array must hold tpSistemasGDD
        /// elements, and the struct's layout must match the COM record type field for field. The
        /// component may return a different array, which replaces the caller's reference.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809394)]
        void AtualizaTodasTabelas([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.SafeArray, SafeArraySubType=global::System.Runtime.InteropServices.VarEnum.VT_RECORD, SafeArrayUserDefinedSubType=typeof(tpSistemasGDD))] ref global::System.Array vModulosID);

        /// <summary>
        /// The optional parameters are filled in at the call site. For example,
        /// AtualizaUmaTabela(code) sends -1 for iVerModuloTab and false for bForcaAtualizacaoTotal,
        /// both from DefaultParameterValue. It sends missing-argument VARIANTs for vModuloID and
        /// vVersaoModulo, which have no default value.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809395)]
        bool AtualizaUmaTabela([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sCodTabela, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.DefaultParameterValueAttribute(((short)(-1)))] short iVerModuloTab, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.DefaultParameterValueAttribute(false)] bool bForcaAtualizacaoTotal, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object vModuloID, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object vVersaoModulo);

        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809396)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        string PathPadraoBancosDados();

        /// <summary>
        /// The returned interface pointer is wrapped in a runtime callable wrapper typed as
        /// PRDataBase. The COM object stays referenced until that wrapper is collected or released
        /// with Marshal.ReleaseComObject. TipoBanco is an enTipoMDB enum and crosses as its
        /// underlying integer value.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809397)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)]
        PRDataBase AbrePRBanco([global::System.Runtime.InteropServices.InAttribute()] enTipoMDB TipoBanco);

        /// <summary>
        /// Takes no arguments and returns an interface pointer wrapped as CEndereco. CreateCFisJur,
        /// CreateCVeiGen and CreateCSitGen below follow the same pattern.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809398)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)]
        CEndereco CreateCEndereco();

        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809399)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)]
        CFisJur CreateCFisJur();

        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809400)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)]
        CVeiGen CreateCVeiGen();

        /// <summary>
        /// Declared after CreateCVeiGen, so its getter's vtable slot follows that method's slot.
        /// The DispId, which differs in range from the methods around it, matters only for
        /// late-bound calls.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027072)]
        GDD pGDD
        {
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027072)]
            [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }

        /// <summary>
        /// vDominio is a VARIANT, so any boxed value may be passed, and the description comes back
        /// as a BSTR.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809401)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        string DescrDominio([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sCodTabela, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object vDominio);

        /// <summary>
        /// oCombo goes in and out by reference as an IDispatch pointer, so the component may
        /// replace the caller's object. A call with only the combo and a code sends true for both
        /// bCodigoComDescricao and bLinhaEmBranco.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809402)]
        void MontaComboDominio([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object oCombo, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sCodTabela, [global::System.Runtime.InteropServices.InAttribute()] bool bCodigoComDescricao = true, [global::System.Runtime.InteropServices.InAttribute()] bool bLinhaEmBranco = true);

        /// <summary>
        /// sArrayMDBs is passed by reference with In and Out and has no MarshalAs, so the component
        /// may replace the caller's array. The method also returns a VARIANT that is separate from
        /// that array.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809403)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)]
        object RetornaArrayMDBsAbertos([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] ref global::System.Array sArrayMDBs);

        /// <summary>
        /// This property and pVersaoSistema below are read-only, each reserving one getter slot.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027135)]
        string pSiglaSistema
        {
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027135)]
            [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
        }

        [global::System.Runtime.InteropServices.DispIdAttribute(1745027134)]
        short pVersaoSistema
        {
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027134)]
            get;
        }

        /// <summary>
        /// The IDispatch result is typed as a plain object, so it has no static interface. Members
        /// on it can be reached only late-bound, for example through dynamic.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809418)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)]
        object AbreBancoStr([global::System.Runtime.InteropServices.InAttribute()] short TipoBanco, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sCaminho);

        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809445)]
        void ConsultaBancosEmUso();

        /// <summary>
        /// Has the same parameter shape as InicializaInfoSistema but a separate DispId and slot;
        /// calling one in place of the other reaches a different COM method.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809473)]
        void InicializaInfoSistemaSecundario([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sModuloIDSecundario, [global::System.Runtime.InteropServices.InAttribute()] short iVerModuloSecundario);

        /// <summary>
        /// cTabelas is a VBA.Collection passed by reference as an interface pointer in both
        /// directions. When left out, iVerModuloTab defaults to -1, and vModuloID and vVersaoModulo
        /// arrive as missing VARIANTs.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809502)]
        void MontaListaTabelas([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)] ref global::VBA.Collection cTabelas, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sCodTabela, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.DefaultParameterValueAttribute(((short)(-1)))] short iVerModuloTab, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object vModuloID, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object vVersaoModulo);

        /// <summary>
        /// Takes the same VBA.Collection type by reference as MontaListaTabelas. Omitting the flag
        /// sends false.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809503)]
        bool AtualizaListaTabelas([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)] ref global::VBA.Collection cTabelas, [global::System.Runtime.InteropServices.InAttribute()] bool bForcaAtualizacaoTotal = false);

        /// <summary>
        /// iEtapaTrans is an enDAOTransaction enum that crosses as its underlying integer. A call
        /// with only that argument sends true for bDesprezarErros and 0 for iWorkSpace.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809514)]
        void ExecTrans([global::System.Runtime.InteropServices.InAttribute()] enDAOTransaction iEtapaTrans, [global::System.Runtime.InteropServices.InAttribute()] bool bDesprezarErros = true, [global::System.Runtime.InteropServices.InAttribute()] short iWorkSpace = 0);

        /// <summary>
        /// Tipo, Opcoes and LockEdit are optional VARIANTs without default values. Omitting any of
        /// them sends a missing-argument VARIANT, and named arguments let a caller skip Tipo while
        /// still supplying LockEdit.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809533)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)]
        PRRecordSet AbrePRRecordSet([global::System.Runtime.InteropServices.InAttribute()] enTipoMDB TipoBanco, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string Comando, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object Tipo, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object Opcoes, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object LockEdit);

        /// <summary>
        /// Has the same optional tail as AbrePRRecordSet, but the first argument is a BSTR instead
        /// of an enTipoMDB value. The two methods have different DispIds and slots and are not
        /// interchangeable.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809534)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)]
        PRRecordSet AbrePRRecordSetStr([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sCaminhoBanco, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string Comando, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object Tipo, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object Opcoes, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object LockEdit);

        /// <summary>
        /// This is a read/write bool property, with the getter slot first and the setter slot
        /// second, like pNaoEfetuaAutoCompactacao.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1073938639)]
        bool CriarBancoLogradouroAutomaticamente
        {
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispIdAttribute(1073938639)]
            get;
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispIdAttribute(1073938639)]
            [param: global::System.Runtime.InteropServices.InAttribute()]
            set;
        }

        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809564)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)]
        CSitGen CreateCSitGen();

        /// <summary>
        /// Has the same parameter shape as the other two initialisation methods, a BSTR and a
        /// short, but its own slot.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809595)]
        void InicializaInfoModuloAuxiliar([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sModuloID, [global::System.Runtime.InteropServices.InAttribute()] short iVerModulo);

        /// <summary>
        /// oInterface is passed by reference as an IDispatch pointer in both directions, so the
        /// component can replace the caller's object, including with null.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809629)]
        void SetaObjInterface([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object oInterface);

        /// <summary>
        /// As the last declared member, its getter occupies the final vtable slot. The IDispatch it
        /// returns is typed as a plain object.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027324)]
        object pInterface
        {
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027324)]
            [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)]
            get;
        }
    }
}
