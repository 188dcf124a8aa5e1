/*
 * Declares a managed binding to an interface on an external COM object, so every member runs on
 * the COM side and the runtime only marshals arguments across. Members fall into printer settings,
 * preview options, print calls that take formula arrays and optional form, preview and record set
 * objects, and helpers for formatting fields and writing records. Strings cross as BSTR, objects
 * as IDispatch pointers or VARIANTs, and arrays as SAFEARRAYs. Parameters marked In and Out by
 * reference can be changed by the COM side, and the new value is copied back into the caller's
 * variable.
 */
using System;
using System.Runtime.InteropServices;
using System.Runtime.CompilerServices;

namespace EvraRia
{
    /// <summary>
    /// ComImport without an InterfaceType attribute makes the runtime treat this as a dual
    /// interface, so each call uses the vtable slot at the member's declared position. Adding,
    /// removing or reordering members shifts every later slot and sends calls to the wrong COM
    /// method. The Guid must match the interface the COM object answers to, or casting an object to
    /// this interface throws InvalidCastException.
    /// </summary>
    [ComImport, TypeLibType(TypeLibTypeFlags.FHidden), Guid("38145373-FAD5-495F-A256-E3AD5A0269F7")]
    public interface CRelatorios___v5
    {
        /// <summary>
        /// The getter and setter share one DispId because COM names a property by a single dispatch
        /// ID and tells reads from writes by the invoke kind; all three attributes must stay equal.
        /// </summary>
        [DispId(0x40030003)]
        string PrinterDriver
        {
            // BStr marshalling converts between a .NET string and a COM BSTR in each direction,
            // and a null string crosses as a null BSTR.
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030003)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030003)]
            [param: In, MarshalAs(UnmanagedType.BStr)]
            set;
        }

        [DispId(0x40030004)]
        string PrinterDevice
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030004)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030004)]
            [param: In, MarshalAs(UnmanagedType.BStr)]
            set;
        }

        [DispId(0x40030005)]
        string PrinterPort
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030005)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030005)]
            [param: In, MarshalAs(UnmanagedType.BStr)]
            set;
        }

        /// <summary>
        /// With no MarshalAs, bool on a COM interface crosses as VARIANT_BOOL, so true is sent as
        /// -1 and false as 0.
        /// </summary>
        [DispId(0x40030006)]
        bool PrintPreview
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030006)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030006)]
            [param: In]
            set;
        }

        [DispId(0x40030007)]
        bool AreaImpressaoReduzida
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030007)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030007)]
            [param: In]
            set;
        }

        [DispId(0x40030028)]
        bool SemImprimindo
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030028)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030028)]
            [param: In]
            set;
        }

        [DispId(0x40030029)]
        string DescricaoUltimoRPT
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030029)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030029)]
            [param: In, MarshalAs(UnmanagedType.BStr)]
            set;
        }

        /// <summary>
        /// The value crosses as an IDispatch pointer, so the getter hands back whatever COM object
        /// the other side holds, wrapped in a runtime callable wrapper.
        /// </summary>
        [DispId(0x4003002A)]
        object CurrentRecordSet
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x4003002A)]
            [return: MarshalAs(UnmanagedType.IDispatch)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x4003002A)]
            [param: In, MarshalAs(UnmanagedType.IDispatch)]
            set;
        }

        /// <summary>
        /// Credenciado, operador and MunicCreden have getters only, so only the COM side sets their
        /// values and code that assigns them does not compile.
        /// </summary>
        [DispId(0x6803000D)]
        string Credenciado
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803000D)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }

        [DispId(0x6803000C)]
        string operador
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803000C)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }

        [DispId(0x6803000B)]
        string MunicCreden
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803000B)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }

        /// <summary>
        /// These are explicit get_ and set_ methods marked SpecialName because the COM setter takes
        /// its value by reference, which a C# property setter cannot declare. Callers must pass a
        /// string variable, and the COM side may change it before it is copied back.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x6803000A)]
        void set_PathRPT([In, Out, MarshalAs(UnmanagedType.BStr)] ref string p0);
        [DispId(0x6803000A), MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_PathRPT();
        /// <summary>
        /// Same by-reference property pattern as PathRPT, with the getter and setter sharing one
        /// DispId.
        /// </summary>
        [DispId(0x68030009), SpecialName, MethodImpl(MethodImplOptions.InternalCall)]
        void set_PathMDB([In, Out, MarshalAs(UnmanagedType.BStr)] ref string p0);
        [SpecialName, DispId(0x68030009), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_PathMDB();
        /// <summary>
        /// Same by-reference setter pattern as PathRPT and PathMDB.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030008), SpecialName]
        void set_SenhaMDB([In, Out, MarshalAs(UnmanagedType.BStr)] ref string p0);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030008)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_SenhaMDB();

        /// <summary>
        /// byte limits the count to 0 through 255, so larger values must be checked before
        /// assignment; an unchecked cast wraps, so (byte)300 gives 44.
        /// </summary>
        [DispId(0x68030007)]
        byte Copias
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030007)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030007)]
            [param: In]
            set;
        }

        /// <summary>
        /// SetJanelaMDI and set_JanelaMDI are separate COM members under different DispIds, and
        /// both take the window object by reference as IDispatch.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030010)]
        void SetJanelaMDI([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object frmMDI);
        [SpecialName, DispId(0x68030006), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        object get_JanelaMDI();
        [SpecialName, DispId(0x68030006), MethodImpl(MethodImplOptions.InternalCall)]
        void set_JanelaMDI([MarshalAs(UnmanagedType.IDispatch), Out, In] ref object p0);

        [DispId(0x68030005)]
        string SortFields
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030005)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030005)]
            [param: In, MarshalAs(UnmanagedType.BStr)]
            set;
        }

        /// <summary>
        /// Struct marshalling sends the value as a VARIANT, so numbers, strings or null (as
        /// VT_EMPTY) can all cross, and the COM side decides which it accepts.
        /// </summary>
        [DispId(0x68030004)]
        object MargemInferior
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030004)]
            [return: MarshalAs(UnmanagedType.Struct)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030004)]
            [param: In, MarshalAs(UnmanagedType.Struct)]
            set;
        }

        /// <summary>
        /// Every argument is optional and passed by reference. When one is left out, its declared
        /// default is sent: true for bControlesNavegacao, bBotaoImprimir, bBotaoSetup and
        /// bControleZoom, false for the other seven flags, and 0 for iZoom.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030011)]
        void SetPreview([Optional, DefaultParameterValue(false), In, Out] ref bool bBotaoCancela, [In, Out, Optional, DefaultParameterValue(false)] ref bool bBotaoFechar, [In, Out, DefaultParameterValue(false), Optional] ref bool bBotaoExportar, [Optional, DefaultParameterValue(false), In, Out] ref bool bJanelaMaximizada, [Out, In, Optional, DefaultParameterValue(true)] ref bool bControlesNavegacao, [Optional, DefaultParameterValue(true), Out, In] ref bool bBotaoImprimir, [In, Out, Optional, DefaultParameterValue(true)] ref bool bBotaoSetup, [Optional, DefaultParameterValue(false), Out, In] ref bool bControlesProgresso, [In, Out, Optional, DefaultParameterValue(false)] ref bool bBotaoRefresh, [In, Out, Optional, DefaultParameterValue(false)] ref bool bBotaoProcura, [In, Out, Optional, DefaultParameterValue(true)] ref bool bControleZoom, [DefaultParameterValue((byte)0), Out, In, Optional] ref byte iZoom);
        /// <summary>
        /// Takes the same twelve parameters in the same order as SetPreview, all by reference and
        /// with no declared defaults. The values the COM side writes back land in the caller's
        /// variables.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030012)]
        void GetPreview([In, Out, Optional] ref bool bBotaoCancela, [In, Out, Optional] ref bool bBotaoFechar, [In, Out, Optional] ref bool bBotaoExportar, [In, Out, Optional] ref bool bJanelaMaximizada, [In, Out, Optional] ref bool bControlesNavegacao, [In, Out, Optional] ref bool bBotaoImprimir, [Optional, In, Out] ref bool bBotaoSetup, [Optional, In, Out] ref bool bControlesProgresso, [Optional, Out, In] ref bool bBotaoRefresh, [Optional, In, Out] ref bool bBotaoProcura, [Optional, In, Out] ref bool bControleZoom, [Out, In, Optional] ref byte iZoom);
        /// <summary>
        /// Painel carries IDispatchConstant, so when it is omitted the compiler passes a null
        /// dispatch wrapper instead of a missing-argument marker.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030013)]
        bool SegundoPlano([In, Out, Optional] ref bool bUsarSegundoPlano, [In, Out, MarshalAs(UnmanagedType.IDispatch), Optional, IDispatchConstant] ref object Painel);
        /// <summary>
        /// All three printer strings are passed by reference, so the call needs variables rather
        /// than literals and may hand back changed values.
        /// </summary>
        [DispId(0x60030014), MethodImpl(MethodImplOptions.InternalCall)]
        void InicializaImpressora([In, Out, MarshalAs(UnmanagedType.BStr)] ref string sDriver, [MarshalAs(UnmanagedType.BStr), In, Out] ref string sDevice, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sPorta);
        /// <summary>
        /// When sNomeRel is omitted, an empty string is sent.
        /// </summary>
        [DispId(0x60030016), MethodImpl(MethodImplOptions.InternalCall)]
        void MostraJanelaImprimindo([In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string sNomeRel);
        [DispId(0x60030017), MethodImpl(MethodImplOptions.InternalCall)]
        void FechaJanelaImprimindo();

        /// <summary>
        /// Read-only count that only the COM side can change.
        /// </summary>
        [DispId(0x68030003)]
        int QuantosPreviewsAbertos
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030003)]
            get;
        }

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030018)]
        void FechaPreview();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030019)]
        void ImprimirPreview();
        /// <summary>
        /// The formula arrays cross by reference as SAFEARRAYs, so the COM side may replace or
        /// resize them and the caller sees the result after the call.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003001B)]
        void SetaFormulasNegrito([In, Out] ref Array sFormulas);
        [DispId(0x6003001C), MethodImpl(MethodImplOptions.InternalCall)]
        void SetaFormulasItalico([In, Out] ref Array sFormulas);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003001D)]
        void SetaFormulasSublinhado([In, Out] ref Array sFormulas);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003001E)]
        void SetaFormatoFormulasJanela([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object fForm);
        /// <summary>
        /// Unlike Imprimir, the report goes in by value as a VARIANT, and bRodape, iOrientacao,
        /// bImprimirLabels and sSelectionFormula are input only, so changes made on the COM side do
        /// not come back. fForm, oPreviewIn and oRecordSet stay by reference, and an omitted
        /// oRecordSet sends a null IDispatch. When omitted, bRodape defaults to true, iOrientacao
        /// to 0, bImprimirLabels to false and sSelectionFormula to an empty string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003001F)]
        bool ImprimirRelatorio([In, MarshalAs(UnmanagedType.Struct)] object Relatorio, [In, Out] ref Array sFormulas, [In, Optional, DefaultParameterValue(true)] bool bRodape, [Optional, In, DefaultParameterValue((byte)0)] byte iOrientacao, [DefaultParameterValue(false), In, Optional] bool bImprimirLabels, [Out, In, MarshalAs(UnmanagedType.IDispatch), Optional] ref object fForm, [Optional, MarshalAs(UnmanagedType.BStr), DefaultParameterValue(""), In] string sSelectionFormula, [MarshalAs(UnmanagedType.IDispatch), Out, In, Optional] ref object oPreviewIn, [MarshalAs(UnmanagedType.IDispatch), Optional, In, Out, IDispatchConstant] ref object oRecordSet);
        /// <summary>
        /// Takes the report as a name string and every option by reference, with the same defaults
        /// as ImprimirRelatorio but no record set parameter. The bool result comes from the COM
        /// side.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030020)]
        bool Imprimir([In, Out, MarshalAs(UnmanagedType.BStr)] ref string sNomeRPT, [Out, In] ref Array sFormulas, [In, Out, DefaultParameterValue(true), Optional] ref bool bRodape, [In, Out, Optional, DefaultParameterValue((byte)0)] ref byte iOrientacao, [Optional, In, Out, DefaultParameterValue(false)] ref bool bImprimirLabels, [In, Out, Optional, MarshalAs(UnmanagedType.IDispatch)] ref object fForm, [Optional, In, Out, MarshalAs(UnmanagedType.BStr), DefaultParameterValue("")] ref string sSelectionFormula, [Optional, MarshalAs(UnmanagedType.IDispatch), In, Out] ref object oPreviewIn);

        /// <summary>
        /// This is a getter with arguments, declared as an explicit get_ method because C# cannot
        /// declare a named property that takes parameters. It has no setter.
        /// </summary>
        [SpecialName, DispId(0x68030002), MethodImpl(MethodImplOptions.InternalCall)]
        bool get_VerificaFormulas([Out, MarshalAs(UnmanagedType.IDispatch), In] ref object objRPT, [Out, In] ref Array sInex, [In, Out] ref Array sFormulas);

        [DispId(0x68030001)]
        string NomeDBRelatorios
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030001)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030001)]
            [param: In, MarshalAs(UnmanagedType.BStr)]
            set;
        }

        /// <summary>
        /// The defaults are written as C# optional values rather than attributes, and the compiler
        /// still records them, so omitted arguments send relAlfaNumericoAlinhamentoEsquerda and 2.
        /// sItem crosses as a VARIANT, and iTamanho and iDecimais are 16-bit, so values above 32767
        /// do not fit.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030021)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string FormataCampo([In, MarshalAs(UnmanagedType.Struct)] object sItem, [In] short iTamanho, [In] EstilosDeFormatacao iEstilo = EstilosDeFormatacao.relAlfaNumericoAlinhamentoEsquerda, [In] short iDecimais = 2);
        /// <summary>
        /// The record set goes in by value while both arrays go by reference, so the COM side can
        /// hand back modified arrays.
        /// </summary>
        [DispId(0x60030022), MethodImpl(MethodImplOptions.InternalCall)]
        bool GravaRegistro([In, MarshalAs(UnmanagedType.IDispatch)] object rsRecordSet, [In, Out] ref Array sNomeCampos, [In, Out] ref Array sValorCampos);
        /// <summary>
        /// Has the same parameter list and defaults as Imprimir, except that the report is passed
        /// by reference as an IDispatch object instead of a name string.
        /// </summary>
        [DispId(0x60030025), MethodImpl(MethodImplOptions.InternalCall)]
        bool ImprimirDesigner([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object Relatorio, [Out, In] ref Array sFormulas, [Out, In, Optional, DefaultParameterValue(true)] ref bool bRodape, [Out, In, DefaultParameterValue((byte)0), Optional] ref byte iOrientacao, [Optional, DefaultParameterValue(false), Out, In] ref bool bImprimirLabels, [Out, In, MarshalAs(UnmanagedType.IDispatch), Optional] ref object fForm, [Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr), In, Out] ref string sSelectionFormula, [Optional, Out, In, MarshalAs(UnmanagedType.IDispatch)] ref object oPreviewIn);

        /// <summary>
        /// Read-only 16-bit count held by the COM side, so it cannot exceed 32767.
        /// </summary>
        [DispId(0x68030000)]
        short NroPaginasUltimaImpressao
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030000)]
            get;
        }

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030026)]
        void CriaTabRelatorio([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oMDB);
        /// <summary>
        /// The returned IDispatch object has no typed interface here, so callers reach its members
        /// through late binding.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003002D)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        object PRPrinter();

        [DispId(0x6803002F)]
        bool NaoCredenGID
        {
            [DispId(0x6803002F), MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }

        [DispId(0x6803002E)]
        string Setor
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803002E)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }

        /// <summary>
        /// params lets callers list record sets directly. They reach the COM side as one SAFEARRAY
        /// of VARIANTs, marshalled in both directions.
        /// </summary>
        [DispId(0x60030032), MethodImpl(MethodImplOptions.InternalCall)]
        void SetaRecordSets([Out, In] params object[] objRecordSets);
        /// <summary>
        /// sTitulo goes in by value and oForm by reference, and the trailing params array collects
        /// the frames, so callers list them after the form.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003003B)]
        void ImprimirFrames([In, MarshalAs(UnmanagedType.BStr)] string sTitulo, [Out, In, MarshalAs(UnmanagedType.IDispatch)] ref object oForm, [In, Out] params object[] objFrames);
        /// <summary>
        /// SetaModoPaisagem and SetaSelecaoFrames take no arguments and return nothing, so their
        /// only effect is on state held inside the COM object.
        /// </summary>
        [DispId(0x60030044), MethodImpl(MethodImplOptions.InternalCall)]
        void SetaModoPaisagem();
        [DispId(0x6003004E), MethodImpl(MethodImplOptions.InternalCall)]
        void SetaSelecaoFrames();
    }
}
