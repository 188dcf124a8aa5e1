/*
 * Declares a COM interop interface whose methods and four read-only properties are all
 * InternalCall, so no managed logic runs here: the runtime forwards each call to the COM object
 * through the interface identified by the Guid. Strings cross as BSTRs, object parameters marked
 * Struct as VARIANTs, and those marked IDispatch as IDispatch pointers. Any value the COM side
 * writes into a ref parameter is copied back to the caller's variable. Several members take or
 * return enums from the VBA namespace, and one property returns a CSysCom interface.
 */
namespace ObveTra
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    using VBA;

    /// <summary>
    /// ComImport with this Guid makes the runtime use it as the COM interface identifier instead of
    /// generating one. With no InterfaceType attribute the interface is treated as dual, so member
    /// order sets the vtable slots, and reordering, inserting or removing members would send
    /// early-bound calls to the wrong native method. FHidden only marks the interface as hidden in
    /// type-library browsers.
    /// </summary>
    [ComImport, Guid("0890140E-908C-11D7-AE3E-0040A70482AC"), TypeLibType(TypeLibTypeFlags.FHidden)]
    public interface CFunGen___v2
    {
        /// <summary>
        /// Each DispId must match the dispatch identifier the COM object exposes so late-bound
        /// calls reach the same member. In COM interop, bool parameters such as bTudoMinuscAntes
        /// marshal as VARIANT_BOOL by default, and the default of true is passed when a C# caller
        /// omits it.
        /// </summary>
        [DispId(0x60030001), MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.BStr)]
        string FCase([In, MarshalAs(UnmanagedType.BStr)] string sTexto, [In] bool bTudoMinuscAntes = true);
        /// <summary>
        /// vSeculo is an optional VARIANT passed by reference. C# lets a caller omit it, or pass a
        /// value without ref to a COM interface method, and any value the COM side stores in it
        /// comes back in the caller's variable.
        /// </summary>
        [DispId(0x60030002), MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.BStr)]
        string ForDcob([In, MarshalAs(UnmanagedType.Struct)] object Data, [Out, Optional, MarshalAs(UnmanagedType.Struct), In] ref object vSeculo);
        [DispId(0x60030003), MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.BStr)]
        string ForData([In, MarshalAs(UnmanagedType.Struct)] object sData, [In] bool bSemBarras = false);
        [DispId(0x60030004), MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.BStr)]
        string ForHora([In, MarshalAs(UnmanagedType.Struct)] object Hora, [In] bool NoSeconds = false);
        /// <summary>
        /// DefaultParameterValue gives sStrReplace an empty string, so a call with only two
        /// arguments sends "" instead of a missing-argument marker.
        /// </summary>
        [DispId(0x60030005), MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.BStr)]
        string StrTran([In, MarshalAs(UnmanagedType.Struct)] object sStrInicial, [In, MarshalAs(UnmanagedType.Struct)] object sStrSearch, [Optional, In, DefaultParameterValue(""), MarshalAs(UnmanagedType.Struct)] object sStrReplace);
        /// <summary>
        /// b1Let is an in/out bool defaulting to false, so besides the returned BSTR the call can
        /// hand a second result back through the caller's variable.
        /// </summary>
        [DispId(0x60030006), MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.BStr)]
        string FormataTexto([In, MarshalAs(UnmanagedType.BStr)] string sTexto, [Out, Optional, DefaultParameterValue(false), In] ref bool b1Let);
        [DispId(0x60030007), MethodImpl(MethodImplOptions.InternalCall)]
        void SetaTituloAvisos([In, MarshalAs(UnmanagedType.BStr)] string sTitulo);
        /// <summary>
        /// oControl is Optional with no default value, so when a C# caller omits it the compiler
        /// passes Type.Missing, which COM receives as a parameter-not-found VARIANT rather than as
        /// null.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030008)]
        void Aviso([In, MarshalAs(UnmanagedType.BStr)] string pMsg, [Optional, In, MarshalAs(UnmanagedType.Struct)] object oControl);
        /// <summary>
        /// oERRO crosses as an IDispatch pointer by reference, so the COM side may replace the
        /// object the caller's variable holds.
        /// </summary>
        [DispId(0x60030009), MethodImpl(MethodImplOptions.InternalCall)]
        void SalvaErro([Out, In, MarshalAs(UnmanagedType.IDispatch)] ref object oERRO);
        /// <summary>
        /// The optional oERRO carries IDispatchConstant, so omitting it passes a null IDispatch
        /// rather than Type.Missing. sTitulo follows it with an empty-string default, so a C#
        /// caller can pass only sRotina.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003000a)]
        void TrataErro([In, MarshalAs(UnmanagedType.BStr)] string sRotina, [Optional, IDispatchConstant, MarshalAs(UnmanagedType.IDispatch), In] object oERRO, [In, MarshalAs(UnmanagedType.BStr)] string sTitulo = "");
        [DispId(0x6003000b), MethodImpl(MethodImplOptions.InternalCall)]
        void GravaLog([In, MarshalAs(UnmanagedType.Struct)] object sRotina, [In, MarshalAs(UnmanagedType.IDispatch)] object oERRO);
        [DispId(0x6003000c), MethodImpl(MethodImplOptions.InternalCall)]
        short CalculaDigito10([In, MarshalAs(UnmanagedType.Struct)] object Numero);
        /// <summary>
        /// The result is a VARIANT, so its runtime type depends on what the COM side places in it,
        /// and callers must check or convert it. bNumerico defaults to true.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Struct)] [DispId(0x6003000d), MethodImpl(MethodImplOptions.InternalCall)]
        object TiraMascara([In, MarshalAs(UnmanagedType.Struct)] object sValor, [Optional, DefaultParameterValue(true), In] bool bNumerico, [Optional, In, MarshalAs(UnmanagedType.BStr)] string sMask);
        [return: MarshalAs(UnmanagedType.Struct)] [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003000e)]
        object NomeDoMes([In, MarshalAs(UnmanagedType.Struct)] object iMes);
        /// <summary>
        /// All five parameters are by reference, so the call can change lvwLista, aElementos and
        /// any of the three optional VARIANTs a caller supplies.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003000f)]
        void AdicionaListView([Out, In, MarshalAs(UnmanagedType.IDispatch)] ref object lvwLista, [Out, In] ref Array aElementos, [MarshalAs(UnmanagedType.Struct), Out, Optional, In] ref object Key, [MarshalAs(UnmanagedType.Struct), In, Out, Optional] ref object Tag, [In, Out, Optional, MarshalAs(UnmanagedType.Struct)] ref object Icon);
        /// <summary>
        /// iIndice defaults to 0, bMontaStatus to false, and s1ocor and sVariasOcor to "item" and
        /// "itens". Because these follow optional ref parameters, a C# caller can skip the earlier
        /// ones with named arguments.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030010)]
        void AdicionaListView2([Out, In, MarshalAs(UnmanagedType.IDispatch)] ref object lvwLista, [Out, In] ref Array aElementos, [Optional, DefaultParameterValue((short) 0), In, Out] ref short iIndice, [MarshalAs(UnmanagedType.IDispatch), Optional, In, Out] ref object fForm, [In] bool bMontaStatus = false, [In, MarshalAs(UnmanagedType.BStr)] string s1ocor = "item", [MarshalAs(UnmanagedType.BStr), In] string sVariasOcor = "itens");
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030011)] [return: MarshalAs(UnmanagedType.Struct)]
        object NomeGenerico([In, MarshalAs(UnmanagedType.Struct)] object txt);
        /// <summary>
        /// Besides the returned VARIANT, the call can write a BSTR back into sNomeProduto, which a
        /// C# caller may leave out.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030012)] [return: MarshalAs(UnmanagedType.Struct)]
        object FileVersion([In, MarshalAs(UnmanagedType.BStr)] string sArq, [Out, MarshalAs(UnmanagedType.BStr), Optional, In] ref string sNomeProduto);
        [DispId(0x60030013), MethodImpl(MethodImplOptions.InternalCall)]
        void SetaReadOnlyForm([Out, In, MarshalAs(UnmanagedType.IDispatch)] ref object oForm);
        /// <summary>
        /// The getter returns an interface pointer typed as CSysCom, so the result can be used
        /// through that interface without a cast.
        /// </summary>
        [DispId(0x68030000)]
        CSysCom pSysComInterno { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030000)] [return: MarshalAs(UnmanagedType.Interface)] get; }
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030014)] [return: MarshalAs(UnmanagedType.Struct)]
        object FileDescription([In, MarshalAs(UnmanagedType.BStr)] string sArq);
        /// <summary>
        /// Botoes is an optional enum with no default value and vTitulo an optional VARIANT. The
        /// result is a VbMsgBoxResult enum from the VBA namespace.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030015)]
        VbMsgBoxResult MsgBox([In, MarshalAs(UnmanagedType.Struct)] object vMensagem, [Optional, In] VbMsgBoxStyle Botoes, [Optional, MarshalAs(UnmanagedType.Struct), In] object vTitulo);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030016)]
        void TrataErro2([In, MarshalAs(UnmanagedType.BStr)] string sRotina, [MarshalAs(UnmanagedType.Struct), In] object vCodErro, [In, MarshalAs(UnmanagedType.Struct)] object vDescrErro, [In, MarshalAs(UnmanagedType.Struct)] object vOrigErro, [In, MarshalAs(UnmanagedType.BStr)] string sTituloJanela = "");
        /// <summary>
        /// When a C# caller passes only Expressao and Formato, PrimeiroDiaDaSemana and
        /// PrimeiraSemanaDoAno arrive as vbSunday and vbFirstJan1. The result comes back as a
        /// VARIANT.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Struct)] [DispId(0x60030017), MethodImpl(MethodImplOptions.InternalCall)]
        object Format([In, MarshalAs(UnmanagedType.Struct)] object Expressao, [Optional, MarshalAs(UnmanagedType.Struct), In] object Formato, [In] VbDayOfWeek PrimeiroDiaDaSemana = VbDayOfWeek.vbSunday, [In] VbFirstWeekOfYear PrimeiraSemanaDoAno = VbFirstWeekOfYear.vbFirstJan1);
        /// <summary>
        /// The three strings after sArq are in/out BSTRs with no Optional marker, so a caller must
        /// supply a variable for each and read the results from them after the call.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030018)]
        void FileInformation([In, MarshalAs(UnmanagedType.BStr)] string sArq, [Out, MarshalAs(UnmanagedType.BStr), In] ref string sVersao, [In, MarshalAs(UnmanagedType.BStr), Out] ref string sNomeProduto, [Out, MarshalAs(UnmanagedType.BStr), In] ref string sDescricao);
        [return: MarshalAs(UnmanagedType.IDispatch)] [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003001a)]
        object CreateCAutoModulosOffLine();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003001f)]
        void SetaImpressoraSistema([In, MarshalAs(UnmanagedType.BStr)] string sDeviceName, [In, MarshalAs(UnmanagedType.BStr)] string sDriverName, [In, MarshalAs(UnmanagedType.BStr)] string sPort);
        /// <summary>
        /// pPrinterDevice, pPrinterDriver and pPrinterPort have only getters here, so this
        /// interface can read them but not assign them. SetaImpressoraSistema takes three separate
        /// BSTRs named sDeviceName, sDriverName and sPort.
        /// </summary>
        [DispId(0x6803001d)]
        string pPrinterDevice { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803001d)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        [DispId(0x6803001c)]
        string pPrinterDriver { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803001c)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        [DispId(0x6803001b)]
        string pPrinterPort { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803001b)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030020)]
        void GravaLog2([In, MarshalAs(UnmanagedType.BStr)] string sRotina, [In, MarshalAs(UnmanagedType.Struct)] object vCodErro, [In, MarshalAs(UnmanagedType.Struct)] object vDescrErro, [MarshalAs(UnmanagedType.Struct), In] object vOrigErro);
        [DispId(0x60030022), MethodImpl(MethodImplOptions.InternalCall)]
        bool CarregaDGID109();
        [DispId(0x60030023), MethodImpl(MethodImplOptions.InternalCall)]
        byte CalculaDigito11([In, MarshalAs(UnmanagedType.Struct)] object Numero);
        [DispId(0x60030027), MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.IDispatch)]
        object RetornaUserControl([In, MarshalAs(UnmanagedType.Struct)] object oUser);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003002b)] [return: MarshalAs(UnmanagedType.BStr)]
        string FormataProtocolo([In, MarshalAs(UnmanagedType.Struct)] object vTipoProtocolo, [MarshalAs(UnmanagedType.Struct), In] object vNroProtocolo, [In] bool bTituloComNumero = true);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003002c)]
        void AbrirPaginaInternet([In, MarshalAs(UnmanagedType.BStr)] string sEndereco, [In] bool bFontUnderline = true);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003002e)]
        bool SendMail([In, MarshalAs(UnmanagedType.BStr)] string sWindow, [In, MarshalAs(UnmanagedType.BStr)] string sAssunto, [In, MarshalAs(UnmanagedType.BStr)] string sMsg);
        /// <summary>
        /// Besides returning a verWin value, the call can write into sNro, sNome and the 32-bit
        /// lPlataforma, all optional ref parameters a C# caller may omit.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030030)]
        verWin VersaoWindows([MarshalAs(UnmanagedType.BStr), Optional, In, Out] ref string sNro, [MarshalAs(UnmanagedType.BStr), Optional, In, Out] ref string sNome, [Optional, In, Out] ref int lPlataforma);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030033)]
        void ImprimirRTF([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oRichTextBox);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030036)]
        void ImprimirPicture([In, MarshalAs(UnmanagedType.IDispatch)] object Pic);
        /// <summary>
        /// sArquivos goes by reference as a managed Array, and the VARIANT_BOOL result arrives as a
        /// C# bool.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030037)]
        bool Zipar([In, MarshalAs(UnmanagedType.BStr)] string sArquivoZip, [Out, In] ref Array sArquivos);
        [return: MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030039)]
        string ForDCompCob([In, MarshalAs(UnmanagedType.Struct)] object DataCompet);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003003a)] [return: MarshalAs(UnmanagedType.BStr)]
        string ForCompetencia([In, MarshalAs(UnmanagedType.Struct)] object sDataCompet, [In] bool bSemBarras = false);
        /// <summary>
        /// DecodeBase64 returns a managed Array and EncodeBase64 takes one by reference, so only
        /// the encoded side crosses as a BSTR.
        /// </summary>
        [DispId(0x6003003d), MethodImpl(MethodImplOptions.InternalCall)]
        Array DecodeBase64([In, MarshalAs(UnmanagedType.BStr)] string iStrbase64);
        [return: MarshalAs(UnmanagedType.BStr)] [DispId(0x6003003e), MethodImpl(MethodImplOptions.InternalCall)]
        string EncodeBase64([Out, In] ref Array bytImagem);
        [DispId(0x60030041), MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.BStr)]
        string XMLToText([In, MarshalAs(UnmanagedType.BStr)] string sXML);
    }
}
