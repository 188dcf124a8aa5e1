/*
 * Declares a COM interface, looked up by the GUID below, through which managed code calls methods
 * and reads properties on a COM object. Each member has a DispId and marshaling attributes:
 * strings cross as BSTR, object parameters as VARIANT or IDispatch, and ref parameters marked In
 * and Out are copied back into the caller's variables after the call. No state or logic lives on
 * the managed side. Every call goes straight to the COM object, so any shared state or required
 * call order is that object's concern. Callers get an instance by casting a COM object that
 * exposes this GUID.
 */
namespace ObveTra
{
    /// <summary>
    /// Because of ComImport the runtime provides none of these members itself. A cast to this
    /// interface runs a QueryInterface for the GUID below and throws InvalidCastException when the
    /// COM object does not expose it.
    /// </summary>
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.GuidAttribute("7F11B1AA-27B1-4598-ADF2-12DE1ACD3832")]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(16)))]
    public interface CFunGen___v16
    {

        /// <summary>
        /// There is no InterfaceTypeAttribute, so the runtime treats the interface as dual.
        /// Early-bound calls go through vtable slots in declaration order, so inserting, removing
        /// or reordering members shifts every later slot. Changing a DispId breaks late-bound
        /// callers. bTudoMinuscAntes defaults to true and crosses as a VARIANT_BOOL, the default
        /// for bool in COM interfaces.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809345)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string FCase([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string sTexto, [System.Runtime.InteropServices.InAttribute()] bool bTudoMinuscAntes = true);

        /// <summary>
        /// Data crosses as a VARIANT, so a string, number, date or null all marshal. vSeculo is an
        /// optional ref VARIANT. Whatever the callee writes there is copied back to the caller's
        /// variable. When a C# caller omits it, a temporary is used and that output is lost.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809346)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string ForDcob([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] object Data, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object vSeculo);

        /// <summary>
        /// sData is a VARIANT rather than a BSTR, so callers may pass values other than strings.
        /// bSemBarras defaults to false, and the C# compiler bakes that value in at the call site.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809347)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string ForData([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] object sData, [System.Runtime.InteropServices.InAttribute()] bool bSemBarras = false);

        [System.Runtime.InteropServices.DispIdAttribute(1610809348)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string ForHora([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] object Hora, [System.Runtime.InteropServices.InAttribute()] bool NoSeconds = false);

        /// <summary>
        /// Only the third VARIANT is optional. Its DefaultParameterValue makes an omitted argument
        /// arrive as an empty-string VARIANT rather than as the missing-parameter VARIANT that
        /// plain optional object parameters get.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809349)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string StrTran([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] object sStrInicial, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] object sStrSearch, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute("")] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] object sStrReplace);

        /// <summary>
        /// b1Let is an optional ref bool with a default of false. A caller that passes its own
        /// variable sees any value the callee writes into it once the call returns.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809350)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string FormataTexto([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string sTexto, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute(false)] ref bool b1Let);

        /// <summary>
        /// Takes a single BSTR and returns nothing, so the value passed in can only have effects
        /// inside the COM object.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809351)]
        void SetaTituloAvisos([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string sTitulo);

        /// <summary>
        /// oControl is optional with no default value. When a C# caller omits it, Type.Missing is
        /// sent, which COM receives as the standard missing-parameter VARIANT rather than as null.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809352)]
        void Aviso([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string pMsg, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] object oControl);

        /// <summary>
        /// oERRO is passed by reference as an IDispatch pointer in both directions. If the callee
        /// replaces the object, the caller's variable holds the new reference afterwards. The value
        /// passed must be a COM-visible object.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809353)]
        void SalvaErro([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object oERRO);

        /// <summary>
        /// oERRO carries IDispatchConstant, so an omitted argument goes over as a null IDispatch
        /// pointer, not as Type.Missing. Because the optional oERRO sits between sRotina and
        /// sTitulo, a positional caller that wants to set sTitulo must also pass oERRO or use a
        /// named argument.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809354)]
        void TrataErro([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string sRotina, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)] [System.Runtime.CompilerServices.IDispatchConstantAttribute()] object oERRO, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string sTitulo = "");

        /// <summary>
        /// Both parameters are required here. sRotina is a VARIANT, unlike the BSTR sRotina in
        /// TrataErro and GravaLog2, so non-string values also marshal. oERRO must marshal as
        /// IDispatch.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809355)]
        void GravaLog([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] object sRotina, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)] object oERRO);

        /// <summary>
        /// The result is a signed 16-bit short, while CalculaDigito11 returns an unsigned byte.
        /// Code that handles both results needs a conversion between the two types.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809356)]
        short CalculaDigito10([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] object Numero);

        /// <summary>
        /// The return is a VARIANT, so its managed type depends on what the COM object puts into
        /// it. bNumerico defaults to true. sMask is optional with no default, so an omitted
        /// argument is passed as null and crosses as a null BSTR.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809357)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)]
        object TiraMascara([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] object sValor, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute(true)] bool bNumerico, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string sMask);

        /// <summary>
        /// Both the input and the result are VARIANTs. The runtime maps the returned VARIANT to a
        /// managed type (a BSTR becomes a string, for example), so callers must cast the object
        /// they receive.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809358)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)]
        object NomeDoMes([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] object iMes);

        /// <summary>
        /// lvwLista travels by reference as IDispatch. aElementos is a SAFEARRAY marshaled in both
        /// directions, so if the callee resizes or replaces the array, the caller's variable refers
        /// to the new array afterwards. Key, Tag and Icon are optional ref VARIANTs.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809359)]
        void AdicionaListView([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object lvwLista, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] ref System.Array aElementos, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object Key, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object Tag, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object Icon);

        /// <summary>
        /// iIndice is an optional ref short that defaults to 0, and fForm is an optional ref
        /// IDispatch. The defaults of bMontaStatus, s1ocor and sVariasOcor are compiled into each
        /// C# call site. Editing them here only changes callers that are rebuilt against this
        /// declaration.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809360)]
        void AdicionaListView2([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object lvwLista, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] ref System.Array aElementos, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute(((short)(0)))] ref short iIndice, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object fForm, [System.Runtime.InteropServices.InAttribute()] bool bMontaStatus = false, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string s1ocor = "item", [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string sVariasOcor = "itens");

        /// <summary>
        /// A VARIANT goes in and a VARIANT comes out, so the caller has to check or cast the result
        /// type.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809361)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)]
        object NomeGenerico([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] object txt);

        /// <summary>
        /// sNomeProduto is an optional ref BSTR. A caller that wants that second value passes a
        /// string variable and reads it after the call. If it is omitted, the value is dropped.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809362)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)]
        object FileVersion([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string sArq, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sNomeProduto);

        /// <summary>
        /// oForm is passed by reference as IDispatch, so the callee may replace the object the
        /// caller's variable refers to.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809363)]
        void SetaReadOnlyForm([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object oForm);

        /// <summary>
        /// Read-only property with no setter, so managed code cannot assign it through this
        /// interface. Late-bound access goes through the DispId on this line.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027072)]
        CSysCom pSysComInterno
        {
            // The accessor repeats the property's DispId and marshals its result as a COM
            // interface pointer. The runtime wraps that pointer so it can be used as CSysCom.
            [System.Runtime.InteropServices.DispIdAttribute(1745027072)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }

        /// <summary>
        /// Unlike FileVersion, this takes only sArq and returns a VARIANT, with no ref output
        /// strings.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809364)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)]
        object FileDescription([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string sArq);

        /// <summary>
        /// Botoes is optional with no default, so an omitted value is passed as the enum's zero
        /// value. An omitted vTitulo is passed as Type.Missing. The result is a VBA.VbMsgBoxResult,
        /// not an int.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809365)]
        VBA.VbMsgBoxResult MsgBox([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] object vMensagem, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] VBA.VbMsgBoxStyle Botoes, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] object vTitulo);

        /// <summary>
        /// Takes vCodErro, vDescrErro and vOrigErro as three separate VARIANTs instead of one
        /// IDispatch object, as TrataErro does. sTituloJanela defaults to an empty string.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809366)]
        void TrataErro2([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string sRotina, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] object vCodErro, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] object vDescrErro, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] object vOrigErro, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string sTituloJanela = "");

        /// <summary>
        /// The default values VBA.VbDayOfWeek.vbSunday and VBA.VbFirstWeekOfYear.vbFirstJan1 are
        /// inserted by the C# compiler when the caller omits them. Formato is optional with no
        /// default and is sent as Type.Missing when absent.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809367)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)]
        object Format([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] object Expressao, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] object Formato, [System.Runtime.InteropServices.InAttribute()] VBA.VbDayOfWeek PrimeiroDiaDaSemana = VBA.VbDayOfWeek.vbSunday, [System.Runtime.InteropServices.InAttribute()] VBA.VbFirstWeekOfYear PrimeiraSemanaDoAno = VBA.VbFirstWeekOfYear.vbFirstJan1);

        /// <summary>
        /// All three ref BSTRs are required, so callers must supply string variables for sVersao,
        /// sNomeProduto and sDescricao. Because they are also marked In, their starting values are
        /// sent to the callee too.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809368)]
        void FileInformation([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string sArq, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sVersao, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sNomeProduto, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sDescricao);

        /// <summary>
        /// Takes no arguments and returns a bare IDispatch as object. Callers use it late-bound or
        /// cast it to a COM interface the object exposes.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809370)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)]
        object CreateCAutoModulosOffLine();

        /// <summary>
        /// All three BSTR parameters are required and positional, so their order must match the COM
        /// declaration.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809375)]
        void SetaImpressoraSistema([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string sDeviceName, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string sDriverName, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string sPort);

        /// <summary>
        /// Read-only string property. The three printer properties have DispIds that descend in
        /// declaration order, and late-bound callers depend only on each DispId, not on the
        /// member's position.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027101)]
        string pPrinterDevice
        {
            // The accessor's DispId matches the property's, and the BSTR result arrives as a
            // managed string.
            [System.Runtime.InteropServices.DispIdAttribute(1745027101)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
        }

        /// <summary>
        /// Read-only BSTR property with no setter on this interface.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027100)]
        string pPrinterDriver
        {
            // Same accessor pattern as the property above, with the property's DispId repeated.
            [System.Runtime.InteropServices.DispIdAttribute(1745027100)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
        }

        /// <summary>
        /// Read-only BSTR property. Declaring a setter here would add a vtable slot and shift every
        /// later member.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027099)]
        string pPrinterPort
        {
            // The accessor marshals its BSTR result, and a null BSTR arrives as a null string.
            [System.Runtime.InteropServices.DispIdAttribute(1745027099)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
        }

        /// <summary>
        /// Takes the same vCodErro, vDescrErro and vOrigErro VARIANTs as TrataErro2 but has no
        /// window title parameter. Here sRotina is a BSTR, while GravaLog takes it as a VARIANT.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809376)]
        void GravaLog2([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string sRotina, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] object vCodErro, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] object vDescrErro, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] object vOrigErro);

        /// <summary>
        /// Takes no arguments and has no ref outputs, so the bool result, marshaled as
        /// VARIANT_BOOL, is the only value returned.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809378)]
        bool CarregaDGID109();

        /// <summary>
        /// The result is an unsigned byte with a range of 0 to 255, unlike the short that
        /// CalculaDigito10 returns.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809379)]
        byte CalculaDigito11([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] object Numero);

        /// <summary>
        /// Takes any VARIANT and returns an IDispatch as object, so callers must bind to the result
        /// late or cast it.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809383)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)]
        object RetornaUserControl([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] object oUser);

        /// <summary>
        /// Both protocol values are VARIANTs, so numbers or strings marshal. bTituloComNumero
        /// defaults to true at the call site.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809387)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string FormataProtocolo([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] object vTipoProtocolo, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] object vNroProtocolo, [System.Runtime.InteropServices.InAttribute()] bool bTituloComNumero = true);

        /// <summary>
        /// sEndereco is required and bFontUnderline defaults to true. The method returns nothing,
        /// so the caller gets no result back.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809388)]
        void AbrirPaginaInternet([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string sEndereco, [System.Runtime.InteropServices.InAttribute()] bool bFontUnderline = true);

        /// <summary>
        /// All three BSTRs are required, and the bool result, marshaled as VARIANT_BOOL, is the
        /// only value returned.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809390)]
        bool SendMail([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string sWindow, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string sAssunto, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string sMsg);

        /// <summary>
        /// Returns a verWin value and has three optional ref outputs: sNro, sNome and lPlataforma.
        /// An omitted one is replaced by a temporary, so that output is discarded.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809392)]
        verWin VersaoWindows([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sNro, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sNome, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] ref int lPlataforma);

        /// <summary>
        /// The control is passed by reference as IDispatch, so the callee may replace the caller's
        /// reference.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809395)]
        void ImprimirRTF([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object oRichTextBox);

        /// <summary>
        /// Pic is passed by value as IDispatch, so, unlike with ImprimirRTF, the callee cannot
        /// replace the caller's reference.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809398)]
        void ImprimirPicture([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)] object Pic);

        /// <summary>
        /// sArquivos is a SAFEARRAY marshaled in both directions, so changes the callee makes to it
        /// reach the caller. sArquivoZip is a required BSTR, and the result is a bool.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809399)]
        bool Zipar([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string sArquivoZip, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] ref System.Array sArquivos);

        /// <summary>
        /// Takes one VARIANT and returns a BSTR, with no optional parameters.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809401)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string ForDCompCob([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] object DataCompet);

        /// <summary>
        /// Has the same shape as ForData: sDataCompet is a VARIANT and bSemBarras defaults to
        /// false.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809402)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string ForCompetencia([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] object sDataCompet, [System.Runtime.InteropServices.InAttribute()] bool bSemBarras = false);

        /// <summary>
        /// The return is a bare System.Array converted from a SAFEARRAY, and its element type comes
        /// from that SAFEARRAY. Callers must cast it to the concrete array type they expect.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809405)]
        System.Array DecodeBase64([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string iStrbase64);

        /// <summary>
        /// bytImagem is a ref SAFEARRAY marshaled in both directions, so the caller's array
        /// variable may be replaced by the callee.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809406)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string EncodeBase64([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] ref System.Array bytImagem);

        /// <summary>
        /// A single BSTR goes in and a BSTR comes out. A null BSTR result arrives as a null string.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809409)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string XMLToText([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string sXML);
    }
}
