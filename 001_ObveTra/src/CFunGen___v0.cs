/*
 * Declares a COM interface so that managed code can call an existing COM component through runtime
 * interop. No member has a C# body, and every call is forwarded to the component's own
 * implementation. Arguments cross the boundary as BSTR strings, as VARIANTs (parameters typed
 * object and marked Struct), as IDispatch pointers and as arrays. The ref parameters let the
 * component write values back into the caller's variables. Omitted optional and default-valued
 * arguments are filled in by the C# compiler at each call site, and the interface keeps no state
 * of its own.
 */
namespace ObveTra
{
    using System;
    using System.Runtime.InteropServices;
    using System.Runtime.CompilerServices;
    using System.Xml.Serialization;
    using VBA;
    using VBRUN;
    
 
    
    /// <summary>
    /// ComImport with this Guid makes the runtime ask the COM object for this exact IID, so a
    /// mismatched Guid makes the cast fail with InvalidCastException. With no InterfaceType
    /// attribute, a ComImport interface is treated as dual, so calls go through vtable slots in
    /// declaration order. Reordering, inserting or removing members shifts every later slot, and
    /// each DispId must stay as the component defines it for late-bound callers. FHidden only hides
    /// the interface in type-library browsers.
    /// </summary>
    [ComImportAttribute()]
    [GuidAttribute("997214EB-23BD-11D7-ADEA-0040A70482AC")]
    [TypeLibTypeAttribute(TypeLibTypeFlags.FHidden)]
    public interface _CFunGen
    {
        
