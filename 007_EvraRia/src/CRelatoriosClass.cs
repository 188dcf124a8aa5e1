#pragma warning disable 1591

namespace EvraRia
{
    /// <summary>
    /// Because of ComImport and the Guid, the runtime turns `new CRelatoriosClass()` into COM
    /// activation of that class ID. If COM cannot find the class, construction throws a
    /// COMException instead of returning an instance. ClassInterfaceType.None stops a class
    /// interface being generated, so COM clients reach these members only through _CRelatorios and
    /// CRelatorios.
    /// </summary>
    [global::System.Runtime.InteropServices.ComImportAttribute()]
    [global::System.Runtime.InteropServices.GuidAttribute("4FD2139C-3472-11D7-ADFC-0040A70482AC")]
    [global::System.Runtime.InteropServices.ClassInterfaceAttribute(global::System.Runtime.InteropServices.ClassInterfaceType.None)]
    public class CRelatoriosClass : global::EvraRia._CRelatorios, global::EvraRia.CRelatorios
    {
        /// <summary>
        /// This and get_PathRPT are the put and get halves of one COM property. Both carry the same
        /// DispId, and SpecialName marks them as accessors rather than ordinary methods. The new
        /// value is passed by reference as a BSTR and is In/Out, so whatever the COM side leaves in
        /// the parameter is copied back into the caller's variable after the call.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialNameAttribute()]
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027082)]
        public extern virtual void set_PathRPT([global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.Out, global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string p0);
    
        /// <summary>
        /// Reads the property that set_PathRPT writes. The BSTR the COM object returns is converted
        /// into a new managed string, and a null BSTR arrives as null.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialNameAttribute()]
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027082)]
        [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        public extern virtual string get_PathRPT();
    
        /// <summary>
        /// Put accessor with the same shape as set_PathRPT, sharing its DispId with get_PathMDB.
        /// Because the BSTR is passed by reference, the caller's variable can come back changed.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialNameAttribute()]
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027081)]
        public extern virtual void set_PathMDB([global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.Out, global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string p0);
    
        /// <summary>
        /// Get half of the PathMDB property. Its DispId has to stay equal to the setter's, or
        /// late-bound callers will no longer see the two accessors as one property.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialNameAttribute()]
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027081)]
        [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        public extern virtual string get_PathMDB();
    
        /// <summary>
        /// Put accessor of the SenhaMDB property, marshalled like the other string setters: a BSTR
        /// goes in and comes back out through the ref argument.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialNameAttribute()]
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027080)]
        public extern virtual void set_SenhaMDB([global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.Out, global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string p0);
    
        /// <summary>
        /// Get accessor paired with set_SenhaMDB through the shared DispId. It returns the COM
        /// object's BSTR as a managed string.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialNameAttribute()]
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027080)]
        [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        public extern virtual string get_SenhaMDB();
    
        /// <summary>
        /// Sends an object to the COM side as an IDispatch pointer. Because the parameter is ref
        /// and In/Out, the caller's variable may refer to a different object when the call returns.
        /// This is a plain method with its own DispId, separate from the JanelaMDI accessors below.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809360)]
        public extern virtual void SetJanelaMDI([global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.Out, global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object frmMDI);
    
        /// <summary>
        /// Get accessor of the JanelaMDI property. The IDispatch the COM object returns is wrapped
        /// in a runtime callable wrapper, which holds a COM reference until the wrapper is released
        /// or collected. A null pointer comes back as null.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialNameAttribute()]
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027078)]
        [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)]
        public extern virtual object get_JanelaMDI();
    
        /// <summary>
        /// Put accessor that shares the JanelaMDI DispId with get_JanelaMDI. The argument travels
        /// as IDispatch in both directions, so afterwards the caller's variable may point to
        /// another object.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialNameAttribute()]
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027078)]
        public extern virtual void set_JanelaMDI([global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.Out, global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object p0);
    
        /// <summary>
        /// Sets twelve values in one call. Each is an In/Out by-reference argument, so the COM side
        /// can write back into any of them. The metadata marks all twelve optional with the
        /// defaults listed. For example, if a caller supplies only bBotaoCancela = true and takes
        /// the defaults for the rest, it sends true for that one; false for Fechar, Exportar,
        /// JanelaMaximizada, ControlesProgresso, Refresh and Procura; true for ControlesNavegacao,
        /// Imprimir, Setup and ControleZoom; and 0 for iZoom. In COM signatures bool is marshalled
        /// as VARIANT_BOOL and byte as an unsigned 8-bit value.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809361)]
        public extern virtual void SetPreview(
            [global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.Out, global::System.Runtime.InteropServices.OptionalAttribute(), global::System.Runtime.InteropServices.DefaultParameterValueAttribute(false)] ref bool bBotaoCancela,
            [global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.Out, global::System.Runtime.InteropServices.OptionalAttribute(), global::System.Runtime.InteropServices.DefaultParameterValueAttribute(false)] ref bool bBotaoFechar,
            [global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.Out, global::System.Runtime.InteropServices.OptionalAttribute(), global::System.Runtime.InteropServices.DefaultParameterValueAttribute(false)] ref bool bBotaoExportar,
            [global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.Out, global::System.Runtime.InteropServices.OptionalAttribute(), global::System.Runtime.InteropServices.DefaultParameterValueAttribute(false)] ref bool bJanelaMaximizada,
            [global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.Out, global::System.Runtime.InteropServices.OptionalAttribute(), global::System.Runtime.InteropServices.DefaultParameterValueAttribute(true)] ref bool bControlesNavegacao,
            [global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.Out, global::System.Runtime.InteropServices.OptionalAttribute(), global::System.Runtime.InteropServices.DefaultParameterValueAttribute(true)] ref bool bBotaoImprimir,
            [global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.Out, global::System.Runtime.InteropServices.OptionalAttribute(), global::System.Runtime.InteropServices.DefaultParameterValueAttribute(true)] ref bool bBotaoSetup,
            [global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.Out, global::System.Runtime.InteropServices.OptionalAttribute(), global::System.Runtime.InteropServices.DefaultParameterValueAttribute(false)] ref bool bControlesProgresso,
            [global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.Out, global::System.Runtime.InteropServices.OptionalAttribute(), global::System.Runtime.InteropServices.DefaultParameterValueAttribute(false)] ref bool bBotaoRefresh,
            [global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.Out, global::System.Runtime.InteropServices.OptionalAttribute(), global::System.Runtime.InteropServices.DefaultParameterValueAttribute(false)] ref bool bBotaoProcura,
            [global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.Out, global::System.Runtime.InteropServices.OptionalAttribute(), global::System.Runtime.InteropServices.DefaultParameterValueAttribute(true)] ref bool bControleZoom,
            [global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.Out, global::System.Runtime.InteropServices.OptionalAttribute(), global::System.Runtime.InteropServices.DefaultParameterValueAttribute((byte)0)] ref byte iZoom);
    
        /// <summary>
        /// Takes the same twelve parameters, in the same order and with the same types, as
        /// SetPreview, all by reference and In/Out, so values the COM side writes come back in the
        /// caller's variables. They are marked optional but have no default values. A C# caller
        /// that leaves one out therefore passes that type's default, false or 0.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809362)]
        public extern virtual void GetPreview(
            [global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.Out, global::System.Runtime.InteropServices.OptionalAttribute()] ref bool bBotaoCancela,
            [global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.Out, global::System.Runtime.InteropServices.OptionalAttribute()] ref bool bBotaoFechar,
            [global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.Out, global::System.Runtime.InteropServices.OptionalAttribute()] ref bool bBotaoExportar,
            [global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.Out, global::System.Runtime.InteropServices.OptionalAttribute()] ref bool bJanelaMaximizada,
            [global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.Out, global::System.Runtime.InteropServices.OptionalAttribute()] ref bool bControlesNavegacao,
            [global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.Out, global::System.Runtime.InteropServices.OptionalAttribute()] ref bool bBotaoImprimir,
            [global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.Out, global::System.Runtime.InteropServices.OptionalAttribute()] ref bool bBotaoSetup,
            [global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.Out, global::System.Runtime.InteropServices.OptionalAttribute()] ref bool bControlesProgresso,
            [global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.Out, global::System.Runtime.InteropServices.OptionalAttribute()] ref bool bBotaoRefresh,
            [global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.Out, global::System.Runtime.InteropServices.OptionalAttribute()] ref bool bBotaoProcura,
            [global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.Out, global::System.Runtime.InteropServices.OptionalAttribute()] ref bool bControleZoom,
            [global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.Out, global::System.Runtime.InteropServices.OptionalAttribute()] ref byte iZoom);
    
        /// <summary>
        /// Returns a bool from the COM object. bUsarSegundoPlano is optional with no default, so it
        /// is false when omitted. Painel carries IDispatchConstant, so its omitted value is a null
        /// IDispatch rather than Type.Missing. It is marshalled as IDispatch in both directions.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809363)]
        public extern virtual bool SegundoPlano(
            [global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.Out, global::System.Runtime.InteropServices.OptionalAttribute()] ref bool bUsarSegundoPlano,
            [global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.Out, global::System.Runtime.InteropServices.OptionalAttribute(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)] [global::System.Runtime.CompilerServices.IDispatchConstantAttribute()] ref object Painel);
    
        /// <summary>
        /// Takes three strings, none of them optional, each as an In/Out BSTR by reference. All
        /// three must be supplied, and the COM side can rewrite any of them. They are positional
        /// and all the same type, so swapping sDriver, sDevice and sPorta compiles but sends the
        /// wrong values.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809364)]
        public extern virtual void InicializaImpressora(
            [global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.Out, global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sDriver ,
            [global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.Out, global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sDevice ,
            [global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.Out, global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sPorta);
    
        /// <summary>
        /// The only argument is optional with a default of "", so calling with no argument sends a
        /// zero-length BSTR rather than a null one. Being ref, the string may also come back
        /// changed.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809366)]
        public extern virtual void MostraJanelaImprimindo(
            [global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.Out, global::System.Runtime.InteropServices.OptionalAttribute(), global::System.Runtime.InteropServices.DefaultParameterValueAttribute(""), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sNomeRel);
    
        /// <summary>
        /// Takes nothing and returns nothing, so its only effect is inside the COM object. A
        /// failing HRESULT reaches the caller as an exception, not as a return value.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809367)]
        public extern virtual void FechaJanelaImprimindo();
    
        /// <summary>
        /// Has no arguments and no result, so nothing comes back to the caller except an exception
        /// when the COM call fails.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809368)]
        public extern virtual void FechaPreview();
    
        /// <summary>
        /// Same shape as FechaPreview: no inputs and no return value, routed to the COM object
        /// under its own DispId.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809369)]
        public extern virtual void ImprimirPreview();
    
        /// <summary>
        /// Hands an array to the COM side by reference. Because the parameter is In/Out, the callee
        /// can change or replace the array, and the caller's variable then refers to the result.
        /// The signature does not fix the element type, so the managed and COM sides have to agree
        /// on it.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809371)]
        public extern virtual void SetaFormulasNegrito([global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.Out] ref global::System.Array sFormulas);
    
        /// <summary>
        /// Same signature as SetaFormulasNegrito and SetaFormulasSublinhado; only the method and
        /// its DispId differ. Calling the wrong one still compiles and sends the array to a
        /// different COM entry point.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809372)]
        public extern virtual void SetaFormulasItalico([global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.Out] ref global::System.Array sFormulas);
    
        /// <summary>
        /// The third of the three array methods with identical signatures. An array passed here
        /// reaches only this DispId.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809373)]
        public extern virtual void SetaFormulasSublinhado([global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.Out] ref global::System.Array sFormulas);
    
        /// <summary>
        /// Passes one object as IDispatch by reference, with the same marshalling as SetJanelaMDI,
        /// so the caller's variable may be replaced on return.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809374)]
        public extern virtual void SetaFormatoFormulasJanela([global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.Out, global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object fForm);
    
        /// <summary>
        /// Returns a bool and mixes passing styles. Relatorio goes by value as a VARIANT, which is
        /// what UnmanagedType.Struct means for object. bRodape, iOrientacao, bImprimirLabels and
        /// sSelectionFormula also go by value, so they are never written back. sFormulas, fForm,
        /// oPreviewIn and oRecordSet go by reference and can be rewritten. When omitted, the
        /// by-value optionals default to true, 0, false and "". fForm and oPreviewIn have no
        /// default in metadata. oRecordSet is marked IDispatchConstant, so its omitted value is a
        /// null IDispatch. It has nine parameters, one more than Imprimir.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809375)]
        public extern virtual bool ImprimirRelatorio(
            [global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object Relatorio,
            [global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.Out] ref global::System.Array sFormulas,
            [global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.Optional, global::System.Runtime.InteropServices.DefaultParameterValueAttribute(true)] bool bRodape,
            [global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.Optional, global::System.Runtime.InteropServices.DefaultParameterValueAttribute((byte)0)] byte iOrientacao,
            [global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.Optional, global::System.Runtime.InteropServices.DefaultParameterValueAttribute(false)] bool bImprimirLabels,
            [global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.Out, global::System.Runtime.InteropServices.Optional, global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object fForm,
            [global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.Optional, global::System.Runtime.InteropServices.DefaultParameterValueAttribute(""), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sSelectionFormula,
            [global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.Out, global::System.Runtime.InteropServices.Optional, global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object oPreviewIn,
            [global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.Out, global::System.Runtime.InteropServices.Optional, global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)] [global::System.Runtime.CompilerServices.IDispatchConstantAttribute()] ref object oRecordSet);
    
        /// <summary>
        /// Shares ImprimirRelatorio's parameters from sFormulas to oPreviewIn and drops oRecordSet.
        /// Here every argument is by reference and In/Out, and the first is the string sNomeRPT
        /// sent as a BSTR instead of a VARIANT. The optionals default the same way (true, 0, false
        /// and ""), and fForm and oPreviewIn again have no default.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809376)]
        public extern virtual bool Imprimir(
            [global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.Out, global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sNomeRPT,
            [global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.Out] ref global::System.Array sFormulas,
            [global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.Out, global::System.Runtime.InteropServices.OptionalAttribute(), global::System.Runtime.InteropServices.DefaultParameterValueAttribute(true)] ref bool bRodape,
            [global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.Out, global::System.Runtime.InteropServices.OptionalAttribute(), global::System.Runtime.InteropServices.DefaultParameterValueAttribute((byte)0)] ref byte iOrientacao,
            [global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.Out, global::System.Runtime.InteropServices.OptionalAttribute(), global::System.Runtime.InteropServices.DefaultParameterValueAttribute(false)] ref bool bImprimirLabels,
            [global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.Out, global::System.Runtime.InteropServices.OptionalAttribute(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object fForm,
            [global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.Out, global::System.Runtime.InteropServices.OptionalAttribute(), global::System.Runtime.InteropServices.DefaultParameterValueAttribute(""), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sSelectionFormula,
            [global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.Out, global::System.Runtime.InteropServices.OptionalAttribute(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object oPreviewIn);
    
        /// <summary>
        /// Returns a managed string built from the BSTR the COM object produces. sItem goes as a
        /// VARIANT, so numbers, strings or other values the VARIANT marshaller accepts can be
        /// passed. iTamanho is a 16-bit short. The last two use ordinary C# defaults, so
        /// FormataCampo(x, 10) sends iEstilo = relAlfaNumericoAlinhamentoEsquerda and iDecimais =
        /// 2. All four go by value, so nothing is written back.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809377)]
        [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        public extern virtual string FormataCampo(
            [global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object sItem,
            [global::System.Runtime.InteropServices.In] short iTamanho,
            [global::System.Runtime.InteropServices.In] EstilosDeFormatacao iEstilo = EstilosDeFormatacao.relAlfaNumericoAlinhamentoEsquerda,
            [global::System.Runtime.InteropServices.In] short iDecimais = 2);
    
        /// <summary>
        /// Returns a bool. rsRecordSet goes by value as IDispatch, while the two arrays go by
        /// reference and can come back replaced. Both arrays are typed System.Array, so the
        /// compiler does not catch a call that swaps them.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809378)]
        public extern virtual bool GravaRegistro(
            [global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)] object rsRecordSet,
            [global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.Out] ref global::System.Array sNomeCampos,
            [global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.Out] ref global::System.Array sValorCampos);
    
        /// <summary>
        /// Same eight-parameter layout, optional flags and defaults as Imprimir. The difference is
        /// the first argument, which is an object passed by reference as IDispatch instead of a
        /// string, so the caller's Relatorio variable can be replaced on return.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809381)]
        public extern virtual bool ImprimirDesigner(
            [global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.Out, global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object Relatorio,
            [global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.Out] ref global::System.Array sFormulas,
            [global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.Out, global::System.Runtime.InteropServices.OptionalAttribute(), global::System.Runtime.InteropServices.DefaultParameterValueAttribute(true)] ref bool bRodape,
            [global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.Out, global::System.Runtime.InteropServices.OptionalAttribute(), global::System.Runtime.InteropServices.DefaultParameterValueAttribute((byte)0)] ref byte iOrientacao,
            [global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.Out, global::System.Runtime.InteropServices.OptionalAttribute(), global::System.Runtime.InteropServices.DefaultParameterValueAttribute(false)] ref bool bImprimirLabels,
            [global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.Out, global::System.Runtime.InteropServices.OptionalAttribute(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object fForm,
            [global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.Out, global::System.Runtime.InteropServices.OptionalAttribute(), global::System.Runtime.InteropServices.DefaultParameterValueAttribute(""), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sSelectionFormula,
            [global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.Out, global::System.Runtime.InteropServices.OptionalAttribute(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object oPreviewIn);

        /// <summary>
        /// Sends one object to the COM side as IDispatch by reference. Nothing comes back except
        /// through that argument or as an exception.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809382)]
        public extern virtual void CriaTabRelatorio([global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.Out, global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object oMDB);
    
        /// <summary>
        /// Returns the IDispatch the COM object hands back, wrapped for managed use. The caller
        /// receives a wrapper whose COM reference lasts until the wrapper is released or collected,
        /// and a null pointer comes back as null.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809389)]
        [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)]
        public extern virtual object PRPrinter();
    
        /// <summary>
        /// Takes an object array by reference, and because it is In/Out the COM side may replace
        /// it. The parameter is object[] rather than System.Array as in the SetaFormulas methods,
        /// so with ref a C# caller has to pass a variable declared exactly as object[].
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809394)]
        public extern virtual void SetaRecordSets([global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.Out] ref object[] objRecordSets);
    
        /// <summary>
        /// Passes three arguments in different ways. sTitulo goes by value as a BSTR and is never
        /// written back. oForm goes by reference as IDispatch. objFrames is a by-reference object
        /// array, handled like the one in SetaRecordSets.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809403)]
        public extern virtual void ImprimirFrames(
            [global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sTitulo,
            [global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.Out, global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object oForm,
            [global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.Out] ref object[] objFrames);
    
        /// <summary>
        /// Takes no arguments and returns no result; it is routed only to its own DispId on the
        /// wrapped COM object.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809412)]
        public extern virtual void SetaModoPaisagem();
    
        /// <summary>
        /// Same shape as SetaModoPaisagem: a void call with no parameters, whose failing HRESULT
        /// reaches the caller as an exception.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809422)]
        public extern virtual void SetaSelecaoFrames();
    }
}
#pragma warning restore 1591
