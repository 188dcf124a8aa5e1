#pragma warning disable 1591

namespace ObveTra
{
    using System = global::System;


    /// <summary>
    /// The GUID must equal the IID that the component implements, because casting a COM object to
    /// this interface makes the runtime call QueryInterface with it; if they differ, the cast
    /// throws InvalidCastException. Type-library flag 16 is TypeLibTypeFlags.FHidden, which only
    /// hides the type from browsers. No InterfaceType attribute is given, so the interface is
    /// treated as dual and early-bound calls use vtable slots in declaration order. Inserting,
    /// removing or reordering members would therefore send calls to the wrong native method, while
    /// the DispId values serve late-bound IDispatch callers.
    /// </summary>
    [global::System.Runtime.InteropServices.GuidAttribute("F83E8829-451B-11D7-AE09-0040A70482AC")]
    [global::System.Runtime.InteropServices.ComImportAttribute()]
    [global::System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(16)))]
    public interface GDDtrataBD___v4
    {
        
        /// <summary>
        /// The getter and setter repeat the property's DISPID, which is how IDispatch models one
        /// property with a get and a put accessor, so all three values must stay equal. As a COM
        /// interface member, the bool is marshaled as a VARIANT_BOOL, meaning the component sees -1
        /// for true and 0 for false.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027079)]
        bool pNaoEfetuaAutoCompactacao
        {
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027079)]
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            // The In attribute makes the value flow one way: it is copied to the component and
            // nothing is copied back into the caller's variable.
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027079)]
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: global::System.Runtime.InteropServices.In()]
            set;
        }

        
        /// <summary>
        /// Only a getter is declared, so assigning this property from managed code does not
        /// compile, and its value is produced entirely inside the component.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027078)]
        string pArquivoConfiguracao
        {
            // The result arrives as a BSTR that the marshaler converts to a managed string and
            // then frees, so the caller owns no native memory. A null BSTR comes back as a null
            // string.
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027078)]
            [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }

        
        /// <summary>
        /// A short maps to a 16-bit signed integer, so only -32768 through 32767 can be passed.
        /// Ambiente is UnmanagedType.Struct on an object, which means a VARIANT whose type follows
        /// the boxed value: an int becomes VT_I4, a string becomes VT_BSTR and null becomes
        /// VT_EMPTY. A failing HRESULT from any member here is turned into an exception instead of
        /// a return value.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809362)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void FechaBanco([global::System.Runtime.InteropServices.In()] short TipoBanco, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object Ambiente);
        
        /// <summary>
        /// objBanco travels by reference as an IDispatch pointer in both directions. The component
        /// receives the caller's object and may write back a different one or null, and the
        /// caller's variable is overwritten with whatever comes back.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809363)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void FechaBancoObj([global::System.Runtime.InteropServices.In()] short TipoBanco, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object objBanco);
        
        /// <summary>
        /// The path is marshaled as a BSTR that is allocated for this call and freed when it
        /// returns, so the component must copy it if it needs the value later.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809364)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void FechaBancoStr([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sCaminho);
        
        /// <summary>
        /// This method takes the same TipoBanco and Ambiente pair as LePathMDB, but here the
        /// Caminho string sits between them. Because Ambiente is object, a string passed in the
        /// wrong position still compiles.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809365)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void GravaPathMDB([global::System.Runtime.InteropServices.In()] short TipoBanco, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string Caminho, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object Ambiente);
        
        /// <summary>
        /// CaminhoDefault has a compile-time default, so C# callers may omit it and the compiler
        /// inserts the value at each call site. Changing the default here affects only code
        /// recompiled afterwards. Note that Ambiente is the second argument here but the last one
        /// in GravaPathMDB.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809366)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string LePathMDB(
                    [global::System.Runtime.InteropServices.In()] short TipoBanco, 
                    [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object Ambiente, 
                    [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string CaminhoDefault = "");
        
        /// <summary>
        /// The only argument is a VARIANT. Passing null sends VT_EMPTY, which the component
        /// receives as an empty variant, not as an omitted argument.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809367)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SetaInfoAmbienteAutoCompactacao([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object Ambiente);
        
        /// <summary>
        /// Both numbers are 16-bit, so a C# int has to be cast to short. An unchecked cast wraps
        /// silently: for example, (short)40000 yields 40000 - 65536 = -25536. The trailing
        /// parameter is a VARIANT just like Ambiente in the neighbouring members.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809368)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void GravaNroDiasAutoCompactacao([global::System.Runtime.InteropServices.In()] short TipoBanco, [global::System.Runtime.InteropServices.In()] short iNroDias, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object iAmbiente);
        
        /// <summary>
        /// Returns the 16-bit value directly, with no BSTR or VARIANT involved, and takes TipoBanco
        /// and Ambiente in the same order as LePathMDB.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809369)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        short LeNroDiasAutoCompactacao([global::System.Runtime.InteropServices.In()] short TipoBanco, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object Ambiente);
        
        /// <summary>
        /// sTabela is a VARIANT, not a BSTR, so a string arrives as VT_BSTR while any other boxed
        /// type passes through unconverted. oMDB is sent as an IDispatch pointer. The VARIANT_BOOL
        /// result is converted so that any non-zero value becomes true.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809372)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool ExisteTabela([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object sTabela, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)] object oMDB);
        
        /// <summary>
        /// The argument order is field, then table, then the IDispatch object. Because sCampo and
        /// sTabela are both object, swapping them still compiles, so named arguments are the only
        /// guard against that mistake.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809373)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool ExisteCampo([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object sCampo, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object sTabela, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)] object MDB);
        
        /// <summary>
        /// Takes only the 16-bit selector and returns a BSTR converted to a managed string, with no
        /// VARIANT or object context.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809374)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string MontaPathBackup([global::System.Runtime.InteropServices.In()] short TipoBanco);
        
        /// <summary>
        /// vDateTime is Optional with no default value. When a C# caller omits it, Type.Missing is
        /// passed, and that reaches the component as VT_ERROR with DISP_E_PARAMNOTFOUND, the COM
        /// signal for an omitted argument. This differs from passing null, which sends VT_EMPTY.
        /// The result is a VARIANT unboxed into an object, so check its runtime type before
        /// casting.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809375)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        object MontaNomeArqBackup(
                    [global::System.Runtime.InteropServices.In()] short iAmb, 
                    [global::System.Runtime.InteropServices.In()] short vTipoCopia, 
                    [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] [global::System.Runtime.InteropServices.Optional()] object vDateTime);
        
        /// <summary>
        /// Only bCompactaBanco has a default. Three of the four required arguments are shorts, so a
        /// positional call can swap iTipoBanco, iAmbiente and vTipoCopia without any compile error;
        /// named arguments prevent this.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809376)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void EfetuaBackup(
                    [global::System.Runtime.InteropServices.In()] short iTipoBanco, 
                    [global::System.Runtime.InteropServices.In()] short iAmbiente, 
                    [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sBancoAtual, 
                    [global::System.Runtime.InteropServices.In()] short vTipoCopia, 
                    [global::System.Runtime.InteropServices.In()] bool bCompactaBanco = false);
        
        /// <summary>
        /// Parameterless; the BSTR result follows the same conversion rules as the other string
        /// returns, so it may be null.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809377)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string LePathBackups();
        
        /// <summary>
        /// The string goes in as a BSTR and nothing is returned, so the only way a rejection by the
        /// component can reach the caller is as an exception raised from a failing HRESULT.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809378)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void GravaPathBackups([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sPath);
        
        /// <summary>
        /// The VARIANT_BOOL result is converted to a managed bool.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809379)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool LeOptAutoBackup();
        
        /// <summary>
        /// Although it takes a bool, this method returns a VARIANT, so the runtime type of the
        /// object depends on what the component stores, and a VT_EMPTY result becomes null.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809380)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        object GravaOptAutoBackup([global::System.Runtime.InteropServices.In()] bool bValor);
        
        /// <summary>
        /// A 16-bit selector goes in and a BSTR comes out. A null BSTR from the component becomes a
        /// null string, so callers should not assume the result is non-null.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809381)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string DescrTipoBanco([global::System.Runtime.InteropServices.In()] short TipoBanco);
        
        /// <summary>
        /// Takes a BSTR and a 16-bit number. InicializaInfoSistemaSecundario and
        /// InicializaInfoModuloAuxiliar have exactly the same shape, so calling the wrong one of
        /// the three compiles without complaint.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809393)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void InicializaInfoSistema(
                    [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sModuloID, 
                    [global::System.Runtime.InteropServices.In()] short iVersaoModulo);
        
        /// <summary>
        /// vModulosID is a SAFEARRAY of VT_RECORD whose elements use the tpSistemasGDD layout,
        /// passed by reference in both directions. The array must hold tpSistemasGDD values, and on
        /// return the caller's variable refers to the array that came back, which may be a
        /// different one. Marshaling VT_RECORD needs the record's type information to be
        /// registered, otherwise the call fails.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809394)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void AtualizaTodasTabelas([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.SafeArray, SafeArraySubType=global::System.Runtime.InteropServices.VarEnum.VT_RECORD, SafeArrayUserDefinedSubType=typeof(ObveTra.tpSistemasGDD))] ref global::System.Array vModulosID);
        
        /// <summary>
        /// Only sCodTabela is required. The short and bool optionals carry DefaultParameterValue,
        /// so leaving them out passes -1 and false. The two object optionals have no default and
        /// arrive as VT_ERROR with DISP_E_PARAMNOTFOUND when left out.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809395)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool AtualizaUmaTabela(
                    [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sCodTabela, 
                    [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Optional()] [global::System.Runtime.InteropServices.DefaultParameterValue(((short)(-1)))] short iVerModuloTab, 
                    [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Optional()] [global::System.Runtime.InteropServices.DefaultParameterValue(false)] bool bForcaAtualizacaoTotal, 
                    [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] [global::System.Runtime.InteropServices.Optional()] object vModuloID, 
                    [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] [global::System.Runtime.InteropServices.Optional()] object vVersaoModulo);
        
        /// <summary>
        /// Parameterless; the BSTR result is converted to a managed string and may be null.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809396)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string PathPadraoBancosDados();
        
        /// <summary>
        /// Returns the interface wrapped in a runtime callable wrapper typed PRDataBase. The
        /// wrapper holds a COM reference until it is collected or released with
        /// Marshal.ReleaseComObject, so code that needs the object freed at a known moment must
        /// release it explicitly. TipoBanco here is the enTipoMDB enum, not a short, so a short
        /// value needs a cast.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809397)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        ObveTra.PRDataBase AbrePRBanco([global::System.Runtime.InteropServices.In()] ObveTra.enTipoMDB TipoBanco);
        
        /// <summary>
        /// Returns a CEndereco interface through a runtime callable wrapper. The runtime keeps one
        /// wrapper per COM object identity, so two calls that return the same COM object give back
        /// the same managed reference.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809398)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        ObveTra.CEndereco CreateCEndereco();
        
        /// <summary>
        /// Returns a CFisJur interface reference and follows the same wrapper and release rules as
        /// CreateCEndereco.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809399)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        ObveTra.CFisJur CreateCFisJur();
        
        /// <summary>
        /// Returns a CVeiGen interface reference and follows the same wrapper and release rules as
        /// CreateCEndereco.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809400)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        ObveTra.CVeiGen CreateCVeiGen();
        
        /// <summary>
        /// A read-only property returning the GDD interface through a wrapper. Its getter repeats
        /// the property's DISPID, as late-bound access requires.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027072)]
        ObveTra.GDD pGDD
        {
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027072)]
            [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)]
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// vDominio is a VARIANT, so the type the component receives follows the boxed value:
        /// passing 3 sends VT_I4, while (short)3 sends VT_I2. The component may treat those two
        /// differently.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809401)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string DescrDominio(
                [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sCodTabela, 
                [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object vDominio);
        
        /// <summary>
        /// oCombo goes in and comes back through a by-reference IDispatch, so the caller's variable
        /// may be replaced. Both trailing bools default to true, so a call with only oCombo and
        /// sCodTabela passes true for each.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809402)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void MontaComboDominio([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object oCombo, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sCodTabela, [global::System.Runtime.InteropServices.In()] bool bCodigoComDescricao = true, [global::System.Runtime.InteropServices.In()] bool bLinhaEmBranco = true);
        
        /// <summary>
        /// sArrayMDBs is a by-reference System.Array with no MarshalAs, so the component may hand
        /// back a different array in the caller's variable. The return value is a separate VARIANT
        /// whose runtime type must be checked before use.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809403)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        object RetornaArrayMDBsAbertos([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref global::System.Array sArrayMDBs);
        
        /// <summary>
        /// Only a getter is declared; the BSTR value is converted to a managed string and may be
        /// null.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027135)]
        string pSiglaSistema
        {
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027135)]
            [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// A read-only 16-bit property; with no setter, it cannot be assigned from managed code.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027134)]
        short pVersaoSistema
        {
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027134)]
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Returns an IDispatch pointer typed only as object. Callers use it late-bound through
        /// dynamic or cast it to a COM interface that the object implements; a wrong cast throws
        /// InvalidCastException.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809418)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        object AbreBancoStr([global::System.Runtime.InteropServices.In()] short TipoBanco, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sCaminho);
        
        /// <summary>
        /// Has no arguments and no result, so a failing HRESULT turned into an exception is the
        /// only outcome visible through this interface.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809445)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ConsultaBancosEmUso();
        
        /// <summary>
        /// Has the same shape as InicializaInfoSistema, a BSTR followed by a 16-bit number, so
        /// argument types alone will not catch a call to the wrong member.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809473)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void InicializaInfoSistemaSecundario([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sModuloIDSecundario, [global::System.Runtime.InteropServices.In()] short iVerModuloSecundario);
        
        /// <summary>
        /// cTabelas is a VBA.Collection passed by reference in both directions, so the caller's
        /// variable may come back as a different collection. Omitting iVerModuloTab passes -1, and
        /// the two trailing object optionals go as missing arguments; these optionals match
        /// AtualizaUmaTabela's except that there is no bForcaAtualizacaoTotal.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809502)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void MontaListaTabelas(
                    [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)] ref VBA.Collection cTabelas, 
                    [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sCodTabela, 
                    [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Optional()] [global::System.Runtime.InteropServices.DefaultParameterValue(((short)(-1)))] short iVerModuloTab, 
                    [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] [global::System.Runtime.InteropServices.Optional()] object vModuloID, 
                    [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] [global::System.Runtime.InteropServices.Optional()] object vVersaoModulo);
        
        /// <summary>
        /// Takes the same by-reference VBA.Collection type as MontaListaTabelas, so the collection
        /// that method fills is type-compatible here. bForcaAtualizacaoTotal defaults to false.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809503)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool AtualizaListaTabelas([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)] ref VBA.Collection cTabelas, [global::System.Runtime.InteropServices.In()] bool bForcaAtualizacaoTotal = false);

        /// <summary>
        /// iEtapaTrans is the enDAOTransaction enum. bDesprezarErros defaults to true and
        /// iWorkSpace to 0, so a call with only the enum passes true and 0.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809514)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ExecTrans(
                    [global::System.Runtime.InteropServices.In()] ObveTra.enDAOTransaction iEtapaTrans, 
                    [global::System.Runtime.InteropServices.In()] bool bDesprezarErros = true, 
                    [global::System.Runtime.InteropServices.In()] short iWorkSpace = 0);
        
        /// <summary>
        /// Tipo, Opcoes and LockEdit are optional VARIANTs without defaults, so any that are left
        /// out reach the component as DISP_E_PARAMNOTFOUND, not as zero or null. If only a later
        /// one is needed, pass it by name. The result is a PRRecordSet wrapper with the same
        /// release rules as AbrePRBanco.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809533)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        ObveTra.PRRecordSet AbrePRRecordSet(
                    [global::System.Runtime.InteropServices.In()] ObveTra.enTipoMDB TipoBanco, 
                    [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string Comando, 
                    [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] [global::System.Runtime.InteropServices.Optional()] object Tipo, 
                    [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] [global::System.Runtime.InteropServices.Optional()] object Opcoes, 
                    [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] [global::System.Runtime.InteropServices.Optional()] object LockEdit);
        
        /// <summary>
        /// Identical to AbrePRRecordSet except that the first argument is a path string instead of
        /// enTipoMDB; the three optional VARIANTs follow the same omission rules.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809534)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        ObveTra.PRRecordSet AbrePRRecordSetStr(
                    [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sCaminhoBanco, 
                    [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string Comando, 
                    [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] [global::System.Runtime.InteropServices.Optional()] object Tipo, 
                    [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] [global::System.Runtime.InteropServices.Optional()] object Opcoes, 
                    [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] [global::System.Runtime.InteropServices.Optional()] object LockEdit);

        
        /// <summary>
        /// A read-write bool property. Its getter and setter must keep this same DISPID, and the
        /// value crosses as a VARIANT_BOOL.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1073938639)]
        bool CriarBancoLogradouroAutomaticamente
        {
            [global::System.Runtime.InteropServices.DispIdAttribute(1073938639)]
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [global::System.Runtime.InteropServices.DispIdAttribute(1073938639)]
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: global::System.Runtime.InteropServices.In()]
            set;
        }
        
        /// <summary>
        /// Returns a CSitGen interface reference with the same wrapper and release rules as the
        /// other Create members.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809564)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        ObveTra.CSitGen CreateCSitGen();
        
        /// <summary>
        /// Has the same BSTR-plus-short shape as InicializaInfoSistema and
        /// InicializaInfoSistemaSecundario, so the three are distinguished only by name.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809595)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void InicializaInfoModuloAuxiliar(
                    [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sModuloID, 
                    [global::System.Runtime.InteropServices.In()] short iVerModulo);
        
        /// <summary>
        /// oInterface is passed by reference as IDispatch in both directions, so after the call the
        /// caller's variable holds whatever object the component writes back.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809629)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SetaObjInterface([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object oInterface);
        
        /// <summary>
        /// A read-only property that returns an IDispatch pointer as a plain object. With no setter
        /// declared, it cannot be assigned from managed code.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027324)]
        object pInterface
        {
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027324)]
            [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)]
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
    }
}
#pragma warning restore 1591
