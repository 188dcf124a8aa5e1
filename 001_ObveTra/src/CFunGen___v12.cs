/*
 * Declares the managed side of a COM interface whose members are all carried out by an unmanaged
 * object, with no managed bodies. The runtime forwards each call through interop and converts
 * values at the boundary. Strings travel as BSTRs, object parameters marked Struct travel as
 * VARIANTs, and those marked IDispatch travel as automation object pointers. Parameters passed by
 * ref are in/out, so the unmanaged side may overwrite what the caller supplied.
 */
namespace ObveTra
{
    using System;
    using System.Diagnostics.CodeAnalysis;
    using System.Drawing;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    using System.Security;
    using System.Security.Permissions;
    using System.Windows.Forms;
    using VBA;
    
    
    /// <summary>
    /// The Guid is the interface ID the runtime asks the COM object for, so changing it makes the
    /// cast to this interface fail. No InterfaceType is given, so the interface is treated as dual
    /// and calls bind by vtable slot in declaration order. Members, including the property getters
    /// placed among the methods, must not be reordered, inserted or removed. FHidden only hides the
    /// interface from type library browsers.
    /// </summary>
    [ComImport, TypeLibType(TypeLibTypeFlags.FHidden), Guid("77EBEE34-3708-4BB2-A651-A9136F4EF375")]
    public interface CFunGen___v12
    {
        /// <summary>
        /// Both the argument and the result are BSTRs. The C# default of true is filled in by the
        /// compiler when the caller omits the flag, and the bool crosses as a VARIANT_BOOL.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030001)] [return: MarshalAs(UnmanagedType.BStr)]
        string FCase([In, MarshalAs(UnmanagedType.BStr)] string sTexto, [In] bool bTudoMinuscAntes = true);
        /// <summary>
        /// vSeculo is an optional in/out VARIANT. An omitted argument reaches the callee as the
        /// missing-parameter marker, and a supplied variable may come back changed.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030002)] [return: MarshalAs(UnmanagedType.BStr)]
        string ForDcob([In, MarshalAs(UnmanagedType.Struct)] object Data, [MarshalAs(UnmanagedType.Struct), In, Out, Optional] ref object vSeculo);
        /// <summary>
        /// sData is a VARIANT, so a date, a string or a number can be passed without conversion on
        /// the managed side.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030003)] [return: MarshalAs(UnmanagedType.BStr)]
        string ForData([MarshalAs(UnmanagedType.Struct), In] object sData, [In] bool bSemBarras = false);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030004)] [return: MarshalAs(UnmanagedType.BStr)]
        string ForHora([In, MarshalAs(UnmanagedType.Struct)] object Hora, [In] bool NoSeconds = false);
        /// <summary>
        /// Unlike the other optional VARIANTs here, sStrReplace carries DefaultParameterValue("").
        /// An omitted replacement therefore arrives as an empty string, not as the missing marker.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030005)] [return: MarshalAs(UnmanagedType.BStr)]
        string StrTran([In, MarshalAs(UnmanagedType.Struct)] object sStrInicial, [In, MarshalAs(UnmanagedType.Struct)] object sStrSearch, [In, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.Struct)] object sStrReplace);
        /// <summary>
        /// b1Let is optional but passed by reference. When the caller supplies a variable, the
        /// value the callee writes back lands in it, and an omitted argument starts as false.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030006)] [return: MarshalAs(UnmanagedType.BStr)]
        string FormataTexto([In, MarshalAs(UnmanagedType.BStr)] string sTexto, [Optional, DefaultParameterValue(false), In, Out] ref bool b1Let);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030007)]
        void SetaTituloAvisos([MarshalAs(UnmanagedType.BStr), In] string sTitulo);
        /// <summary>
        /// oControl is an optional VARIANT, so the message can be sent with or without an
        /// accompanying object.
        /// </summary>
        [DispId(0x60030008), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void Aviso([MarshalAs(UnmanagedType.BStr), In] string pMsg, [MarshalAs(UnmanagedType.Struct), In, Optional] object oControl);
        /// <summary>
        /// The error object is passed by reference as IDispatch, so the callee may replace or clear
        /// the caller's reference.
        /// </summary>
        [DispId(0x60030009), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SalvaErro([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oERRO);
        /// <summary>
        /// IDispatchConstant on an optional oERRO makes an omitted argument cross as a null
        /// dispatch pointer. sTitulo falls back to an empty string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003000a)]
        void TrataErro([In, MarshalAs(UnmanagedType.BStr)] string sRotina, [In, IDispatchConstant, MarshalAs(UnmanagedType.IDispatch), Optional] object oERRO, [In, MarshalAs(UnmanagedType.BStr)] string sTitulo = "");
        /// <summary>
        /// Both arguments are required here. Unlike TrataErro, sRotina is a VARIANT rather than a
        /// BSTR.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003000b)]
        void GravaLog([MarshalAs(UnmanagedType.Struct), In] object sRotina, [MarshalAs(UnmanagedType.IDispatch), In] object oERRO);
        /// <summary>
        /// The result is a 16-bit signed value, wider than the byte returned by CalculaDigito11.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003000c)]
        short CalculaDigito10([MarshalAs(UnmanagedType.Struct), In] object Numero);
        /// <summary>
        /// The result is a VARIANT, so its runtime type depends on the callee. bNumerico defaults
        /// to true when omitted.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003000d)] [return: MarshalAs(UnmanagedType.Struct)]
        object TiraMascara([MarshalAs(UnmanagedType.Struct), In] object sValor, [In, DefaultParameterValue(true), Optional] bool bNumerico, [Optional, In, MarshalAs(UnmanagedType.BStr)] string sMask);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003000e)] [return: MarshalAs(UnmanagedType.Struct)]
        object NomeDoMes([MarshalAs(UnmanagedType.Struct), In] object iMes);
        /// <summary>
        /// lvwLista and aElementos are by-reference, so the callee receives the caller's own
        /// variables. The array crosses as a SAFEARRAY. Key, Tag and Icon are optional in/out
        /// VARIANTs.
        /// </summary>
        [DispId(0x6003000f), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void AdicionaListView([Out, In, MarshalAs(UnmanagedType.IDispatch)] ref object lvwLista, [Out, In] ref Array aElementos, [Out, MarshalAs(UnmanagedType.Struct), Optional, In] ref object Key, [Optional, Out, In, MarshalAs(UnmanagedType.Struct)] ref object Tag, [Out, Optional, In, MarshalAs(UnmanagedType.Struct)] ref object Icon);
        /// <summary>
        /// iIndice is an in/out short that defaults to 0. The two trailing strings default to
        /// "item" and "itens" whenever the caller leaves them out.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030010)]
        void AdicionaListView2([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object lvwLista, [In, Out] ref Array aElementos, [Out, Optional, DefaultParameterValue((short) 0), In] ref short iIndice, [MarshalAs(UnmanagedType.IDispatch), Out, Optional, In] ref object fForm, [In] bool bMontaStatus = false, [MarshalAs(UnmanagedType.BStr), In] string s1ocor = "item", [MarshalAs(UnmanagedType.BStr), In] string sVariasOcor = "itens");
        [DispId(0x60030011), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [return: MarshalAs(UnmanagedType.Struct)]
        object NomeGenerico([MarshalAs(UnmanagedType.Struct), In] object txt);
        /// <summary>
        /// The result is a VARIANT. sNomeProduto is an optional in/out string that the callee may
        /// fill in alongside it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030012)] [return: MarshalAs(UnmanagedType.Struct)]
        object FileVersion([MarshalAs(UnmanagedType.BStr), In] string sArq, [MarshalAs(UnmanagedType.BStr), Out, Optional, In] ref string sNomeProduto);
        [DispId(0x60030013), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SetaReadOnlyForm([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oForm);
        /// <summary>
        /// This is a read-only property whose getter returns an interface pointer wrapped as
        /// CSysCom. Its getter occupies a vtable slot at this position between methods.
        /// </summary>
        [DispId(0x68030000)]
        CSysCom pSysComInterno { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x68030000)] [return: MarshalAs(UnmanagedType.Interface)] get; }
        [DispId(0x60030014), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [return: MarshalAs(UnmanagedType.Struct)]
        object FileDescription([In, MarshalAs(UnmanagedType.BStr)] string sArq);
        /// <summary>
        /// The return and style types come from the VBA type library. The message and title are
        /// VARIANTs, and both Botoes and vTitulo may be omitted.
        /// </summary>
        [DispId(0x60030015), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        VbMsgBoxResult MsgBox([MarshalAs(UnmanagedType.Struct), In] object vMensagem, [Optional, In] VbMsgBoxStyle Botoes, [Optional, In, MarshalAs(UnmanagedType.Struct)] object vTitulo);
        /// <summary>
        /// Takes the error's code, description and source as three separate VARIANTs, where
        /// TrataErro takes a single dispatch object. sTituloJanela defaults to an empty string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030016)]
        void TrataErro2([MarshalAs(UnmanagedType.BStr), In] string sRotina, [MarshalAs(UnmanagedType.Struct), In] object vCodErro, [MarshalAs(UnmanagedType.Struct), In] object vDescrErro, [In, MarshalAs(UnmanagedType.Struct)] object vOrigErro, [MarshalAs(UnmanagedType.BStr), In] string sTituloJanela = "");
        /// <summary>
        /// The result is a VARIANT. When omitted, the week and first-week arguments default to
        /// vbSunday and vbFirstJan1 from the VBA enums.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030017)] [return: MarshalAs(UnmanagedType.Struct)]
        object Format([MarshalAs(UnmanagedType.Struct), In] object Expressao, [MarshalAs(UnmanagedType.Struct), In, Optional] object Formato, [In] VbDayOfWeek PrimeiroDiaDaSemana = VbDayOfWeek.vbSunday, [In] VbFirstWeekOfYear PrimeiraSemanaDoAno = VbFirstWeekOfYear.vbFirstJan1);
        /// <summary>
        /// All three strings are required and passed in/out, so the caller must supply variables
        /// that the callee may overwrite in one call.
        /// </summary>
        [DispId(0x60030018), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void FileInformation([MarshalAs(UnmanagedType.BStr), In] string sArq, [MarshalAs(UnmanagedType.BStr), In, Out] ref string sVersao, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sNomeProduto, [Out, In, MarshalAs(UnmanagedType.BStr)] ref string sDescricao);
        /// <summary>
        /// The result is an IDispatch pointer returned as a plain object, so the managed side can
        /// only use it late-bound or cast it to a known interface.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003001A)] [return: MarshalAs(UnmanagedType.IDispatch)]
        object CreateCAutoModulosOffLine();
        /// <summary>
        /// All three printer strings are required BSTRs.
        /// </summary>
        [DispId(0x6003001f), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SetaImpressoraSistema([MarshalAs(UnmanagedType.BStr), In] string sDeviceName, [In, MarshalAs(UnmanagedType.BStr)] string sDriverName, [In, MarshalAs(UnmanagedType.BStr)] string sPort);
        /// <summary>
        /// Although the DispIds of these three getters descend, the vtable binding follows
        /// declaration order: device, then driver, then port.
        /// </summary>
        [DispId(0x6803001D)]
        string pPrinterDevice { [DispId(0x6803001D), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        [DispId(0x6803001C)]
        string pPrinterDriver { [DispId(0x6803001C), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        [DispId(0x6803001B)]
        string pPrinterPort { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6803001B)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        /// <summary>
        /// Has the same error-field shape as TrataErro2 but no window-title argument.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030020)]
        void GravaLog2([MarshalAs(UnmanagedType.BStr), In] string sRotina, [MarshalAs(UnmanagedType.Struct), In] object vCodErro, [In, MarshalAs(UnmanagedType.Struct)] object vDescrErro, [In, MarshalAs(UnmanagedType.Struct)] object vOrigErro);
        [DispId(0x60030022), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool CarregaDGID109();
        /// <summary>
        /// The result crosses as a single byte, so it is limited to 0 to 255.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030023)]
        byte CalculaDigito11([MarshalAs(UnmanagedType.Struct), In] object Numero);
        /// <summary>
        /// oUser crosses as a VARIANT and the result comes back as an IDispatch pointer.
        /// </summary>
        [DispId(0x60030027), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [return: MarshalAs(UnmanagedType.IDispatch)]
        object RetornaUserControl([MarshalAs(UnmanagedType.Struct), In] object oUser);
        /// <summary>
        /// bTituloComNumero defaults to true. Both other arguments are VARIANTs, so numbers or
        /// strings can be passed.
        /// </summary>
        [DispId(0x6003002b), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [return: MarshalAs(UnmanagedType.BStr)]
        string FormataProtocolo([MarshalAs(UnmanagedType.Struct), In] object vTipoProtocolo, [MarshalAs(UnmanagedType.Struct), In] object vNroProtocolo, [In] bool bTituloComNumero = true);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003002c)]
        void AbrirPaginaInternet([In, MarshalAs(UnmanagedType.BStr)] string sEndereco, [In] bool bFontUnderline = true);
        [DispId(0x6003002e), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool SendMail([MarshalAs(UnmanagedType.BStr), In] string sWindow, [MarshalAs(UnmanagedType.BStr), In] string sAssunto, [MarshalAs(UnmanagedType.BStr), In] string sMsg);
        /// <summary>
        /// The return type is verWin. All three out values are optional and by reference, so a
        /// caller may collect any of them, and lPlataforma is a 32-bit integer.
        /// </summary>
        [DispId(0x60030030), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        verWin VersaoWindows([Optional, Out, In, MarshalAs(UnmanagedType.BStr)] ref string sNro, [Optional, Out, In, MarshalAs(UnmanagedType.BStr)] ref string sNome, [Out, Optional, In] ref int lPlataforma);
        /// <summary>
        /// The control is passed by reference as IDispatch, so the callee may replace the caller's
        /// reference.
        /// </summary>
        [DispId(0x60030033), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void ImprimirRTF([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oRichTextBox);
        /// <summary>
        /// Pic is passed by value as IDispatch, so the caller's reference cannot be replaced.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030036)]
        void ImprimirPicture([MarshalAs(UnmanagedType.IDispatch), In] object Pic);
        /// <summary>
        /// sArquivos crosses by reference as a SAFEARRAY. The bool result reports the outcome to
        /// the caller.
        /// </summary>
        [DispId(0x60030037), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool Zipar([MarshalAs(UnmanagedType.BStr), In] string sArquivoZip, [In, Out] ref Array sArquivos);
        [DispId(0x60030039), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [return: MarshalAs(UnmanagedType.BStr)]
        string ForDCompCob([MarshalAs(UnmanagedType.Struct), In] object DataCompet);
        /// <summary>
        /// bSemBarras defaults to false when omitted, as in ForData.
        /// </summary>
        [DispId(0x6003003a), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [return: MarshalAs(UnmanagedType.BStr)]
        string ForCompetencia([MarshalAs(UnmanagedType.Struct), In] object sDataCompet, [In] bool bSemBarras = false);
        /// <summary>
        /// The result is an untyped System.Array built from a SAFEARRAY, so callers must cast it to
        /// the element type they expect.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003003d)]
        Array DecodeBase64([In, MarshalAs(UnmanagedType.BStr)] string iStrbase64);
        /// <summary>
        /// The input array is passed by reference, so the callee may replace the caller's array
        /// variable.
        /// </summary>
        [DispId(0x6003003e), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [return: MarshalAs(UnmanagedType.BStr)]
        string EncodeBase64([In, Out] ref Array bytImagem);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030041)] [return: MarshalAs(UnmanagedType.BStr)]
        string XMLToText([MarshalAs(UnmanagedType.BStr), In] string sXML);
    }
}