        /// <summary>
        /// Both the argument and the result travel as BSTR. A caller that omits the flag gets true,
        /// compiled into the call site rather than read from the component.
        /// </summary>
        [DispIdAttribute(1610809345)]
        [return: MarshalAsAttribute(UnmanagedType.BStr)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        string FCase([InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string sTexto, [InAttribute()] bool bTudoMinuscAntes= true);
        
        /// <summary>
        /// Data is a VARIANT, so a DateTime arrives as VT_DATE and a string as VT_BSTR; the
        /// component decides how to read each. vSeculo is passed by reference in both directions
        /// and may be overwritten. If it is omitted, C# passes Type.Missing, which marshals as a
        /// missing-parameter VARIANT.
        /// </summary>
        [DispIdAttribute(1610809346)]
        [return: MarshalAsAttribute(UnmanagedType.BStr)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        string ForDcob([InAttribute()] [MarshalAsAttribute(UnmanagedType.Struct)] object Data, [OutAttribute()] [OptionalAttribute()] [InAttribute()] [MarshalAsAttribute(UnmanagedType.Struct)] ref object vSeculo);
        
        /// <summary>
        /// sData is a VARIANT, unlike FCase's string, so callers may hand over dates or text
        /// unchanged; bSemBarras defaults to false at the call site.
        /// </summary>
        [DispIdAttribute(1610809347)]
        [return: MarshalAsAttribute(UnmanagedType.BStr)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        string ForData([InAttribute()] [MarshalAsAttribute(UnmanagedType.Struct)] object sData, [InAttribute()] bool bSemBarras= false);
        
        [DispIdAttribute(1610809348)]
        [return: MarshalAsAttribute(UnmanagedType.BStr)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        string ForHora([InAttribute()] [MarshalAsAttribute(UnmanagedType.Struct)] object Hora, [InAttribute()] bool NoSeconds= false);
        
        /// <summary>
        /// All three inputs are VARIANTs. Because sStrReplace carries DefaultParameterValue(""),
        /// omitting it sends an empty string rather than Type.Missing.
        /// </summary>
        [DispIdAttribute(1610809349)]
        [return: MarshalAsAttribute(UnmanagedType.BStr)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        string StrTran([InAttribute()] [MarshalAsAttribute(UnmanagedType.Struct)] object sStrInicial, [InAttribute()] [MarshalAsAttribute(UnmanagedType.Struct)] object sStrSearch, [InAttribute()] [DefaultParameterValueAttribute("")] [MarshalAsAttribute(UnmanagedType.Struct)] [OptionalAttribute()] object sStrReplace);
        
        /// <summary>
        /// b1Let is an in/out ref bool with a default of false, so the component can report a flag
        /// back through the caller's variable in addition to the returned string.
        /// </summary>
        [DispIdAttribute(1610809350)]
        [return: MarshalAsAttribute(UnmanagedType.BStr)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        string FormataTexto([InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string sTexto, [OutAttribute()] [DefaultParameterValueAttribute(false)] [InAttribute()] [OptionalAttribute()] ref bool b1Let);
        
        [DispIdAttribute(1610809351)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void SetaTituloAvisos([InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string sTitulo);
        
        /// <summary>
        /// oControl is optional with no default value, so omitting it passes Type.Missing as a
        /// VARIANT.
        /// </summary>
        [DispIdAttribute(1610809352)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void Aviso([InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string pMsg, [InAttribute()] [MarshalAsAttribute(UnmanagedType.Struct)] [OptionalAttribute()] object oControl);
        
        /// <summary>
        /// The reference crosses as an IDispatch pointer in both directions, so after the call the
        /// caller's variable may hold a different object than it passed in.
        /// </summary>
        [DispIdAttribute(1610809353)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void SalvaErro([OutAttribute()] [MarshalAsAttribute(UnmanagedType.IDispatch)] [InAttribute()] ref object oERRO);
        
        /// <summary>
        /// Because oERRO carries IDispatchConstant, omitting it passes a null IDispatch (a
        /// DispatchWrapper around null) rather than a missing VARIANT. sTitulo falls back to an
        /// empty string.
        /// </summary>
        [DispIdAttribute(1610809354)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void TrataErro([InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string sRotina, [InAttribute()] [MarshalAsAttribute(UnmanagedType.IDispatch)] [IDispatchConstantAttribute()] [OptionalAttribute()] object oERRO, [InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string sTitulo= "");
        
        /// <summary>
        /// Unlike TrataErro, sRotina here is a VARIANT and oERRO is required, with no default or
        /// optional marker.
        /// </summary>
        [DispIdAttribute(1610809355)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void GravaLog([InAttribute()] [MarshalAsAttribute(UnmanagedType.Struct)] object sRotina, [InAttribute()] [MarshalAsAttribute(UnmanagedType.IDispatch)] object oERRO);
        
        /// <summary>
        /// Returns a 16-bit value, while CalculaDigito11 returns a byte, so callers storing either
        /// result must respect those widths. Numero is a VARIANT, so numbers and strings are both
        /// accepted by the marshaler.
        /// </summary>
        [DispIdAttribute(1610809356)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        short CalculaDigito10([InAttribute()] [MarshalAsAttribute(UnmanagedType.Struct)] object Numero);
        
        /// <summary>
        /// The result is a VARIANT, so its runtime type is chosen by the component and callers
        /// should convert it explicitly. bNumerico defaults to true, while sMask is optional but
        /// carries no default value.
        /// </summary>
        [DispIdAttribute(1610809357)]
        [return: MarshalAsAttribute(UnmanagedType.Struct)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        object TiraMascara([InAttribute()] [MarshalAsAttribute(UnmanagedType.Struct)] object sValor, [InAttribute()] [DefaultParameterValueAttribute(true)] [OptionalAttribute()] bool bNumerico, [InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] [OptionalAttribute()] string sMask);
        
        /// <summary>
        /// Returns a VARIANT, so the managed caller receives an object whose type depends on the
        /// component.
        /// </summary>
        [DispIdAttribute(1610809358)]
        [return: MarshalAsAttribute(UnmanagedType.Struct)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        object NomeDoMes([InAttribute()] [MarshalAsAttribute(UnmanagedType.Struct)] object iMes);
        
        /// <summary>
        /// The array is passed by reference in both directions, so the component may replace it.
        /// Key, Tag and Icon are optional by-reference VARIANTs that receive Type.Missing when
        /// omitted.
        /// </summary>
        [DispIdAttribute(1610809359)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void AdicionaListView([OutAttribute()] [MarshalAsAttribute(UnmanagedType.IDispatch)] [InAttribute()] ref object lvwLista, [InAttribute()] [OutAttribute()] ref System.Array aElementos, [InAttribute()] [MarshalAsAttribute(UnmanagedType.Struct)] [OutAttribute()] [OptionalAttribute()] ref object Key, [InAttribute()] [MarshalAsAttribute(UnmanagedType.Struct)] [OutAttribute()] [OptionalAttribute()] ref object Tag, [InAttribute()] [MarshalAsAttribute(UnmanagedType.Struct)] [OutAttribute()] [OptionalAttribute()] ref object Icon);
        
        /// <summary>
        /// iIndice is a by-reference 16-bit value defaulting to 0, and fForm is an optional
        /// by-reference IDispatch. The two trailing strings default to "item" and "itens" when
        /// omitted.
        /// </summary>
        [DispIdAttribute(1610809360)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void AdicionaListView2([OutAttribute()] [MarshalAsAttribute(UnmanagedType.IDispatch)] [InAttribute()] ref object lvwLista, [InAttribute()] [OutAttribute()] ref System.Array aElementos, [InAttribute()] [DefaultParameterValueAttribute(((short)(0)))] [OutAttribute()] [OptionalAttribute()] ref short iIndice, [InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.IDispatch)] [OptionalAttribute()] ref object fForm, [InAttribute()] bool bMontaStatus= false, [InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string s1ocor= "item", [InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string sVariasOcor= "itens");
        
        [DispIdAttribute(1610809361)]
        [return: MarshalAsAttribute(UnmanagedType.Struct)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        object NomeGenerico([InAttribute()] [MarshalAsAttribute(UnmanagedType.Struct)] object txt);
        
        /// <summary>
        /// Besides the VARIANT return value, the component can fill sNomeProduto as a second
        /// output. In C#, omitting it hands the call a temporary variable.
        /// </summary>
        [DispIdAttribute(1610809362)]
        [return: MarshalAsAttribute(UnmanagedType.Struct)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        object FileVersion([InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string sArq, [InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] [OptionalAttribute()] ref string sNomeProduto);
        
        [DispIdAttribute(1610809363)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void SetaReadOnlyForm([OutAttribute()] [MarshalAsAttribute(UnmanagedType.IDispatch)] [InAttribute()] ref object oForm);
        
        /// <summary>
        /// Only a getter is declared, so managed code can read this reference but not assign it
        /// through this interface. The result arrives as an interface pointer, and the property and
        /// its getter carry the same DispId.
        /// </summary>
        [DispIdAttribute(1745027072)]
        CSysCom pSysComInterno
        {
            [DispIdAttribute(1745027072)]
            [return: MarshalAsAttribute(UnmanagedType.Interface)]
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            get;
        }
        
        [DispIdAttribute(1610809364)]
        [return: MarshalAsAttribute(UnmanagedType.Struct)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        object FileDescription([InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string sArq);
        
        /// <summary>
        /// Botoes is optional without a default, so omitting it passes the enum's zero value. The
        /// result is an enum rather than a VARIANT, so no conversion is needed.
        /// </summary>
        [DispIdAttribute(1610809365)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        VbMsgBoxResult MsgBox([InAttribute()] [MarshalAsAttribute(UnmanagedType.Struct)] object vMensagem, [InAttribute()] [OptionalAttribute()] VbMsgBoxStyle Botoes, [InAttribute()] [MarshalAsAttribute(UnmanagedType.Struct)] [OptionalAttribute()] object vTitulo);
        
        /// <summary>
        /// Takes the error code, description and origin as separate VARIANTs instead of the error
        /// object that TrataErro receives.
        /// </summary>
        [DispIdAttribute(1610809366)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void TrataErro2([InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string sRotina, [InAttribute()] [MarshalAsAttribute(UnmanagedType.Struct)] object vCodErro, [InAttribute()] [MarshalAsAttribute(UnmanagedType.Struct)] object vDescrErro, [InAttribute()] [MarshalAsAttribute(UnmanagedType.Struct)] object vOrigErro, [InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string sTituloJanela= "");
        
        /// <summary>
        /// Formato is an optional VARIANT that receives Type.Missing when omitted. The two enum
        /// parameters default to vbSunday and vbFirstJan1 at the call site.
        /// </summary>
        [DispIdAttribute(1610809367)]
        [return: MarshalAsAttribute(UnmanagedType.Struct)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        object Format([InAttribute()] [MarshalAsAttribute(UnmanagedType.Struct)] object Expressao, [InAttribute()] [MarshalAsAttribute(UnmanagedType.Struct)] [OptionalAttribute()] object Formato, [InAttribute()] VbDayOfWeek PrimeiroDiaDaSemana= VbDayOfWeek.vbSunday, [InAttribute()] VbFirstWeekOfYear PrimeiraSemanaDoAno= VbFirstWeekOfYear.vbFirstJan1);
        
        /// <summary>
        /// None of the three by-reference outputs is optional, so every caller must supply
        /// variables for all of them.
        /// </summary>
        [DispIdAttribute(1610809368)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void FileInformation([InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string sArq, [InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string sVersao, [InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string sNomeProduto, [InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string sDescricao);
        
        /// <summary>
        /// Returns a bare IDispatch object with no interface type declared for it here, so its
        /// members can only be reached late-bound.
        /// </summary>
        [DispIdAttribute(1610809370)]
        [return: MarshalAsAttribute(UnmanagedType.IDispatch)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        object CreateCAutoModulosOffLine();
        
        [DispIdAttribute(1610809375)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void SetaImpressoraSistema([InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string sDeviceName, [InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string sDriverName, [InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string sPort);
        
        /// <summary>
        /// This property and the next two are getter-only, so printer settings can be read here but
        /// changed only through a method call such as SetaImpressoraSistema.
        /// </summary>
        [DispIdAttribute(1745027101)]
        string pPrinterDevice
        {
            [DispIdAttribute(1745027101)]
            [return: MarshalAsAttribute(UnmanagedType.BStr)]
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            get;
        }
        
        [DispIdAttribute(1745027100)]
        string pPrinterDriver
        {
            [DispIdAttribute(1745027100)]
            [return: MarshalAsAttribute(UnmanagedType.BStr)]
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            get;
        }
        
        [DispIdAttribute(1745027099)]
        string pPrinterPort
        {
            [DispIdAttribute(1745027099)]
            [return: MarshalAsAttribute(UnmanagedType.BStr)]
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Mirrors TrataErro2's argument list, with no window-title parameter.
        /// </summary>
        [DispIdAttribute(1610809376)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void GravaLog2([InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string sRotina, [InAttribute()] [MarshalAsAttribute(UnmanagedType.Struct)] object vCodErro, [InAttribute()] [MarshalAsAttribute(UnmanagedType.Struct)] object vDescrErro, [InAttribute()] [MarshalAsAttribute(UnmanagedType.Struct)] object vOrigErro);
        
        /// <summary>
        /// Takes no input and reports its outcome only through the returned bool.
        /// </summary>
        [DispIdAttribute(1610809378)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        bool CarregaDGID109();
        
        [DispIdAttribute(1610809379)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        byte CalculaDigito11([InAttribute()] [MarshalAsAttribute(UnmanagedType.Struct)] object Numero);
        
        /// <summary>
        /// Accepts any VARIANT and returns an IDispatch pointer, which arrives in managed code as
        /// an object.
        /// </summary>
        [DispIdAttribute(1610809383)]
        [return: MarshalAsAttribute(UnmanagedType.IDispatch)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        object RetornaUserControl([InAttribute()] [MarshalAsAttribute(UnmanagedType.Struct)] object oUser);
        
        /// <summary>
        /// bTituloComNumero defaults to true when omitted; both inputs are VARIANTs.
        /// </summary>
        [DispIdAttribute(1610809387)]
        [return: MarshalAsAttribute(UnmanagedType.BStr)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        string FormataProtocolo([InAttribute()] [MarshalAsAttribute(UnmanagedType.Struct)] object vTipoProtocolo, [InAttribute()] [MarshalAsAttribute(UnmanagedType.Struct)] object vNroProtocolo, [InAttribute()] bool bTituloComNumero= true);
        
        [DispIdAttribute(1610809388)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void AbrirPaginaInternet([InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string sEndereco, [InAttribute()] bool bFontUnderline= true);
        
        [DispIdAttribute(1610809390)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        bool SendMail([InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string sWindow, [InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string sAssunto, [InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string sMsg);
        
        /// <summary>
        /// All three outputs are optional by-reference parameters, so a caller can take only the
        /// returned verWin value. lPlataforma is a 32-bit int.
        /// </summary>
        [DispIdAttribute(1610809392)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        verWin VersaoWindows([InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] [OptionalAttribute()] ref string sNro, [InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] [OptionalAttribute()] ref string sNome, [InAttribute()] [OutAttribute()] [OptionalAttribute()] ref int lPlataforma);
        
        /// <summary>
        /// The control is passed by reference as IDispatch, so the caller's variable may be
        /// replaced on return.
        /// </summary>
        [DispIdAttribute(1610809395)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void ImprimirRTF([OutAttribute()] [MarshalAsAttribute(UnmanagedType.IDispatch)] [InAttribute()] ref object oRichTextBox);
        
        /// <summary>
        /// Unlike ImprimirRTF, Pic is passed by value and is required.
        /// </summary>
        [DispIdAttribute(1610809398)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void ImprimirPicture([MarshalAsAttribute(UnmanagedType.IDispatch)] [InAttribute()] object Pic);
        
        /// <summary>
        /// The file list is passed by reference, so the component may alter the caller's array;
        /// success or failure comes back as a bool.
        /// </summary>
        [DispIdAttribute(1610809399)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        bool Zipar([InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string sArquivoZip, [InAttribute()] [OutAttribute()] ref System.Array sArquivos);
        
        [DispIdAttribute(1610809401)]
        [return: MarshalAsAttribute(UnmanagedType.BStr)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        string ForDCompCob([InAttribute()] [MarshalAsAttribute(UnmanagedType.Struct)] object DataCompet);
        
        /// <summary>
        /// bSemBarras defaults to false, matching ForData's parameter of the same name.
        /// </summary>
        [DispIdAttribute(1610809402)]
        [return: MarshalAsAttribute(UnmanagedType.BStr)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        string ForCompetencia([InAttribute()] [MarshalAsAttribute(UnmanagedType.Struct)] object sDataCompet, [InAttribute()] bool bSemBarras= false);
        
        /// <summary>
        /// Returns an untyped System.Array, so callers must cast to the element type the component
        /// fills in.
        /// </summary>
        [DispIdAttribute(1610809405)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        System.Array DecodeBase64([InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string iStrbase64);
        
        /// <summary>
        /// The array goes by reference in both directions even though the result is the returned
        /// string, so the component may also change the caller's array.
        /// </summary>
        [DispIdAttribute(1610809406)]
        [return: MarshalAsAttribute(UnmanagedType.BStr)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        string EncodeBase64([OutAttribute()] [InAttribute()] ref System.Array bytImagem);
        
        [DispIdAttribute(1610809409)]
        [return: MarshalAsAttribute(UnmanagedType.BStr)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        string XMLToText([InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string sXML);
        
        /// <summary>
        /// AppTitle and SetaAppSemMTM are called by JalsaRia's CFunGen and are in no build of the
        /// type library in the tree; their DispIds follow the last ones above.
        /// </summary>
        [DispIdAttribute(1745027102)]
        string AppTitle
        {
            // As with the other properties, the getter repeats the property's DispId, and no
            // setter is declared.
            [DispIdAttribute(1745027102)]
            [return: MarshalAsAttribute(UnmanagedType.BStr)]
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Marks the application as one that runs without the mainframe connection.
        /// </summary>
        [DispIdAttribute(1610809410)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void SetaAppSemMTM([InAttribute()] bool bSemMTM);
    }
}
