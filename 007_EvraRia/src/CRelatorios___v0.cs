/*
 * Declares the managed shape of a COM dispatch interface. The runtime binds this shape to a COM
 * object it did not create, so no member here has a managed body and every call crosses into the
 * COM implementation through the runtime-callable wrapper. The members cover printer and preview
 * settings, formula formatting, several printing entry points, field formatting and record-set
 * handling. Any state, such as a printer chosen through one member and read back through another,
 * lives in the COM object and not in this declaration. The interface itself imposes no call order.
 */
namespace EvraRia {
    using ObveTra;
    using stdole;
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    
    
    /// <summary>
    /// ComImport together with this Guid tells the runtime that this is an existing COM interface.
    /// A cast of a COM object to it succeeds only if that object answers QueryInterface for this
    /// exact IID, otherwise an InvalidCastException is thrown. FHidden only marks the type as
    /// hidden in type-library browsers.
    /// </summary>
    [TypeLibType(TypeLibTypeFlags.FHidden)]
    [Guid("4FD2139B-3472-11D7-ADFC-0040A70482AC")]
    [ComImport()]
    public interface _CRelatorios {
        /// <summary>
        /// Each DispId must equal the dispatch identifier the COM side publishes for the member,
        /// because late-bound callers invoke by that number. A mismatched value would reach a
        /// different member or fail.
        /// </summary>
        [DispId(1073938435)]
        string PrinterDriver {
            // InternalCall with MethodCodeType.Runtime means the runtime supplies the call itself,
            // forwarding it to the COM vtable slot. The BStr return marshals the COM string into a
            // managed string.
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            // In marks the value as copied only into the callee, so the caller's string is never
            // written back.
            [param: MarshalAs(UnmanagedType.BStr)]
            [param: In()]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            set;
        }
        
        [DispId(1073938436)]
        string PrinterDevice {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [param: MarshalAs(UnmanagedType.BStr)]
            [param: In()]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            set;
        }
        
        [DispId(1073938437)]
        string PrinterPort {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [param: MarshalAs(UnmanagedType.BStr)]
            [param: In()]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            set;
        }
        
        /// <summary>
        /// A bool with no MarshalAs on a COM interface uses VARIANT_BOOL by default, so true
        /// crosses as -1 and false as 0.
        /// </summary>
        [DispId(1073938438)]
        bool PrintPreview {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            [param: In()]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            set;
        }
        
        [DispId(1073938439)]
        bool AreaImpressaoReduzida {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            [param: In()]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            set;
        }
        
        [DispId(1073938472)]
        bool SemImprimindo {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            [param: In()]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            set;
        }
        
        [DispId(1073938473)]
        string DescricaoUltimoRPT {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [param: MarshalAs(UnmanagedType.BStr)]
            [param: In()]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            set;
        }
        
        /// <summary>
        /// Only an object that can be exposed through IDispatch can be assigned here. The getter
        /// hands back whatever dispatch object the COM side holds, wrapped for managed use.
        /// </summary>
        [DispId(1073938474)]
        object CurrentRecordSet {
            [return: MarshalAs(UnmanagedType.IDispatch)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            [param: MarshalAs(UnmanagedType.IDispatch)]
            [param: In()]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            set;
        }
        
        /// <summary>
        /// This property has only a getter, so C# code cannot assign it. The same holds for
        /// operador and MunicCreden just below.
        /// </summary>
        [DispId(1745027085)]
        string Credenciado {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }
        
        [DispId(1745027084)]
        string operador {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }
        
        [DispId(1745027083)]
        string MunicCreden {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }
        
