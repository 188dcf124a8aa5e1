/*
 * Declares, for .NET callers, a COM interface whose implementation lives in an unmanaged
 * component, so it contains signatures only. Its members are methods and read-only properties,
 * with arguments and results marshalled mostly as BSTRs, VARIANTs, IDispatch pointers, arrays,
 * booleans and small integers. Each call goes through the runtime callable wrapper, which builds
 * the call from the member order, the DispIds and the MarshalAs attributes. The interface keeps no
 * state of its own; any state belongs to the COM object behind it. The VBA namespace supplies the
 * enum types used by MsgBox and Format.
 */
namespace ObveTra
{
    using VBA;

    /// <summary>
    /// With no InterfaceType attribute and no base interface, this is a dual interface, so
    /// early-bound calls use vtable slots in declaration order: adding, removing or reordering
    /// members shifts every later slot and calls the wrong routine. The Guid must equal the IID the
    /// component exposes, otherwise casting its object to this interface fails with
    /// InvalidCastException. FHidden only hides the interface from type-library browsers.
    /// </summary>
    [System.Runtime.InteropServices.ComImport()]
    [System.Runtime.InteropServices.Guid("7A319F2C-125A-476B-99A3-842DA65556D4")]
    [System.Runtime.InteropServices.TypeLibType(System.Runtime.InteropServices.TypeLibTypeFlags.FHidden)]
    public interface CFunGen___v6
    {

        #region Methods

