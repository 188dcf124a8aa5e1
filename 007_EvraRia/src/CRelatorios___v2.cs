/*
 * Declares a COM interface through which .NET code drives an external report-printing object:
 * printer selection, preview window options, formula styling, record sets, field formatting and
 * the print calls themselves. No member has a body; each is an InternalCall stub that the runtime
 * routes through the runtime callable wrapper to the COM object behind it. Settings made through
 * properties, setters and the Seta methods are kept on the COM side between calls, which is why
 * several members take no arguments at all. With no InterfaceType attribute, a ComImport interface
 * is treated as dual, so early-bound calls use vtable slots in declaration order. Reordering,
 * inserting or removing members here shifts those slots and breaks existing calls.
 */
namespace EvraRia {
    using System;
    using System.Runtime.InteropServices;
    
    
    /// <summary>
    /// COM Interface - Classes que usam GallaNex para imprimir seus relatorios crystal.
    /// </summary>
    [ComImport()]
    [Guid("8C513777-819D-11D7-AE33-0040A70482AC")]
    [TypeLibType(((short)(16)))]
    public interface CRelatorios___v2 {
        
        /// <summary>
        /// Read-write string property. Both accessors repeat the property's DispId, so together
        /// they form one COM property with a getter and a setter.
        /// </summary>
        [DispId(1073938435)]
        string PrinterDriver {
            // BStr return marshaling makes the wrapper copy the returned BSTR into a managed
            // string and release the native one. A null BSTR arrives as a null string.
            [return: MarshalAs(UnmanagedType.BStr)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(1073938435)]
            get;
            // The setter has no MarshalAs because strings in COM interface methods default to
            // BSTR, which matches the getter.
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(1073938435)]
            set;
        }
        
        /// <summary>
        /// Same BSTR read-write pattern as PrinterDriver, under its own DispId.
        /// </summary>
        [DispId(1073938436)]
        string PrinterDevice {
            [return: MarshalAs(UnmanagedType.BStr)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(1073938436)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(1073938436)]
            set;
        }
        
        /// <summary>
        /// Same BSTR read-write pattern as PrinterDriver, under its own DispId.
        /// </summary>
        [DispId(1073938437)]
        string PrinterPort {
            [return: MarshalAs(UnmanagedType.BStr)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(1073938437)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(1073938437)]
            set;
        }
        
