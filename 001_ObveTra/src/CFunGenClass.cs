#pragma warning disable 1591

namespace ObveTra
{
    /// <summary>
    /// ComImport together with the Guid means that `new CFunGenClass()` asks COM to create the
    /// object for that CLSID. If the coclass is not registered on the machine, construction throws
    /// a COMException. ClassInterfaceType.None stops the runtime from building a class interface,
    /// so COM sees only the two implemented interfaces. FCanCreate marks the coclass as one clients
    /// may instantiate. A call through either interface reaches the same underlying COM object.
    /// Every member below is virtual extern with InternalCall, so its body comes from the runtime's
    /// COM bridge rather than from managed code.
    /// </summary>
    [global::System.Runtime.InteropServices.ComImportAttribute()]
    [global::System.Runtime.InteropServices.GuidAttribute("997214EC-23BD-11D7-ADEA-0040A70482AC")]
    [global::System.Runtime.InteropServices.ClassInterfaceAttribute(global::System.Runtime.InteropServices.ClassInterfaceType.None)]
    [global::System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FCanCreate)]
    public class CFunGenClass : ObveTra._CFunGen, ObveTra.CFunGen
    {
        
        /// <summary>
        /// sTexto goes out as a BSTR and the BSTR result comes back as a managed string. If the
        /// caller omits bTudoMinuscAntes, the C# compiler bakes true into the call site. The DispId
        /// records the member's dispatch number. It must keep matching the COM object's own
        /// numbering, or late-bound calls would reach a different member.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(0x60030001)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern string FCase([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sTexto, [global::System.Runtime.InteropServices.InAttribute()] bool bTudoMinuscAntes = true);
        
        /// <summary>
        /// Data is marshaled as a VARIANT, so any boxed value can be passed, and the COM side
        /// decides how to read it. vSeculo is ref with In and Out, so whatever the COM side writes
        /// into it is copied back into the caller's variable. When the caller omits it,
        /// Type.Missing is sent, which COM sees as an absent argument.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(0x60030002)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern string ForDcob([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object Data, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] ref object vSeculo);
        
        /// <summary>
        /// sData travels as a VARIANT, so a DateTime, a string or a number all marshal. The BSTR
        /// result is converted to string. Omitting bSemBarras passes false.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(0x60030003)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern string ForData([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object sData, [global::System.Runtime.InteropServices.InAttribute()] bool bSemBarras = false);
        
        [global::System.Runtime.InteropServices.DispIdAttribute(0x60030004)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern string ForHora([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object Hora, [global::System.Runtime.InteropServices.InAttribute()] bool NoSeconds = false);
        
        /// <summary>
        /// All three inputs are VARIANTs. The third is optional, with a DefaultParameterValue of
        /// "", so a two-argument call such as StrTran(a, b) is emitted as StrTran(a, b, "") rather
        /// than sending Type.Missing.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(0x60030005)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern string StrTran([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object sStrInicial, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object sStrSearch, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.DefaultParameterValueAttribute("")] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object sStrReplace);
        
        /// <summary>
        /// b1Let is a ref bool carrying both In and Out, and it defaults to false when omitted. The
        /// COM method can therefore change it, and the new value is copied back alongside the
        /// returned BSTR. By default COM interop marshals bool as VARIANT_BOOL.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(0x60030006)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern string FormataTexto([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sTexto, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.DefaultParameterValueAttribute(false)] ref bool b1Let);
        
        /// <summary>
        /// Returns nothing. sTitulo is handed over as a BSTR, so any effect of the call remains
        /// inside the COM object.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(0x60030007)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void SetaTituloAvisos([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sTitulo);
        
        /// <summary>
        /// pMsg is required. oControl is an optional VARIANT, and when it is left out it reaches
        /// COM as Type.Missing rather than as null.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(0x60030008)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void Aviso([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string pMsg, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object oControl);
        
        /// <summary>
        /// oERRO is marshaled as an IDispatch pointer, so the argument must be a COM-visible object
        /// that supports IDispatch. Because the parameter is ref with In and Out, a reference the
        /// COM side places in it replaces the caller's variable.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(0x60030009)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void SalvaErro([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object oERRO);
        
        /// <summary>
        /// oERRO carries IDispatchConstant, so omitting it passes a null IDispatch rather than
        /// Type.Missing. sTitulo defaults to "". For example, TrataErro("x") sends "x", a null
        /// dispatch pointer and an empty BSTR.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(0x6003000A)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void TrataErro([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sRotina, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.CompilerServices.IDispatchConstantAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)] object oERRO, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sTitulo = "");
        
        /// <summary>
        /// Unlike TrataErro, sRotina here is a VARIANT rather than a BSTR, and oERRO is a required,
        /// by-value IDispatch. Nothing is copied back to the caller.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(0x6003000B)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void GravaLog([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object sRotina, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)] object oERRO);
        
        /// <summary>
        /// Returns a short, which is a 16-bit integer on the COM side. Numero is a VARIANT, so a
        /// string or a numeric value can be passed without conversion by the caller.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(0x6003000C)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern short CalculaDigito10([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object Numero);
        
        /// <summary>
        /// The result is a VARIANT unboxed to whatever managed type the COM side chose, so callers
        /// must check or cast it. bNumerico defaults to true. sMask is optional with no default
        /// value, so an omitted sMask arrives as null and marshals as a null BSTR.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(0x6003000D)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern object TiraMascara([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object sValor, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.DefaultParameterValueAttribute(true)] bool bNumerico, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sMask);

        /// <summary>
        /// iMes is sent as a VARIANT and the result comes back as a VARIANT-backed object. Its
        /// runtime type therefore depends on what the COM side returns.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(0x6003000E)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern object NomeDoMes([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object iMes);
        
        /// <summary>
        /// Every parameter is ref with In and Out, so the list object, the array and the three
        /// optional VARIANTs may all be replaced by the COM call and copied back. lvwLista must
        /// support IDispatch. Omitted Key, Tag or Icon values reach COM as Type.Missing.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(0x6003000F)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void AdicionaListView([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object lvwLista, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] ref System.Array aElementos, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] ref object Key, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] ref object Tag, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] ref object Icon);
        
        /// <summary>
        /// Defaults applied when arguments are left off: iIndice is 0 (a 16-bit short),
        /// bMontaStatus is false, s1ocor is "item" and sVariasOcor is "itens". iIndice and fForm
        /// are ref In/Out, so the COM side can update them. The last three are plain by-value
        /// inputs.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(0x60030010)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void AdicionaListView2([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object lvwLista, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] ref System.Array aElementos, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.DefaultParameterValueAttribute(((short)(0)))] ref short iIndice, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object fForm, [global::System.Runtime.InteropServices.InAttribute()] bool bMontaStatus = false, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string s1ocor = "item", [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sVariasOcor = "itens");
        
        /// <summary>
        /// The input and the result are both VARIANTs. Any value type boxes into txt, and the
        /// returned object's type is chosen by the COM side.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(0x60030011)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern object NomeGenerico([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object txt);
        
        /// <summary>
        /// sArq is sent as a BSTR. sNomeProduto is an optional ref string with In and Out, giving
        /// the caller a second string result next to the returned VARIANT.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(0x60030012)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern object FileVersion([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sArq, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sNomeProduto);
        
        /// <summary>
        /// oForm is passed as a ref IDispatch. The object must expose IDispatch, and the reference
        /// may be replaced on return.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(0x60030013)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void SetaReadOnlyForm([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object oForm);
        
        /// <summary>
        /// The BSTR path goes in, and a VARIANT-backed object comes out. Nothing is written back
        /// into sArq.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(0x60030014)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern object FileDescription([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sArq);
        
        /// <summary>
        /// Returns a value of the VBA VbMsgBoxResult enumeration. Botoes is optional with no
        /// explicit default, so omitting it passes default(VbMsgBoxStyle), which is 0, the value
        /// VBA names vbOKOnly. An omitted vTitulo reaches COM as Type.Missing.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(0x60030015)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern global::VBA.VbMsgBoxResult MsgBox([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object vMensagem, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] global::VBA.VbMsgBoxStyle Botoes, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object vTitulo);
        
        /// <summary>
        /// This takes the error code, description and source as three separate VARIANTs instead of
        /// the single IDispatch object TrataErro takes. sTituloJanela defaults to "".
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(0x60030016)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void TrataErro2([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sRotina, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object vCodErro, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object vDescrErro, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object vOrigErro, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sTituloJanela = "");
        
        /// <summary>
        /// Expressao and Formato are VARIANTs, and Formato may be omitted (Type.Missing). The two
        /// enum arguments default to vbSunday and vbFirstJan1 from the VBA library. The result is a
        /// VARIANT-backed object.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(0x60030017)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern object Format([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object Expressao, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object Formato, [global::System.Runtime.InteropServices.InAttribute()] global::VBA.VbDayOfWeek PrimeiroDiaDaSemana = global::VBA.VbDayOfWeek.vbSunday, [global::System.Runtime.InteropServices.InAttribute()] global::VBA.VbFirstWeekOfYear PrimeiraSemanaDoAno = global::VBA.VbFirstWeekOfYear.vbFirstJan1);
        
        /// <summary>
        /// None of the three string parameters is optional. Each is a ref BSTR with In and Out, so
        /// after the call sVersao, sNomeProduto and sDescricao hold whatever strings the COM side
        /// wrote.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(0x60030018)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void FileInformation([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sArq, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sVersao, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sNomeProduto, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sDescricao);
        
        /// <summary>
        /// Takes no arguments and returns an IDispatch wrapped by the runtime as an object. Casting
        /// it to a COM interface performs a QueryInterface. Calling members on it without a cast
        /// requires late binding.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(0x6003001A)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern object CreateCAutoModulosOffLine();
        
        /// <summary>
        /// The device, driver and port are sent as three required BSTRs, and nothing comes back.
        /// The getter-only properties pPrinterDevice, pPrinterDriver and pPrinterPort below read
        /// strings from the same COM object.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(0x6003001F)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void SetaImpressoraSistema([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sDeviceName, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sDriverName, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sPort);
        
        /// <summary>
        /// Like TrataErro2, this takes the error fields as separate VARIANTs, with the routine name
        /// as a BSTR. Like GravaLog, it returns nothing.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(0x60030020)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void GravaLog2([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sRotina, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object vCodErro, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object vDescrErro, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object vOrigErro);
        
        /// <summary>
        /// Takes no parameters. The bool result comes back as a VARIANT_BOOL converted to a managed
        /// bool.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(0x60030022)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern bool CarregaDGID109();
        
        /// <summary>
        /// Unlike CalculaDigito10, which returns a short, this returns a byte, an unsigned 8-bit
        /// value in the range 0 to 255. The input is again a VARIANT.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(0x60030023)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern byte CalculaDigito11([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object Numero);
        
        /// <summary>
        /// oUser goes in as a VARIANT. The result is an IDispatch reference that the runtime wraps
        /// as an object, so callers need a cast or late binding to use it.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(0x60030027)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern object RetornaUserControl([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object oUser);
        
        /// <summary>
        /// Both protocol values are VARIANTs and may be numbers or strings. bTituloComNumero
        /// defaults to true at the call site. The output is a single BSTR.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(0x6003002B)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern string FormataProtocolo([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object vTipoProtocolo, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object vNroProtocolo, [global::System.Runtime.InteropServices.InAttribute()] bool bTituloComNumero = true);
        
        /// <summary>
        /// sEndereco is a required BSTR. bFontUnderline defaults to true when omitted. There is no
        /// return value, so any failure inside the COM object would surface only as an exception.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(0x6003002C)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void AbrirPaginaInternet([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sEndereco, [global::System.Runtime.InteropServices.InAttribute()] bool bFontUnderline = true);
        
        /// <summary>
        /// Sends three required BSTRs and returns a bool converted from VARIANT_BOOL. None of the
        /// strings is copied back.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(0x6003002E)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern bool SendMail([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sWindow, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sAssunto, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sMsg);
        
        /// <summary>
        /// The return type is ObveTra.verWin. sNro, sNome and lPlataforma are optional ref
        /// parameters with In and Out, so a caller that supplies them receives two strings and a
        /// 32-bit integer in addition to the returned value.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(0x60030030)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern ObveTra.verWin VersaoWindows([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sNro, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sNome, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] ref int lPlataforma);
        
        /// <summary>
        /// oRichTextBox is a ref IDispatch, so the object must support IDispatch, and the caller's
        /// reference can be replaced when the call returns.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(0x60030033)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void ImprimirRTF([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object oRichTextBox);
        
        /// <summary>
        /// Pic is passed by value as IDispatch. Unlike ImprimirRTF, no reference is copied back to
        /// the caller.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(0x60030036)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void ImprimirPicture([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)] object Pic);
        
        /// <summary>
        /// sArquivos is a ref System.Array with In and Out, so the COM side receives the caller's
        /// array and may hand back a different one. The bool result is converted from VARIANT_BOOL.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(0x60030037)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern bool Zipar([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sArquivoZip, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] ref System.Array sArquivos);
        
        /// <summary>
        /// DataCompet is marshaled as a VARIANT and the result as a BSTR. No flag controls the
        /// output format.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(0x60030039)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern string ForDCompCob([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object DataCompet);
        
        /// <summary>
        /// This has the same shape as ForData: a VARIANT input plus bSemBarras, which defaults to
        /// false, returning a BSTR.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(0x6003003A)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern string ForCompetencia([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object sDataCompet, [global::System.Runtime.InteropServices.InAttribute()] bool bSemBarras = false);
        
        /// <summary>
        /// The string input is sent as a BSTR. The return type is System.Array with no MarshalAs,
        /// so the runtime's default array marshaling applies. Callers receive an untyped Array and
        /// must cast its elements.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(0x6003003D)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern System.Array DecodeBase64([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string iStrbase64);
        
        /// <summary>
        /// This is the counterpart in signature to DecodeBase64: an Array goes in and a BSTR comes
        /// out. bytImagem is ref In/Out, so the caller's array variable may be replaced after the
        /// call.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(0x6003003E)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern string EncodeBase64([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] ref System.Array bytImagem);
        
        /// <summary>
        /// Takes one BSTR and returns one BSTR. Both directions are plain string conversions at the
        /// boundary, with no optional arguments.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(0x60030041)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern string XMLToText([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sXML);

        // The class interface's properties and events, which this class lacked.
        [global::System.Runtime.InteropServices.DispId(1745027072)]
        public virtual extern CSysCom pSysComInterno { [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] [global::System.Runtime.InteropServices.DispId(1745027072)] [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)] get; }
        /// <summary>
        /// This property is get-only, so assigning to it does not compile. The BSTR comes from the
        /// COM object. DispId 1745027101 is 0x6803001D in hexadecimal.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1745027101)]
        public virtual extern string pPrinterDevice { [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] [global::System.Runtime.InteropServices.DispId(1745027101)] [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] get; }
        /// <summary>
        /// This getter-only BSTR property has DispId 1745027100, which is 0x6803001C in
        /// hexadecimal.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1745027100)]
        public virtual extern string pPrinterDriver { [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] [global::System.Runtime.InteropServices.DispId(1745027100)] [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] get; }
        /// <summary>
        /// This getter-only BSTR property has DispId 1745027099, which is 0x6803001B in
        /// hexadecimal.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1745027099)]
        public virtual extern string pPrinterPort { [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] [global::System.Runtime.InteropServices.DispId(1745027099)] [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] get; }
        /// <summary>
        /// This getter-only BSTR property is read from the COM object on every access, because the
        /// class caches nothing. DispId 1745027102 is 0x6803001E in hexadecimal.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1745027102)]
        public virtual extern string AppTitle { [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] [global::System.Runtime.InteropServices.DispId(1745027102)] [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] get; }
        /// <summary>
        /// DispId 1610809410 is 0x60030042 in hexadecimal, in the same numbering range as the
        /// methods above. bSemMTM is a by-value bool marshaled as VARIANT_BOOL, and the call
        /// returns nothing.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1610809410), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void SetaAppSemMTM([global::System.Runtime.InteropServices.In] bool bSemMTM);
    }
}
#pragma warning restore 1591
