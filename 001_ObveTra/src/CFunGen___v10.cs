/*
 * Declares the COM interface identified by the GUID below so that managed code can call an
 * unmanaged component through it. Nothing here has a C# body: every method and getter is marked
 * InternalCall with Runtime code type, so the interop layer forwards each call to the COM object.
 * Arguments cross the boundary according to each MarshalAs: strings go as BSTR, object parameters
 * as VARIANT, IDispatch parameters as automation object pointers, and Array as SAFEARRAY. Ref
 * parameters marshal in both directions, so the callee may write back. The interface exposes
 * pSysComInterno and the three printer values only through getters.
 */
using System;
using System.Runtime.InteropServices;
using System.Runtime.CompilerServices;

namespace ObveTra
{
    /// <summary>
    /// ComImport with no InterfaceType attribute makes this a dual interface, so early-bound calls
    /// go through vtable slots in declaration order. Reordering, inserting or removing a member
    /// here shifts every later slot and sends calls to the wrong native method. DispId values only
    /// steer late-bound IDispatch calls. FHidden marks the type as hidden from type-library
    /// browsers.
    /// </summary>
    [ComImport, Guid("0B216FBF-6F06-4A07-B254-E46571D80428"), TypeLibType(TypeLibTypeFlags.FHidden)]
    public interface CFunGen___v10
    {
        /// <summary>
        /// The BSTR result is converted to a managed string. The bool travels as VARIANT_BOOL, and
        /// C# supplies true when the caller omits it.
        /// </summary>
        [DispId(1610809345)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string FCase([In][MarshalAs(UnmanagedType.BStr)] string sTexto, [In] bool bTudoMinuscAntes = true);
        /// <summary>
        /// Data is a VARIANT, so any boxed value can be sent. vSeculo is optional and in/out: when
        /// omitted through C#'s COM rules it reaches the component as Type.Missing, and any value
        /// written to it is copied back to the caller's variable.
        /// </summary>
        [DispId(1610809346)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string ForDcob([In][MarshalAs(UnmanagedType.Struct)] object Data, [In][Out][MarshalAs(UnmanagedType.Struct), Optional] ref object vSeculo);
        /// <summary>
        /// sData is a VARIANT rather than a string, so dates, strings or numbers may all be passed;
        /// bSemBarras defaults to false.
        /// </summary>
        [DispId(1610809347)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string ForData([In][MarshalAs(UnmanagedType.Struct)] object sData, [In] bool bSemBarras = false);
        [DispId(1610809348)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string ForHora([In][MarshalAs(UnmanagedType.Struct)] object Hora, [In] bool NoSeconds = false);
        /// <summary>
        /// All three inputs are VARIANTs. sStrReplace carries a DefaultParameterValue of "", so a
        /// two-argument call sends that string rather than Type.Missing.
        /// </summary>
        [DispId(1610809349)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string StrTran([In][MarshalAs(UnmanagedType.Struct)] object sStrInicial, [In][MarshalAs(UnmanagedType.Struct)] object sStrSearch, [In][MarshalAs(UnmanagedType.Struct), Optional, DefaultParameterValue("")] object sStrReplace);
        /// <summary>
        /// b1Let is a ref bool defaulting to false. When a C# caller omits ref or the argument, the
        /// compiler passes a temporary, so anything the component writes back to it is discarded.
        /// </summary>
        [DispId(1610809350)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string FormataTexto([In][MarshalAs(UnmanagedType.BStr)] string sTexto, [In][Out][Optional, DefaultParameterValue(false)] ref bool b1Let);
        [DispId(1610809351)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void SetaTituloAvisos([In][MarshalAs(UnmanagedType.BStr)] string sTitulo);
        /// <summary>
        /// oControl is an optional VARIANT, so omitting it sends Type.Missing, not null.
        /// </summary>
        [DispId(1610809352)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void Aviso([In][MarshalAs(UnmanagedType.BStr)] string pMsg, [In][MarshalAs(UnmanagedType.Struct), Optional] object oControl);
        /// <summary>
        /// oERRO is passed by reference as an IDispatch pointer, so the component may replace the
        /// object held in the caller's variable.
        /// </summary>
        [DispId(1610809353)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void SalvaErro([In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object oERRO);
        /// <summary>
        /// oERRO is optional and tagged IDispatchConstant, so its recorded default is an IDispatch
        /// constant; sTitulo defaults to "".
        /// </summary>
        [DispId(1610809354)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void TrataErro([In][MarshalAs(UnmanagedType.BStr)] string sRotina, [In][MarshalAs(UnmanagedType.IDispatch), Optional, IDispatchConstant] object oERRO, [In][MarshalAs(UnmanagedType.BStr)] string sTitulo = "");
        /// <summary>
        /// Unlike TrataErro, sRotina here is a VARIANT rather than a BSTR, and oERRO is required.
        /// </summary>
        [DispId(1610809355)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void GravaLog([In][MarshalAs(UnmanagedType.Struct)] object sRotina, [In][MarshalAs(UnmanagedType.IDispatch)] object oERRO);
        /// <summary>
        /// Returns a 16-bit COM short, whereas CalculaDigito11 further down returns an unsigned
        /// byte limited to 0–255; both take their number as a VARIANT.
        /// </summary>
        [DispId(1610809356)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        short CalculaDigito10([In][MarshalAs(UnmanagedType.Struct)] object Numero);
        /// <summary>
        /// The VARIANT result arrives as a boxed object whose runtime type callers must check.
        /// bNumerico defaults to true, while sMask is an optional BSTR with no default value, so C#
        /// passes null when it is omitted.
        /// </summary>
        [DispId(1610809357)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object TiraMascara([In][MarshalAs(UnmanagedType.Struct)] object sValor, [In][Optional, DefaultParameterValue(true)] bool bNumerico, [In][MarshalAs(UnmanagedType.BStr), Optional] string sMask);
        [DispId(1610809358)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object NomeDoMes([In][MarshalAs(UnmanagedType.Struct)] object iMes);
        /// <summary>
        /// Every parameter is ref, so the component may replace the list object, the SAFEARRAY of
        /// elements and each optional VARIANT in the caller's variables.
        /// </summary>
        [DispId(1610809359)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void AdicionaListView([In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object lvwLista, [In][Out] ref Array aElementos, [In][Out][MarshalAs(UnmanagedType.Struct), Optional] ref object Key, [In][Out][MarshalAs(UnmanagedType.Struct), Optional] ref object Tag, [In][Out][MarshalAs(UnmanagedType.Struct), Optional] ref object Icon);
        /// <summary>
        /// iIndice is a ref short defaulting to 0 and fForm is an optional IDispatch. bMontaStatus
        /// and the two trailing strings are by-value defaults that C# fills in when they are
        /// omitted.
        /// </summary>
        [DispId(1610809360)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void AdicionaListView2([In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object lvwLista, [In][Out] ref Array aElementos, [In][Out][Optional, DefaultParameterValue((short)0)] ref short iIndice, [In][Out][MarshalAs(UnmanagedType.IDispatch), Optional] ref object fForm, [In] bool bMontaStatus = false, [In][MarshalAs(UnmanagedType.BStr)] string s1ocor = "item", [In][MarshalAs(UnmanagedType.BStr)] string sVariasOcor = "itens");
        [DispId(1610809361)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object NomeGenerico([In][MarshalAs(UnmanagedType.Struct)] object txt);
        /// <summary>
        /// sNomeProduto is an optional in/out BSTR, so the component can return a second string
        /// beside the VARIANT result.
        /// </summary>
        [DispId(1610809362)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object FileVersion([In][MarshalAs(UnmanagedType.BStr)] string sArq, [In][Out][MarshalAs(UnmanagedType.BStr), Optional] ref string sNomeProduto);
        [DispId(1610809363)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void SetaReadOnlyForm([In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object oForm);
        /// <summary>
        /// This read-only property's getter occupies the vtable slot between SetaReadOnlyForm and
        /// FileDescription. It returns a COM interface pointer wrapped as CSysCom, and its DispId
        /// is repeated on the getter itself.
        /// </summary>
        [DispId(1745027072)]
        CSysCom pSysComInterno { [DispId(1745027072)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [return: MarshalAs(UnmanagedType.Interface)] get; }
        [DispId(1610809364)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object FileDescription([In][MarshalAs(UnmanagedType.BStr)] string sArq);
        /// <summary>
        /// Botoes is optional with no DefaultParameterValue, so an omitted value arrives as the
        /// enum's zero value. vTitulo is an optional VARIANT, and the result maps onto VBA's
        /// VbMsgBoxResult enum.
        /// </summary>
        [DispId(1610809365)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        VBA.VbMsgBoxResult MsgBox([In][MarshalAs(UnmanagedType.Struct)] object vMensagem, [In][Optional] VBA.VbMsgBoxStyle Botoes, [In][MarshalAs(UnmanagedType.Struct), Optional] object vTitulo);
        [DispId(1610809366)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void TrataErro2([In][MarshalAs(UnmanagedType.BStr)] string sRotina, [In][MarshalAs(UnmanagedType.Struct)] object vCodErro, [In][MarshalAs(UnmanagedType.Struct)] object vDescrErro, [In][MarshalAs(UnmanagedType.Struct)] object vOrigErro, [In][MarshalAs(UnmanagedType.BStr)] string sTituloJanela = "");
        /// <summary>
        /// The enum parameters default to vbSunday and vbFirstJan1. Formato is an optional VARIANT,
        /// so omitting it sends Type.Missing; the result is a VARIANT.
        /// </summary>
        [DispId(1610809367)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object Format([In][MarshalAs(UnmanagedType.Struct)] object Expressao, [In][MarshalAs(UnmanagedType.Struct), Optional] object Formato, [In] VBA.VbDayOfWeek PrimeiroDiaDaSemana = VBA.VbDayOfWeek.vbSunday, [In] VBA.VbFirstWeekOfYear PrimeiraSemanaDoAno = VBA.VbFirstWeekOfYear.vbFirstJan1);
        /// <summary>
        /// Results come back only through the three ref BSTRs. A call that drops ref through C#'s
        /// COM shortcut gets temporaries and loses every written value.
        /// </summary>
        [DispId(1610809368)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void FileInformation([In][MarshalAs(UnmanagedType.BStr)] string sArq, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string sVersao, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string sNomeProduto, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string sDescricao);
        /// <summary>
        /// Returns an IDispatch pointer typed only as object, so callers reach its members through
        /// dynamic or late binding unless they cast it to a known interface.
        /// </summary>
        [DispId(1610809370)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        object CreateCAutoModulosOffLine();
        /// <summary>
        /// All three strings are required BSTRs; nothing is returned.
        /// </summary>
        [DispId(1610809375)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void SetaImpressoraSistema([In][MarshalAs(UnmanagedType.BStr)] string sDeviceName, [In][MarshalAs(UnmanagedType.BStr)] string sDriverName, [In][MarshalAs(UnmanagedType.BStr)] string sPort);
        /// <summary>
        /// The three printer getters are declared in descending DispId order, but their vtable
        /// slots follow declaration order, not the ids.
        /// </summary>
        [DispId(1745027101)]
        string pPrinterDevice { [DispId(1745027101)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        [DispId(1745027100)]
        string pPrinterDriver { [DispId(1745027100)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        [DispId(1745027099)]
        string pPrinterPort { [DispId(1745027099)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        [DispId(1610809376)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void GravaLog2([In][MarshalAs(UnmanagedType.BStr)] string sRotina, [In][MarshalAs(UnmanagedType.Struct)] object vCodErro, [In][MarshalAs(UnmanagedType.Struct)] object vDescrErro, [In][MarshalAs(UnmanagedType.Struct)] object vOrigErro);
        /// <summary>
        /// Takes no arguments; the VARIANT_BOOL result is converted to a managed bool.
        /// </summary>
        [DispId(1610809378)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        bool CarregaDGID109();
        [DispId(1610809379)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        byte CalculaDigito11([In][MarshalAs(UnmanagedType.Struct)] object Numero);
        [DispId(1610809383)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        object RetornaUserControl([In][MarshalAs(UnmanagedType.Struct)] object oUser);
        /// <summary>
        /// bTituloComNumero defaults to true; both identifying values travel as VARIANTs.
        /// </summary>
        [DispId(1610809387)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string FormataProtocolo([In][MarshalAs(UnmanagedType.Struct)] object vTipoProtocolo, [In][MarshalAs(UnmanagedType.Struct)] object vNroProtocolo, [In] bool bTituloComNumero = true);
        [DispId(1610809388)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void AbrirPaginaInternet([In][MarshalAs(UnmanagedType.BStr)] string sEndereco, [In] bool bFontUnderline = true);
        /// <summary>
        /// The three BSTR inputs are by value, and the VARIANT_BOOL result is converted to a
        /// managed bool.
        /// </summary>
        [DispId(1610809390)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        bool SendMail([In][MarshalAs(UnmanagedType.BStr)] string sWindow, [In][MarshalAs(UnmanagedType.BStr)] string sAssunto, [In][MarshalAs(UnmanagedType.BStr)] string sMsg);
        /// <summary>
        /// The three optional in/out parameters let the component hand back extra details alongside
        /// the verWin result. Omitting them through C#'s COM ref shortcut discards whatever it
        /// writes.
        /// </summary>
        [DispId(1610809392)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        verWin VersaoWindows([In][Out][Optional, MarshalAs(UnmanagedType.BStr)] ref string sNro, [In][Out][Optional, MarshalAs(UnmanagedType.BStr)] ref string sNome, [In][Out][Optional] ref int lPlataforma);
        /// <summary>
        /// oRichTextBox goes by reference as IDispatch, so the component may swap the caller's
        /// object.
        /// </summary>
        [DispId(1610809395)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void ImprimirRTF([In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object oRichTextBox);
        [DispId(1610809398)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void ImprimirPicture([In][MarshalAs(UnmanagedType.IDispatch)] object Pic);
        /// <summary>
        /// sArquivos is a SAFEARRAY passed by ref, so the component may resize or replace the
        /// caller's array before the bool result returns.
        /// </summary>
        [DispId(1610809399)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        bool Zipar([In][MarshalAs(UnmanagedType.BStr)] string sArquivoZip, [In][Out] ref Array sArquivos);
        [DispId(1610809401)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string ForDCompCob([In][MarshalAs(UnmanagedType.Struct)] object DataCompet);
        /// <summary>
        /// bSemBarras defaults to false, matching ForData above.
        /// </summary>
        [DispId(1610809402)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string ForCompetencia([In][MarshalAs(UnmanagedType.Struct)] object sDataCompet, [In] bool bSemBarras = false);
        /// <summary>
        /// Returns a SAFEARRAY surfaced as System.Array with no fixed element type, so callers must
        /// cast to the element type they expect.
        /// </summary>
        [DispId(1610809405)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        Array DecodeBase64([In][MarshalAs(UnmanagedType.BStr)] string iStrbase64);
        /// <summary>
        /// bytImagem is passed by ref, so the component may replace the caller's array reference
        /// during the call.
        /// </summary>
        [DispId(1610809406)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string EncodeBase64([In][Out] ref Array bytImagem);
        [DispId(1610809409)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string XMLToText([In][MarshalAs(UnmanagedType.BStr)] string sXML);
    }
}
