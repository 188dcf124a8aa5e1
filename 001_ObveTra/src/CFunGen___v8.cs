/*
 * Declares the managed view of a COM interface whose members are implemented by an external COM
 * object and reached through interop, not by managed code. Every member is InternalCall with
 * MethodCodeType.Runtime, so the runtime forwards each call across the COM boundary: strings
 * travel as BSTRs, object parameters as VARIANTs and object references as IDispatch pointers. No
 * InterfaceType attribute is given, so the interface is treated as dual. Declaration order
 * therefore fixes the vtable slots, and the DispId values fix late-bound dispatch, so neither may
 * change unless the COM side changes too. Many parameters are ref and marked In, Out, so the
 * callee may write values back into the caller's variables.
 */
namespace ObveTra
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    using VBA;

    #region Interface CFunGen___v8
    /// <summary>
    /// The Guid is the interface identifier requested through QueryInterface when a COM object is
    /// cast to this type. ComImport marks the type as defined outside managed code, and FHidden
    /// only hides it from type-library browsers.
    /// </summary>
    [Guid("61B1E638-6690-461C-9D89-E230651FF786"), ComImport, TypeLibType(TypeLibTypeFlags.FHidden)]
    public interface CFunGen___v8
    {
        /// <summary>
        /// The default of true for bTudoMinuscAntes is compiled into each call site that omits the
        /// argument, so changing it here does not affect callers that are already built.
        /// </summary>
        [DispId(0x60010001), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string FCase([In, MarshalAs(UnmanagedType.BStr)] string sTexto, [In] bool bTudoMinuscAntes = true);
        /// <summary>
        /// vSeculo is an optional in/out VARIANT. A C# caller may omit it, in which case a
        /// missing-argument value is sent, and any value the callee writes back lands in the
        /// caller's variable.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60010002)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string ForDcob([In, MarshalAs(UnmanagedType.Struct)] object Data, [In, Out, MarshalAs(UnmanagedType.Struct), Optional] ref object vSeculo);
        /// <summary>
        /// sData is a VARIANT, so any automation type can be passed without conversion on the
        /// managed side. bSemBarras marshals as a COM boolean and defaults to false.
        /// </summary>
        [DispId(0x60010003), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string ForData([In, MarshalAs(UnmanagedType.Struct)] object sData, [In] bool bSemBarras = false);
        [DispId(0x60010004), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string ForHora([In, MarshalAs(UnmanagedType.Struct)] object Hora, [In] bool NoSeconds = false);
        /// <summary>
        /// When sStrReplace is omitted, the boxed empty string from DefaultParameterValue is sent.
        /// Passing null instead sends an empty VARIANT, which is a different value to the COM side.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60010005)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string StrTran([In, MarshalAs(UnmanagedType.Struct)] object sStrInicial, [In, MarshalAs(UnmanagedType.Struct)] object sStrSearch, [In, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.Struct)] object sStrReplace);
        /// <summary>
        /// b1Let is in/out, so the caller's variable is sent and then overwritten with whatever the
        /// callee leaves in it. Pass a local variable, not a value that must stay unchanged.
        /// </summary>
        [DispId(0x60010006), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string FormataTexto([In, MarshalAs(UnmanagedType.BStr)] string sTexto, [In, Out, Optional, DefaultParameterValue(false)] ref bool b1Let);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60010007)]
        void SetaTituloAvisos([In, MarshalAs(UnmanagedType.BStr)] string sTitulo);
        /// <summary>
        /// When oControl is omitted, it arrives as a missing-argument VARIANT rather than an empty
        /// one, so the callee can tell omission apart from an explicit null.
        /// </summary>
        [DispId(0x60010008), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void Aviso([In, MarshalAs(UnmanagedType.BStr)] string pMsg, [In, Optional, MarshalAs(UnmanagedType.Struct)] object oControl);
        /// <summary>
        /// oERRO must be marshallable as IDispatch, and because it is passed by reference, the
        /// callee may replace the caller's reference.
        /// </summary>
        [DispId(0x60010009), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SalvaErro([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oERRO);
        /// <summary>
        /// IDispatchConstant makes an omitted oERRO default to a null IDispatch instead of a
        /// missing VARIANT. sTitulo, which follows it, defaults to an empty string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6001000a)]
        void TrataErro([In, MarshalAs(UnmanagedType.BStr)] string sRotina, [In, Optional, MarshalAs(UnmanagedType.IDispatch), IDispatchConstant] object oERRO, [In, MarshalAs(UnmanagedType.BStr)] string sTitulo = "");
        /// <summary>
        /// Unlike TrataErro, sRotina is a VARIANT here, and oERRO has no default, so both arguments
        /// must be supplied.
        /// </summary>
        [DispId(0x6001000b), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void GravaLog([In, MarshalAs(UnmanagedType.Struct)] object sRotina, [In, MarshalAs(UnmanagedType.IDispatch)] object oERRO);
        /// <summary>
        /// The result is a 16-bit integer, while CalculaDigito11 returns a byte, so code combining
        /// the two must widen to a common type.
        /// </summary>
        [DispId(0x6001000c), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        short CalculaDigito10([In, MarshalAs(UnmanagedType.Struct)] object Numero);
        /// <summary>
        /// The VARIANT result carries whatever automation type the callee chooses, so callers
        /// should test its type before casting. bNumerico defaults to true.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6001000d)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object TiraMascara([In, MarshalAs(UnmanagedType.Struct)] object sValor, [In, Optional, DefaultParameterValue(true)] bool bNumerico, [In, Optional, MarshalAs(UnmanagedType.BStr)] string sMask);
        [DispId(0x6001000e), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object NomeDoMes([In, MarshalAs(UnmanagedType.Struct)] object iMes);
        /// <summary>
        /// aElementos is a SAFEARRAY passed by reference, so the callee may resize or replace the
        /// caller's array. Key, Tag and Icon are each optional in/out VARIANTs.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6001000f)]
        void AdicionaListView([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object lvwLista, [In, Out] ref Array aElementos, [In, Out, MarshalAs(UnmanagedType.Struct), Optional] ref object Key, [In, Out, MarshalAs(UnmanagedType.Struct), Optional] ref object Tag, [In, Out, MarshalAs(UnmanagedType.Struct), Optional] ref object Icon);
        /// <summary>
        /// iIndice is in/out with a default of 0. s1ocor and sVariasOcor default to "item" and
        /// "itens", and bMontaStatus defaults to false.
        /// </summary>
        [DispId(0x60010010), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void AdicionaListView2([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object lvwLista, [In, Out] ref Array aElementos, [In, Out, Optional, DefaultParameterValue((short) 0)] ref short iIndice, [In, Out, MarshalAs(UnmanagedType.IDispatch), Optional] ref object fForm, [In] bool bMontaStatus = false, [In, MarshalAs(UnmanagedType.BStr)] string s1ocor = "item", [In, MarshalAs(UnmanagedType.BStr)] string sVariasOcor = "itens");
        [DispId(0x60010011), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object NomeGenerico([In, MarshalAs(UnmanagedType.Struct)] object txt);
        /// <summary>
        /// Besides the VARIANT return, a second string can come back through the optional in/out
        /// sNomeProduto.
        /// </summary>
        [DispId(0x60010012), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object FileVersion([In, MarshalAs(UnmanagedType.BStr)] string sArq, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string sNomeProduto);
        [DispId(0x60010013), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SetaReadOnlyForm([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oForm);
        /// <summary>
        /// This is a read-only property whose getter returns the CSysCom interface pointer. Its
        /// DispId is in the 0x6803 range, which the other read-only properties in this interface
        /// also use.
        /// </summary>
        [DispId(0x68030000)]
        CSysCom pSysComInterno { [DispId(0x68030000), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [return: MarshalAs(UnmanagedType.Interface)] get; }
        [DispId(0x60010014), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object FileDescription([In, MarshalAs(UnmanagedType.BStr)] string sArq);
        /// <summary>
        /// Style and result use the VBA enumerations, so the return value can be compared directly
        /// with VbMsgBoxResult members.
        /// </summary>
        [DispId(0x60010015), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        VbMsgBoxResult MsgBox([In, MarshalAs(UnmanagedType.Struct)] object vMensagem, [In, Optional] VbMsgBoxStyle Botoes, [In, Optional, MarshalAs(UnmanagedType.Struct)] object vTitulo);
        /// <summary>
        /// The error code, description and source are passed as three separate VARIANTs instead of
        /// as one error object, as TrataErro takes them.
        /// </summary>
        [DispId(0x60010016), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void TrataErro2([In, MarshalAs(UnmanagedType.BStr)] string sRotina, [In, MarshalAs(UnmanagedType.Struct)] object vCodErro, [In, MarshalAs(UnmanagedType.Struct)] object vDescrErro, [In, MarshalAs(UnmanagedType.Struct)] object vOrigErro, [In, MarshalAs(UnmanagedType.BStr)] string sTituloJanela = "");
        /// <summary>
        /// PrimeiroDiaDaSemana and PrimeiraSemanaDoAno default to vbSunday and vbFirstJan1. Formato
        /// is optional with no default, so an omitted value arrives as a missing-argument VARIANT.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60010017)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object Format([In, MarshalAs(UnmanagedType.Struct)] object Expressao, [In, MarshalAs(UnmanagedType.Struct), Optional] object Formato, [In] VbDayOfWeek PrimeiroDiaDaSemana = VbDayOfWeek.vbSunday, [In] VbFirstWeekOfYear PrimeiraSemanaDoAno = VbFirstWeekOfYear.vbFirstJan1);
        /// <summary>
        /// All three string parameters are required and in/out, so each is sent with the caller's
        /// current value and can be overwritten on return.
        /// </summary>
        [DispId(0x60010018), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void FileInformation([In, MarshalAs(UnmanagedType.BStr)] string sArq, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sVersao, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sNomeProduto, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sDescricao);
        /// <summary>
        /// The result is a bare IDispatch, so managed code can reach its members only through late
        /// binding, such as dynamic or reflection.
        /// </summary>
        [DispId(0x6001001a), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        object CreateCAutoModulosOffLine();
        [DispId(0x6001001f), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SetaImpressoraSistema([In, MarshalAs(UnmanagedType.BStr)] string sDeviceName, [In, MarshalAs(UnmanagedType.BStr)] string sDriverName, [In, MarshalAs(UnmanagedType.BStr)] string sPort);
        /// <summary>
        /// Device, driver and port are exposed as three separate read-only strings. For the vtable,
        /// their slot is set by the order in which they are declared, not by their descending
        /// DispId values.
        /// </summary>
        [DispId(0x6803001d)]
        string pPrinterDevice { [DispId(0x6803001d), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        [DispId(0x6803001c)]
        string pPrinterDriver { [DispId(0x6803001c), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        [DispId(0x6803001b)]
        string pPrinterPort { [DispId(0x6803001b), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        [DispId(0x60010020), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void GravaLog2([In, MarshalAs(UnmanagedType.BStr)] string sRotina, [In, MarshalAs(UnmanagedType.Struct)] object vCodErro, [In, MarshalAs(UnmanagedType.Struct)] object vDescrErro, [In, MarshalAs(UnmanagedType.Struct)] object vOrigErro);
        [DispId(0x60010022), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool CarregaDGID109();
        /// <summary>
        /// Returns a byte, unlike the 16-bit result of CalculaDigito10.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60010023)]
        byte CalculaDigito11([In, MarshalAs(UnmanagedType.Struct)] object Numero);
        [DispId(0x60010027), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        object RetornaUserControl([In, MarshalAs(UnmanagedType.Struct)] object oUser);
        /// <summary>
        /// bTituloComNumero defaults to true. Both protocol arguments are VARIANTs, so numbers or
        /// strings can be passed.
        /// </summary>
        [DispId(0x6001002b), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string FormataProtocolo([In, MarshalAs(UnmanagedType.Struct)] object vTipoProtocolo, [In, MarshalAs(UnmanagedType.Struct)] object vNroProtocolo, [In] bool bTituloComNumero = true);
        [DispId(0x6001002c), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void AbrirPaginaInternet([In, MarshalAs(UnmanagedType.BStr)] string sEndereco, [In] bool bFontUnderline = true);
        [DispId(0x6001002e), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool SendMail([In, MarshalAs(UnmanagedType.BStr)] string sWindow, [In, MarshalAs(UnmanagedType.BStr)] string sAssunto, [In, MarshalAs(UnmanagedType.BStr)] string sMsg);
        /// <summary>
        /// All three parameters are optional and in/out, so, alongside the verWin result, the
        /// callee can write a number, a name and an integer platform value back to the caller.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60010030)]
        verWin VersaoWindows([In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string sNro, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string sNome, [In, Out, Optional] ref int lPlataforma);
        [DispId(0x60010033), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void ImprimirRTF([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oRichTextBox);
        [DispId(0x60010036), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void ImprimirPicture([In, MarshalAs(UnmanagedType.IDispatch)] object Pic);
        /// <summary>
        /// sArquivos is a SAFEARRAY passed by reference, so the callee may replace the caller's
        /// array. The bool result reports the outcome to the caller.
        /// </summary>
        [DispId(0x60010037), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool Zipar([In, MarshalAs(UnmanagedType.BStr)] string sArquivoZip, [In, Out] ref Array sArquivos);
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(0x60010039), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        string ForDCompCob([In, MarshalAs(UnmanagedType.Struct)] object DataCompet);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6001003a)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string ForCompetencia([In, MarshalAs(UnmanagedType.Struct)] object sDataCompet, [In] bool bSemBarras = false);
        /// <summary>
        /// The result is a SAFEARRAY whose element type is set by the callee. Check its element
        /// type before casting it to a typed array.
        /// </summary>
        [DispId(0x6001003d), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        Array DecodeBase64([In, MarshalAs(UnmanagedType.BStr)] string iStrbase64);
        /// <summary>
        /// bytImagem is passed by reference, so the caller's array variable may be replaced during
        /// the call.
        /// </summary>
        [DispId(0x6001003e), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string EncodeBase64([In, Out] ref Array bytImagem);
        /// <summary>
        /// Takes and returns a BSTR, so null and empty strings both cross the boundary as strings.
        /// </summary>
        [DispId(0x60010041), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string XMLToText([In, MarshalAs(UnmanagedType.BStr)] string sXML);
    }
    #endregion
}