        /// <summary>
        /// Without PreserveSig, a failing HRESULT from the component is thrown as an exception
        /// instead of being returned. Booleans in COM interfaces marshal as VARIANT_BOOL by
        /// default. bTudoMinuscAntes is true when a C# caller omits it.
        /// </summary>
        [System.Runtime.InteropServices.DispId(0x60030001)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string FCase([System.Runtime.InteropServices.In(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sTexto, [System.Runtime.InteropServices.In()] System.Boolean bTudoMinuscAntes = true);

        /// <summary>
        /// Data is a VARIANT, so any value the component accepts can be passed. If vSeculo is
        /// omitted, C# sends Type.Missing, a VT_ERROR VARIANT holding DISP_E_PARAMNOTFOUND. If it
        /// is given by ref, the component may write a new value into the caller's variable.
        /// </summary>
        [System.Runtime.InteropServices.DispId(0x60030002)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string ForDcob([System.Runtime.InteropServices.In(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object Data, [System.Runtime.InteropServices.In(), System.Runtime.InteropServices.Out(), System.Runtime.InteropServices.Optional(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object vSeculo);

        /// <summary>
        /// sData is a VARIANT and is not type-checked on the managed side. bSemBarras is false when
        /// it is left out.
        /// </summary>
        [System.Runtime.InteropServices.DispId(0x60030003)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string ForData([System.Runtime.InteropServices.In(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object sData, [System.Runtime.InteropServices.In()] System.Boolean bSemBarras = false);

        [System.Runtime.InteropServices.DispId(0x60030004)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string ForHora([System.Runtime.InteropServices.In(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object Hora, [System.Runtime.InteropServices.In()] System.Boolean NoSeconds = false);

        /// <summary>
        /// All three arguments are VARIANTs. Because sStrReplace defaults to "", a two-argument
        /// call such as StrTran(a, b) sends an empty string as the third argument, not
        /// Type.Missing.
        /// </summary>
        [System.Runtime.InteropServices.DispId(0x60030005)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string StrTran([System.Runtime.InteropServices.In(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object sStrInicial, [System.Runtime.InteropServices.In(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object sStrSearch, [System.Runtime.InteropServices.In(), System.Runtime.InteropServices.Optional(), System.Runtime.InteropServices.DefaultParameterValue(""), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object sStrReplace);

        /// <summary>
        /// b1Let is an optional in/out boolean that defaults to false. Pass a variable if the value
        /// the component writes back is needed.
        /// </summary>
        [System.Runtime.InteropServices.DispId(0x60030006)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string FormataTexto([System.Runtime.InteropServices.In(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sTexto, [System.Runtime.InteropServices.In(), System.Runtime.InteropServices.Out(), System.Runtime.InteropServices.Optional(), System.Runtime.InteropServices.DefaultParameterValue(false)] ref System.Boolean b1Let);

        /// <summary>
        /// Returns nothing; the only failure signal is an exception from a failing HRESULT.
        /// </summary>
        [System.Runtime.InteropServices.DispId(0x60030007)]
        void SetaTituloAvisos([System.Runtime.InteropServices.In(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sTitulo);

        /// <summary>
        /// pMsg is required. If oControl is omitted, it is sent as Type.Missing.
        /// </summary>
        [System.Runtime.InteropServices.DispId(0x60030008)]
        void Aviso([System.Runtime.InteropServices.In(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string pMsg, [System.Runtime.InteropServices.In(), System.Runtime.InteropServices.Optional(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object oControl);

        /// <summary>
        /// oERRO travels by reference as an IDispatch pointer, so the component may replace the
        /// caller's object. C# lets COM calls drop ref; doing so passes a temporary, and any
        /// replacement is lost.
        /// </summary>
        [System.Runtime.InteropServices.DispId(0x60030009)]
        void SalvaErro([System.Runtime.InteropServices.In(), System.Runtime.InteropServices.Out(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object oERRO);

        /// <summary>
        /// oERRO carries IDispatchConstant, so when it is omitted C# sends a null IDispatch (a
        /// DispatchWrapper around null) rather than Type.Missing. sTitulo defaults to "". To set
        /// sTitulo while skipping oERRO, use a named argument.
        /// </summary>
        [System.Runtime.InteropServices.DispId(0x6003000A)]
        void TrataErro([System.Runtime.InteropServices.In(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sRotina, [System.Runtime.InteropServices.In(), System.Runtime.InteropServices.Optional(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch), System.Runtime.CompilerServices.IDispatchConstant()] object oERRO, [System.Runtime.InteropServices.In(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sTitulo = "");

        /// <summary>
        /// Unlike TrataErro, neither argument is optional. sRotina is a VARIANT, and oERRO must be
        /// supplied as an IDispatch object.
        /// </summary>
        [System.Runtime.InteropServices.DispId(0x6003000B)]
        void GravaLog([System.Runtime.InteropServices.In(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object sRotina, [System.Runtime.InteropServices.In(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)] object oERRO);

        /// <summary>
        /// Returns a 16-bit signed integer directly, with no VARIANT wrapping. Numero can be any
        /// VARIANT-compatible value.
        /// </summary>
        [System.Runtime.InteropServices.DispId(0x6003000C)]
        System.Int16 CalculaDigito10([System.Runtime.InteropServices.In(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object Numero);

        /// <summary>
        /// The VARIANT result's runtime type depends on the component, so callers must check or
        /// convert it. bNumerico defaults to true. sMask has no default value, so omitting it sends
        /// a null string, marshalled as a null BSTR.
        /// </summary>
        [System.Runtime.InteropServices.DispId(0x6003000D)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
        object TiraMascara([System.Runtime.InteropServices.In(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object sValor, [System.Runtime.InteropServices.In(), System.Runtime.InteropServices.Optional(), System.Runtime.InteropServices.DefaultParameterValue(true)] System.Boolean bNumerico, [System.Runtime.InteropServices.In(), System.Runtime.InteropServices.Optional(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sMask);

        /// <summary>
        /// Both the argument and the result are VARIANTs; convert the result to the type you expect
        /// before using it.
        /// </summary>
        [System.Runtime.InteropServices.DispId(0x6003000E)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
        object NomeDoMes([System.Runtime.InteropServices.In(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object iMes);

        /// <summary>
        /// lvwLista and aElementos are required and passed by reference in both directions. Key,
        /// Tag and Icon are optional in/out VARIANTs; when omitted, C# passes a temporary holding
        /// Type.Missing.
        /// </summary>
        [System.Runtime.InteropServices.DispId(0x6003000F)]
        void AdicionaListView([System.Runtime.InteropServices.In(), System.Runtime.InteropServices.Out(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object lvwLista, [System.Runtime.InteropServices.In(), System.Runtime.InteropServices.Out()] ref System.Array aElementos, [System.Runtime.InteropServices.In(), System.Runtime.InteropServices.Out(), System.Runtime.InteropServices.Optional(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object Key, [System.Runtime.InteropServices.In(), System.Runtime.InteropServices.Out(), System.Runtime.InteropServices.Optional(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object Tag, [System.Runtime.InteropServices.In(), System.Runtime.InteropServices.Out(), System.Runtime.InteropServices.Optional(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object Icon);

        /// <summary>
        /// Only lvwLista and aElementos are required. iIndice defaults to 0, bMontaStatus to false,
        /// s1ocor to "item" and sVariasOcor to "itens". fForm is an optional by-ref IDispatch.
        /// </summary>
        [System.Runtime.InteropServices.DispId(0x60030010)]
        void AdicionaListView2([System.Runtime.InteropServices.In(), System.Runtime.InteropServices.Out(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object lvwLista, [System.Runtime.InteropServices.In(), System.Runtime.InteropServices.Out()] ref System.Array aElementos, [System.Runtime.InteropServices.In(), System.Runtime.InteropServices.Out(), System.Runtime.InteropServices.Optional(), System.Runtime.InteropServices.DefaultParameterValue((short)0)] ref System.Int16 iIndice, [System.Runtime.InteropServices.In(), System.Runtime.InteropServices.Out(), System.Runtime.InteropServices.Optional(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object fForm, [System.Runtime.InteropServices.In()] System.Boolean bMontaStatus = false, [System.Runtime.InteropServices.In(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string s1ocor = "item", [System.Runtime.InteropServices.In(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sVariasOcor = "itens");

        /// <summary>
        /// Takes and returns VARIANTs; the result's type is chosen by the component.
        /// </summary>
        [System.Runtime.InteropServices.DispId(0x60030011)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
        object NomeGenerico([System.Runtime.InteropServices.In(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object txt);

        /// <summary>
        /// sNomeProduto is an optional in/out BSTR that the component may fill in. Pass a variable
        /// to read it, because an omitted argument becomes a discarded temporary.
        /// </summary>
        [System.Runtime.InteropServices.DispId(0x60030012)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
        object FileVersion([System.Runtime.InteropServices.In(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sArq, [System.Runtime.InteropServices.In(), System.Runtime.InteropServices.Out(), System.Runtime.InteropServices.Optional(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sNomeProduto);

        /// <summary>
        /// oForm is passed by reference, so the component may replace the caller's object
        /// reference.
        /// </summary>
        [System.Runtime.InteropServices.DispId(0x60030013)]
        void SetaReadOnlyForm([System.Runtime.InteropServices.In(), System.Runtime.InteropServices.Out(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object oForm);

        /// <summary>
        /// A read-only property: no setter is declared, so it cannot be assigned through this
        /// interface. Property DispIds use the 0x6803 range, while methods use 0x6003.
        /// </summary>
        [System.Runtime.InteropServices.DispId(0x68030000)]
        CSysCom pSysComInterno
        {
            // The getter repeats the property's DispId so late-bound lookups resolve to it. The
            // result arrives as an interface pointer wrapped as CSysCom.
            [System.Runtime.InteropServices.DispId(0x68030000)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }

        /// <summary>
        /// sArq is a required BSTR, and the result is a VARIANT whose type callers should check.
        /// </summary>
        [System.Runtime.InteropServices.DispId(0x60030014)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
        object FileDescription([System.Runtime.InteropServices.In(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sArq);

        /// <summary>
        /// The result is a VbMsgBoxResult enum, marshalled as its integer value. Botoes has no
        /// default, so omitting it sends default(VbMsgBoxStyle), which is 0 (vbOKOnly). If vTitulo
        /// is omitted, it is sent as Type.Missing.
        /// </summary>
        [System.Runtime.InteropServices.DispId(0x60030015)]
        VbMsgBoxResult MsgBox([System.Runtime.InteropServices.In(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object vMensagem, [System.Runtime.InteropServices.In(), System.Runtime.InteropServices.Optional()] VbMsgBoxStyle Botoes, [System.Runtime.InteropServices.In(), System.Runtime.InteropServices.Optional(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object vTitulo);

        /// <summary>
        /// The first four parameters have the same types as GravaLog2's; only sTituloJanela is
        /// optional, defaulting to "".
        /// </summary>
        [System.Runtime.InteropServices.DispId(0x60030016)]
        void TrataErro2([System.Runtime.InteropServices.In(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sRotina, [System.Runtime.InteropServices.In(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object vCodErro, [System.Runtime.InteropServices.In(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object vDescrErro, [System.Runtime.InteropServices.In(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object vOrigErro, [System.Runtime.InteropServices.In(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sTituloJanela = "");

        /// <summary>
        /// Formato is optional and is sent as Type.Missing when left out. The two enum parameters
        /// default to vbSunday and vbFirstJan1, each with the numeric value 1. The VARIANT result
        /// must be converted by the caller.
        /// </summary>
        [System.Runtime.InteropServices.DispId(0x60030017)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
        object Format([System.Runtime.InteropServices.In(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object Expressao, [System.Runtime.InteropServices.In(), System.Runtime.InteropServices.Optional(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object Formato, [System.Runtime.InteropServices.In()] VbDayOfWeek PrimeiroDiaDaSemana = VbDayOfWeek.vbSunday, [System.Runtime.InteropServices.In()] VbFirstWeekOfYear PrimeiraSemanaDoAno = VbFirstWeekOfYear.vbFirstJan1);

        /// <summary>
        /// All three by-ref BSTRs are required and may be overwritten by the component, so pass
        /// variables whose new values you intend to read.
        /// </summary>
        [System.Runtime.InteropServices.DispId(0x60030018)]
        void FileInformation([System.Runtime.InteropServices.In(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sArq, [System.Runtime.InteropServices.In(), System.Runtime.InteropServices.Out(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sVersao, [System.Runtime.InteropServices.In(), System.Runtime.InteropServices.Out(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sNomeProduto, [System.Runtime.InteropServices.In(), System.Runtime.InteropServices.Out(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sDescricao);

        /// <summary>
        /// Takes no arguments and returns an IDispatch object as a plain object. Use it late-bound,
        /// or cast it to an interface the returned object supports.
        /// </summary>
        [System.Runtime.InteropServices.DispId(0x6003001A)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)]
        object CreateCAutoModulosOffLine();

        /// <summary>
        /// All three BSTR arguments are required and have no defaults.
        /// </summary>
        [System.Runtime.InteropServices.DispId(0x6003001F)]
        void SetaImpressoraSistema([System.Runtime.InteropServices.In(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sDeviceName, [System.Runtime.InteropServices.In(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sDriverName, [System.Runtime.InteropServices.In(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sPort);

        /// <summary>
        /// Read-only. These three printer properties have descending DispIds (1D, 1C, 1B), but
        /// early-bound calls follow declaration order, not DispId order.
        /// </summary>
        [System.Runtime.InteropServices.DispId(0x6803001D)]
        string pPrinterDevice
        {
            // Returns a BSTR; the getter's DispId must match the property's DispId.
            [System.Runtime.InteropServices.DispId(0x6803001D)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
        }

        /// <summary>
        /// Read-only BSTR property, read through its getter only.
        /// </summary>
        [System.Runtime.InteropServices.DispId(0x6803001C)]
        string pPrinterDriver
        {
            // Same DispId as the property, so late-bound and early-bound reads reach the same
            // getter.
            [System.Runtime.InteropServices.DispId(0x6803001C)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
        }

        /// <summary>
        /// Read-only BSTR property, with DispId 0x6803001B.
        /// </summary>
        [System.Runtime.InteropServices.DispId(0x6803001B)]
        string pPrinterPort
        {
            // The getter's BSTR result becomes a managed string on return.
            [System.Runtime.InteropServices.DispId(0x6803001B)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
        }

        /// <summary>
        /// Every parameter is required: one BSTR followed by three VARIANTs.
        /// </summary>
        [System.Runtime.InteropServices.DispId(0x60030020)]
        void GravaLog2([System.Runtime.InteropServices.In(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sRotina, [System.Runtime.InteropServices.In(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object vCodErro, [System.Runtime.InteropServices.In(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object vDescrErro, [System.Runtime.InteropServices.In(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object vOrigErro);

        /// <summary>
        /// Takes no arguments and returns a boolean, marshalled as VARIANT_BOOL.
        /// </summary>
        [System.Runtime.InteropServices.DispId(0x60030022)]
        System.Boolean CarregaDGID109();

        /// <summary>
        /// Returns an unsigned byte (0 to 255), not CalculaDigito10's signed 16-bit type, so the
        /// two results are not interchangeable without conversion.
        /// </summary>
        [System.Runtime.InteropServices.DispId(0x60030023)]
        System.Byte CalculaDigito11([System.Runtime.InteropServices.In(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object Numero);

        /// <summary>
        /// Takes a VARIANT and returns an IDispatch object as a plain object, for late-bound use or
        /// a cast.
        /// </summary>
        [System.Runtime.InteropServices.DispId(0x60030027)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)]
        object RetornaUserControl([System.Runtime.InteropServices.In(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object oUser);

        /// <summary>
        /// vTipoProtocolo and vNroProtocolo are required VARIANTs. bTituloComNumero defaults to
        /// true.
        /// </summary>
        [System.Runtime.InteropServices.DispId(0x6003002B)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string FormataProtocolo([System.Runtime.InteropServices.In(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object vTipoProtocolo, [System.Runtime.InteropServices.In(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object vNroProtocolo, [System.Runtime.InteropServices.In()] System.Boolean bTituloComNumero = true);

        /// <summary>
        /// sEndereco is required. bFontUnderline is true when omitted.
        /// </summary>
        [System.Runtime.InteropServices.DispId(0x6003002C)]
        void AbrirPaginaInternet([System.Runtime.InteropServices.In(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sEndereco, [System.Runtime.InteropServices.In()] System.Boolean bFontUnderline = true);

        /// <summary>
        /// Returns a boolean result as well as throwing on a failing HRESULT, so callers should
        /// handle both paths.
        /// </summary>
        [System.Runtime.InteropServices.DispId(0x6003002E)]
        System.Boolean SendMail([System.Runtime.InteropServices.In(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sWindow, [System.Runtime.InteropServices.In(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sAssunto, [System.Runtime.InteropServices.In(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sMsg);

        /// <summary>
        /// All three parameters are optional by-ref outputs: two BSTRs and an Int32. Pass variables
        /// to receive the values; omitted ones are written into discarded temporaries. The return
        /// value is a verWin.
        /// </summary>
        [System.Runtime.InteropServices.DispId(0x60030030)]
        verWin VersaoWindows([System.Runtime.InteropServices.In(), System.Runtime.InteropServices.Out(), System.Runtime.InteropServices.Optional(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sNro, [System.Runtime.InteropServices.In(), System.Runtime.InteropServices.Out(), System.Runtime.InteropServices.Optional(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sNome, [System.Runtime.InteropServices.In(), System.Runtime.InteropServices.Out(), System.Runtime.InteropServices.Optional()] ref System.Int32 lPlataforma);

        /// <summary>
        /// The control is passed by reference, so the component may replace the caller's reference.
        /// </summary>
        [System.Runtime.InteropServices.DispId(0x60030033)]
        void ImprimirRTF([System.Runtime.InteropServices.In(), System.Runtime.InteropServices.Out(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object oRichTextBox);

        /// <summary>
        /// Pic is passed by value, so unlike ImprimirRTF the component cannot replace the caller's
        /// reference.
        /// </summary>
        [System.Runtime.InteropServices.DispId(0x60030036)]
        void ImprimirPicture([System.Runtime.InteropServices.In(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)] object Pic);

        /// <summary>
        /// sArquivos is passed by reference in both directions and may come back changed. The
        /// method returns a boolean.
        /// </summary>
        [System.Runtime.InteropServices.DispId(0x60030037)]
        System.Boolean Zipar([System.Runtime.InteropServices.In(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sArquivoZip, [System.Runtime.InteropServices.In(), System.Runtime.InteropServices.Out()] ref System.Array sArquivos);

        /// <summary>
        /// Takes one VARIANT and returns a BSTR.
        /// </summary>
        [System.Runtime.InteropServices.DispId(0x60030039)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string ForDCompCob([System.Runtime.InteropServices.In(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object DataCompet);

        /// <summary>
        /// Has the same shape as ForData: a VARIANT input, with bSemBarras defaulting to false.
        /// </summary>
        [System.Runtime.InteropServices.DispId(0x6003003A)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string ForCompetencia([System.Runtime.InteropServices.In(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object sDataCompet, [System.Runtime.InteropServices.In()] System.Boolean bSemBarras = false);

        /// <summary>
        /// The signature does not fix the returned array's element type, so callers must check or
        /// cast it before use.
        /// </summary>
        [System.Runtime.InteropServices.DispId(0x6003003D)]
        System.Array DecodeBase64([System.Runtime.InteropServices.In(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string iStrbase64);

        /// <summary>
        /// The array is passed by reference in both directions, so the component may change or
        /// replace it. The result is a BSTR.
        /// </summary>
        [System.Runtime.InteropServices.DispId(0x6003003E)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string EncodeBase64([System.Runtime.InteropServices.In(), System.Runtime.InteropServices.Out()] ref System.Array bytImagem);

        /// <summary>
        /// Takes one BSTR and returns one BSTR; a failing HRESULT is thrown as an exception.
        /// </summary>
        [System.Runtime.InteropServices.DispId(0x60030041)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string XMLToText([System.Runtime.InteropServices.In(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sXML);

        #endregion
    }
}
