/*
 * Declares a COM interface, identified by its GUID, through which managed code calls an external
 * component implemented outside .NET. It exposes page counters, margins, layout settings, and
 * methods that take coordinates, text, fonts and colours. Most values cross the boundary as
 * VARIANTs, BSTRs or IDispatch pointers. Many coordinates are passed by reference, so the
 * component can write new values back into the caller's variables. The member order and DispIds
 * form the binary contract, so managed code relies on them exactly as declared.
 */
namespace ObveTra
{
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    using VBRUN;

    /// <summary>
    /// ComImport with this Guid makes a cast of a COM object to this type issue QueryInterface for
    /// that IID, and the cast throws InvalidCastException if the object does not support it. No
    /// InterfaceType attribute is given, so the interface is treated as dual and early-bound calls
    /// go through vtable slots in declaration order. Reordering, inserting or removing members,
    /// including the get and set accessors of properties, would shift those slots and make calls
    /// reach the wrong native member.
    /// </summary>
    [ComImport, Guid("76F3E27E-E167-4A26-8500-2B51AD103A72"), TypeLibType(16)]
    public interface CPreview___v6
    {
        /// <summary>
        /// Getter-only, so managed code can read this count through the interface but cannot assign
        /// it. The value is a 16-bit short.
        /// </summary>
        [DispId(0x6803000D)]
        short PageTotal { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803000D)] get; }

        /// <summary>
        /// Comes back as a raw IDispatch wrapped in a runtime callable wrapper with no typed
        /// interface, so callers can use it only through late binding, such as dynamic or
        /// reflection.
        /// </summary>
        [DispId(0x6803000C)]
        object ObjImpressao { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803000C)] [return: MarshalAs(UnmanagedType.IDispatch)] get; }

        /// <summary>
        /// Returned as a VARIANT unboxed to object, so the boxed .NET type follows whatever variant
        /// type the component returns. A direct cast such as (float) on a boxed double throws
        /// InvalidCastException. Use Convert.ToSingle or a similar conversion; the four margin
        /// properties below follow the same rule.
        /// </summary>
        [DispId(0x6803000B)]
        object Ycorrente { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803000B)] [return: MarshalAs(UnmanagedType.Struct)] get; }

        [DispId(0x6803000A)]
        object MargemDireita { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803000A)] [return: MarshalAs(UnmanagedType.Struct)] get; }

        [DispId(0x68030009)]
        object MargemEsquerda { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030009)] [return: MarshalAs(UnmanagedType.Struct)] get; }

        [DispId(0x68030008)]
        object MargemSuperior { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030008)] [return: MarshalAs(UnmanagedType.Struct)] get; }

        [DispId(0x68030007)]
        object MargemInferior { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030007)] [return: MarshalAs(UnmanagedType.Struct)] get; }

        [DispId(0x68030006)]
        EstiloImpressao EstiloCabecalho
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030006)] get;
            // [param: In] means the assigned value is only sent to the component and is never
            // copied back.
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030006)] [param: In] set;
        }

        [DispId(0x68030005)]
        float AlturaCabecalho
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030005)] get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030005)] [param: In] set;
        }

        [DispId(0x68030004)]
        EstiloImpressao EstiloRodape
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030004)] get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030004)] [param: In] set;
        }

        [DispId(0x68030003)]
        float AlturaRodape
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030003)] get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030003)] [param: In] set;
        }

        /// <summary>
        /// An unannotated bool in COM interop marshals as VARIANT_BOOL, so any non-zero value the
        /// component returns reads as true.
        /// </summary>
        [DispId(0x68030002)]
        bool QuebraAutomatica { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030002)] get; }

        [DispId(0x68030001)]
        float AlturaLinha
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030001)] get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030001)] [param: In] set;
        }

        [DispId(0x68030000)]
        float AlturaLinhaPadrao { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030000)] get; }

        [DispId(0x60030010), MethodImpl(MethodImplOptions.InternalCall)]
        void WriteNewPage();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030011)]
        bool WriteEndDoc();
        [DispId(0x60030012), MethodImpl(MethodImplOptions.InternalCall)]
        void WriteKillDoc();
        /// <summary>
        /// Pic, X1 and Y1 are in/out, so the caller's variables hold whatever the component leaves
        /// in them after the call. The optional w and h have no default, so omitting them from C#
        /// sends Type.Missing, a VT_ERROR with DISP_E_PARAMNOTFOUND, which lets the component tell
        /// an omitted argument from one that was passed.
        /// </summary>
        [DispId(0x60030013), MethodImpl(MethodImplOptions.InternalCall)]
        void WritePicture([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object Pic, [In, Out] ref float X1, [In, Out] ref float Y1, [In, Optional, MarshalAs(UnmanagedType.Struct)] object w, [In, Optional, MarshalAs(UnmanagedType.Struct)] object h);
        /// <summary>
        /// QtdLinhas is an optional ref VARIANT. On a ComImport interface, C# lets the caller omit
        /// it, in which case a temporary holding a boxed short 1 (VT_I2) is passed. If the caller
        /// passes its own variable, any value written back lands there.
        /// </summary>
        [DispId(0x60030014), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object VerificaSaltoProximaLinha([In, MarshalAs(UnmanagedType.Struct)] object Y1, [In, Out, Optional, DefaultParameterValue((short) 1), MarshalAs(UnmanagedType.Struct)] ref object QtdLinhas);
        [DispId(0x60030015), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object ProximaLinha([In, MarshalAs(UnmanagedType.Struct)] object Y1, [In, Out, Optional, DefaultParameterValue((short) 1), MarshalAs(UnmanagedType.Struct)] ref object QtdLinhas);
        /// <summary>
        /// OutPutText is passed as an in/out BSTR, so the caller's string may be replaced after the
        /// call. Y1 is also by reference, while X1 and x2 travel by value.
        /// </summary>
        [DispId(0x60030016), MethodImpl(MethodImplOptions.InternalCall)]
        void WriteCenter([In, Out, MarshalAs(UnmanagedType.BStr)] ref string OutPutText, [In, MarshalAs(UnmanagedType.Struct)] object X1, [Out, In, MarshalAs(UnmanagedType.Struct)] ref object Y1, [In, MarshalAs(UnmanagedType.Struct)] object x2);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030017)]
        void WriteRight([Out, In, MarshalAs(UnmanagedType.BStr)] ref string OutPutText, [MarshalAs(UnmanagedType.Struct), In] object X1, [MarshalAs(UnmanagedType.Struct), Out, In] ref object Y1, [In, MarshalAs(UnmanagedType.Struct)] object w);
        /// <summary>
        /// Unlike WriteCenter and WriteRight, the text here is a by-value VARIANT, while both x and
        /// y are by reference and can come back changed.
        /// </summary>
        [DispId(0x60030018), MethodImpl(MethodImplOptions.InternalCall)]
        void WriteLeft([In, MarshalAs(UnmanagedType.Struct)] object sText, [MarshalAs(UnmanagedType.Struct), Out, In] ref object x, [Out, In, MarshalAs(UnmanagedType.Struct)] ref object y);
        [DispId(0x60030019), MethodImpl(MethodImplOptions.InternalCall)]
        void WriteHachura([In, MarshalAs(UnmanagedType.Struct)] object x, [In, MarshalAs(UnmanagedType.Struct)] object y, [In, Out, Optional, DefaultParameterValue((short) 1), MarshalAs(UnmanagedType.Struct)] ref object iQtdLinhas);
        /// <summary>
        /// vCor defaults to a boxed int 0, which marshals as VT_I4. x2 and y2 have no default, so
        /// omitting them sends Type.Missing.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003001A)]
        void WriteLine([Out, In, MarshalAs(UnmanagedType.Struct)] ref object X1, [MarshalAs(UnmanagedType.Struct), In, Out] ref object Y1, [In, Optional, MarshalAs(UnmanagedType.Struct)] object x2, [In, Optional, MarshalAs(UnmanagedType.Struct)] object y2, [In, Optional, DefaultParameterValue(0), MarshalAs(UnmanagedType.Struct)] object vCor);
        /// <summary>
        /// fWBox and fHBox are optional by-reference VARIANTs. When omitted, C# passes temporaries,
        /// so any sizes the component writes back are lost unless the caller supplies variables.
        /// </summary>
        [DispId(0x6003001B), MethodImpl(MethodImplOptions.InternalCall)]
        void WriteBox([In, MarshalAs(UnmanagedType.Struct)] object X1, [In, MarshalAs(UnmanagedType.Struct)] object Y1, [In, Out, Optional, MarshalAs(UnmanagedType.Struct)] ref object fWBox, [In, Out, Optional, MarshalAs(UnmanagedType.Struct)] ref object fHBox, [In, Optional, DefaultParameterValue(0), MarshalAs(UnmanagedType.Struct)] object vCor);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003001C)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object CalculaOrientacao([In, MarshalAs(UnmanagedType.Struct)] object vWidth);
        /// <summary>
        /// When sPrinterDeviceName is omitted, an empty BSTR is sent. vTotPage defaults to a boxed
        /// short 0.
        /// </summary>
        [DispId(0x6003001D), MethodImpl(MethodImplOptions.InternalCall)]
        void InicializaManual([In] bool bPreview, [In, Optional, DefaultParameterValue((short) 0), MarshalAs(UnmanagedType.Struct)] object vTotPage, [MarshalAs(UnmanagedType.BStr), In] string sPrinterDeviceName = "");
        /// <summary>
        /// The default for vFontName is sent as a VARIANT holding a BSTR, and the numeric defaults
        /// as boxed shorts (VT_I2). sNulo is a plain BSTR defaulting to empty.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003001E)]
        void Inicializa([In] bool bPreview, [In, Optional, DefaultParameterValue((short) 1), MarshalAs(UnmanagedType.Struct)] object vOrientacao, [In, Optional, DefaultParameterValue((short) 0), MarshalAs(UnmanagedType.Struct)] object vTotPage, [In, Optional, DefaultParameterValue("Verdana"), MarshalAs(UnmanagedType.Struct)] object vFontName, [In, Optional, DefaultParameterValue((short) 8), MarshalAs(UnmanagedType.Struct)] object vFontSize, [In] bool vFontBold = false, [In] bool vFontItalic = false, [In] bool vFontUnderLine = false, [In, MarshalAs(UnmanagedType.BStr)] string sNulo = "");
        [DispId(0x6003001F), MethodImpl(MethodImplOptions.InternalCall)]
        void SetFontBold([In] bool bValor);
        /// <summary>
        /// oForm and oContainer are marshalled as in/out IDispatch, so an argument must be a
        /// COM-visible object or null. WriteControls2 has the same parameters but also returns a
        /// bool.
        /// </summary>
        [DispId(0x60030025), MethodImpl(MethodImplOptions.InternalCall)]
        void WriteControls([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oForm, [Out, MarshalAs(UnmanagedType.IDispatch), In] ref object oContainer, [In, MarshalAs(UnmanagedType.Struct), Out] ref object x, [Out, MarshalAs(UnmanagedType.Struct), In] ref object y, [In] bool bPrintBoxOnTitles = false, [In, MarshalAs(UnmanagedType.BStr)] string sTituloFrame = "");

        [DispId(0x68030021)]
        string Titulo
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030021)] [return: MarshalAs(UnmanagedType.BStr)] get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030021)] [param: In, MarshalAs(UnmanagedType.BStr)] set;
        }

        [DispId(0x68030020)]
        string SubTitulo
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030020)] [return: MarshalAs(UnmanagedType.BStr)] get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030020)] [param: In, MarshalAs(UnmanagedType.BStr)] set;
        }

        [DispId(0x4003002D)]
        bool SomenteLinhaBaseCabecalhoListas
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x4003002D)] get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x4003002D)] [param: In] set;
        }

        /// <summary>
        /// vFontSize is [Optional] without a default, so omitting it sends Type.Missing. The bool
        /// parameters marked only [Optional] receive default(bool), false, when omitted. y is the
        /// only in/out argument.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030029)]
        void WriteMultiLineText([In, MarshalAs(UnmanagedType.BStr)] string sText, [In, MarshalAs(UnmanagedType.Struct)] object vLeft, [MarshalAs(UnmanagedType.Struct), In] object vWidth, [MarshalAs(UnmanagedType.Struct), Out, In] ref object y, [In] AlignmentConstants iAlign, [In, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.Struct)] object vFontName, [MarshalAs(UnmanagedType.Struct), In, Optional] object vFontSize, [In, Optional] bool bFontBold, [In, Optional] bool bFontItalic, [In] bool bWordWraper = false);

        [DispId(0x6803002A)]
        short NroPagina { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803002A)] get; }

        /// <summary>
        /// Every parameter is optional, so a call with no arguments sends "Verdana", a boxed short
        /// 8, false for all flags and a boxed int 0 for vCorFonte.
        /// </summary>
        [DispId(0x6003002E), MethodImpl(MethodImplOptions.InternalCall)]
        void AjustaFont([In, Optional, DefaultParameterValue("Verdana"), MarshalAs(UnmanagedType.Struct)] object vFontName, [In, Optional, DefaultParameterValue((short) 8), MarshalAs(UnmanagedType.Struct)] object vFontSize, [In, Optional, DefaultParameterValue(false)] bool vFontBold, [In, Optional, DefaultParameterValue(false)] bool vFontItalic, [In, Optional, DefaultParameterValue(false)] bool vFontUnderLine, [In, Optional, DefaultParameterValue(false)] bool bNaoTentarArialNoErro, [In, Optional, DefaultParameterValue(0), MarshalAs(UnmanagedType.Struct)] object vCorFonte);
        [DispId(0x6003002F), MethodImpl(MethodImplOptions.InternalCall)]
        void AjustaFontInicial();

        [DispId(0x68030030)]
        short PaginaAtual { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030030)] get; }

        /// <summary>
        /// The page number is a 16-bit short, so values outside -32768..32767 cannot be passed.
        /// </summary>
        [DispId(0x60030034), MethodImpl(MethodImplOptions.InternalCall)]
        void SetaPagina([In] short iNroPagina);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030035)]
        void DefineComoControleGrafico();

        [DispId(0x68030036)]
        bool ImprimirColorido
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030036)] get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030036)] [param: In] set;
        }

        [DispId(0x6003003E), MethodImpl(MethodImplOptions.InternalCall)]
        void EnviarParaImpressora();
        /// <summary>
        /// TextWidth and TextHeight take a plain BSTR and return a float measured by the component.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030046)]
        float TextWidth([In, MarshalAs(UnmanagedType.BStr)] string sTexto);
        [DispId(0x60030047), MethodImpl(MethodImplOptions.InternalCall)]
        float TextHeight([In, MarshalAs(UnmanagedType.BStr)] string sTexto);
        [DispId(0x6003004F), MethodImpl(MethodImplOptions.InternalCall)]
        void WriteContadorPaginas([In, MarshalAs(UnmanagedType.Struct)] object y);
        /// <summary>
        /// Omitting FromScale sends Type.Missing rather than a number, so the component sees the
        /// argument as absent. ScaleY follows the same rule.
        /// </summary>
        [DispId(0x60030057), MethodImpl(MethodImplOptions.InternalCall)]
        float ScaleX([In] float Width, [In, Optional, MarshalAs(UnmanagedType.Struct)] object FromScale);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030058)]
        float ScaleY([In] float Height, [In, Optional, MarshalAs(UnmanagedType.Struct)] object FromScale);
        /// <summary>
        /// With twelve parameters, most of them optional, named arguments keep calls readable.
        /// Omitted ones receive the declared defaults, and x2, which has none, receives
        /// Type.Missing. sText is by value, while x and y are by reference and may come back
        /// updated.
        /// </summary>
        [DispId(0x6003005B), MethodImpl(MethodImplOptions.InternalCall)]
        void WriteText([In, MarshalAs(UnmanagedType.Struct)] object sText, [Out, In, MarshalAs(UnmanagedType.Struct)] ref object x, [MarshalAs(UnmanagedType.Struct), Out, In] ref object y, [In, Optional, MarshalAs(UnmanagedType.Struct)] object x2, [In, Optional, DefaultParameterValue(AlignmentConstants.vbLeftJustify)] AlignmentConstants iAlinhamento, [In, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.Struct)] object vFontName, [MarshalAs(UnmanagedType.Struct), In, Optional, DefaultParameterValue((short) 8)] object vFontSize, [In, Optional, DefaultParameterValue(false)] bool vFontBold, [In, Optional, DefaultParameterValue(false)] bool vFontItalic, [In, Optional, DefaultParameterValue(false)] bool vFontUnderLine, [In, Optional, DefaultParameterValue(false)] bool bNaoTentarArialNoErro, [MarshalAs(UnmanagedType.Struct), Optional, In, DefaultParameterValue(0)] object vCorFonte);
        /// <summary>
        /// Takes both corner coordinates by value, unlike WriteBox, which takes a width and height
        /// by reference. bHachurado defaults to false.
        /// </summary>
        [DispId(0x6003005C), MethodImpl(MethodImplOptions.InternalCall)]
        void WriteBox2([In, MarshalAs(UnmanagedType.Struct)] object X1, [In, MarshalAs(UnmanagedType.Struct)] object Y1, [In, MarshalAs(UnmanagedType.Struct)] object x2, [In, MarshalAs(UnmanagedType.Struct)] object y2, [In, Optional, DefaultParameterValue(0), MarshalAs(UnmanagedType.Struct)] object vCor, [In] bool bHachurado = false);
        [DispId(0x60030062), MethodImpl(MethodImplOptions.InternalCall)]
        void SetaNroCopias([In] short iCopias);
        /// <summary>
        /// Same parameter list as WriteControls, but it returns a VARIANT_BOOL converted to a .NET
        /// bool.
        /// </summary>
        [DispId(0x60030066), MethodImpl(MethodImplOptions.InternalCall)]
        bool WriteControls2([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oForm, [Out, MarshalAs(UnmanagedType.IDispatch), In] ref object oContainer, [In, MarshalAs(UnmanagedType.Struct), Out] ref object x, [Out, In, MarshalAs(UnmanagedType.Struct)] ref object y, [In] bool bPrintBoxOnTitles = false, [MarshalAs(UnmanagedType.BStr), In] string sTituloFrame = "");
        /// <summary>
        /// The returned interface pointer is wrapped as CStatusImpressao, so a returned object that
        /// does not support that interface fails when the wrapper is queried for it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003006B)]
        [return: MarshalAs(UnmanagedType.Interface)]
        CStatusImpressao CreateStatusImpressao();
        [DispId(0x60030073), MethodImpl(MethodImplOptions.InternalCall)]
        void ExcluirArquivos();
        /// <summary>
        /// Identical to WriteBox except for the trailing bSelecionado flag, which defaults to
        /// false.
        /// </summary>
        [DispId(0x60030076), MethodImpl(MethodImplOptions.InternalCall)]
        void WriteBox3([In, MarshalAs(UnmanagedType.Struct)] object X1, [In, MarshalAs(UnmanagedType.Struct)] object Y1, [In, Out, Optional, MarshalAs(UnmanagedType.Struct)] ref object fWBox, [In, Out, Optional, MarshalAs(UnmanagedType.Struct)] ref object fHBox, [In, Optional, DefaultParameterValue(0), MarshalAs(UnmanagedType.Struct)] object vCor, [In] bool bSelecionado = false);
    }
}
