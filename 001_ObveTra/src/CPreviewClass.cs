/*
 * Lets managed code create and drive a COM component. Constructing CPreviewClass makes the runtime
 * create the COM object registered under the class Guid. Every method is an extern stub with no
 * managed body, so each call is forwarded to that object. The stubs repeat the members of
 * _CPreview with the same DispIds, so early-bound calls and late-bound dispatch calls reach the
 * same COM entry points. Most parameters are VARIANTs marshalled from object, and those passed by
 * ref are copied back after the call, which is how coordinates such as x and y can return changed.
 */
namespace ObveTra
{
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    using VBRUN;

    /// <summary>
    /// ComImport with FCanCreate lets `new CPreviewClass()` create the COM object by its CLSID.
    /// ClassInterface None stops the runtime generating a class interface, so callers reach members
    /// only through the implemented interfaces. ComSourceInterfaces names __CPreview as the event
    /// source, and __CPreview_Event exposes it to managed handlers.
    /// </summary>
    [ComImport, ComSourceInterfaces("ObveTra.__CPreview\0\0"), Guid("A8A219BA-48F2-11D7-AE0B-0040A70482AC"), TypeLibType(TypeLibTypeFlags.FCanCreate), ClassInterface(ClassInterfaceType.None)]
    public class CPreviewClass : _CPreview, CPreview, __CPreview_Event
    {
        /// <summary>
        /// Every member is virtual extern with InternalCall, so there is no IL to edit and the
        /// runtime routes the call to the COM object. Each DispId equals the one on the matching
        /// _CPreview member, and late-bound callers look members up by that number, so the two must
        /// be changed together.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60070010)]
        public virtual extern void WriteNewPage();
        /// <summary>
        /// The bool result is marshalled from a COM VARIANT_BOOL, which is the default for bool on
        /// COM members.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60070011)]
        public virtual extern bool WriteEndDoc();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60070012)]
        public virtual extern void WriteKillDoc();
        /// <summary>
        /// Pic travels as an IDispatch pointer. X1 and Y1 are plain floats by reference rather than
        /// VARIANTs, so callers must pass float variables. w and h are optional VARIANTs with no
        /// default value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60070013)]
        public virtual extern void WritePicture([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object Pic, [In, Out] ref float X1, [In, Out] ref float Y1, [In, Optional, MarshalAs(UnmanagedType.Struct)] object w, [In, Optional, MarshalAs(UnmanagedType.Struct)] object h);
        /// <summary>
        /// When QtdLinhas is omitted, C# boxes (short)1, which reaches COM as a 16-bit integer
        /// VARIANT. Because QtdLinhas is ref, the caller's variable receives any value the
        /// component writes back. The result is a VARIANT, so callers must convert it themselves.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60070014)]
        [return: MarshalAs(UnmanagedType.Struct)]
        public virtual extern object VerificaSaltoProximaLinha([In, MarshalAs(UnmanagedType.Struct)] object Y1, [In, Out, Optional, DefaultParameterValue((short)1), MarshalAs(UnmanagedType.Struct)] ref object QtdLinhas);
        /// <summary>
        /// Y1 is input only here, so apart from QtdLinhas the returned VARIANT is the only value
        /// this call can hand back.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60070015)]
        [return: MarshalAs(UnmanagedType.Struct)]
        public virtual extern object ProximaLinha([In, MarshalAs(UnmanagedType.Struct)] object Y1, [In, Out, Optional, DefaultParameterValue((short)1), MarshalAs(UnmanagedType.Struct)] ref object QtdLinhas);
        /// <summary>
        /// OutPutText is a BSTR passed by ref, so the caller's string can be replaced on return. Y1
        /// is also copied back, while X1 and x2 are input only.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60070016)]
        public virtual extern void WriteCenter([In, Out, MarshalAs(UnmanagedType.BStr)] ref string OutPutText, [In, MarshalAs(UnmanagedType.Struct)] object X1, [In, Out, MarshalAs(UnmanagedType.Struct)] ref object Y1, [In, MarshalAs(UnmanagedType.Struct)] object x2);
        /// <summary>
        /// Same shape as WriteCenter, with w in the last position where WriteCenter takes x2.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60070017)]
        public virtual extern void WriteRight([In, Out, MarshalAs(UnmanagedType.BStr)] ref string OutPutText, [In, MarshalAs(UnmanagedType.Struct)] object X1, [In, Out, MarshalAs(UnmanagedType.Struct)] ref object Y1, [In, MarshalAs(UnmanagedType.Struct)] object w);
        /// <summary>
        /// x and y are both copied back after the call. sText is a VARIANT, so it is not limited to
        /// strings.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60070018)]
        public virtual extern void WriteLeft([In, MarshalAs(UnmanagedType.Struct)] object sText, [In, Out, MarshalAs(UnmanagedType.Struct)] ref object x, [In, Out, MarshalAs(UnmanagedType.Struct)] ref object y);
        /// <summary>
        /// x and y are input only, and iQtdLinhas, which defaults to (short)1, is the only argument
        /// copied back.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60070019)]
        public virtual extern void WriteHachura([In, MarshalAs(UnmanagedType.Struct)] object x, [In, MarshalAs(UnmanagedType.Struct)] object y, [In, Out, Optional, DefaultParameterValue((short)1), MarshalAs(UnmanagedType.Struct)] ref object iQtdLinhas);
        /// <summary>
        /// x2 and y2 are optional with no default. vCor defaults to the int 0, which marshals as a
        /// 32-bit integer VARIANT rather than the 16-bit one used for the short defaults.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6007001a)]
        public virtual extern void WriteLine([In, Out, MarshalAs(UnmanagedType.Struct)] ref object X1, [In, Out, MarshalAs(UnmanagedType.Struct)] ref object Y1, [In, Optional, MarshalAs(UnmanagedType.Struct)] object x2, [In, Optional, MarshalAs(UnmanagedType.Struct)] object y2, [In, Optional, DefaultParameterValue(0), MarshalAs(UnmanagedType.Struct)] object vCor);
        /// <summary>
        /// X1 and Y1 go in by value, while fWBox and fHBox are ref and can come back holding values
        /// the component wrote.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6007001b)]
        public virtual extern void WriteBox([In, MarshalAs(UnmanagedType.Struct)] object X1, [In, MarshalAs(UnmanagedType.Struct)] object Y1, [In, Out, Optional, MarshalAs(UnmanagedType.Struct)] ref object fWBox, [In, Out, Optional, MarshalAs(UnmanagedType.Struct)] ref object fHBox, [In, Optional, DefaultParameterValue(0), MarshalAs(UnmanagedType.Struct)] object vCor);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6007001c)]
        [return: MarshalAs(UnmanagedType.Struct)]
        public virtual extern object CalculaOrientacao([In, MarshalAs(UnmanagedType.Struct)] object vWidth);
        /// <summary>
        /// The C# compiler writes the defaults into the caller's call site: an omitted vTotPage
        /// becomes (short)0 and an omitted printer name becomes the empty string. Changing a
        /// default here therefore only affects callers once they are recompiled.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6007001d)]
        public virtual extern void InicializaManual([In] bool bPreview, [In, Optional, DefaultParameterValue((short)0), MarshalAs(UnmanagedType.Struct)] object vTotPage, [In, MarshalAs(UnmanagedType.BStr)] string sPrinterDeviceName = "");
        /// <summary>
        /// A call such as Inicializa(true) sends orientation (short)1, total pages (short)0, font
        /// name "Verdana", size (short)8, false for bold, italic and underline, and an empty sNulo.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6007001e)]
        public virtual extern void Inicializa([In] bool bPreview, [In, Optional, DefaultParameterValue((short)1), MarshalAs(UnmanagedType.Struct)] object vOrientacao, [In, Optional, DefaultParameterValue((short)0), MarshalAs(UnmanagedType.Struct)] object vTotPage, [In, Optional, DefaultParameterValue("Verdana"), MarshalAs(UnmanagedType.Struct)] object vFontName, [In, Optional, DefaultParameterValue((short)8), MarshalAs(UnmanagedType.Struct)] object vFontSize, [In] bool vFontBold = false, [In] bool vFontItalic = false, [In] bool vFontUnderLine = false, [In, MarshalAs(UnmanagedType.BStr)] string sNulo = "");
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6007001f)]
        public virtual extern void SetFontBold([In] bool bValor);
        /// <summary>
        /// oForm and oContainer are IDispatch pointers passed by ref, so the caller's references
        /// can be replaced. x and y are copied back as well.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60070025)]
        public virtual extern void WriteControls([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oForm, [In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oContainer, [In, Out, MarshalAs(UnmanagedType.Struct)] ref object x, [In, Out, MarshalAs(UnmanagedType.Struct)] ref object y, [In] bool bPrintBoxOnTitles = false, [In, MarshalAs(UnmanagedType.BStr)] string sTituloFrame = "");
        /// <summary>
        /// iAlign is required and comes from the VBRUN AlignmentConstants enum. vFontSize is
        /// optional with no default. bFontBold and bFontItalic have no DefaultParameterValue, so
        /// when omitted they arrive as false.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60070029)]
        public virtual extern void WriteMultiLineText([In, MarshalAs(UnmanagedType.BStr)] string sText, [In, MarshalAs(UnmanagedType.Struct)] object vLeft, [In, MarshalAs(UnmanagedType.Struct)] object vWidth, [In, Out, MarshalAs(UnmanagedType.Struct)] ref object y, [In] AlignmentConstants iAlign, [In, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.Struct)] object vFontName, [In, Optional, MarshalAs(UnmanagedType.Struct)] object vFontSize, [In, Optional] bool bFontBold, [In, Optional] bool bFontItalic, [In] bool bWordWraper = false);
        /// <summary>
        /// Omitting every argument sends "Verdana", (short)8, four false flags and colour 0.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6007002e)]
        public virtual extern void AjustaFont([In, Optional, DefaultParameterValue("Verdana"), MarshalAs(UnmanagedType.Struct)] object vFontName, [In, Optional, DefaultParameterValue((short)8), MarshalAs(UnmanagedType.Struct)] object vFontSize, [In, Optional, DefaultParameterValue(false)] bool vFontBold, [In, Optional, DefaultParameterValue(false)] bool vFontItalic, [In, Optional, DefaultParameterValue(false)] bool vFontUnderLine, [In, Optional, DefaultParameterValue(false)] bool bNaoTentarArialNoErro, [In, Optional, DefaultParameterValue(0), MarshalAs(UnmanagedType.Struct)] object vCorFonte);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6007002f)]
        public virtual extern void AjustaFontInicial();
        /// <summary>
        /// The page number is a 16-bit short, so values above 32767 cannot be passed.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60070034)]
        public virtual extern void SetaPagina([In] short iNroPagina);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60070035)]
        public virtual extern void DefineComoControleGrafico();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6007003e)]
        public virtual extern void EnviarParaImpressora();
        /// <summary>
        /// The text is sent as a BSTR and the measurement comes back as a single-precision float
        /// computed by the component.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60070046)]
        public virtual extern float TextWidth([In, MarshalAs(UnmanagedType.BStr)] string sTexto);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60070047)]
        public virtual extern float TextHeight([In, MarshalAs(UnmanagedType.BStr)] string sTexto);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6007004f)]
        public virtual extern void WriteContadorPaginas([In, MarshalAs(UnmanagedType.Struct)] object y);
        /// <summary>
        /// FromScale is optional with no default. Width itself is a plain float, not a VARIANT.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60070057)]
        public virtual extern float ScaleX([In] float Width, [In, Optional, MarshalAs(UnmanagedType.Struct)] object FromScale);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60070058)]
        public virtual extern float ScaleY([In] float Height, [In, Optional, MarshalAs(UnmanagedType.Struct)] object FromScale);
        /// <summary>
        /// iAlinhamento defaults to vbLeftJustify, vFontName to "" and vFontSize to (short)8. A
        /// call with only sText, x and y still sends every trailing argument, and only x and y are
        /// copied back.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6007005b)]
        public virtual extern void WriteText([In, MarshalAs(UnmanagedType.Struct)] object sText, [In, Out, MarshalAs(UnmanagedType.Struct)] ref object x, [In, Out, MarshalAs(UnmanagedType.Struct)] ref object y, [In, Optional, MarshalAs(UnmanagedType.Struct)] object x2, [In, Optional, DefaultParameterValue(AlignmentConstants.vbLeftJustify)] AlignmentConstants iAlinhamento, [In, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.Struct)] object vFontName, [In, Optional, DefaultParameterValue((short)8), MarshalAs(UnmanagedType.Struct)] object vFontSize, [In, Optional, DefaultParameterValue(false)] bool vFontBold, [In, Optional, DefaultParameterValue(false)] bool vFontItalic, [In, Optional, DefaultParameterValue(false)] bool vFontUnderLine, [In, Optional, DefaultParameterValue(false)] bool bNaoTentarArialNoErro, [In, Optional, DefaultParameterValue(0), MarshalAs(UnmanagedType.Struct)] object vCorFonte);
        /// <summary>
        /// Both corners go in by value and nothing is copied back. bHachurado defaults to false.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6007005c)]
        public virtual extern void WriteBox2([In, MarshalAs(UnmanagedType.Struct)] object X1, [In, MarshalAs(UnmanagedType.Struct)] object Y1, [In, MarshalAs(UnmanagedType.Struct)] object x2, [In, MarshalAs(UnmanagedType.Struct)] object y2, [In, Optional, DefaultParameterValue(0), MarshalAs(UnmanagedType.Struct)] object vCor, [In] bool bHachurado = false);
        /// <summary>
        /// The copy count is a 16-bit short.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60070062)]
        public virtual extern void SetaNroCopias([In] short iCopias);
        /// <summary>
        /// Takes the same parameters as WriteControls but returns a bool marshalled from
        /// VARIANT_BOOL.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60070066)]
        public virtual extern bool WriteControls2([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oForm, [In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oContainer, [In, Out, MarshalAs(UnmanagedType.Struct)] ref object x, [In, Out, MarshalAs(UnmanagedType.Struct)] ref object y, [In] bool bPrintBoxOnTitles = false, [In, MarshalAs(UnmanagedType.BStr)] string sTituloFrame = "");
        /// <summary>
        /// The returned COM interface pointer is wrapped by the runtime in a callable wrapper typed
        /// as CStatusImpressao.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6007006b)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern CStatusImpressao CreateStatusImpressao();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60070073)]
        public virtual extern void ExcluirArquivos();
        /// <summary>
        /// Same parameters as WriteBox, except the last one is bSelecionado, which defaults to
        /// false.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60070076)]
        public virtual extern void WriteBox3([In, MarshalAs(UnmanagedType.Struct)] object X1, [In, MarshalAs(UnmanagedType.Struct)] object Y1, [In, Out, Optional, MarshalAs(UnmanagedType.Struct)] ref object fWBox, [In, Out, Optional, MarshalAs(UnmanagedType.Struct)] ref object fHBox, [In, Optional, DefaultParameterValue(0), MarshalAs(UnmanagedType.Struct)] object vCor, [In] bool bSelecionado = false);
    }
}
