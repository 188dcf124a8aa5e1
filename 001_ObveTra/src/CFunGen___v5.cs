/*
 * Declares a COM interface that managed code uses to call into an external COM object; it holds no
 * logic or state of its own, and every call crosses the interop boundary. Strings travel as BSTRs,
 * parameters marked Struct as VARIANTs, and parameters marked IDispatch as dispatch pointers.
 * Array parameters and returns travel as SAFEARRAYs, and VBA enums travel as their integer values.
 * The interface itself does not set any order in which its members must be called.
 */
using VBA;
using SHDocVw;
using System;
using System.Runtime.InteropServices;
using System.Runtime.CompilerServices;

namespace ObveTra
{
    /// <summary>
    /// ComImport with this GUID means the runtime gets the interface by QueryInterface on the COM
    /// object when code casts to this type, so changing the GUID makes that cast fail. With no
    /// InterfaceType attribute the interface is treated as dual, so vtable slots follow declaration
    /// order after the IDispatch slots. Reordering, inserting or removing members shifts those
    /// slots and makes early-bound calls land on the wrong method.
    /// </summary>
    [TypeLibType(16)]
    [Guid("360BC85F-3945-4C5E-9ABE-A221300398C5")]
    [ComImport]
    public interface CFunGen___v5
    {
        /// <summary>
        /// InternalCall with no body lets the runtime route the call to the COM object. The bool
        /// crosses as a VARIANT_BOOL. The default of true is compiled into each call site, so
        /// changing it affects only recompiled callers.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809345)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string FCase([In][MarshalAs(UnmanagedType.BStr)] string sTexto, [In] bool bTudoMinuscAntes = true);

        /// <summary>
        /// Because vSeculo is an optional ref VARIANT on a COM interface, C# lets callers omit it.
        /// The compiler then passes Type.Missing in a temporary, and any value the callee writes
        /// back is lost.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809346)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string ForDcob([In][MarshalAs(UnmanagedType.Struct)] object Data, [In][Out][Optional][MarshalAs(UnmanagedType.Struct)] ref object vSeculo);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809347)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string ForData([In][MarshalAs(UnmanagedType.Struct)] object sData, [In] bool bSemBarras = false);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809348)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string ForHora([In][MarshalAs(UnmanagedType.Struct)] object Hora, [In] bool NoSeconds = false);

        /// <summary>
        /// When sStrReplace is omitted, the call site supplies the default, an empty string wrapped
        /// in a VARIANT, rather than Type.Missing.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809349)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string StrTran([In][MarshalAs(UnmanagedType.Struct)] object sStrInicial, [In][MarshalAs(UnmanagedType.Struct)] object sStrSearch, [In][Optional][DefaultParameterValue("")][MarshalAs(UnmanagedType.Struct)] object sStrReplace);