        /// <summary>
        /// In COM interface methods, bool defaults to VARIANT_BOOL. So true crosses the boundary as
        /// -1 and false as 0, not as a four-byte Win32 BOOL.
        /// </summary>
        [DispId(1073938438)]
        bool PrintPreview {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(1073938438)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(1073938438)]
            set;
        }
        
        /// <summary>
        /// Read-write VARIANT_BOOL property with its own DispId, following the PrintPreview
        /// pattern.
        /// </summary>
        [DispId(1073938439)]
        bool AreaImpressaoReduzida {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(1073938439)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(1073938439)]
            set;
        }
        
        /// <summary>
        /// Read-write VARIANT_BOOL property, with a DispId separate from the PrintPreview group.
        /// </summary>
        [DispId(1073938472)]
        bool SemImprimindo {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(1073938472)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(1073938472)]
            set;
        }
        
        /// <summary>
        /// Read-write BSTR property, marshaled the same way as the printer strings above.
        /// </summary>
        [DispId(1073938473)]
        string DescricaoUltimoRPT {
            [return: MarshalAs(UnmanagedType.BStr)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(1073938473)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(1073938473)]
            set;
        }
        
        /// <summary>
        /// Both directions pass the value as an IDispatch pointer. The setter hands the COM object
        /// a dispatch interface, and the getter wraps whatever comes back, or yields null for a
        /// null pointer.
        /// </summary>
        [DispId(1073938474)]
        object CurrentRecordSet {
            [return: MarshalAs(UnmanagedType.IDispatch)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(1073938474)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(1073938474)]
            [param: MarshalAs(UnmanagedType.IDispatch)]
            set;
        }
        
        /// <summary>
        /// Get-only. With no setter declared, C# code cannot assign Credenciado, operador or
        /// MunicCreden through this interface.
        /// </summary>
        [DispId(1745027085)]
        string Credenciado {
            [return: MarshalAs(UnmanagedType.BStr)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(1745027085)]
            get;
        }
        
        /// <summary>
        /// Get-only BSTR property, like Credenciado.
        /// </summary>
        [DispId(1745027084)]
        string operador {
            [return: MarshalAs(UnmanagedType.BStr)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(1745027084)]
            get;
        }
        
        /// <summary>
        /// Get-only BSTR property, like Credenciado.
        /// </summary>
        [DispId(1745027083)]
        string MunicCreden {
            [return: MarshalAs(UnmanagedType.BStr)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(1745027083)]
            get;
        }
        
        /// <summary>
        /// PathRPT is exposed as SpecialName get_/set_ methods sharing one DispId because its
        /// setter takes the value by reference, which a C# property setter cannot express. Callers
        /// therefore call set_PathRPT and get_PathRPT directly, and the COM side may write back
        /// into the variable passed in.
        /// </summary>
        [System.Runtime.CompilerServices.SpecialName]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1745027082)]
        void set_PathRPT([In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string p0);
        
        [System.Runtime.CompilerServices.SpecialName]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1745027082)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_PathRPT();
        
        /// <summary>
        /// Same by-reference get_/set_ split as PathRPT, under its own DispId.
        /// </summary>
        [System.Runtime.CompilerServices.SpecialName]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1745027081)]
        void set_PathMDB([In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string p0);
        
        [System.Runtime.CompilerServices.SpecialName]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1745027081)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_PathMDB();
        
        /// <summary>
        /// Same by-reference get_/set_ split as PathRPT. The string travels as a BSTR in both
        /// directions.
        /// </summary>
        [System.Runtime.CompilerServices.SpecialName]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1745027080)]
        void set_SenhaMDB([In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string p0);
        
        [System.Runtime.CompilerServices.SpecialName]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1745027080)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_SenhaMDB();
        
        /// <summary>
        /// Typed as byte, so the copy count is limited to 0 through 255. Assigning 300 needs a
        /// cast, and an unchecked cast wraps it to 44.
        /// </summary>
        [DispId(1745027079)]
        byte Copias {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(1745027079)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(1745027079)]
            set;
        }
        
        /// <summary>
        /// Its DispId differs from the one shared by get_JanelaMDI and set_JanelaMDI. The COM
        /// object therefore treats it as a separate method, not as that property's setter.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809360)]
        void SetJanelaMDI([In] [Out] [MarshalAs(UnmanagedType.IDispatch)] ref object frmMDI);
        
        /// <summary>
        /// Getter half of the JanelaMDI pair. The returned dispatch pointer is wrapped for .NET,
        /// and a null pointer gives null.
        /// </summary>
        [System.Runtime.CompilerServices.SpecialName]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1745027078)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        object get_JanelaMDI();
        
        /// <summary>
        /// Setter half of the JanelaMDI pair, taking the object by reference like the PathRPT
        /// setter.
        /// </summary>
        [System.Runtime.CompilerServices.SpecialName]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1745027078)]
        void set_JanelaMDI([In] [Out] [MarshalAs(UnmanagedType.IDispatch)] ref object p0);
        
        /// <summary>
        /// Read-write BSTR property with the standard accessor pattern.
        /// </summary>
        [DispId(1745027077)]
        string SortFields {
            [return: MarshalAs(UnmanagedType.BStr)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(1745027077)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(1745027077)]
            set;
        }
        
        /// <summary>
        /// Typed as object and marshaled as UnmanagedType.Struct, which is a VARIANT. Any value the
        /// marshaler can box into a VARIANT (a number, a string or null) can be assigned, and the
        /// setter needs no MarshalAs because object already defaults to VARIANT.
        /// </summary>
        [DispId(1745027076)]
        object MargemInferior {
            [return: MarshalAs(UnmanagedType.Struct)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(1745027076)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(1745027076)]
            set;
        }
        
        /// <summary>
        /// Takes twelve optional in/out switches. When an argument is omitted, C# fills in the
        /// DefaultParameterValue shown. So a bare SetPreview() sends true only for
        /// bControlesNavegacao, bBotaoImprimir, bBotaoSetup and bControleZoom, false for the other
        /// seven booleans, and 0 for iZoom. C# lets COM calls drop the ref keyword, so literals can
        /// be passed.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809361)]
        void SetPreview([In] [Out] [Optional] [DefaultParameterValue(false)] ref bool bBotaoCancela, [In] [Out] [Optional] [DefaultParameterValue(false)] ref bool bBotaoFechar, [In] [Out] [Optional] [DefaultParameterValue(false)] ref bool bBotaoExportar, [In] [Out] [Optional] [DefaultParameterValue(false)] ref bool bJanelaMaximizada, [In] [Out] [Optional] [DefaultParameterValue(true)] ref bool bControlesNavegacao, [In] [Out] [Optional] [DefaultParameterValue(true)] ref bool bBotaoImprimir, [In] [Out] [Optional] [DefaultParameterValue(true)] ref bool bBotaoSetup, [In] [Out] [Optional] [DefaultParameterValue(false)] ref bool bControlesProgresso, [In] [Out] [Optional] [DefaultParameterValue(false)] ref bool bBotaoRefresh, [In] [Out] [Optional] [DefaultParameterValue(false)] ref bool bBotaoProcura, [In] [Out] [Optional] [DefaultParameterValue(true)] ref bool bControleZoom, [In] [Out] [Optional] [DefaultParameterValue(((byte)(0)))] ref byte iZoom);

        /// <summary>
        /// Has the same twelve parameters as SetPreview but declares no default values. Because
        /// each is an in/out reference, the COM object can write values back into the caller's
        /// variables.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809362)]
        void GetPreview([In] [Out] [Optional] ref bool bBotaoCancela, [In] [Out] [Optional] ref bool bBotaoFechar, [In] [Out] [Optional] ref bool bBotaoExportar, [In] [Out] [Optional] ref bool bJanelaMaximizada, [In] [Out] [Optional] ref bool bControlesNavegacao, [In] [Out] [Optional] ref bool bBotaoImprimir, [In] [Out] [Optional] ref bool bBotaoSetup, [In] [Out] [Optional] ref bool bControlesProgresso, [In] [Out] [Optional] ref bool bBotaoRefresh, [In] [Out] [Optional] ref bool bBotaoProcura, [In] [Out] [Optional] ref bool bControleZoom, [In] [Out] [Optional] ref byte iZoom);
        
        /// <summary>
        /// Returns a bool. Painel carries IDispatchConstant, so omitting it passes a wrapper around
        /// a null dispatch pointer rather than a missing-argument marker.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809363)]
        bool SegundoPlano([In] [Out] [Optional] ref bool bUsarSegundoPlano, [In] [Out] [Optional] [MarshalAs(UnmanagedType.IDispatch)] [System.Runtime.CompilerServices.IDispatchConstant] ref object Painel);
        
        /// <summary>
        /// All three printer strings are required in/out BSTRs with no defaults. Any change the COM
        /// side makes to them is copied back into the caller's variables.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809364)]
        void InicializaImpressora([In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string sDriver, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string sDevice, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string sPorta);
        
        /// <summary>
        /// sNomeRel is optional and defaults to an empty string when left out.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809366)]
        void MostraJanelaImprimindo([In] [Out] [Optional] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string sNomeRel);
        
        /// <summary>
        /// Takes no arguments, so whatever it closes is identified by state held on the COM side.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809367)]
        void FechaJanelaImprimindo();
        
        /// <summary>
        /// Read-only 32-bit count with no setter.
        /// </summary>
        [DispId(1745027075)]
        int QuantosPreviewsAbertos {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(1745027075)]
            get;
        }
        
        /// <summary>
        /// Takes no arguments and acts on preview state the COM object already holds.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809368)]
        void FechaPreview();
        
        /// <summary>
        /// Takes no arguments and acts on preview state the COM object already holds.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809369)]
        void ImprimirPreview();
        
        /// <summary>
        /// The three SetaFormulas methods share this exact signature. Each passes the formula list
        /// as an in/out System.Array, so the callee may replace the array the caller's variable
        /// refers to.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809371)]
        void SetaFormulasNegrito([In] [Out] ref Array sFormulas);
        
        /// <summary>
        /// Same by-reference array signature as SetaFormulasNegrito.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809372)]
        void SetaFormulasItalico([In] [Out] ref Array sFormulas);
        
        /// <summary>
        /// Same by-reference array signature as SetaFormulasNegrito.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809373)]
        void SetaFormulasSublinhado([In] [Out] ref Array sFormulas);
        
        /// <summary>
        /// Takes the form as an in/out IDispatch reference.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809374)]
        void SetaFormatoFormulasJanela([In] [Out] [MarshalAs(UnmanagedType.IDispatch)] ref object fForm);
        
        /// <summary>
        /// Unlike Imprimir and ImprimirDesigner, this passes Relatorio by value as a VARIANT, along
        /// with bRodape, iOrientacao, bImprimirLabels and sSelectionFormula, so COM-side changes to
        /// them never reach the caller. Only sFormulas, fForm, oPreviewIn and oRecordSet are
        /// in/out. When omitted, bRodape is true, iOrientacao is 0, bImprimirLabels is false,
        /// sSelectionFormula is empty and oRecordSet is a null dispatch pointer.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809375)]
        bool ImprimirRelatorio([In] [MarshalAs(UnmanagedType.Struct)] object Relatorio, [In] [Out] ref Array sFormulas, [In] [Optional] [DefaultParameterValue(true)] bool bRodape, [In] [Optional] [DefaultParameterValue(((byte)(0)))] byte iOrientacao, [In] [Optional] [DefaultParameterValue(false)] bool bImprimirLabels, [In] [Out] [Optional] [MarshalAs(UnmanagedType.IDispatch)] ref object fForm, [In] [Optional] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] string sSelectionFormula, [In] [Out] [Optional] [MarshalAs(UnmanagedType.IDispatch)] ref object oPreviewIn, [In] [Out] [Optional] [MarshalAs(UnmanagedType.IDispatch), System.Runtime.CompilerServices.IDispatchConstant] ref object oRecordSet);
        
        /// <summary>
        /// Identifies the report by the string sNomeRPT instead of a report object, and every
        /// parameter is by reference. It has no record-set argument, unlike ImprimirRelatorio.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809376)]
        bool Imprimir([In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string sNomeRPT, [In] [Out] ref Array sFormulas, [In] [Out] [Optional] [DefaultParameterValue(true)] ref bool bRodape, [In] [Out] [Optional] [DefaultParameterValue(((byte)(0)))] ref byte iOrientacao, [In] [Out] [Optional] [DefaultParameterValue(false)] ref bool bImprimirLabels, [In] [Out] [Optional] [MarshalAs(UnmanagedType.IDispatch)] ref object fForm, [In] [Out] [Optional] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string sSelectionFormula, [In] [Out] [Optional] [MarshalAs(UnmanagedType.IDispatch)] ref object oPreviewIn);
        
        /// <summary>
        /// A getter with parameters is a parameterized property, which C# can only declare as a
        /// plain method. Callers therefore invoke get_VerificaFormulas with the report object and
        /// both arrays, and receive a bool.
        /// </summary>
        [System.Runtime.CompilerServices.SpecialName]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1745027074)]
        bool get_VerificaFormulas([In] [Out] [MarshalAs(UnmanagedType.IDispatch)] ref object objRPT, [In] [Out] ref Array sInex, [In] [Out] ref Array sFormulas);
        
        /// <summary>
        /// Read-write BSTR property with the standard accessor pattern.
        /// </summary>
        [DispId(1745027073)]
        string NomeDBRelatorios {
            [return: MarshalAs(UnmanagedType.BStr)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(1745027073)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(1745027073)]
            set;
        }
        
        /// <summary>
        /// sItem is any VARIANT-compatible value, and iTamanho is a 16-bit width. iEstilo and
        /// iDecimais are ordinary C# optional parameters, so FormataCampo(x, 10) sends
        /// relAlfaNumericoAlinhamentoEsquerda and 2 decimals. The result is returned as a BSTR.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809377)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string FormataCampo([In] [MarshalAs(UnmanagedType.Struct)] object sItem, [In] short iTamanho, [In] EstilosDeFormatacao iEstilo = EstilosDeFormatacao.relAlfaNumericoAlinhamentoEsquerda, [In] short iDecimais = 2);
        
        /// <summary>
        /// The record set goes by value as an IDispatch pointer, while both arrays are in/out.
        /// Returns a bool.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809378)]
        bool GravaRegistro([In] [MarshalAs(UnmanagedType.IDispatch)] object rsRecordSet, [In] [Out] ref Array sNomeCampos, [In] [Out] ref Array sValorCampos);
        
        /// <summary>
        /// Has the same parameters and defaults as Imprimir except the first argument, which is a
        /// by-reference IDispatch report object rather than a report name.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809381)]
        bool ImprimirDesigner([In] [Out] [MarshalAs(UnmanagedType.IDispatch)] ref object Relatorio, [In] [Out] ref Array sFormulas, [In] [Out] [Optional] [DefaultParameterValue(true)] ref bool bRodape, [In] [Out] [Optional] [DefaultParameterValue(((byte)(0)))] ref byte iOrientacao, [In] [Out] [Optional] [DefaultParameterValue(false)] ref bool bImprimirLabels, [In] [Out] [Optional] [MarshalAs(UnmanagedType.IDispatch)] ref object fForm, [In] [Out] [Optional] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string sSelectionFormula, [In] [Out] [Optional] [MarshalAs(UnmanagedType.IDispatch)] ref object oPreviewIn);
        
        /// <summary>
        /// Read-only 16-bit value, so the largest page count it can report is 32767.
        /// </summary>
        [DispId(1745027072)]
        short NroPaginasUltimaImpressao {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(1745027072)]
            get;
        }
        
        /// <summary>
        /// Takes the database object as an in/out IDispatch reference.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809382)]
        void CriaTabRelatorio([In] [Out] [MarshalAs(UnmanagedType.IDispatch)] ref object oMDB);

        /// <summary>
        /// Returns a dispatch object, wrapped for .NET. It is null if the COM side returns a null
        /// pointer.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809389)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        object PRPrinter();

        /// <summary>
        /// Read-only VARIANT_BOOL with no setter.
        /// </summary>
        [DispId(1745027119)]
        bool NaoCredenGID {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(1745027119)]
            get;
        }

        /// <summary>
        /// Read-only BSTR with no setter.
        /// </summary>
        [DispId(1745027118)]
        string Setor {
            [return: MarshalAs(UnmanagedType.BStr)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(1745027118)]
            get;
        }

        /// <summary>
        /// The object[] goes by reference, so the COM side may replace the array and the caller's
        /// variable then refers to the new one.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809394)]
        void SetaRecordSets([In] [Out] ref object[] objRecordSets);

        /// <summary>
        /// sTitulo is passed by value, while the form and the frames array are in/out references.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809403)]
        void ImprimirFrames([In] [MarshalAs(UnmanagedType.BStr)] string sTitulo, [In] [Out] [MarshalAs(UnmanagedType.IDispatch)] ref object oForm, [In] [Out] ref object[] objFrames);
        
        /// <summary>
        /// Takes no arguments and changes state held by the COM object.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809412)]
        void SetaModoPaisagem();
        
        /// <summary>
        /// Takes no arguments and changes state held by the COM object.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1610809422)]
        void SetaSelecaoFrames();
    }
}