        /// <summary>
        /// The PathRPT setter takes its value by reference, which a C# property setter cannot
        /// express, so it appears as a plain method. It shares its DispId with get_PathRPT because
        /// both are accessors of one dispatch property. With In and Out, the COM side may also
        /// change the caller's string variable.
        /// </summary>
        [DispId(1745027082)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void set_PathRPT([MarshalAs(UnmanagedType.BStr), In(), Out()] ref string value);
        
        [DispId(1745027082)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_PathRPT();
        
        /// <summary>
        /// This follows the same pattern as PathRPT: a by-reference setter paired with get_PathMDB
        /// under one DispId.
        /// </summary>
        [DispId(1745027081)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void set_PathMDB([MarshalAs(UnmanagedType.BStr), In(), Out()] ref string value);
        
        [DispId(1745027081)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_PathMDB();
        
        /// <summary>
        /// This is also a by-reference setter paired with get_SenhaMDB under one DispId. Any change
        /// the callee makes to the string is written back into the caller's variable.
        /// </summary>
        [DispId(1745027080)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void set_SenhaMDB([MarshalAs(UnmanagedType.BStr), In(), Out()] ref string value);
        
        [DispId(1745027080)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_SenhaMDB();
        
        /// <summary>
        /// Declared as byte, so only values from 0 to 255 can be passed. A count above 255 must be
        /// rejected before this call.
        /// </summary>
        [DispId(1745027079)]
        byte Copias {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            [param: In()]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            set;
        }
        
        /// <summary>
        /// SetJanelaMDI carries its own DispId, separate from the JanelaMDI accessor pair below.
        /// Its argument is passed by reference as IDispatch, so the callee may replace the caller's
        /// object reference.
        /// </summary>
        [DispId(1610809360)]
        void SetJanelaMDI(
                    [MarshalAs(UnmanagedType.IDispatch), 
                        In(), 
                        Out()] 
                    ref object frmMDI);
        
        /// <summary>
        /// get_JanelaMDI and set_JanelaMDI share one DispId and form a single dispatch property,
        /// split into methods because the setter takes its value by reference.
        /// </summary>
        [DispId(1745027078)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        object get_JanelaMDI();
        
        [DispId(1745027078)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void set_JanelaMDI([MarshalAs(UnmanagedType.IDispatch), In(), Out()] ref object value);
        
        /// <summary>
        /// SortFields is a plain string property marshaled as BStr both ways.
        /// </summary>
        [DispId(1745027077)]
        string SortFields {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }
        
        /// <summary>
        /// MarshalAs Struct on an object makes it a VARIANT, so the value may be a number, a string
        /// or another variant type. Which types are accepted is decided by the COM side.
        /// </summary>
        [DispId(1745027076)]
        object MargemInferior {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [return: MarshalAs(UnmanagedType.Struct)]
            get;
            [param: MarshalAs(UnmanagedType.Struct)]
            [param: In()]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            set;
        }
        
        /// <summary>
        /// All twelve parameters are optional with declared defaults, and each flag crosses as a
        /// VARIANT_BOOL. For example, passing only bBotaoCancela as true sends cancel true; close,
        /// export, maximized, progress, refresh and search false; navigation, print, setup and zoom
        /// control true; and iZoom 0.
        /// </summary>
        [DispId(1610809361)]
        void SetPreview(
                    [MarshalAs(UnmanagedType.VariantBool), 
                        Optional(), 
                        DefaultParameterValue(false)] 
                    ref bool bBotaoCancela, 
                    [MarshalAs(UnmanagedType.VariantBool), Optional(), DefaultParameterValue(false)] ref bool bBotaoFechar, 
                    [MarshalAs(UnmanagedType.VariantBool), Optional(), DefaultParameterValue(false)] ref bool bBotaoExportar, 
                    [MarshalAs(UnmanagedType.VariantBool), Optional(), DefaultParameterValue(false)] ref bool bJanelaMaximizada, 
                    [MarshalAs(UnmanagedType.VariantBool), Optional(), DefaultParameterValue(true)] ref bool bControlesNavegacao, 
                    [MarshalAs(UnmanagedType.VariantBool), Optional(), DefaultParameterValue(true)] ref bool bBotaoImprimir, 
                    [MarshalAs(UnmanagedType.VariantBool), Optional(), DefaultParameterValue(true)] ref bool bBotaoSetup, 
                    [MarshalAs(UnmanagedType.VariantBool), Optional(), DefaultParameterValue(false)] ref bool bControlesProgresso, 
                    [MarshalAs(UnmanagedType.VariantBool), Optional(), DefaultParameterValue(false)] ref bool bBotaoRefresh, 
                    [MarshalAs(UnmanagedType.VariantBool), Optional(), DefaultParameterValue(false)] ref bool bBotaoProcura, 
                    [MarshalAs(UnmanagedType.VariantBool), Optional(), DefaultParameterValue(true)] ref bool bControleZoom, 
                    [MarshalAs(UnmanagedType.U1), Optional(), DefaultParameterValue((byte)0)] ref byte iZoom);
        
        /// <summary>
        /// GetPreview takes the same twelve values in the same order as SetPreview, but declares no
        /// defaults and passes every one by reference. The COM side can therefore return the
        /// settings in the caller's variables.
        /// </summary>
        [DispId(1610809362)]
        void GetPreview(
                    [MarshalAs(UnmanagedType.VariantBool), Optional()] ref bool bBotaoCancela, 
                    [MarshalAs(UnmanagedType.VariantBool), Optional()] ref bool bBotaoFechar, 
                    [MarshalAs(UnmanagedType.VariantBool), Optional()] ref bool bBotaoExportar, 
                    [MarshalAs(UnmanagedType.VariantBool), Optional()] ref bool bJanelaMaximizada, 
                    [MarshalAs(UnmanagedType.VariantBool), Optional()] ref bool bControlesNavegacao, 
                    [MarshalAs(UnmanagedType.VariantBool), Optional()] ref bool bBotaoImprimir, 
                    [MarshalAs(UnmanagedType.VariantBool), Optional()] ref bool bBotaoSetup, 
                    [MarshalAs(UnmanagedType.VariantBool), Optional()] ref bool bControlesProgresso, 
                    [MarshalAs(UnmanagedType.VariantBool), Optional()] ref bool bBotaoRefresh, 
                    [MarshalAs(UnmanagedType.VariantBool), Optional()] ref bool bBotaoProcura, 
                    [MarshalAs(UnmanagedType.VariantBool), Optional()] ref bool bControleZoom, 
                    [MarshalAs(UnmanagedType.U1), Optional()] ref byte iZoom);
        
        /// <summary>
        /// Painel carries IDispatchConstant, so an omitted argument is sent as a null dispatch
        /// pointer and not as a missing variant. The method's result is a bool; how it relates to
        /// bUsarSegundoPlano is decided by the COM side.
        /// </summary>
        [DispId(1610809363)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool SegundoPlano(
            [MarshalAs(UnmanagedType.VariantBool), 
                In(), 
                Out(), 
                Optional()] 
            ref bool bUsarSegundoPlano, 
            [In(), Out(), Optional()] [MarshalAs(UnmanagedType.IDispatch)] [IDispatchConstant()] ref object Painel);
        
        /// <summary>
        /// The driver, device and port strings are all passed by reference with In and Out, so the
        /// callee may rewrite any of the caller's three variables.
        /// </summary>
        [DispId(1610809364)]
        void InicializaImpressora(
                    [MarshalAs(UnmanagedType.BStr), In(), Out()] ref string sDriver, 
                    [MarshalAs(UnmanagedType.BStr), In(), Out()] ref string sDevice, 
                    [MarshalAs(UnmanagedType.BStr), In(), Out()] ref string sPorta);
        
        [DispId(1610809366)]
        void MostraJanelaImprimindo(
                    [MarshalAs(UnmanagedType.BStr), In(), Out(), Optional(), DefaultParameterValue("")] ref string sNomeRel);
        
        [DispId(1610809367)]
        void FechaJanelaImprimindo();
        
        /// <summary>
        /// QuantosPreviewsAbertos is a read-only 32-bit count with no setter in this declaration.
        /// </summary>
        [DispId(1745027075)]
        int QuantosPreviewsAbertos {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
        }
        
        [DispId(1610809368)]
        void FechaPreview();
        
        [DispId(1610809369)]
        void ImprimirPreview();
        
        /// <summary>
        /// The formula array is passed by reference, so the COM side may replace or alter it and
        /// the caller sees the result. The same applies to the italic and underline variants that
        /// follow.
        /// </summary>
        [DispId(1610809371)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SetaFormulasNegrito([In(), Out()] ref Array sFormulas);
        
        [DispId(1610809372)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SetaFormulasItalico([In(), Out()] ref Array sFormulas);
        
        [DispId(1610809373)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SetaFormulasSublinhado([In(), Out()] ref Array sFormulas);
        
        /// <summary>
        /// fForm is passed by reference as IDispatch, so the caller must hold the form in a
        /// variable that the callee can overwrite.
        /// </summary>
        [DispId(1610809374)]
        void SetaFormatoFormulasJanela(
                    [MarshalAs(UnmanagedType.IDispatch), 
                        In(), 
                        Out()] 
                    ref object fForm);
        
        /// <summary>
        /// Relatorio crosses as a VARIANT by value. bRodape, iOrientacao, bImprimirLabels and
        /// sSelectionFormula are In only, so changes the callee makes to them never reach the
        /// caller, unlike the by-reference versions in Imprimir. An omitted oRecordSet is sent as a
        /// null dispatch pointer.
        /// </summary>
        [DispId(1610809375)]
        bool ImprimirRelatorio(
                    [MarshalAs(UnmanagedType.Struct), 
                        In()] 
                    object Relatorio, 
                    [In(), 
                        Out()] 
                    ref Array sFormulas, 
                    [MarshalAs(UnmanagedType.VariantBool), 
                        In(), 
                        Optional(), 
                        DefaultParameterValue(true)] 
                    bool bRodape, 
                    [MarshalAs(UnmanagedType.U1), In(), Optional(), DefaultParameterValue((byte)0)] byte iOrientacao, 
                    [MarshalAs(UnmanagedType.VariantBool), In(), Optional(), DefaultParameterValue(false)] bool bImprimirLabels, 
                    [MarshalAs(UnmanagedType.IDispatch), 
                        In(), 
                        Out(), 
                        Optional()] 
                    ref object fForm, 
                    [MarshalAs(UnmanagedType.BStr), In(), Optional(), DefaultParameterValue("")] string sSelectionFormula, 
                    [MarshalAs(UnmanagedType.IDispatch), 
                        In(), 
                        Out(), 
                        Optional()] 
                    ref object oPreviewIn, 
                    [In(), Out(), Optional()] [MarshalAs(UnmanagedType.IDispatch)] [IDispatchConstant()] ref object oRecordSet);
        
        /// <summary>
        /// Imprimir identifies the report by the name string sNomeRPT, not by an object. Every
        /// argument is by reference with In and Out, so footer, orientation, labels, selection
        /// formula and form may all come back changed. iOrientacao marshals as an unsigned byte
        /// with default 0.
        /// </summary>
        [DispId(1610809376)]
        bool Imprimir(
                    [MarshalAs(UnmanagedType.BStr), 
                        In(), 
                        Out()] 
                    ref string sNomeRPT, 
                    [In(), Out()] ref Array sFormulas, 
                    [MarshalAs(UnmanagedType.VariantBool), 
                        In(), 
                        Out(), 
                        Optional(), 
                        DefaultParameterValue(true)] 
                    ref bool bRodape, 
                    [MarshalAs(UnmanagedType.U1), In(), Out(), Optional(), DefaultParameterValue((byte)0)] ref byte iOrientacao, 
                    [MarshalAs(UnmanagedType.VariantBool), 
                        In(), 
                        Out(), 
                        Optional(), 
                        DefaultParameterValue(false)] 
                    ref bool bImprimirLabels, 
                    [MarshalAs(UnmanagedType.IDispatch), 
                        In(), 
                        Out(), 
                        Optional()] 
                    ref object fForm, 
                    [MarshalAs(UnmanagedType.BStr), In(), Out(), Optional(), DefaultParameterValue("")] ref string sSelectionFormula, 
                    [MarshalAs(UnmanagedType.IDispatch), 
                        In(), 
                        Out(), 
                        Optional()] 
                    ref object oPreviewIn);
        
        /// <summary>
        /// get_VerificaFormulas is the getter of a dispatch property that takes arguments. C# has
        /// no such property form outside indexers, so it is declared as a method. It yields a bool
        /// computed by the COM side from objRPT and the two arrays, and all three are passed by
        /// reference.
        /// </summary>
        [DispId(1745027074)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool get_VerificaFormulas(
            [MarshalAs(UnmanagedType.IDispatch), 
                In(), 
                Out()] 
            ref object objRPT, 
            [In(), Out()] ref Array sInex, 
            [In(), Out()] ref Array sFormulas);
        
        /// <summary>
        /// NomeDBRelatorios is a read-write string property, marshaled as BStr in both directions.
        /// </summary>
        [DispId(1745027073)]
        string NomeDBRelatorios {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: MarshalAs(UnmanagedType.BStr)]
            [param: In()]
            set;
        }
        
        /// <summary>
        /// sItem crosses as a VARIANT, so any value type the COM side accepts may be passed, while
        /// iTamanho is a 16-bit short. With both optionals omitted, FormataCampo(x, 10) is the same
        /// call as FormataCampo(x, 10, EstilosDeFormatacao.relAlfaNumericoAlinhamentoEsquerda, 2).
        /// The formatted result returns as a BStr string.
        /// </summary>
        [DispId(1610809377)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string FormataCampo(
            [MarshalAs(UnmanagedType.Struct), In()] object sItem, 
            short iTamanho, 
            [In(), Optional(), DefaultParameterValue(EstilosDeFormatacao.relAlfaNumericoAlinhamentoEsquerda)] EstilosDeFormatacao iEstilo, 
            [In(), Optional(), DefaultParameterValue((short)2)] short iDecimais);
        
        /// <summary>
        /// The record set is passed by value as IDispatch. The field-name and field-value arrays
        /// are by reference, so the callee may alter either one in place. The bool result comes
        /// from the COM side.
        /// </summary>
        [DispId(1610809378)]
        bool GravaRegistro(
                    [MarshalAs(UnmanagedType.IDispatch), 
                        In()] 
                    object rsRecordSet, 
                    [In(), Out()] ref Array sNomeCampos, 
                    [In(), Out()] ref Array sValorCampos);
        
        /// <summary>
        /// ImprimirDesigner has the same trailing parameters as Imprimir, but takes the report as
        /// an IDispatch object by reference in place of a name string. That object reference may
        /// therefore be replaced in the caller's variable.
        /// </summary>
        [DispId(1610809381)]
        bool ImprimirDesigner(
                    [MarshalAs(UnmanagedType.IDispatch), 
                        In(), 
                        Out()] 
                    ref object Relatorio, 
                    [In(), Out()] ref Array sFormulas, 
                    [MarshalAs(UnmanagedType.VariantBool), 
                        In(), 
                        Out(), 
                        Optional(), 
                        DefaultParameterValue(true)] 
                    ref bool bRodape, 
                    [MarshalAs(UnmanagedType.U1), In(), Out(), Optional(), DefaultParameterValue((byte)0)] ref byte iOrientacao, 
                    [MarshalAs(UnmanagedType.VariantBool), 
                        In(), 
                        Out(), 
                        Optional(), 
                        DefaultParameterValue(false)] 
                    ref bool bImprimirLabels, 
                    [MarshalAs(UnmanagedType.IDispatch), 
                        In(), 
                        Out(), 
                        Optional()] 
                    ref object fForm, 
                    [MarshalAs(UnmanagedType.BStr), In(), Out(), Optional(), DefaultParameterValue("")] ref string sSelectionFormula, 
                    [MarshalAs(UnmanagedType.IDispatch), 
                        In(), 
                        Out(), 
                        Optional()] 
                    ref object oPreviewIn);
        
        /// <summary>
        /// NroPaginasUltimaImpressao is a read-only signed 16-bit count, so the value it returns is
        /// limited to 32767.
        /// </summary>
        [DispId(1745027072)]
        short NroPaginasUltimaImpressao {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
        }
        
        /// <summary>
        /// oMDB is passed by reference as IDispatch, so the caller's object reference may be
        /// swapped by the callee.
        /// </summary>
        [DispId(1610809382)]
        void CriaTabRelatorio(
                    [MarshalAs(UnmanagedType.IDispatch), 
                        In(), 
                        Out()] 
                    ref object oMDB);
        
        /// <summary>
        /// PRPrinter returns an IDispatch object typed as object. Callers must cast it to a known
        /// COM interface or use late binding to reach its members.
        /// </summary>
        [DispId(1610809389)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        object PRPrinter();
        
        /// <summary>
        /// NaoCredenGID and Setor just below are read-only; neither declares a setter here.
        /// </summary>
        [DispId(1745027119)]
        bool NaoCredenGID {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
        }
        
        [DispId(1745027118)]
        string Setor {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }
        
        /// <summary>
        /// The object array carries no MarshalAs, so default array marshaling applies. Because it
        /// is passed by reference, the callee may hand back a different array.
        /// </summary>
        [DispId(1610809394)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SetaRecordSets(
            [In(), Out()] 
            ref object[] objRecordSets);
        
        /// <summary>
        /// The title is In only, while the form and the frame array are by reference, so the callee
        /// may replace either in the caller's variables.
        /// </summary>
        [DispId(1610809403)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void ImprimirFrames(
            [MarshalAs(UnmanagedType.BStr), In()] 
            string sTitulo, 
            [MarshalAs(UnmanagedType.IDispatch), In(), Out()] ref object oForm, 
            [In(), Out()] 
            ref object[] objFrames);
        
        /// <summary>
        /// SetaModoPaisagem takes no arguments and returns nothing, so any effect it has stays
        /// inside the COM object.
        /// </summary>
        [DispId(1610809412)]
        void SetaModoPaisagem();
        
        /// <summary>
        /// SetaSelecaoFrames also takes no arguments and returns no value; whatever it changes
        /// stays inside the COM object.
        /// </summary>
        [DispId(1610809422)]
        void SetaSelecaoFrames();
    }
}
