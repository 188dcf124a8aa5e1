namespace ObveTra {
    using System = global::System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    using System.Security;
    
    
    // _CSitGen, without pGDDtrataBD: another build of the class interface, left out (README).
#if OBVETRA_OUTRAS_VERSOES
    /// <summary>
    /// Members of a ComImport interface are bound by vtable slot in declaration order and by DispId
    /// for late binding. Reordering, inserting or removing members, or changing any DispId, makes
    /// calls land on the wrong method in the component.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("6558466F-1A00-4BAD-A5E5-A4BD17484B63")]
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(4304)))]
    public interface _CSitGen {
        
        /// <summary>
        /// The return is marshaled as a BSTR and freed by the interop layer once it is copied into
        /// a managed string, so the caller owns nothing to release.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x60030003)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return:System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string BuscaNomeOrgao([System.Runtime.InteropServices.InAttribute()] int lCodOrgao, [System.Runtime.InteropServices.InAttribute()] ObveTra.enTipoOrgao iTpOrgao);
        
        [System.Runtime.InteropServices.DispIdAttribute(0x60030004)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int BuscaCepMunicOrgao([System.Runtime.InteropServices.InAttribute()] int lCodOrgao, [System.Runtime.InteropServices.InAttribute()] ObveTra.enTipoOrgao iTpOrgao);
        
        [System.Runtime.InteropServices.DispIdAttribute(0x60030005)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return:System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string BuscaUFOrgao([System.Runtime.InteropServices.InAttribute()] int lCodOrgao, [System.Runtime.InteropServices.InAttribute()] ObveTra.enTipoOrgao iTpOrgao);
        
        /// <summary>
        /// The array is passed in and out as a SAFEARRAY. The component may replace it, so read
        /// sElem from the reference after the call rather than from any alias taken before it.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x60030006)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int LocalizarOrgaoPorCodigo([System.Runtime.InteropServices.InAttribute()] ObveTra.enTipoOrgao iTpOrgao, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] ref System.Array sElem, [System.Runtime.InteropServices.InAttribute()] int lCodOrgao);
        
        /// <summary>
        /// sUF is optional. Callers that omit it pass the empty string declared here, and the
        /// component receives that value, not a missing argument.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x60030007)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int LocalizarOrgaoPorNomeUF([System.Runtime.InteropServices.InAttribute()] ObveTra.enTipoOrgao iTpOrgao, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] ref System.Array sElem, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string sNomeOrgao, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string sUF = "");
        
        /// <summary>
        /// The three ref parameters carry results back. Their values after the call come from the
        /// component, and any values passed in may be overwritten.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x6003000B)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool BuscaDadosOrgao([System.Runtime.InteropServices.InAttribute()] ObveTra.enTipoOrgao iTpOrgao, [System.Runtime.InteropServices.InAttribute()] int lCodOrgao, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sNomeOrgao, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] ref int lCEPMunic, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sUF);
        
        /// <summary>
        /// bMostraCod is optional with a default of false. Because it is also marked Out, the
        /// component may write a value back, which the caller sees only when passing its own
        /// variable.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x6003000F)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return:System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string BuscaAbrevReferencia([System.Runtime.InteropServices.InAttribute()] short pCod, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute(false)] [System.Runtime.InteropServices.OutAttribute()] ref bool bMostraCod);
        
        [System.Runtime.InteropServices.DispIdAttribute(0x60030010)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return:System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string BuscaDescrReferencia([System.Runtime.InteropServices.InAttribute()] short pCod, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute(false)] [System.Runtime.InteropServices.OutAttribute()] ref bool bMostraCod);
        
        /// <summary>
        /// The parameter names are kept exactly as the type library declares them. Only position
        /// and type matter to the call, so renaming them changes nothing at runtime, but it does
        /// break callers that use named arguments.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x60030011)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return:System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string BuscaAbrevInfracao([System.Runtime.InteropServices.InAttribute()] short pNaoUsar, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute(false)] [System.Runtime.InteropServices.OutAttribute()] ref bool bNaoUsar);
        
        [System.Runtime.InteropServices.DispIdAttribute(0x60030012)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return:System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string BuscaArtigoInfracao([System.Runtime.InteropServices.InAttribute()] short pNaoUsar);
        
        /// <summary>
        /// sCodOat goes across as a BSTR. The short code limits iCodigo to -32768 through 32767.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x60030013)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return:System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string BuscaDescrEquipamento([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string sCodOat, [System.Runtime.InteropServices.InAttribute()] short iCodigo);
        
        [System.Runtime.InteropServices.DispIdAttribute(0x60030014)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return:System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string BuscaDescrMotivo([System.Runtime.InteropServices.InAttribute()] short pCod);
        
        [System.Runtime.InteropServices.DispIdAttribute(0x60030015)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return:System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string BuscaNomeJari([System.Runtime.InteropServices.InAttribute()] int pCod);
        
        [System.Runtime.InteropServices.DispIdAttribute(0x60030016)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return:System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string BuscaUnidade([System.Runtime.InteropServices.InAttribute()] int pCod);
        
        /// <summary>
        /// This variant takes an int code where BuscaAbrevInfracao takes a short. Codes above
        /// 32767, such as 40000, cannot be passed to the short overload and need this one.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x6003001A)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return:System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string BuscaAbrevInfracao2([System.Runtime.InteropServices.InAttribute()] int pCod, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute(false)] [System.Runtime.InteropServices.OutAttribute()] ref bool bMostraCod);
        
        /// <summary>
        /// Like BuscaAbrevInfracao2, this takes an int code, so it accepts values outside the short
        /// range that BuscaArtigoInfracao cannot.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x6003001B)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return:System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string BuscaArtigoInfracao2([System.Runtime.InteropServices.InAttribute()] int pCod);
    }
#endif
    
    [System.Runtime.InteropServices.GuidAttribute("BC73FD72-3A72-489E-ABB9-40CB1F7EDD31")]
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(4304)))]
    public interface _CSoapWS {
        
        /// <summary>
        /// This takes no arguments and returns nothing, so any error state it acts on is held
        /// inside the component between calls.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x60030006)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void TrataErro();
        
        /// <summary>
        /// tela is marshaled as IDispatch, so the object passed must be reachable through COM
        /// automation. parametros travels as a SAFEARRAY of VARIANTs in both directions, and its
        /// elements or the array itself may be replaced by the time the call returns.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x60030007)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool Metodo([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object tela, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string sMetodo, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] ref object[] parametros);
    }
    
    [System.Runtime.InteropServices.GuidAttribute("2B60009E-FFC1-46B4-9DD8-47443D2FBFB0")]
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(4304)))]
    public interface _CStatusImpressao {
        
        /// <summary>
        /// Like the other members here, this is dispatched into the component. The runtime supplies
        /// no managed body, so behaviour depends entirely on the registered COM class.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x60030004)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Finaliza();
        
        [System.Runtime.InteropServices.DispIdAttribute(0x60030005)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool Cancelado();
        
        /// <summary>
        /// iValor is a 16-bit short, so a maximum above 32767 cannot be passed. Larger totals must
        /// be scaled before the call.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x60030006)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ValorMaximoBarra([System.Runtime.InteropServices.InAttribute()] short iValor);
        
        [System.Runtime.InteropServices.DispIdAttribute(0x60030007)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ValorMaximoBarraTotal([System.Runtime.InteropServices.InAttribute()] short iValor);
        
        /// <summary>
        /// Both the value and the page number are shorts and share the -32768 through 32767 range.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x60030008)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ValorBarra([System.Runtime.InteropServices.InAttribute()] short iValor, [System.Runtime.InteropServices.InAttribute()] short iPagina);
        
        [System.Runtime.InteropServices.DispIdAttribute(0x60030009)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ValorBarraTotal([System.Runtime.InteropServices.InAttribute()] short iValor, [System.Runtime.InteropServices.InAttribute()] short iPagina);
        
        /// <summary>
        /// vCurX and vCurY are marshaled as VARIANTs (UnmanagedType.Struct on object), and every
        /// argument here is in/out. After the call, read the positions, flags and objFrames back
        /// from the references, since the component may change any of them.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x6003000A)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool ImprimirFrames([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object oPrev, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object oForm, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] ref System.Array sFramesSelecionados, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object vCurX, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object vCurY, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] ref bool bRodape, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] ref bool bImpSel, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] ref object[] objFrames);
    }
}
