/*
 * Declares a COM interface through which managed code drives an existing COM object. Its
 * properties report margins, the current vertical position, header and footer settings, line
 * heights and page numbers, and its methods write text, lines, boxes, pictures and form controls
 * at caller-supplied coordinates. No member has a managed body, so the runtime forwards every call
 * to the COM object. Most coordinates and options travel as VARIANTs, and position arguments
 * passed by ref may come back changed, so a caller can feed one call's output position into the
 * next.
 */
namespace ObveTra
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    using VBRUN;

    /// <summary>
    /// ComImport interfaces default to dual layout, so calls bind by vtable slot in declaration
    /// order. Members must not be reordered, inserted or removed unless the COM type library
    /// changes the same way. The Guid must equal the COM interface's IID, or casting the COM object
    /// to this interface throws InvalidCastException.
    /// </summary>
    [ComImport, Guid("BB7DA949-6270-4249-B6F7-296855DB84BB"), TypeLibType((short) 0x10)]
    public interface CPreview___v1
    {
        /// <summary>
        /// Only a getter is declared, so this count can be read here but never set through this
        /// interface.
        /// </summary>
        [DispId(0x6803000d)]
        short PageTotal { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803000d)] get; }
        /// <summary>
        /// Marshaled as IDispatch, so the managed side receives a late-bound object whose members
        /// must be reached through dynamic or reflection.
        /// </summary>
        [DispId(0x6803000c)]
        object ObjImpressao { [return: MarshalAs(UnmanagedType.IDispatch)] [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803000c)] get; }
        /// <summary>
        /// Returned as a VARIANT (object marshaled as Struct), so the boxed managed type depends on
        /// the VARIANT type the COM side produces. Convert it, for example with Convert.ToSingle,
        /// rather than casting to one fixed type.
        /// </summary>
        [DispId(0x6803000b)]
        object Ycorrente { [return: MarshalAs(UnmanagedType.Struct)] [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803000b)] get; }
        [DispId(0x6803000a)]
        object MargemDireita { [return: MarshalAs(UnmanagedType.Struct)] [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803000a)] get; }
        [DispId(0x68030009)]
        object MargemEsquerda { [return: MarshalAs(UnmanagedType.Struct)] [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030009)] get; }
        [DispId(0x68030008)]
        object MargemSuperior { [return: MarshalAs(UnmanagedType.Struct)] [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030008)] get; }
        [DispId(0x68030007)]
        object MargemInferior { [return: MarshalAs(UnmanagedType.Struct)] [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030007)] get; }
        /// <summary>
        /// Getter and setter share one DispId, as a COM property get/put pair does. The same holds
        /// for the other read-write properties below.
        /// </summary>
        [DispId(0x68030006)]
        EstiloImpressao EstiloCabecalho { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030006)] get; [param: In] [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030006)] set; }
        [DispId(0x68030005)]
        float AlturaCabecalho { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030005)] get; [param: In] [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030005)] set; }
        [DispId(0x68030004)]
        EstiloImpressao EstiloRodape { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030004)] get; [param: In] [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030004)] set; }
        [DispId(0x68030003)]
        float AlturaRodape { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030003)] get; [param: In] [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030003)] set; }
        /// <summary>
        /// Read-only flag; no setter is declared, so callers cannot change it here.
        /// </summary>
        [DispId(0x68030002)]
        bool QuebraAutomatica { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030002)] get; }
        [DispId(0x68030001)]
        float AlturaLinha { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030001)] get; [param: In] [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030001)] set; }
        [DispId(0x68030000)]
        float AlturaLinhaPadrao { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030000)] get; }
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030010)]
        void WriteNewPage();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030011)]
        bool WriteEndDoc();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030012)]
        void WriteKillDoc();
        /// <summary>
        /// Pic, X1 and Y1 are by ref, so the callee may write values back into the caller's
        /// variables. When w and h are omitted, C# passes Type.Missing, which COM receives as a
        /// missing-parameter VARIANT rather than a number.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030013)]
        void WritePicture([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object Pic, [In, Out] ref float X1, [In, Out] ref float Y1, [In, Optional, MarshalAs(UnmanagedType.Struct)] object w, [In, Optional, MarshalAs(UnmanagedType.Struct)] object h);
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030014)]
        object VerificaSaltoProximaLinha([In, MarshalAs(UnmanagedType.Struct)] object Y1, [In, Out, Optional, DefaultParameterValue((short) 1), MarshalAs(UnmanagedType.Struct)] ref object QtdLinhas);
        /// <summary>
        /// Same parameter shape and defaults as VerificaSaltoProximaLinha, including the by-ref
        /// QtdLinhas that defaults to short 1.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030015)]
        object ProximaLinha([In, MarshalAs(UnmanagedType.Struct)] object Y1, [In, Out, Optional, DefaultParameterValue((short) 1), MarshalAs(UnmanagedType.Struct)] ref object QtdLinhas);
        /// <summary>
        /// OutPutText is a by-ref BSTR, so the caller's string may be replaced on return. Y1 is
        /// also by ref, while X1 and x2 are passed in only.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030016)]
        void WriteCenter([In, Out, MarshalAs(UnmanagedType.BStr)] ref string OutPutText, [In, MarshalAs(UnmanagedType.Struct)] object X1, [In, Out, MarshalAs(UnmanagedType.Struct)] ref object Y1, [In, MarshalAs(UnmanagedType.Struct)] object x2);
        /// <summary>
        /// Same shape as WriteCenter, except the last argument is named w instead of x2.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030017)]
        void WriteRight([In, Out, MarshalAs(UnmanagedType.BStr)] ref string OutPutText, [In, MarshalAs(UnmanagedType.Struct)] object X1, [In, Out, MarshalAs(UnmanagedType.Struct)] ref object Y1, [In, MarshalAs(UnmanagedType.Struct)] object w);
        /// <summary>
        /// The text goes in as a VARIANT, so numbers or strings can be passed without conversion. x
        /// and y are both by ref and may be updated.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030018)]
        void WriteLeft([In, MarshalAs(UnmanagedType.Struct)] object sText, [In, Out, MarshalAs(UnmanagedType.Struct)] ref object x, [In, Out, MarshalAs(UnmanagedType.Struct)] ref object y);
        /// <summary>
        /// x and y are in-only. iQtdLinhas is by ref and defaults to short 1.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030019)]
        void WriteHachura([In, MarshalAs(UnmanagedType.Struct)] object x, [In, MarshalAs(UnmanagedType.Struct)] object y, [In, Out, Optional, DefaultParameterValue((short) 1), MarshalAs(UnmanagedType.Struct)] ref object iQtdLinhas);
        /// <summary>
        /// x2 and y2 arrive as missing VARIANTs when omitted. vCor defaults to the int 0, not a
        /// short.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003001a)]
        void WriteLine([In, Out, MarshalAs(UnmanagedType.Struct)] ref object X1, [In, Out, MarshalAs(UnmanagedType.Struct)] ref object Y1, [In, Optional, MarshalAs(UnmanagedType.Struct)] object x2, [In, Optional, MarshalAs(UnmanagedType.Struct)] object y2, [In, Optional, DefaultParameterValue(0), MarshalAs(UnmanagedType.Struct)] object vCor);
        /// <summary>
        /// fWBox and fHBox are optional yet by ref, so an omitted size still travels as a missing
        /// VARIANT. WriteBox3 has the same parameters plus a trailing bool.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003001b)]
        void WriteBox([In, MarshalAs(UnmanagedType.Struct)] object X1, [In, MarshalAs(UnmanagedType.Struct)] object Y1, [In, Out, Optional, MarshalAs(UnmanagedType.Struct)] ref object fWBox, [In, Out, Optional, MarshalAs(UnmanagedType.Struct)] ref object fHBox, [In, Optional, DefaultParameterValue(0), MarshalAs(UnmanagedType.Struct)] object vCor);
        /// <summary>
        /// Takes and returns a VARIANT, so both the argument and the result may be of any
        /// COM-compatible type.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003001c)]
        object CalculaOrientacao([In, MarshalAs(UnmanagedType.Struct)] object vWidth);
        /// <summary>
        /// Requires only bPreview. vTotPage defaults to short 0, and sPrinterDeviceName has a C#
        /// default.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003001d)]
        void InicializaManual([In] bool bPreview, [In, Optional, DefaultParameterValue((short) 0), MarshalAs(UnmanagedType.Struct)] object vTotPage, [In, MarshalAs(UnmanagedType.BStr)] string sPrinterDeviceName = "");
        /// <summary>
        /// Only bPreview is required. For example, Inicializa(true) sends vOrientacao as short 1,
        /// vTotPage as short 0, vFontName as "Verdana", vFontSize as short 8, and bold, italic and
        /// underline all false.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003001e)]
        void Inicializa([In] bool bPreview, [In, Optional, DefaultParameterValue((short) 1), MarshalAs(UnmanagedType.Struct)] object vOrientacao, [In, Optional, DefaultParameterValue((short) 0), MarshalAs(UnmanagedType.Struct)] object vTotPage, [In, Optional, DefaultParameterValue("Verdana"), MarshalAs(UnmanagedType.Struct)] object vFontName, [In, Optional, DefaultParameterValue((short) 8), MarshalAs(UnmanagedType.Struct)] object vFontSize, [In] bool vFontBold = false, [In] bool vFontItalic = false, [In] bool vFontUnderLine = false, [In, MarshalAs(UnmanagedType.BStr)] string sNulo = "");
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003001f)]
        void SetFontBold([In] bool bValor);
        /// <summary>
        /// oForm and oContainer are passed by ref as IDispatch, and x and y are by ref.
        /// WriteControls2 takes the identical parameters but also returns a bool.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030025)]
        void WriteControls([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oForm, [In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oContainer, [In, Out, MarshalAs(UnmanagedType.Struct)] ref object x, [In, Out, MarshalAs(UnmanagedType.Struct)] ref object y, [In] bool bPrintBoxOnTitles = false, [In, MarshalAs(UnmanagedType.BStr)] string sTituloFrame = "");
        /// <summary>
        /// Read-write string marshaled as BSTR in both directions; SubTitulo below follows the same
        /// pattern.
        /// </summary>
        [DispId(0x68030021)]
        string Titulo { [return: MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030021)] get; [param: In, MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030021)] set; }
        [DispId(0x68030020)]
        string SubTitulo { [return: MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030020)] get; [param: In, MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030020)] set; }
        [DispId(0x4003002d)]
        bool SomenteLinhaBaseCabecalhoListas { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x4003002d)] get; [param: In] [MethodImpl(MethodImplOptions.InternalCall), DispId(0x4003002d)] set; }
        /// <summary>
        /// iAlign must be supplied. vFontSize is optional with no default, so it arrives as a
        /// missing VARIANT. bFontBold and bFontItalic are optional bools with no default, so C#
        /// passes false for them.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030029)]
        void WriteMultiLineText([In, MarshalAs(UnmanagedType.BStr)] string sText, [In, MarshalAs(UnmanagedType.Struct)] object vLeft, [In, MarshalAs(UnmanagedType.Struct)] object vWidth, [In, Out, MarshalAs(UnmanagedType.Struct)] ref object y, [In] AlignmentConstants iAlign, [In, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.Struct)] object vFontName, [In, Optional, MarshalAs(UnmanagedType.Struct)] object vFontSize, [In, Optional] bool bFontBold, [In, Optional] bool bFontItalic, [In] bool bWordWraper = false);
        [DispId(0x6803002a)]
        short NroPagina { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803002a)] get; }
        /// <summary>
        /// Every parameter is optional. Calling AjustaFont() sends "Verdana", short 8, four false
        /// flags and colour 0.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003002e)]
        void AjustaFont([In, Optional, DefaultParameterValue("Verdana"), MarshalAs(UnmanagedType.Struct)] object vFontName, [In, Optional, DefaultParameterValue((short) 8), MarshalAs(UnmanagedType.Struct)] object vFontSize, [In, Optional, DefaultParameterValue(false)] bool vFontBold, [In, Optional, DefaultParameterValue(false)] bool vFontItalic, [In, Optional, DefaultParameterValue(false)] bool vFontUnderLine, [In, Optional, DefaultParameterValue(false)] bool bNaoTentarArialNoErro, [In, Optional, DefaultParameterValue(0), MarshalAs(UnmanagedType.Struct)] object vCorFonte);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003002f)]
        void AjustaFontInicial();
        /// <summary>
        /// Short page value read-only here; SetaPagina below takes a short page number as input.
        /// </summary>
        [DispId(0x68030030)]
        short PaginaAtual { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030030)] get; }
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030034)]
        void SetaPagina([In] short iNroPagina);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030035)]
        void DefineComoControleGrafico();
        [DispId(0x68030036)]
        bool ImprimirColorido { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030036)] get; [param: In] [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030036)] set; }
        /// <summary>
        /// No arguments and no result, so any outcome is visible only through COM-side state or
        /// errors raised as exceptions.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003003e)]
        void EnviarParaImpressora();
        /// <summary>
        /// Returns a float measurement for the given string; TextHeight below has the same shape.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030046)]
        float TextWidth([In, MarshalAs(UnmanagedType.BStr)] string sTexto);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030047)]
        float TextHeight([In, MarshalAs(UnmanagedType.BStr)] string sTexto);
        /// <summary>
        /// Unlike most write methods, y is passed by value here, so no updated position comes back.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003004f)]
        void WriteContadorPaginas([In, MarshalAs(UnmanagedType.Struct)] object y);
        /// <summary>
        /// FromScale is optional without a default, so omitting it sends a missing VARIANT. ScaleY
        /// mirrors this for heights.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030057)]
        float ScaleX([In] float Width, [In, Optional, MarshalAs(UnmanagedType.Struct)] object FromScale);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030058)]
        float ScaleY([In] float Height, [In, Optional, MarshalAs(UnmanagedType.Struct)] object FromScale);
        /// <summary>
        /// With only the first three arguments, for example WriteText(s, ref x, ref y), x2 is sent
        /// as missing, iAlinhamento as vbLeftJustify, vFontName as "", vFontSize as short 8, all
        /// four flags as false and vCorFonte as 0.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003005b)]
        void WriteText([In, MarshalAs(UnmanagedType.Struct)] object sText, [In, Out, MarshalAs(UnmanagedType.Struct)] ref object x, [In, Out, MarshalAs(UnmanagedType.Struct)] ref object y, [In, Optional, MarshalAs(UnmanagedType.Struct)] object x2, [In, Optional, DefaultParameterValue(AlignmentConstants.vbLeftJustify)] AlignmentConstants iAlinhamento, [In, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.Struct)] object vFontName, [In, Optional, DefaultParameterValue((short) 8), MarshalAs(UnmanagedType.Struct)] object vFontSize, [In, Optional, DefaultParameterValue(false)] bool vFontBold, [In, Optional, DefaultParameterValue(false)] bool vFontItalic, [In, Optional, DefaultParameterValue(false)] bool vFontUnderLine, [In, Optional, DefaultParameterValue(false)] bool bNaoTentarArialNoErro, [In, Optional, DefaultParameterValue(0), MarshalAs(UnmanagedType.Struct)] object vCorFonte);
        /// <summary>
        /// Unlike WriteBox, both corners go in by value and nothing is written back. vCor defaults
        /// to 0 and bHachurado to false.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003005c)]
        void WriteBox2([In, MarshalAs(UnmanagedType.Struct)] object X1, [In, MarshalAs(UnmanagedType.Struct)] object Y1, [In, MarshalAs(UnmanagedType.Struct)] object x2, [In, MarshalAs(UnmanagedType.Struct)] object y2, [In, Optional, DefaultParameterValue(0), MarshalAs(UnmanagedType.Struct)] object vCor, [In] bool bHachurado = false);
        /// <summary>
        /// Takes the copy count as a short, so values outside the short range cannot be passed.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030062)]
        void SetaNroCopias([In] short iCopias);
        /// <summary>
        /// Same parameters as WriteControls, with a bool result the caller can test.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030066)]
        bool WriteControls2([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oForm, [In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oContainer, [In, Out, MarshalAs(UnmanagedType.Struct)] ref object x, [In, Out, MarshalAs(UnmanagedType.Struct)] ref object y, [In] bool bPrintBoxOnTitles = false, [In, MarshalAs(UnmanagedType.BStr)] string sTituloFrame = "");
        /// <summary>
        /// The returned pointer is wrapped as a CStatusImpressao interface. If the COM object does
        /// not expose that interface, the cast fails at runtime.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Interface)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003006b)]
        CStatusImpressao CreateStatusImpressao();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030073)]
        void ExcluirArquivos();
        /// <summary>
        /// Same parameters as WriteBox, except the trailing bSelecionado, which defaults to false.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030076)]
        void WriteBox3([In, MarshalAs(UnmanagedType.Struct)] object X1, [In, MarshalAs(UnmanagedType.Struct)] object Y1, [In, Out, Optional, MarshalAs(UnmanagedType.Struct)] ref object fWBox, [In, Out, Optional, MarshalAs(UnmanagedType.Struct)] ref object fHBox, [In, Optional, DefaultParameterValue(0), MarshalAs(UnmanagedType.Struct)] object vCor, [In] bool bSelecionado = false);
    }
}
