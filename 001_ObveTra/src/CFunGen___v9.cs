/*
 * Declares a COM interface through which managed code calls an unmanaged automation object. No
 * member has a managed body; every call crosses into COM. Strings marked BStr travel as BSTRs,
 * objects marked Struct travel as VARIANTs, and IDispatch-marked objects travel as automation
 * pointers. Parameters declared ref with In and Out are copied back to the caller's variable after
 * the call returns. A caller gets an instance by casting a COM object obtained elsewhere to this
 * type, which makes the runtime query that object for the interface by its Guid.
 */
namespace ObveTra {
    using System;
    using System.Runtime.InteropServices;
    using System.Runtime.CompilerServices;
    
    
    /// <summary>
    /// The Guid must equal the interface ID the COM server exposes, because the cast performs
    /// QueryInterface with it; a mismatch makes the cast throw InvalidCastException.
    /// </summary>
    [Guid("BACE33C4-7462-4D35-8DE6-2D5F295BB9E3")]
    [TypeLibType(((short)(16)))]
    [ComImport()]
    public interface CFunGen___v9 {
        
        [DispId(1610809345)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        string FCase([In()] [MarshalAs(UnmanagedType.BStr)] string sTexto, [In()] [Optional()] [DefaultParameterValue(true)] bool bTudoMinuscAntes);
        
        [DispId(1610809346)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        string ForDcob([In()] [MarshalAs(UnmanagedType.Struct)] object Data, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.Struct)] ref object vSeculo);
        
