/*
 * Declares the .NET view of a COM utility object that .NET code calls into. It covers text, date
 * and number formatting, error reporting and logging, check digits, filling list views, reading
 * file version data, printer settings, zipping, mail and Base64 conversion. Each member is an
 * InternalCall stub, so the runtime sends every call to the COM object and marshals arguments as
 * the attributes say: strings as BSTR, Struct-marked objects as VARIANT, IDispatch-marked objects
 * as dispatch pointers, and Array as SAFEARRAY. Callers get the interface by casting an existing
 * COM object, since a ComImport interface cannot be created directly.
 */
namespace ObveTra
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    using VBA;

    /// <summary>
    /// The interface has no InterfaceType attribute, so the runtime treats it as dual and binds
    /// early-bound calls through the vtable in declaration order. Reordering, inserting or removing
    /// members therefore calls the wrong COM slot unless the type library changes the same way. The
    /// DispId values only steer late-bound dispatch.
    /// </summary>
    [TypeLibType((short) 16)]
    [Guid("E030B871-6F52-4081-B69C-C499737014DD")]
    [ComImport]
    public interface CFunGen___v17
    {
        /// <summary>
        /// In a COM interface a bool is marshaled by default as a 2-byte VARIANT_BOOL, not a 4-byte
        /// Win32 BOOL. The default of true is used when the caller leaves the flag out.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030001)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string FCase([In, MarshalAs(UnmanagedType.BStr)] string sTexto, [In] bool bTudoMinuscAntes = true);
        /// <summary>
        /// vSeculo is an optional in/out VARIANT, so the COM side may write a new value back into
        /// the caller's variable.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030002)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string ForDcob([In, MarshalAs(UnmanagedType.Struct)] object Data, [Out, In, Optional, MarshalAs(UnmanagedType.Struct)] ref object vSeculo);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030003)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string ForData([In, MarshalAs(UnmanagedType.Struct)] object sData, [In] bool bSemBarras = false);
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030004)]
        string ForHora([In, MarshalAs(UnmanagedType.Struct)] object Hora, [In] bool NoSeconds = false);
        /// <summary>
        /// DefaultParameterValue("") means that leaving out the third argument sends a VARIANT
        /// holding an empty string, not a missing-argument marker.
        /// </summary>
        [DispId(0x60030005)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        string StrTran([In, MarshalAs(UnmanagedType.Struct)] object sStrInicial, [In, MarshalAs(UnmanagedType.Struct)] object sStrSearch, [In, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.Struct)] object sStrReplace);
        /// <summary>
        /// b1Let is passed by reference in both directions and starts as false when omitted, so the
        /// callee can report a flag back through it.
        /// </summary>
        [DispId(0x60030006)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string FormataTexto([In, MarshalAs(UnmanagedType.BStr)] string sTexto, [Optional, Out, DefaultParameterValue(false), In] ref bool b1Let);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030007)]
        void SetaTituloAvisos([In, MarshalAs(UnmanagedType.BStr)] string sTitulo);
        /// <summary>
        /// oControl is optional and untyped; when omitted, the VARIANT the COM side receives is the
        /// one the compiler supplies for a missing optional object.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030008)]
        void Aviso([In, MarshalAs(UnmanagedType.BStr)] string pMsg, [In, Optional, MarshalAs(UnmanagedType.Struct)] object oControl);
        [DispId(0x60030009)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SalvaErro([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oERRO);
        /// <summary>
        /// IDispatchConstant makes the omitted oERRO default to a DispatchWrapper with a null
        /// object, which reaches COM as a null dispatch pointer rather than a missing VARIANT.
        /// </summary>
        [DispId(0x6003000a)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void TrataErro([In, MarshalAs(UnmanagedType.BStr)] string sRotina, [In, Optional, MarshalAs(UnmanagedType.IDispatch), IDispatchConstant] object oERRO, [In, MarshalAs(UnmanagedType.BStr)] string sTitulo = "");
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003000b)]
        void GravaLog([In, MarshalAs(UnmanagedType.Struct)] object sRotina, [In, MarshalAs(UnmanagedType.IDispatch)] object oERRO);
        /// <summary>
        /// The return width here is short while CalculaDigito11 returns byte; each must match its
        /// COM signature, or the returned value is read with the wrong size.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003000c)]
        short CalculaDigito10([In, MarshalAs(UnmanagedType.Struct)] object Numero);
        /// <summary>
        /// bNumerico defaults to true through DefaultParameterValue, and the result comes back as a
        /// VARIANT, so its runtime type depends on what the COM side stores.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003000d)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object TiraMascara([In, MarshalAs(UnmanagedType.Struct)] object sValor, [In, Optional, DefaultParameterValue(true)] bool bNumerico, [In, Optional, MarshalAs(UnmanagedType.BStr)] string sMask);
        [DispId(0x6003000e)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object NomeDoMes([In, MarshalAs(UnmanagedType.Struct)] object iMes);
        /// <summary>
        /// The list view and the element array are passed by reference, so after the call the
        /// caller's variables may point to objects the COM side replaced. The three trailing
        /// VARIANTs are optional in/out values.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003000f)]
        void AdicionaListView([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object lvwLista, [In, Out] ref Array aElementos, [In, Out, Optional, MarshalAs(UnmanagedType.Struct)] ref object Key, [In, Out, Optional, MarshalAs(UnmanagedType.Struct)] ref object Tag, [In, Out, Optional, MarshalAs(UnmanagedType.Struct)] ref object Icon);
        /// <summary>
        /// When omitted, iIndice is sent as 0, and the two strings are sent as "item" and "itens".
        /// The default of false for bMontaStatus applies the same way.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030010)]
        void AdicionaListView2([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object lvwLista, [In, Out] ref Array aElementos, [In, Out, Optional, DefaultParameterValue((short) 0)] ref short iIndice, [In, Out, Optional, MarshalAs(UnmanagedType.IDispatch)] ref object fForm, [In] bool bMontaStatus = false, [In, MarshalAs(UnmanagedType.BStr)] string s1ocor = "item", [In, MarshalAs(UnmanagedType.BStr)] string sVariasOcor = "itens");
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030011)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object NomeGenerico([In, MarshalAs(UnmanagedType.Struct)] object txt);
        /// <summary>
        /// sNomeProduto is an optional in/out BSTR, so a caller that passes a variable can get a
        /// second string back alongside the VARIANT result.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030012)]
        object FileVersion([In, MarshalAs(UnmanagedType.BStr)] string sArq, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string sNomeProduto);
        [DispId(0x60030013)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SetaReadOnlyForm([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oForm);
        /// <summary>
        /// The DispId sits on both the property and its getter so late-bound access finds it. The
        /// value comes back as an interface pointer wrapped as CSysCom.
        /// </summary>
        [DispId(0x68030000)]
        CSysCom pSysComInterno { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030000)] [return: MarshalAs(UnmanagedType.Interface)] get; }
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030014)]
        object FileDescription([In, MarshalAs(UnmanagedType.BStr)] string sArq);
        /// <summary>
        /// Botoes and vTitulo are optional; the result is the VBA message-box result enumeration,
        /// so callers compare it against those members.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030015)]
        VbMsgBoxResult MsgBox([In, MarshalAs(UnmanagedType.Struct)] object vMensagem, [Optional, In] VbMsgBoxStyle Botoes, [In, Optional, MarshalAs(UnmanagedType.Struct)] object vTitulo);
        [DispId(0x60030016)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void TrataErro2([In, MarshalAs(UnmanagedType.BStr)] string sRotina, [In, MarshalAs(UnmanagedType.Struct)] object vCodErro, [In, MarshalAs(UnmanagedType.Struct)] object vDescrErro, [In, MarshalAs(UnmanagedType.Struct)] object vOrigErro, [In, MarshalAs(UnmanagedType.BStr)] string sTituloJanela = "");
        /// <summary>
        /// If the caller omits the week settings, Sunday is used as the first day and the week
        /// containing January 1 as the first week.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030017)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object Format([In, MarshalAs(UnmanagedType.Struct)] object Expressao, [Optional, In, MarshalAs(UnmanagedType.Struct)] object Formato, [In] VbDayOfWeek PrimeiroDiaDaSemana = VbDayOfWeek.vbSunday, [In] VbFirstWeekOfYear PrimeiraSemanaDoAno = VbFirstWeekOfYear.vbFirstJan1);
        /// <summary>
        /// All three string parameters are in/out BSTRs that the callee fills, so one call returns
        /// version, product name and description together.
        /// </summary>
        [DispId(0x60030018)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void FileInformation([In, MarshalAs(UnmanagedType.BStr)] string sArq, [Out, In, MarshalAs(UnmanagedType.BStr)] ref string sVersao, [Out, In, MarshalAs(UnmanagedType.BStr)] ref string sNomeProduto, [Out, In, MarshalAs(UnmanagedType.BStr)] ref string sDescricao);
        /// <summary>
        /// The result is a plain dispatch pointer, so callers must cast it or use late binding to
        /// reach its members.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003001a)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        object CreateCAutoModulosOffLine();
        [DispId(0x6003001f)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SetaImpressoraSistema([In, MarshalAs(UnmanagedType.BStr)] string sDeviceName, [In, MarshalAs(UnmanagedType.BStr)] string sDriverName, [In, MarshalAs(UnmanagedType.BStr)] string sPort);
        /// <summary>
        /// The three printer properties are read-only here; they have getters only, so any change
        /// has to go through a method on the COM side.
        /// </summary>
        [DispId(0x6803001d)]
        string pPrinterDevice { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803001d)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        [DispId(0x6803001c)]
        string pPrinterDriver { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803001c)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        [DispId(0x6803001b)]
        string pPrinterPort { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803001b)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030020)]
        void GravaLog2([In, MarshalAs(UnmanagedType.BStr)] string sRotina, [In, MarshalAs(UnmanagedType.Struct)] object vCodErro, [In, MarshalAs(UnmanagedType.Struct)] object vDescrErro, [In, MarshalAs(UnmanagedType.Struct)] object vOrigErro);
        /// <summary>
        /// Takes no arguments and returns a VARIANT_BOOL that arrives as a .NET bool.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030022)]
        bool CarregaDGID109();
        [DispId(0x60030023), MethodImpl(MethodImplOptions.InternalCall)]
        byte CalculaDigito11([In, MarshalAs(UnmanagedType.Struct)] object Numero);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030027)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        object RetornaUserControl([In, MarshalAs(UnmanagedType.Struct)] object oUser);
        [DispId(0x6003002b)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        string FormataProtocolo([In, MarshalAs(UnmanagedType.Struct)] object vTipoProtocolo, [In, MarshalAs(UnmanagedType.Struct)] object vNroProtocolo, [In] bool bTituloComNumero = true);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003002c)]
        void AbrirPaginaInternet([In, MarshalAs(UnmanagedType.BStr)] string sEndereco, [In] bool bFontUnderline = true);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003002e)]
        bool SendMail([In, MarshalAs(UnmanagedType.BStr)] string sWindow, [In, MarshalAs(UnmanagedType.BStr)] string sAssunto, [In, MarshalAs(UnmanagedType.BStr)] string sMsg);
        /// <summary>
        /// The three outputs are optional in/out parameters; a caller passes variables only for the
        /// values it wants back, next to the verWin result.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030030)]
        verWin VersaoWindows([In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sNro, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sNome, [In, Out, Optional] ref int lPlataforma);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030033)]
        void ImprimirRTF([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oRichTextBox);
        [DispId(0x60030036)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ImprimirPicture([In, MarshalAs(UnmanagedType.IDispatch)] object Pic);
        /// <summary>
        /// sArquivos is a SAFEARRAY passed by reference, so the COM side receives the caller's
        /// array and may replace it.
        /// </summary>
        [DispId(0x60030037)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool Zipar([In, MarshalAs(UnmanagedType.BStr)] string sArquivoZip, [In, Out] ref Array sArquivos);
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(0x60030039), MethodImpl(MethodImplOptions.InternalCall)]
        string ForDCompCob([In, MarshalAs(UnmanagedType.Struct)] object DataCompet);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003003a)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string ForCompetencia([In, MarshalAs(UnmanagedType.Struct)] object sDataCompet, [In] bool bSemBarras = false);
        /// <summary>
        /// The result is an untyped SAFEARRAY, so callers must cast it to the element type the COM
        /// side produced.
        /// </summary>
        [DispId(0x6003003d)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        Array DecodeBase64([In, MarshalAs(UnmanagedType.BStr)] string iStrbase64);
        /// <summary>
        /// bytImagem is passed by reference as a SAFEARRAY, so the caller's Array variable must be
        /// assignable and may be changed on return.
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(0x6003003e), MethodImpl(MethodImplOptions.InternalCall)]
        string EncodeBase64([In, Out] ref Array bytImagem);
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(0x60030041), MethodImpl(MethodImplOptions.InternalCall)]
        string XMLToText([In, MarshalAs(UnmanagedType.BStr)] string sXML);
    }
}
