/*
 * Declares a managed projection of a COM interface. .NET code calls the COM object's methods and
 * reads its properties through runtime-generated wrappers, with no managed method bodies. Each
 * member carries a dispatch identifier and marshaling attributes that fix how arguments cross the
 * boundary: strings as BSTR, object parameters marked Struct as VARIANT, object parameters marked
 * IDispatch as dispatch pointers, and System.Array as SAFEARRAY. Parameters declared ref with In
 * and Out are copied back to the caller after the call returns. Optional and DefaultParameterValue
 * let callers omit trailing arguments; the recorded default or a missing-value marker is sent in
 * their place.
 */
namespace ObveTra
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    /// <summary>
    /// The Guid is the interface identifier the runtime uses when querying the COM object, so it
    /// must equal the server's IID. No InterfaceType attribute is given, so the interface is
    /// treated as dual. Member declaration order must therefore match the server's vtable order,
    /// and reordering or inserting members would misroute early-bound calls.
    /// </summary>
    [ComImport, TypeLibType(TypeLibTypeFlags.FHidden), Guid("6006084C-A702-11D7-AE46-0040A70482AC")]
    public interface CFunGen___v3
    {
        /// <summary>
        /// IDispatch::Invoke uses dispatch identifiers to select the member, so each value must
        /// match the server's. InternalCall with ComImport forwards the call to the COM object. The
        /// bool has no MarshalAs, so it crosses as a VARIANT_BOOL, and true is sent when it is
        /// omitted.
        /// </summary>
        [DispId(1610809345)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string FCase([In, MarshalAs(UnmanagedType.BStr)] string sTexto, [In] bool bTudoMinuscAntes = true);

        /// <summary>
        /// Data goes in as a VARIANT, so any value the server can convert is accepted. vSeculo is
        /// an optional in/out VARIANT: the server may overwrite the caller's variable, and it
        /// receives a missing-value marker when omitted.
        /// </summary>
        [DispId(1610809346)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string ForDcob([In, MarshalAs(UnmanagedType.Struct)] object Data, [In, Out, Optional, MarshalAs(UnmanagedType.Struct)] ref object vSeculo);

        [DispId(1610809347)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string ForData([In, MarshalAs(UnmanagedType.Struct)] object sData, [In] bool bSemBarras = false);

        [DispId(1610809348)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string ForHora([In, MarshalAs(UnmanagedType.Struct)] object Hora, [In] bool NoSeconds = false);

        /// <summary>
        /// sStrReplace becomes an empty string when omitted, while the first two VARIANT arguments
        /// must always be supplied.
        /// </summary>
        [DispId(1610809349)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string StrTran([In, MarshalAs(UnmanagedType.Struct)] object sStrInicial, [In, MarshalAs(UnmanagedType.Struct)] object sStrSearch, [In, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.Struct)] object sStrReplace);

        /// <summary>
        /// b1Let is an in/out VARIANT_BOOL defaulting to false; because it is passed by reference,
        /// whatever the server stores replaces the caller's value.
        /// </summary>
        [DispId(1610809350)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string FormataTexto([In, MarshalAs(UnmanagedType.BStr)] string sTexto, [In, Out, Optional, DefaultParameterValue(false)] ref bool b1Let);

        [DispId(1610809351)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SetaTituloAvisos([In, MarshalAs(UnmanagedType.BStr)] string sTitulo);

        /// <summary>
        /// oControl is optional; when omitted, the server receives a missing-value VARIANT rather
        /// than a null object.
        /// </summary>
        [DispId(1610809352)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Aviso([In, MarshalAs(UnmanagedType.BStr)] string pMsg, [In, Optional, MarshalAs(UnmanagedType.Struct)] object oControl);

        /// <summary>
        /// oERRO crosses as a dispatch pointer by reference, so the server can replace the object
        /// the caller holds.
        /// </summary>
        [DispId(1610809353)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SalvaErro([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oERRO);

        /// <summary>
        /// IDispatchConstant marks the default for an omitted oERRO as an IDispatch constant, and
        /// sTitulo falls back to an empty string, leaving sRotina as the only required argument.
        /// </summary>
        [DispId(1610809354)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void TrataErro([In, MarshalAs(UnmanagedType.BStr)] string sRotina, [In, Optional, MarshalAs(UnmanagedType.IDispatch), IDispatchConstant] object oERRO, [In, MarshalAs(UnmanagedType.BStr)] string sTitulo = "");

        /// <summary>
        /// Unlike TrataErro, both arguments are required here, and sRotina is a VARIANT rather than
        /// a BSTR.
        /// </summary>
        [DispId(1610809355)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void GravaLog([In, MarshalAs(UnmanagedType.Struct)] object sRotina, [In, MarshalAs(UnmanagedType.IDispatch)] object oERRO);

        /// <summary>
        /// The result is a 16-bit integer, while CalculaDigito11 further down returns a single
        /// byte, so callers must not assume the two share a range.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809356)]
        short CalculaDigito10([In, MarshalAs(UnmanagedType.Struct)] object Numero);

        /// <summary>
        /// bNumerico defaults to true and sMask is an optional BSTR; the result is a VARIANT whose
        /// runtime type is set by the server.
        /// </summary>
        [DispId(1610809357), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object TiraMascara([In, MarshalAs(UnmanagedType.Struct)] object sValor, [In, Optional, DefaultParameterValue(true)] bool bNumerico, [In, Optional, MarshalAs(UnmanagedType.BStr)] string sMask);

        [DispId(1610809358), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object NomeDoMes([In, MarshalAs(UnmanagedType.Struct)] object iMes);

        /// <summary>
        /// aElementos crosses as a SAFEARRAY in both directions, and Key, Tag and Icon are optional
        /// in/out VARIANTs that the server may rewrite.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809359)]
        void AdicionaListView([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object lvwLista, [In, Out] ref Array aElementos, [In, Out, Optional, MarshalAs(UnmanagedType.Struct)] ref object Key, [In, Out, Optional, MarshalAs(UnmanagedType.Struct)] ref object Tag, [In, Out, Optional, MarshalAs(UnmanagedType.Struct)] ref object Icon);

        /// <summary>
        /// iIndice defaults to 0 and travels by reference as a 16-bit integer; the two trailing
        /// string defaults are sent as BSTRs when omitted.
        /// </summary>
        [DispId(1610809360), MethodImpl(MethodImplOptions.InternalCall)]
        void AdicionaListView2([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object lvwLista, [In, Out] ref Array aElementos, [In, Out, Optional, DefaultParameterValue((short)0)] ref short iIndice, [In, Out, Optional, MarshalAs(UnmanagedType.IDispatch)] ref object fForm, [In] bool bMontaStatus = false, [In, MarshalAs(UnmanagedType.BStr)] string s1ocor = "item", [In, MarshalAs(UnmanagedType.BStr)] string sVariasOcor = "itens");

        [DispId(1610809361), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object NomeGenerico([In, MarshalAs(UnmanagedType.Struct)] object txt);

        /// <summary>
        /// sNomeProduto is an optional in/out BSTR, so a second value can come back through it
        /// alongside the VARIANT result.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809362)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object FileVersion([In, MarshalAs(UnmanagedType.BStr)] string sArq, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sNomeProduto);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809363)]
        void SetaReadOnlyForm([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oForm);

        /// <summary>
        /// The dispatch identifier appears on both the property and its getter and the two must
        /// agree; with no setter, the value is read-only from managed code and arrives as an
        /// interface pointer.
        /// </summary>
        [DispId(0x68030000)]
        CSysCom pSysComInterno { [return: MarshalAs(UnmanagedType.Interface)] [DispId(0x68030000), MethodImpl(MethodImplOptions.InternalCall)] get; }

        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809364)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object FileDescription([In, MarshalAs(UnmanagedType.BStr)] string sArq);

        /// <summary>
        /// Botoes and vTitulo are optional. An omitted Botoes is sent as the enum's zero value, and
        /// an omitted vTitulo as a missing-value VARIANT.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809365)]
        VBA.VbMsgBoxResult MsgBox([In, MarshalAs(UnmanagedType.Struct)] object vMensagem, [In, Optional] VBA.VbMsgBoxStyle Botoes, [In, Optional, MarshalAs(UnmanagedType.Struct)] object vTitulo);

        /// <summary>
        /// The code, description and source are all VARIANTs, so values of any type can be passed;
        /// only the window title may be omitted.
        /// </summary>
        [DispId(1610809366), MethodImpl(MethodImplOptions.InternalCall)]
        void TrataErro2([In, MarshalAs(UnmanagedType.BStr)] string sRotina, [In, MarshalAs(UnmanagedType.Struct)] object vCodErro, [In, MarshalAs(UnmanagedType.Struct)] object vDescrErro, [In, MarshalAs(UnmanagedType.Struct)] object vOrigErro, [In, MarshalAs(UnmanagedType.BStr)] string sTituloJanela = "");

        /// <summary>
        /// The week settings default to the VBA members vbSunday and vbFirstJan1 when the caller
        /// leaves them out.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809367)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object Format([In, MarshalAs(UnmanagedType.Struct)] object Expressao, [In, Optional, MarshalAs(UnmanagedType.Struct)] object Formato, [In] VBA.VbDayOfWeek PrimeiroDiaDaSemana = VBA.VbDayOfWeek.vbSunday, [In] VBA.VbFirstWeekOfYear PrimeiraSemanaDoAno = VBA.VbFirstWeekOfYear.vbFirstJan1);

        /// <summary>
        /// All three outputs are required in/out BSTRs, so the caller must pass variables for the
        /// server to fill.
        /// </summary>
        [DispId(1610809368), MethodImpl(MethodImplOptions.InternalCall)]
        void FileInformation([In, MarshalAs(UnmanagedType.BStr)] string sArq, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sVersao, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sNomeProduto, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sDescricao);

        /// <summary>
        /// The result is a dispatch pointer surfaced as object, so its members are reached by late
        /// binding or by casting to a known interface.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809370)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        object CreateCAutoModulosOffLine();

        [DispId(1610809375), MethodImpl(MethodImplOptions.InternalCall)]
        void SetaImpressoraSistema([In, MarshalAs(UnmanagedType.BStr)] string sDeviceName, [In, MarshalAs(UnmanagedType.BStr)] string sDriverName, [In, MarshalAs(UnmanagedType.BStr)] string sPort);

        /// <summary>
        /// Each of these getters is a read-only BSTR property whose identifier must match the
        /// server's.
        /// </summary>
        [DispId(0x6803001D)]
        string pPrinterDevice { [return: MarshalAs(UnmanagedType.BStr)] [DispId(0x6803001D), MethodImpl(MethodImplOptions.InternalCall)] get; }

        [DispId(0x6803001C)]
        string pPrinterDriver { [return: MarshalAs(UnmanagedType.BStr)] [DispId(0x6803001C), MethodImpl(MethodImplOptions.InternalCall)] get; }

        [DispId(0x6803001B)]
        string pPrinterPort { [return: MarshalAs(UnmanagedType.BStr)] [DispId(0x6803001B), MethodImpl(MethodImplOptions.InternalCall)] get; }

        [DispId(1610809376), MethodImpl(MethodImplOptions.InternalCall)]
        void GravaLog2([In, MarshalAs(UnmanagedType.BStr)] string sRotina, [In, MarshalAs(UnmanagedType.Struct)] object vCodErro, [In, MarshalAs(UnmanagedType.Struct)] object vDescrErro, [In, MarshalAs(UnmanagedType.Struct)] object vOrigErro);

        /// <summary>
        /// Takes no arguments, and the result crosses back as a VARIANT_BOOL.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809378)]
        bool CarregaDGID109();

        [DispId(1610809379), MethodImpl(MethodImplOptions.InternalCall)]
        byte CalculaDigito11([In, MarshalAs(UnmanagedType.Struct)] object Numero);

        /// <summary>
        /// oUser goes in as a VARIANT, but the result comes back as a dispatch pointer.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809383)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        object RetornaUserControl([In, MarshalAs(UnmanagedType.Struct)] object oUser);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809387)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string FormataProtocolo([In, MarshalAs(UnmanagedType.Struct)] object vTipoProtocolo, [In, MarshalAs(UnmanagedType.Struct)] object vNroProtocolo, [In] bool bTituloComNumero = true);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809388)]
        void AbrirPaginaInternet([In, MarshalAs(UnmanagedType.BStr)] string sEndereco, [In] bool bFontUnderline = true);

        [DispId(1610809390), MethodImpl(MethodImplOptions.InternalCall)]
        bool SendMail([In, MarshalAs(UnmanagedType.BStr)] string sWindow, [In, MarshalAs(UnmanagedType.BStr)] string sAssunto, [In, MarshalAs(UnmanagedType.BStr)] string sMsg);

        /// <summary>
        /// All three arguments are optional and passed by reference, so the server can write into
        /// caller variables while also returning the verWin value; lPlataforma is a 32-bit integer.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809392)]
        verWin VersaoWindows([In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sNro, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sNome, [In, Out, Optional] ref int lPlataforma);

        [DispId(1610809395), MethodImpl(MethodImplOptions.InternalCall)]
        void ImprimirRTF([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oRichTextBox);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809398)]
        void ImprimirPicture([In, MarshalAs(UnmanagedType.IDispatch)] object Pic);

        /// <summary>
        /// sArquivos is a SAFEARRAY passed by reference, so the server may replace the array the
        /// caller supplied.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809399)]
        bool Zipar([In, MarshalAs(UnmanagedType.BStr)] string sArquivoZip, [In, Out] ref Array sArquivos);

        [DispId(1610809401), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string ForDCompCob([In, MarshalAs(UnmanagedType.Struct)] object DataCompet);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809402)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string ForCompetencia([In, MarshalAs(UnmanagedType.Struct)] object sDataCompet, [In] bool bSemBarras = false);

        /// <summary>
        /// The BSTR input yields a SAFEARRAY exposed as System.Array, which callers must cast to
        /// the element type they expect.
        /// </summary>
        [DispId(1610809405), MethodImpl(MethodImplOptions.InternalCall)]
        Array DecodeBase64([In, MarshalAs(UnmanagedType.BStr)] string iStrbase64);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809406)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string EncodeBase64([In, Out] ref Array bytImagem);

        /// <summary>
        /// Both the argument and the result cross as BSTRs.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809409)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string XMLToText([In, MarshalAs(UnmanagedType.BStr)] string sXML);
    }
}