        [DispId(1610809347)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        string ForData([In()] [MarshalAs(UnmanagedType.Struct)] object sData, [In()] [Optional()] [DefaultParameterValue(false)] bool bSemBarras);
        
        [DispId(1610809348)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        string ForHora([In()] [MarshalAs(UnmanagedType.Struct)] object Hora, [In()] [Optional()] [DefaultParameterValue(false)] bool NoSeconds);
        
        [DispId(1610809349)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        string StrTran([In()] [MarshalAs(UnmanagedType.Struct)] object sStrInicial, [In()] [MarshalAs(UnmanagedType.Struct)] object sStrSearch, [In()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.Struct)] object sStrReplace);
        
        [DispId(1610809350)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        string FormataTexto([In()] [MarshalAs(UnmanagedType.BStr)] string sTexto, [In()] [Out()] [Optional()] [DefaultParameterValue(false)] ref bool b1Let);
        
        [DispId(1610809351)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SetaTituloAvisos([In()] [MarshalAs(UnmanagedType.BStr)] string sTitulo);
        
        [DispId(1610809352)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void Aviso([In()] [MarshalAs(UnmanagedType.BStr)] string pMsg, [In()] [Optional()] [MarshalAs(UnmanagedType.Struct)] object oControl);
        
        [DispId(1610809353)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SalvaErro([In()] [Out()] [MarshalAs(UnmanagedType.IDispatch)] ref object oERRO);
        
        [DispId(1610809354)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void TrataErro([In()] [MarshalAs(UnmanagedType.BStr)] string sRotina, [In()] [Optional()] [MarshalAs(UnmanagedType.IDispatch)] [IDispatchConstant()] object oERRO, [In()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] string sTitulo);
        
        [DispId(1610809355)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void GravaLog([In()] [MarshalAs(UnmanagedType.Struct)] object sRotina, [In()] [MarshalAs(UnmanagedType.IDispatch)] object oERRO);
        
        [DispId(1610809356)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        short CalculaDigito10([In()] [MarshalAs(UnmanagedType.Struct)] object Numero);
        
        [DispId(1610809357)]
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        object TiraMascara([In()] [MarshalAs(UnmanagedType.Struct)] object sValor, [In()] [Optional()] [DefaultParameterValue(true)] bool bNumerico, [In()] [Optional()] [MarshalAs(UnmanagedType.BStr)] string sMask);
        
        [DispId(1610809358)]
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        object NomeDoMes([In()] [MarshalAs(UnmanagedType.Struct)] object iMes);
        
        [DispId(1610809359)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void AdicionaListView([In()] [Out()] [MarshalAs(UnmanagedType.IDispatch)] ref object lvwLista, [In()] [Out()] ref Array aElementos, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.Struct)] ref object Key, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.Struct)] ref object Tag, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.Struct)] ref object Icon);
        
        [DispId(1610809360)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void AdicionaListView2([In()] [Out()] [MarshalAs(UnmanagedType.IDispatch)] ref object lvwLista, [In()] [Out()] ref Array aElementos, [In()] [Out()] [Optional()] [DefaultParameterValue(((short)(0)))] ref short iIndice, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.IDispatch)] ref object fForm, [In()] [Optional()] [DefaultParameterValue(false)] bool bMontaStatus, [In()] [Optional()] [DefaultParameterValue("item")] [MarshalAs(UnmanagedType.BStr)] string s1ocor, [In()] [Optional()] [DefaultParameterValue("itens")] [MarshalAs(UnmanagedType.BStr)] string sVariasOcor);
        
        [DispId(1610809361)]
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        object NomeGenerico([In()] [MarshalAs(UnmanagedType.Struct)] object txt);
        
        [DispId(1610809362)]
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        object FileVersion([In()] [MarshalAs(UnmanagedType.BStr)] string sArq, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string sNomeProduto);
        
        [DispId(1610809363)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SetaReadOnlyForm([In()] [Out()] [MarshalAs(UnmanagedType.IDispatch)] ref object oForm);
        
        /// <summary>
        /// The property is read-only and comes back as a vtable interface pointer wrapped as
        /// CSysCom, not as IDispatch, so its members are called early-bound too.
        /// </summary>
        [DispId(1745027072)]
        CSysCom pSysComInterno {
            [DispId(1745027072)]
            [return: MarshalAs(UnmanagedType.Interface)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
        }
        
        [DispId(1610809364)]
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        object FileDescription([In()] [MarshalAs(UnmanagedType.BStr)] string sArq);
        
        /// <summary>
        /// Both the result and Botoes use enums from the VBA type library, so their numeric values
        /// must match that library's definitions.
        /// </summary>
        [DispId(1610809365)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        VBA.VbMsgBoxResult MsgBox([In()] [MarshalAs(UnmanagedType.Struct)] object vMensagem, [In()] [Optional()] VBA.VbMsgBoxStyle Botoes, [In()] [Optional()] [MarshalAs(UnmanagedType.Struct)] object vTitulo);
        
        [DispId(1610809366)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void TrataErro2([In()] [MarshalAs(UnmanagedType.BStr)] string sRotina, [In()] [MarshalAs(UnmanagedType.Struct)] object vCodErro, [In()] [MarshalAs(UnmanagedType.Struct)] object vDescrErro, [In()] [MarshalAs(UnmanagedType.Struct)] object vOrigErro, [In()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] string sTituloJanela);
        
        [DispId(1610809367)]
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        object Format([In()] [MarshalAs(UnmanagedType.Struct)] object Expressao, [In()] [Optional()] [MarshalAs(UnmanagedType.Struct)] object Formato, [In()] VBA.VbDayOfWeek PrimeiroDiaDaSemana = VBA.VbDayOfWeek.vbSunday, [In()] VBA.VbFirstWeekOfYear PrimeiraSemanaDoAno = VBA.VbFirstWeekOfYear.vbFirstJan1);
        
        [DispId(1610809368)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void FileInformation([In()] [MarshalAs(UnmanagedType.BStr)] string sArq, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string sVersao, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string sNomeProduto, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string sDescricao);
        
        [DispId(1610809370)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        object CreateCAutoModulosOffLine();
        
        [DispId(1610809375)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SetaImpressoraSistema([In()] [MarshalAs(UnmanagedType.BStr)] string sDeviceName, [In()] [MarshalAs(UnmanagedType.BStr)] string sDriverName, [In()] [MarshalAs(UnmanagedType.BStr)] string sPort);
        
        /// <summary>
        /// The DispIds of the three printer properties run downward from device to port, but their
        /// vtable slots still follow declaration order.
        /// </summary>
        [DispId(1745027101)]
        string pPrinterDevice {
            [DispId(1745027101)]
            [return: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
        }
        
        [DispId(1745027100)]
        string pPrinterDriver {
            [DispId(1745027100)]
            [return: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
        }
        
        [DispId(1745027099)]
        string pPrinterPort {
            [DispId(1745027099)]
            [return: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
        }
        
        [DispId(1610809376)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void GravaLog2([In()] [MarshalAs(UnmanagedType.BStr)] string sRotina, [In()] [MarshalAs(UnmanagedType.Struct)] object vCodErro, [In()] [MarshalAs(UnmanagedType.Struct)] object vDescrErro, [In()] [MarshalAs(UnmanagedType.Struct)] object vOrigErro);
        
        [DispId(1610809378)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool CarregaDGID109();
        
        [DispId(1610809379)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        byte CalculaDigito11([In()] [MarshalAs(UnmanagedType.Struct)] object Numero);
        
        [DispId(1610809383)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        object RetornaUserControl([In()] [MarshalAs(UnmanagedType.Struct)] object oUser);
        
        [DispId(1610809387)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        string FormataProtocolo([In()] [MarshalAs(UnmanagedType.Struct)] object vTipoProtocolo, [In()] [MarshalAs(UnmanagedType.Struct)] object vNroProtocolo, [In()] [Optional()] [DefaultParameterValue(true)] bool bTituloComNumero);
        
        [DispId(1610809388)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void AbrirPaginaInternet([In()] [MarshalAs(UnmanagedType.BStr)] string sEndereco, [In()] [Optional()] [DefaultParameterValue(true)] bool bFontUnderline);
        
        [DispId(1610809390)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool SendMail([In()] [MarshalAs(UnmanagedType.BStr)] string sWindow, [In()] [MarshalAs(UnmanagedType.BStr)] string sAssunto, [In()] [MarshalAs(UnmanagedType.BStr)] string sMsg);
        
        [DispId(1610809392)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        ObveTra.verWin VersaoWindows([In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string sNro, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string sNome, [In()] [Out()] [Optional()] ref int lPlataforma);
        
        [DispId(1610809395)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void ImprimirRTF([In()] [Out()] [MarshalAs(UnmanagedType.IDispatch)] ref object oRichTextBox);
        
        [DispId(1610809398)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void ImprimirPicture([In()] [MarshalAs(UnmanagedType.IDispatch)] object Pic);
        
        [DispId(1610809399)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool Zipar([In()] [MarshalAs(UnmanagedType.BStr)] string sArquivoZip, [In()] [Out()] ref Array sArquivos);
        
        [DispId(1610809401)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        string ForDCompCob([In()] [MarshalAs(UnmanagedType.Struct)] object DataCompet);
        
        [DispId(1610809402)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        string ForCompetencia([In()] [MarshalAs(UnmanagedType.Struct)] object sDataCompet, [In()] [Optional()] [DefaultParameterValue(false)] bool bSemBarras);
        
        [DispId(1610809405)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        Array DecodeBase64([In()] [MarshalAs(UnmanagedType.BStr)] string iStrbase64);
        
        [DispId(1610809406)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        string EncodeBase64([In()] [Out()] ref Array bytImagem);
        
        [DispId(1610809409)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        string XMLToText([In()] [MarshalAs(UnmanagedType.BStr)] string sXML);
    }
}
