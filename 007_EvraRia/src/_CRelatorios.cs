/*
 * Declares the dispatch interface _CRelatorios, through which .NET code calls an existing COM
 * object, with each member reached by its DispId. Properties appear as get_/set_ method pairs that
 * share one DispId. Most arguments are passed by ref with [In][Out], so values the COM side writes
 * are copied back into the caller's variables. Strings travel as BSTR, objects as IDispatch or
 * VARIANT, and Array arguments as SAFEARRAYs, and the compiler fills in the listed defaults for
 * omitted optional arguments.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace EvraRia {
    /// <summary>
    /// ComImport means .NET provides no body for any member, and the GUID must match an interface
    /// the COM object exposes or the cast to this type fails.
    /// </summary>
    [ComImport]
    [TypeLibType(4304)]
    [Guid("6AA9624E-3446-4190-856E-8F4DEDF10CAB")]
    public interface _CRelatorios {
        /// <summary>
        /// set_PathRPT and get_PathRPT share DispId 1745027082, so they are the setter and getter
        /// of one COM property, and PathMDB, SenhaMDB and JanelaMDI below follow the same pattern.
        /// </summary>
        [DispId(1745027082)]
        void set_PathRPT([In][Out][MarshalAs(UnmanagedType.BStr)] ref string p0);
        [DispId(1745027082)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_PathRPT();
        [DispId(1745027081)]
        void set_PathMDB([In][Out][MarshalAs(UnmanagedType.BStr)] ref string p0);
        [DispId(1745027081)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_PathMDB();
        [DispId(1745027080)]
        void set_SenhaMDB([In][Out][MarshalAs(UnmanagedType.BStr)] ref string p0);
        [DispId(1745027080)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_SenhaMDB();
        /// <summary>
        /// SetJanelaMDI has its own DispId, separate from the JanelaMDI accessors, so the COM side
        /// treats it as a distinct method even though it takes the same kind of argument.
        /// </summary>
        [DispId(1610809360)]
        void SetJanelaMDI([In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object frmMDI);
        [DispId(1745027078)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        object get_JanelaMDI();
        [DispId(1745027078)]
        void set_JanelaMDI([In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object p0);
        /// <summary>
        /// When arguments are omitted the compiler supplies the defaults, so a bare SetPreview()
        /// sends true for bControlesNavegacao, bBotaoImprimir, bBotaoSetup and bControleZoom, false
        /// for the other seven bools and 0 for iZoom.
        /// </summary>
        [DispId(1610809361)]
        void SetPreview([In][Out][Optional][DefaultParameterValue(false)] ref bool bBotaoCancela,
            [In][Out][Optional][DefaultParameterValue(false)] ref bool bBotaoFechar,
            [In][Out][Optional][DefaultParameterValue(false)] ref bool bBotaoExportar,
            [In][Out][Optional][DefaultParameterValue(false)] ref bool bJanelaMaximizada,
            [In][Out][Optional][DefaultParameterValue(true)] ref bool bControlesNavegacao,
            [In][Out][Optional][DefaultParameterValue(true)] ref bool bBotaoImprimir,
            [In][Out][Optional][DefaultParameterValue(true)] ref bool bBotaoSetup,
            [In][Out][Optional][DefaultParameterValue(false)] ref bool bControlesProgresso,
            [In][Out][Optional][DefaultParameterValue(false)] ref bool bBotaoRefresh,
            [In][Out][Optional][DefaultParameterValue(false)] ref bool bBotaoProcura,
            [In][Out][Optional][DefaultParameterValue(true)] ref bool bControleZoom,
            [In][Out][Optional][DefaultParameterValue((byte)0)] ref byte iZoom);
        /// <summary>
        /// Takes the same twelve parameters as SetPreview but declares no defaults, and each ref
        /// [In][Out] variable receives whatever value the COM side writes.
        /// </summary>
        [DispId(1610809362)]
        void GetPreview([In][Out][Optional] ref bool bBotaoCancela,
            [In][Out][Optional] ref bool bBotaoFechar,
            [In][Out][Optional] ref bool bBotaoExportar,
            [In][Out][Optional] ref bool bJanelaMaximizada,
            [In][Out][Optional] ref bool bControlesNavegacao,
            [In][Out][Optional] ref bool bBotaoImprimir,
            [In][Out][Optional] ref bool bBotaoSetup,
            [In][Out][Optional] ref bool bControlesProgresso,
            [In][Out][Optional] ref bool bBotaoRefresh,
            [In][Out][Optional] ref bool bBotaoProcura,
            [In][Out][Optional] ref bool bControleZoom,
            [In][Out][Optional] ref byte iZoom);
        /// <summary>
        /// Painel carries IDispatchConstant, so its default is a null IDispatch rather than a
        /// missing-argument VARIANT, and the bool result is the COM return value.
        /// </summary>
        [DispId(1610809363)]
        bool SegundoPlano([In][Out][Optional] ref bool bUsarSegundoPlano,
            [In][Out][Optional][MarshalAs(UnmanagedType.IDispatch)][IDispatchConstant] ref object Painel);
        [DispId(1610809364)]
        void InicializaImpressora([In][Out][MarshalAs(UnmanagedType.BStr)] ref string sDriver,
            [In][Out][MarshalAs(UnmanagedType.BStr)] ref string sDevice,
            [In][Out][MarshalAs(UnmanagedType.BStr)] ref string sPorta);
        [DispId(1610809366)]
        void MostraJanelaImprimindo([In][Out][Optional][DefaultParameterValue("")][MarshalAs(UnmanagedType.BStr)] ref string sNomeRel);
        [DispId(1610809367)]
        void FechaJanelaImprimindo();
        [DispId(1610809368)]
        void FechaPreview();
        [DispId(1610809369)]
        void ImprimirPreview();
        /// <summary>
        /// Array parameters marshal as SAFEARRAYs passed by reference, so the COM side may replace
        /// the array and the caller then sees the new one.
        /// </summary>
        [DispId(1610809371)]
        void SetaFormulasNegrito([In][Out] ref Array sFormulas);
        [DispId(1610809372)]
        void SetaFormulasItalico([In][Out] ref Array sFormulas);
        [DispId(1610809373)]
        void SetaFormulasSublinhado([In][Out] ref Array sFormulas);
        [DispId(1610809374)]
        void SetaFormatoFormulasJanela([In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object fForm);
        /// <summary>
        /// Unlike Imprimir and ImprimirDesigner, this method takes Relatorio as a VARIANT and
        /// passes bRodape, iOrientacao, bImprimirLabels and sSelectionFormula by value, so no
        /// change to those comes back, while oRecordSet defaults to a null IDispatch.
        /// </summary>
        [DispId(1610809375)]
        bool ImprimirRelatorio([In][MarshalAs(UnmanagedType.Struct)] object Relatorio,
            [In][Out] ref Array sFormulas,
            [In][Optional][DefaultParameterValue(true)] bool bRodape,
            [In][Optional][DefaultParameterValue((byte)0)] byte iOrientacao,
            [In][Optional][DefaultParameterValue(false)] bool bImprimirLabels,
            [In][Out][Optional][MarshalAs(UnmanagedType.IDispatch)] ref object fForm,
            [In][Optional][DefaultParameterValue("")][MarshalAs(UnmanagedType.BStr)] string sSelectionFormula,
            [In][Out][Optional][MarshalAs(UnmanagedType.IDispatch)] ref object oPreviewIn,
            [In][Out][Optional][MarshalAs(UnmanagedType.IDispatch)][IDispatchConstant] ref object oRecordSet);
        /// <summary>
        /// Every parameter here is ref, including sNomeRPT, and apart from the first argument the
        /// list matches ImprimirDesigner.
        /// </summary>
        [DispId(1610809376)]
        bool Imprimir([In][Out][MarshalAs(UnmanagedType.BStr)] ref string sNomeRPT,
            [In][Out] ref Array sFormulas,
            [In][Out][Optional][DefaultParameterValue(true)] ref bool bRodape,
            [In][Out][Optional][DefaultParameterValue((byte)0)] ref byte iOrientacao,
            [In][Out][Optional][DefaultParameterValue(false)] ref bool bImprimirLabels,
            [In][Out][Optional][MarshalAs(UnmanagedType.IDispatch)] ref object fForm,
            [In][Out][Optional][DefaultParameterValue("")][MarshalAs(UnmanagedType.BStr)] ref string sSelectionFormula,
            [In][Out][Optional][MarshalAs(UnmanagedType.IDispatch)] ref object oPreviewIn);
        /// <summary>
        /// sItem arrives as a VARIANT, so any value type can be passed, and omitted iEstilo and
        /// iDecimais default to relAlfaNumericoAlinhamentoEsquerda and 2.
        /// </summary>
        [DispId(1610809377)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string FormataCampo([In][MarshalAs(UnmanagedType.Struct)] object sItem, [In] short iTamanho, [In] EstilosDeFormatacao iEstilo = EstilosDeFormatacao.relAlfaNumericoAlinhamentoEsquerda, [In] short iDecimais = 2);
        [DispId(1610809378)]
        bool GravaRegistro([In][MarshalAs(UnmanagedType.IDispatch)] object rsRecordSet, [In][Out] ref Array sNomeCampos, [In][Out] ref Array sValorCampos);
        [DispId(1610809381)]
        bool ImprimirDesigner([In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object Relatorio,
            [In][Out] ref Array sFormulas,
            [In][Out][Optional][DefaultParameterValue(true)] ref bool bRodape,
            [In][Out][Optional][DefaultParameterValue((byte)0)] ref byte iOrientacao,
            [In][Out][Optional][DefaultParameterValue(false)] ref bool bImprimirLabels,
            [In][Out][Optional][MarshalAs(UnmanagedType.IDispatch)] ref object fForm,
            [In][Out][Optional][DefaultParameterValue("")][MarshalAs(UnmanagedType.BStr)] ref string sSelectionFormula,
            [In][Out][Optional][MarshalAs(UnmanagedType.IDispatch)] ref object oPreviewIn);
        [DispId(1610809382)]
        void CriaTabRelatorio([In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object oMDB);
        [DispId(1610809389)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        object PRPrinter();
        /// <summary>
        /// An object[] passed by ref marshals as a SAFEARRAY of VARIANTs, which the COM side can
        /// replace.
        /// </summary>
        [DispId(1610809394)]
        void SetaRecordSets([In][Out] ref object[] objRecordSets);
        [DispId(1610809403)]
        void ImprimirFrames([In][MarshalAs(UnmanagedType.BStr)] string sTitulo,
            [In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object oForm,
            [In][Out] ref object[] objFrames);
        [DispId(1610809412)]
        void SetaModoPaisagem();
        [DispId(1610809422)]
        void SetaSelecaoFrames();
    }
}
