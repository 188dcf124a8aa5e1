/*
 * Declares, for the runtime's COM interop, the interface of an existing COM object; every method
 * and read-only property here is a call into that object, with no logic or state on the managed
 * side. A caller obtains the object elsewhere and casts it to this interface. The runtime then
 * converts each argument: strings to BSTRs, booleans to VARIANT_BOOLs, object parameters to
 * VARIANTs and IDispatch parameters to dispatch pointers. For ref parameters it copies the
 * callee's values back afterwards.
 */
namespace ObveTra
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    using VBA;
    
    
    /// <summary>
    /// With no InterfaceType attribute the interface is treated as dual, so early-bound calls use
    /// vtable slots in declaration order; reordering or inserting members shifts every later slot
    /// and calls the wrong routine. The Guid is the IID requested when casting, so a cast fails
    /// with InvalidCastException if the object does not implement it.
    /// </summary>
    [ComImport, TypeLibType(TypeLibTypeFlags.FHidden), Guid("57318B74-429E-4C32-9A1A-40744136A3B8")]
    public interface CFunGen___v14
    {
        /// <summary>
        /// Each DispId must equal the member's id in the object's type library, because late-bound
        /// IDispatch callers locate members by that number rather than by name.
        /// </summary>
        [DispId(0x60030001)]
        string FCase([In, MarshalAs(UnmanagedType.BStr)] string sTexto, [In, MarshalAs(UnmanagedType.VariantBool)] bool bTudoMinuscAntes=true);
        /// <summary>
        /// Omitting an optional object argument makes C# pass Type.Missing, which reaches the
        /// callee as a VARIANT of type VT_ERROR meaning parameter not found; being In/Out, any
        /// value the callee writes into vSeculo is copied back to the caller's variable.
        /// </summary>
        [DispId(0x60030002)]
        string ForDcob([In, MarshalAs(UnmanagedType.Struct)] object Data, [Optional, In, Out, MarshalAs(UnmanagedType.Struct)] ref object vSeculo);
        [DispId(0x60030003)]
        string ForData([In, MarshalAs(UnmanagedType.Struct)] object sData, [In, MarshalAs(UnmanagedType.VariantBool)] bool bSemBarras=false);
        [DispId(0x60030004)]
        string ForHora([In, MarshalAs(UnmanagedType.Struct)] object Hora, [In, MarshalAs(UnmanagedType.VariantBool)] bool NoSeconds=false);
        /// <summary>
        /// Omitting sStrReplace sends an empty string wrapped in a VARIANT, not a missing-parameter
        /// marker.
        /// </summary>
        [DispId(0x60030005)]
        string StrTran([In, MarshalAs(UnmanagedType.Struct)] object sStrInicial, [In, MarshalAs(UnmanagedType.Struct)] object sStrSearch, [Optional, DefaultParameterValue(""), In, MarshalAs(UnmanagedType.Struct)] object sStrReplace);
        [DispId(0x60030006)]
        string FormataTexto([In, MarshalAs(UnmanagedType.BStr)] string sTexto, [Optional, DefaultParameterValue(false), In, Out, MarshalAs(UnmanagedType.VariantBool)] ref bool b1Let);
        [DispId(0x60030007)]
        void SetaTituloAvisos([In, MarshalAs(UnmanagedType.BStr)] string sTitulo);
        [DispId(0x60030008)]
        void Aviso([In, MarshalAs(UnmanagedType.BStr)] string pMsg, [Optional, In, MarshalAs(UnmanagedType.Struct)] object oControl);
        [DispId(0x60030009)]
        void SalvaErro([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oERRO);
        /// <summary>
        /// sTitulo follows an optional parameter, so it must keep a default; removing it would make
        /// the declaration invalid C#.
        /// </summary>
        [DispId(0x6003000a)]
        void TrataErro([In, MarshalAs(UnmanagedType.BStr)] string sRotina, [Optional, In, MarshalAs(UnmanagedType.IDispatch), IDispatchConstant] object oERRO, [In, MarshalAs(UnmanagedType.BStr)] string sTitulo="");
        [DispId(0x6003000b)]
        void GravaLog([In, MarshalAs(UnmanagedType.Struct)] object sRotina, [In, MarshalAs(UnmanagedType.IDispatch)] object oERRO);
        /// <summary>
        /// This member returns a 16-bit short while CalculaDigito11 returns an unsigned byte, so
        /// callers must not treat the two results as the same type.
        /// </summary>
        [DispId(0x6003000c)]
        short CalculaDigito10([In, MarshalAs(UnmanagedType.Struct)] object Numero);
        /// <summary>
        /// bNumerico defaults to true when omitted; the VARIANT result comes back as a boxed value
        /// whose runtime type depends on what the object returns.
        /// </summary>
        [DispId(0x6003000d)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object TiraMascara([In, MarshalAs(UnmanagedType.Struct)] object sValor, [Optional, DefaultParameterValue(true), In, MarshalAs(UnmanagedType.VariantBool)] bool bNumerico, [Optional, In, MarshalAs(UnmanagedType.BStr)] string sMask);
        [DispId(0x6003000e)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object NomeDoMes([In, MarshalAs(UnmanagedType.Struct)] object iMes);
        /// <summary>
        /// The array and the three optional VARIANTs are all passed by reference, so the callee may
        /// modify any of them and the caller sees the changes.
        /// </summary>
        [DispId(0x6003000f)]
        void AdicionaListView([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object lvwLista, [In, Out] ref Array aElementos, [Optional, In, Out, MarshalAs(UnmanagedType.Struct)] ref object Key, [Optional, In, Out, MarshalAs(UnmanagedType.Struct)] ref object Tag, [Optional, In, Out, MarshalAs(UnmanagedType.Struct)] ref object Icon);
        /// <summary>
        /// iIndice is marshaled as a 16-bit integer, so values outside the short range cannot be
        /// passed; the trailing defaults apply only when the caller omits those arguments.
        /// </summary>
        [DispId(0x60030010)]
        void AdicionaListView2([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object lvwLista, [In, Out] ref Array aElementos, [Optional, DefaultParameterValue((short)0), In, Out, MarshalAs(UnmanagedType.I2)] ref short iIndice, [Optional, In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object fForm, [In, MarshalAs(UnmanagedType.VariantBool)] bool bMontaStatus=false, [In, MarshalAs(UnmanagedType.BStr)] string s1ocor="item", [In, MarshalAs(UnmanagedType.BStr)] string sVariasOcor="itens");
        [DispId(0x60030011)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object NomeGenerico([In, MarshalAs(UnmanagedType.Struct)] object txt);
        [DispId(0x60030012)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object FileVersion([In, MarshalAs(UnmanagedType.BStr)] string sArq, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string sNomeProduto);
        [DispId(0x60030013)]
        void SetaReadOnlyForm([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oForm);

        /// <summary>
        /// Property DispIds use a separate range from the method ids; the getter returns an
        /// interface pointer that the runtime wraps as CSysCom, and this interface declares no
        /// setter.
        /// </summary>
        [DispId(0x68030000)]
        CSysCom pSysComInterno { [DispId(0x68030000)] [return: MarshalAs(UnmanagedType.Interface)] get; }
 
        [DispId(0x60030014)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object FileDescription([In, MarshalAs(UnmanagedType.BStr)] string sArq);
        [DispId(0x60030015)]
        VBA.VbMsgBoxResult MsgBox([In, MarshalAs(UnmanagedType.Struct)] object vMensagem, [Optional, In] VbMsgBoxStyle Botoes, [Optional, In, MarshalAs(UnmanagedType.Struct)] object vTitulo);
        [DispId(0x60030016)]
        void TrataErro2([In, MarshalAs(UnmanagedType.BStr)] string sRotina, [In, MarshalAs(UnmanagedType.Struct)] object vCodErro, [In, MarshalAs(UnmanagedType.Struct)] object vDescrErro, [In, MarshalAs(UnmanagedType.Struct)] object vOrigErro, [In, MarshalAs(UnmanagedType.BStr)] string sTituloJanela="");
        /// <summary>
        /// When omitted, the last two parameters send vbSunday and vbFirstJan1 as their enum
        /// values.
        /// </summary>
        [DispId(0x60030017)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object Format([In, MarshalAs(UnmanagedType.Struct)] object Expressao, [Optional, In, MarshalAs(UnmanagedType.Struct)] object Formato, [In] VbDayOfWeek PrimeiroDiaDaSemana=VbDayOfWeek.vbSunday, [In] VbFirstWeekOfYear PrimeiraSemanaDoAno=VbFirstWeekOfYear.vbFirstJan1);
        /// <summary>
        /// The three ref strings act as outputs: the caller supplies variables and reads back
        /// whatever BSTRs the callee stores in them.
        /// </summary>
        [DispId(0x60030018)]
        void FileInformation([In, MarshalAs(UnmanagedType.BStr)] string sArq, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sVersao, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sNomeProduto, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sDescricao);
        [DispId(0x6003001a)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        object CreateCAutoModulosOffLine();
        [DispId(0x6003001f)]
        void SetaImpressoraSistema([In, MarshalAs(UnmanagedType.BStr)] string sDeviceName, [In, MarshalAs(UnmanagedType.BStr)] string sDriverName, [In, MarshalAs(UnmanagedType.BStr)] string sPort);

        /// <summary>
        /// pPrinterDevice, pPrinterDriver and pPrinterPort are read-only through this interface.
        /// </summary>
        [DispId(0x6803001d)]
        string pPrinterDevice { [DispId(0x6803001d)] [return: MarshalAs(UnmanagedType.BStr)] get; }
 
        [DispId(0x6803001c)]
        string pPrinterDriver { [DispId(0x6803001c)] [return: MarshalAs(UnmanagedType.BStr)] get; }
 
        [DispId(0x6803001b)]
        string pPrinterPort { [DispId(0x6803001b)] [return: MarshalAs(UnmanagedType.BStr)] get; }
 
        [DispId(0x60030020)]
        void GravaLog2([In, MarshalAs(UnmanagedType.BStr)] string sRotina, [In, MarshalAs(UnmanagedType.Struct)] object vCodErro, [In, MarshalAs(UnmanagedType.Struct)] object vDescrErro, [In, MarshalAs(UnmanagedType.Struct)] object vOrigErro);
        [DispId(0x60030022)]
        bool CarregaDGID109();
        [DispId(0x60030023)]
        byte CalculaDigito11([In, MarshalAs(UnmanagedType.Struct)] object Numero);
        [DispId(0x60030027)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        object RetornaUserControl([In, MarshalAs(UnmanagedType.Struct)] object oUser);
        [DispId(0x6003002b)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string FormataProtocolo([In, MarshalAs(UnmanagedType.Struct)] object vTipoProtocolo, [In, MarshalAs(UnmanagedType.Struct)] object vNroProtocolo, [In, MarshalAs(UnmanagedType.VariantBool)] bool bTituloComNumero=true);
        [DispId(0x6003002c)]
        void AbrirPaginaInternet([In, MarshalAs(UnmanagedType.BStr)] string sEndereco, [In, MarshalAs(UnmanagedType.VariantBool)] bool bFontUnderline=true);
        [DispId(0x6003002e)]
        bool SendMail([In, MarshalAs(UnmanagedType.BStr)] string sWindow, [In, MarshalAs(UnmanagedType.BStr)] string sAssunto, [In, MarshalAs(UnmanagedType.BStr)] string sMsg);
        /// <summary>
        /// All three parameters are optional ref outputs; lPlataforma is a 32-bit integer copied
        /// back after the call.
        /// </summary>
        [DispId(0x60030030)]
        verWin VersaoWindows([Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string sNro, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string sNome, [Optional, In, Out] ref int lPlataforma);
        [DispId(0x60030033)]
        void ImprimirRTF([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oRichTextBox);
        [DispId(0x60030036)]
        void ImprimirPicture([In, MarshalAs(UnmanagedType.IDispatch)] object Pic);
        /// <summary>
        /// sArquivos is passed by reference, so the callee may replace or resize the array seen by
        /// the caller.
        /// </summary>
        [DispId(0x60030037)]
        bool Zipar([In, MarshalAs(UnmanagedType.BStr)] string sArquivoZip, [In, Out] ref Array sArquivos);
        [DispId(0x60030039)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string ForDCompCob([In, MarshalAs(UnmanagedType.Struct)] object DataCompet);
        [DispId(0x6003003a)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string ForCompetencia([In, MarshalAs(UnmanagedType.Struct)] object sDataCompet, [In, MarshalAs(UnmanagedType.VariantBool)] bool bSemBarras=false);
        /// <summary>
        /// The decoded result comes back as a System.Array rather than a typed byte[], so callers
        /// cast or copy it before byte-level use.
        /// </summary>
        [DispId(0x6003003d)]
        Array DecodeBase64([In, MarshalAs(UnmanagedType.BStr)] string iStrbase64);
        /// <summary>
        /// The input array is passed by reference even though the result is the encoded string, so
        /// the caller's array may be altered by the callee.
        /// </summary>
        [DispId(0x6003003e)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string EncodeBase64([In, Out] ref Array bytImagem);
        /// <summary>
        /// The returned BSTR is converted to a managed string, and the runtime frees the native
        /// copy.
        /// </summary>
        [DispId(0x60030041)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string XMLToText([In, MarshalAs(UnmanagedType.BStr)] string sXML);
    }
 }