        /// <summary>
        /// The caller may omit b1Let: the compiler passes false in a temporary. A caller that
        /// passes its own variable sees any change the callee makes to it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809350)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string FormataTexto([In][MarshalAs(UnmanagedType.BStr)] string sTexto, [In][Out][Optional][DefaultParameterValue(false)] ref bool b1Let);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809351)]
        void SetaTituloAvisos([In][MarshalAs(UnmanagedType.BStr)] string sTitulo);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809352)]
        void Aviso([In][MarshalAs(UnmanagedType.BStr)] string pMsg, [In][Optional][MarshalAs(UnmanagedType.Struct)] object oControl);

        /// <summary>
        /// oERRO is passed by reference as an IDispatch pointer, so the callee may replace the
        /// object the caller's variable refers to.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809353)]
        void SalvaErro([In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object oERRO);

        /// <summary>
        /// Because oERRO carries IDispatchConstant, omitting it makes the compiler pass a
        /// DispatchWrapper around null. It therefore arrives as a null dispatch pointer rather than
        /// as a missing VARIANT.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809354)]
        void TrataErro([In][MarshalAs(UnmanagedType.BStr)] string sRotina, [Optional][In][MarshalAs(UnmanagedType.IDispatch)][IDispatchConstant] object oERRO, [In][MarshalAs(UnmanagedType.BStr)] string sTitulo = "");

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809355)]
        void GravaLog([In][MarshalAs(UnmanagedType.Struct)] object sRotina, [In][MarshalAs(UnmanagedType.IDispatch)] object oERRO);

        /// <summary>
        /// Both check-digit methods take the number as a VARIANT, so a string or a numeric value
        /// can be passed. This one returns a 16-bit short, while CalculaDigito11 returns a byte.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809356)]
        short CalculaDigito10([In][MarshalAs(UnmanagedType.Struct)] object Numero);

        /// <summary>
        /// bNumerico defaults to true through DefaultParameterValue. sMask has no default, so an
        /// omitted mask is sent as the type's default value. The result is a VARIANT whose runtime
        /// type the caller must check.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809357)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object TiraMascara([In][MarshalAs(UnmanagedType.Struct)] object sValor, [In][Optional][DefaultParameterValue(true)] bool bNumerico, [In][Optional][MarshalAs(UnmanagedType.BStr)] string sMask);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809358)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object NomeDoMes([In][MarshalAs(UnmanagedType.Struct)] object iMes);

        /// <summary>
        /// aElementos is a ref SAFEARRAY and lvwLista a ref dispatch pointer. Key, Tag and Icon are
        /// optional ref VARIANTs, and any of them may be omitted and sent as Type.Missing.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809359)]
        void AdicionaListView(
            [In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object lvwLista,
            [In][Out] ref Array aElementos,
            [Optional][In][Out][MarshalAs(UnmanagedType.Struct)] ref object Key,
            [Optional][In][Out][MarshalAs(UnmanagedType.Struct)] ref object Tag,
            [Optional][In][Out][MarshalAs(UnmanagedType.Struct)] ref object Icon);

        /// <summary>
        /// When omitted, iIndice is 0 and bMontaStatus is false. The two string defaults, "item"
        /// and "itens", are compiled into callers that leave them out.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809360)]
        void AdicionaListView2(
            [In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object lvwLista,
            [In][Out] ref Array aElementos,
            [Optional][In][Out][DefaultParameterValue((short)0)] ref short iIndice,
            [Optional][In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object fForm,
            [In] bool bMontaStatus = false,
            [In][MarshalAs(UnmanagedType.BStr)] string s1ocor = "item",
            [In][MarshalAs(UnmanagedType.BStr)] string sVariasOcor = "itens");

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809361)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object NomeGenerico([In][MarshalAs(UnmanagedType.Struct)] object txt);

        /// <summary>
        /// sNomeProduto is an optional in/out BSTR. If the caller omits it, anything the callee
        /// writes to it goes to a compiler temporary and is discarded.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809362)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object FileVersion([In][MarshalAs(UnmanagedType.BStr)] string sArq, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string sNomeProduto);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809363)]
        void SetaReadOnlyForm([In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object oForm);

        /// <summary>
        /// The property and its getter share one DispId, which must match the COM object's. Because
        /// there is no setter, managed code can read the reference but cannot assign it through
        /// this interface.
        /// </summary>
        [DispId(1745027072)]
        CSysCom pSysComInterno
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027072)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809364)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object FileDescription([In][MarshalAs(UnmanagedType.BStr)] string sArq);

        /// <summary>
        /// Botoes is an optional enum with no default value, so an omitted style is sent as the
        /// zero value of VbMsgBoxStyle. An omitted vTitulo is sent as Type.Missing.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809365)]
        VbMsgBoxResult MsgBox([In][MarshalAs(UnmanagedType.Struct)] object vMensagem, [In][Optional] VbMsgBoxStyle Botoes, [In][Optional][MarshalAs(UnmanagedType.Struct)] object vTitulo);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809366)]
        void TrataErro2([In][MarshalAs(UnmanagedType.BStr)] string sRotina, [In][MarshalAs(UnmanagedType.Struct)] object vCodErro, [In][MarshalAs(UnmanagedType.Struct)] object vDescrErro, [In][MarshalAs(UnmanagedType.Struct)] object vOrigErro, [In][MarshalAs(UnmanagedType.BStr)] string sTituloJanela = "");

        /// <summary>
        /// When the last two arguments are left out, the defaults vbSunday and vbFirstJan1 are
        /// baked in at the call site.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809367)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object Format([In][MarshalAs(UnmanagedType.Struct)] object Expressao, [In][Optional][MarshalAs(UnmanagedType.Struct)] object Formato, [In] VbDayOfWeek PrimeiroDiaDaSemana = VbDayOfWeek.vbSunday, [In] VbFirstWeekOfYear PrimeiraSemanaDoAno = VbFirstWeekOfYear.vbFirstJan1);

        /// <summary>
        /// All three strings are in/out BSTRs, so callers must pass assignable variables, and the
        /// callee may replace their contents.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809368)]
        void FileInformation([In][MarshalAs(UnmanagedType.BStr)] string sArq, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string sVersao, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string sNomeProduto, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string sDescricao);

        /// <summary>
        /// The returned object is a bare dispatch pointer with no declared interface. Callers must
        /// cast it to a known interface or use late binding.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809370)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        object CreateCAutoModulosOffLine();

        /// <summary>
        /// The three strings are passed in only, as separate BSTRs; this interface gives no way to
        /// read them back except through the printer properties below.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809375)]
        void SetaImpressoraSistema([In][MarshalAs(UnmanagedType.BStr)] string sDeviceName, [In][MarshalAs(UnmanagedType.BStr)] string sDriverName, [In][MarshalAs(UnmanagedType.BStr)] string sPort);

        /// <summary>
        /// The three printer properties are get-only here, each with its own DispId, so none of
        /// them can be assigned from managed code through this interface.
        /// </summary>
        [DispId(1745027101)]
        string pPrinterDevice
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027101)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }

        [DispId(1745027100)]
        string pPrinterDriver
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027100)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }

        [DispId(1745027099)]
        string pPrinterPort
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027099)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809376)]
        void GravaLog2([In][MarshalAs(UnmanagedType.BStr)] string sRotina, [In][MarshalAs(UnmanagedType.Struct)] object vCodErro, [In][MarshalAs(UnmanagedType.Struct)] object vDescrErro, [In][MarshalAs(UnmanagedType.Struct)] object vOrigErro);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809378)]
        bool CarregaDGID109();

        /// <summary>
        /// The return is a single unsigned byte, so the digit arrives in the range 0 to 255.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809379)]
        byte CalculaDigito11([In][MarshalAs(UnmanagedType.Struct)] object Numero);

        /// <summary>
        /// oUser goes in as a VARIANT and the result comes back as a dispatch pointer.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809383)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        object RetornaUserControl([In][MarshalAs(UnmanagedType.Struct)] object oUser);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809387)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string FormataProtocolo([In][MarshalAs(UnmanagedType.Struct)] object vTipoProtocolo, [In][MarshalAs(UnmanagedType.Struct)] object vNroProtocolo, [In] bool bTituloComNumero = true);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809388)]
        void AbrirPaginaInternet([In][MarshalAs(UnmanagedType.BStr)] string sEndereco, [In] bool bFontUnderline = true);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809390)]
        bool SendMail([In][MarshalAs(UnmanagedType.BStr)] string sWindow, [In][MarshalAs(UnmanagedType.BStr)] string sAssunto, [In][MarshalAs(UnmanagedType.BStr)] string sMsg);

        /// <summary>
        /// All three arguments are optional in/out references, so a caller can ask for just the
        /// return value or also collect the values written into sNro, sNome and lPlataforma.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809392)]
        verWin VersaoWindows([In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string sNro, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string sNome, [In][Out][Optional] ref int lPlataforma);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809395)]
        void ImprimirRTF([In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object oRichTextBox);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809398)]
        void ImprimirPicture([In][MarshalAs(UnmanagedType.IDispatch)] object Pic);

        /// <summary>
        /// sArquivos is a ref SAFEARRAY, so the callee may replace the caller's array. The bool
        /// result crosses as a VARIANT_BOOL.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809399)]
        bool Zipar([In][MarshalAs(UnmanagedType.BStr)] string sArquivoZip, [In][Out] ref Array sArquivos);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809401)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string ForDCompCob([In][MarshalAs(UnmanagedType.Struct)] object DataCompet);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809402)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string ForCompetencia([In][MarshalAs(UnmanagedType.Struct)] object sDataCompet, [In] bool bSemBarras = false);

        /// <summary>
        /// The result is a SAFEARRAY surfaced as System.Array, so callers must check its element
        /// type and bounds before casting it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809405)]
        Array DecodeBase64([In][MarshalAs(UnmanagedType.BStr)] string iStrbase64);

        /// <summary>
        /// bytImagem is passed by reference, so the caller needs an assignable Array variable even
        /// though only a string comes back.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809406)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string EncodeBase64([In][Out] ref Array bytImagem);

        /// <summary>
        /// Takes one BSTR and returns one BSTR, with no optional parameters.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809409)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string XMLToText([In][MarshalAs(UnmanagedType.BStr)] string sXML);
    }
}
