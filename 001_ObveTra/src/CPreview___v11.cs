/*
 * Declares the managed side of a COM interface, identified by its GUID, through which .NET code
 * reads and sets layout state on an external component and calls its page, drawing and font
 * methods. No member has a managed body: each is a runtime-supplied stub that forwards the call to
 * the COM object under the dispatch identifier in its DispId attribute. Many coordinates and sizes
 * travel as VARIANTs typed as object, and several are passed by reference so the component can
 * write an updated value back into the caller's variable. Optional parameters carry their defaults
 * in attributes, so callers may omit them.
 */
namespace ObveTra
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    using VBRUN;

    /// <summary>
    /// ComImport means the interface is never implemented in managed code; the runtime matches it
    /// to the COM interface with this GUID, so the GUID must stay identical to the component's or
    /// casting the COM object to this interface throws InvalidCastException. FHidden only hides the
    /// interface from type-library browsers and does not affect calls.
    /// </summary>
    [ComImport, TypeLibType(TypeLibTypeFlags.FHidden), Guid("77F59BCF-53D7-4873-9FDF-EB0DF36F11E1")]
    public interface CPreview___v11
    {
        /// <summary>
        /// A read-only short, so the count is limited to -32768..32767. The DispId on each property
        /// and on its accessors must match the component's member, since a wrong identifier routes
        /// the call to a different member or fails at run time.
        /// </summary>
        [DispId(0x6803000d)]
        short PageTotal { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6803000d)] get; }

        /// <summary>
        /// Returned as an IDispatch pointer wrapped in object, so the caller gets a late-bound COM
        /// object and needs dynamic or reflection to call its members.
        /// </summary>
        [DispId(0x6803000c)]
        object ObjImpressao { [return: MarshalAs(UnmanagedType.IDispatch)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6803000c)] get; }

        /// <summary>
        /// UnmanagedType.Struct marshals the result as a VARIANT, so the boxed managed type depends
        /// on what the component stores. A direct cast such as (float) fails if the VARIANT holds a
        /// double; Convert.ToSingle handles either.
        /// </summary>
        [DispId(0x6803000b)]
        object Ycorrente { [return: MarshalAs(UnmanagedType.Struct)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6803000b)] get; }

        /// <summary>
        /// The four margin getters share the VARIANT return convention of Ycorrente and have no
        /// setters, so margins cannot be changed through this interface.
        /// </summary>
        [DispId(0x6803000a)]
        object MargemDireita { [return: MarshalAs(UnmanagedType.Struct)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6803000a)] get; }

        [DispId(0x68030009)]
        object MargemEsquerda { [return: MarshalAs(UnmanagedType.Struct)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x68030009)] get; }

        [DispId(0x68030008)]
        object MargemSuperior { [return: MarshalAs(UnmanagedType.Struct)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x68030008)] get; }

        [DispId(0x68030007)]
        object MargemInferior { [return: MarshalAs(UnmanagedType.Struct)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x68030007)] get; }

        /// <summary>
        /// The EstiloImpressao enum is marshaled as its underlying integer in both directions; a
        /// value outside the enum's named members is not rejected on the managed side.
        /// </summary>
        [DispId(0x68030006)]
        EstiloImpressao EstiloCabecalho { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x68030006)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x68030006)]
            [param: In] set; }

        /// <summary>
        /// Unlike the margins, this height is a typed float both ways, so callers need no VARIANT
        /// conversion.
        /// </summary>
        [DispId(0x68030005)]
        float AlturaCabecalho { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x68030005)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x68030005)]
            [param: In] set; }

        /// <summary>
        /// Same pattern as the header pair: the footer's enum style and float height can both be
        /// read and written.
        /// </summary>
        [DispId(0x68030004)]
        EstiloImpressao EstiloRodape { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x68030004)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x68030004)]
            [param: In] set; }

        [DispId(0x68030003)]
        float AlturaRodape { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x68030003)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x68030003)]
            [param: In] set; }

        /// <summary>
        /// Read-only; the managed bool is marshaled as a COM VARIANT_BOOL, where -1 means true and
        /// 0 false, with the conversion done by the interop layer.
        /// </summary>
        [DispId(0x68030002)]
        bool QuebraAutomatica { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x68030002)] get; }

        /// <summary>
        /// AlturaLinha has a setter while AlturaLinhaPadrao below is read-only, so assigning a line
        /// height never changes AlturaLinhaPadrao through this interface.
        /// </summary>
        [DispId(0x68030001)]
        float AlturaLinha { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x68030001)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x68030001)]
            [param: In] set; }

        [DispId(0x68030000)]
        float AlturaLinhaPadrao { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x68030000)] get; }

        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030010)]
        void WriteNewPage();
        /// <summary>
        /// Only this one of the three document calls returns a value, a bool; WriteNewPage and
        /// WriteKillDoc give the caller no result.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030011)]
        bool WriteEndDoc();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030012)]
        void WriteKillDoc();
        /// <summary>
        /// Pic, X1 and Y1 are ref, so the component can replace the caller's picture reference or
        /// coordinates; pass variables whose change you can accept. When w or h is omitted, C#
        /// sends Type.Missing, which reaches the component as a missing argument, not as zero.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030013)]
        void WritePicture([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object Pic, [In, Out] ref float X1, [In, Out] ref float Y1, [In, Optional, MarshalAs(UnmanagedType.Struct)] object w, [In, Optional, MarshalAs(UnmanagedType.Struct)] object h);
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030014)]
        object VerificaSaltoProximaLinha([In, MarshalAs(UnmanagedType.Struct)] object Y1, [In, Out, Optional, DefaultParameterValue((short) 1), MarshalAs(UnmanagedType.Struct)] ref object QtdLinhas);
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030015)]
        object ProximaLinha([In, MarshalAs(UnmanagedType.Struct)] object Y1, [In, Out, Optional, DefaultParameterValue((short) 1), MarshalAs(UnmanagedType.Struct)] ref object QtdLinhas);
        /// <summary>
        /// OutPutText is a ref BSTR: the string is copied to the component and whatever it holds
        /// after the call is copied back into the caller's variable. Y1 is ref too, while X1 and x2
        /// are inputs only.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030016)]
        void WriteCenter([In, Out, MarshalAs(UnmanagedType.BStr)] ref string OutPutText, [In, MarshalAs(UnmanagedType.Struct)] object X1, [In, Out, MarshalAs(UnmanagedType.Struct)] ref object Y1, [In, MarshalAs(UnmanagedType.Struct)] object x2);
        /// <summary>
        /// Same shape as WriteCenter, with the fourth input VARIANT named w where WriteCenter has
        /// x2.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030017)]
        void WriteRight([In, Out, MarshalAs(UnmanagedType.BStr)] ref string OutPutText, [In, MarshalAs(UnmanagedType.Struct)] object X1, [In, Out, MarshalAs(UnmanagedType.Struct)] ref object Y1, [In, MarshalAs(UnmanagedType.Struct)] object w);
        /// <summary>
        /// The text is a VARIANT rather than a BSTR, so non-string values can be passed; x and y
        /// are ref and may come back changed.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030018)]
        void WriteLeft([In, MarshalAs(UnmanagedType.Struct)] object sText, [In, Out, MarshalAs(UnmanagedType.Struct)] ref object x, [In, Out, MarshalAs(UnmanagedType.Struct)] ref object y);
        /// <summary>
        /// x and y are inputs only; iQtdLinhas is ref and defaults to the short 1 when omitted.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030019)]
        void WriteHachura([In, MarshalAs(UnmanagedType.Struct)] object x, [In, MarshalAs(UnmanagedType.Struct)] object y, [In, Out, Optional, DefaultParameterValue((short) 1), MarshalAs(UnmanagedType.Struct)] ref object iQtdLinhas);
        /// <summary>
        /// X1 and Y1 are required and ref. x2 and y2 are sent as missing arguments when omitted,
        /// and vCor defaults to the int 0.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003001a)]
        void WriteLine([In, Out, MarshalAs(UnmanagedType.Struct)] ref object X1, [In, Out, MarshalAs(UnmanagedType.Struct)] ref object Y1, [In, Optional, MarshalAs(UnmanagedType.Struct)] object x2, [In, Optional, MarshalAs(UnmanagedType.Struct)] object y2, [In, Optional, DefaultParameterValue(0), MarshalAs(UnmanagedType.Struct)] object vCor);
        /// <summary>
        /// fWBox and fHBox are optional ref VARIANTs. Omitting them sends missing arguments, while
        /// passing variables lets the component write sizes back. vCor defaults to 0.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003001b)]
        void WriteBox([In, MarshalAs(UnmanagedType.Struct)] object X1, [In, MarshalAs(UnmanagedType.Struct)] object Y1, [In, Out, Optional, MarshalAs(UnmanagedType.Struct)] ref object fWBox, [In, Out, Optional, MarshalAs(UnmanagedType.Struct)] ref object fHBox, [In, Optional, DefaultParameterValue(0), MarshalAs(UnmanagedType.Struct)] object vCor);
        [return: MarshalAs(UnmanagedType.Struct)]
        [DispId(0x6003001c), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        object CalculaOrientacao([MarshalAs(UnmanagedType.Struct), In] object vWidth);
        /// <summary>
        /// Only bPreview is required. vTotPage defaults to the short 0, and sPrinterDeviceName has
        /// a default, so both trailing arguments can be dropped.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003001d)]
        void InicializaManual([In] bool bPreview, [Optional, DefaultParameterValue((short) 0), MarshalAs(UnmanagedType.Struct), In] object vTotPage, [MarshalAs(UnmanagedType.BStr), In] string sPrinterDeviceName = "");
        /// <summary>
        /// Only bPreview is required. Omitted arguments take their attribute defaults: vOrientacao
        /// short 1, vTotPage short 0, vFontName the string Verdana, vFontSize short 8, the three
        /// font flags false. Named arguments let a caller set vFontSize without restating the
        /// earlier optionals.
        /// </summary>
        [DispId(0x6003001e), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void Inicializa([In] bool bPreview, [Optional, DefaultParameterValue((short) 1), MarshalAs(UnmanagedType.Struct), In] object vOrientacao, [Optional, DefaultParameterValue((short) 0), MarshalAs(UnmanagedType.Struct), In] object vTotPage, [Optional, DefaultParameterValue("Verdana"), MarshalAs(UnmanagedType.Struct), In] object vFontName, [Optional, MarshalAs(UnmanagedType.Struct), DefaultParameterValue((short) 8), In] object vFontSize, [In] bool vFontBold = false, [In] bool vFontItalic = false, [In] bool vFontUnderLine = false, [MarshalAs(UnmanagedType.BStr), In] string sNulo = "");
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003001f)]
        void SetFontBold([In] bool bValor);
        /// <summary>
        /// oForm and oContainer are ref IDispatch pointers, so they must be COM-visible objects,
        /// and the component may replace them; x and y are ref VARIANTs that can return updated
        /// positions.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030025)]
        void WriteControls([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oForm, [In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oContainer, [In, Out, MarshalAs(UnmanagedType.Struct)] ref object x, [In, Out, MarshalAs(UnmanagedType.Struct)] ref object y, [In] bool bPrintBoxOnTitles = false, [MarshalAs(UnmanagedType.BStr), In] string sTituloFrame = "");

        /// <summary>
        /// Titulo and SubTitulo are marshaled as BSTR both ways; each get returns a new managed
        /// string.
        /// </summary>
        [DispId(0x68030021)]
        string Titulo { [return: MarshalAs(UnmanagedType.BStr)] [DispId(0x68030021), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; [DispId(0x68030021), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: MarshalAs(UnmanagedType.BStr), In] set; }

        [DispId(0x68030020)]
        string SubTitulo { [return: MarshalAs(UnmanagedType.BStr)] [DispId(0x68030020), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x68030020)]
            [param: In, MarshalAs(UnmanagedType.BStr)] set; }

        /// <summary>
        /// This DispId has a different high prefix from its neighbours; keep it exactly as
        /// declared, since dispatch routes by the full identifier.
        /// </summary>
        [DispId(0x4003002d)]
        bool SomenteLinhaBaseCabecalhoListas { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x4003002d)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x4003002d)]
            [param: In] set; }

        /// <summary>
        /// y is ref and can return updated. iAlign uses VB's AlignmentConstants, marshaled as an
        /// integer. vFontSize has no default attribute, so omitting it sends a missing argument.
        /// bFontBold and bFontItalic have none either and fall back to false, the default for bool,
        /// as does bWordWraper.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030029)]
        void WriteMultiLineText([MarshalAs(UnmanagedType.BStr), In] string sText, [In, MarshalAs(UnmanagedType.Struct)] object vLeft, [In, MarshalAs(UnmanagedType.Struct)] object vWidth, [In, Out, MarshalAs(UnmanagedType.Struct)] ref object y, [In] AlignmentConstants iAlign, [In, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.Struct)] object vFontName, [In, Optional, MarshalAs(UnmanagedType.Struct)] object vFontSize, [In, Optional] bool bFontBold, [In, Optional] bool bFontItalic, [In] bool bWordWraper = false);

        [DispId(0x6803002a)]
        short NroPagina { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6803002a)] get; }

        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003002e)]
        void AjustaFont([MarshalAs(UnmanagedType.Struct), Optional, DefaultParameterValue("Verdana"), In] object vFontName, [MarshalAs(UnmanagedType.Struct), DefaultParameterValue((short) 8), In, Optional] object vFontSize, [Optional, DefaultParameterValue(false), In] bool vFontBold, [Optional, DefaultParameterValue(false), In] bool vFontItalic, [Optional, DefaultParameterValue(false), In] bool vFontUnderLine, [In, Optional, DefaultParameterValue(false)] bool bNaoTentarArialNoErro, [In, Optional, DefaultParameterValue(0), MarshalAs(UnmanagedType.Struct)] object vCorFonte);
        [DispId(0x6003002f), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void AjustaFontInicial();

        [DispId(0x68030030)]
        short PaginaAtual { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x68030030)] get; }

        /// <summary>
        /// Takes a short, so page numbers above 32767 cannot be passed.
        /// </summary>
        [DispId(0x60030034), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SetaPagina([In] short iNroPagina);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030035)]
        void DefineComoControleGrafico();

        [DispId(0x68030036)]
        bool ImprimirColorido { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x68030036)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x68030036)]
            [param: In] set; }

        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003003e)]
        void EnviarParaImpressora();
        /// <summary>
        /// TextWidth and TextHeight send a BSTR and return a float from the component; nothing is
        /// passed by reference.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030046)]
        float TextWidth([MarshalAs(UnmanagedType.BStr), In] string sTexto);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030047)]
        float TextHeight([MarshalAs(UnmanagedType.BStr), In] string sTexto);
        /// <summary>
        /// y is input only here, unlike the ref y of most Write methods.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003004f)]
        void WriteContadorPaginas([In, MarshalAs(UnmanagedType.Struct)] object y);
        /// <summary>
        /// ScaleX and ScaleY send FromScale as a missing argument when it is omitted.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030057)]
        float ScaleX([In] float Width, [In, Optional, MarshalAs(UnmanagedType.Struct)] object FromScale);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030058)]
        float ScaleY([In] float Height, [In, Optional, MarshalAs(UnmanagedType.Struct)] object FromScale);
        /// <summary>
        /// Only sText, x and y are required, and x and y are ref. When omitted, x2 is sent as
        /// missing, iAlinhamento defaults to vbLeftJustify, vFontSize to short 8, vCorFonte to 0
        /// and every bool flag to false.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003005b)]
        void WriteText([In, MarshalAs(UnmanagedType.Struct)] object sText, [In, Out, MarshalAs(UnmanagedType.Struct)] ref object x, [In, Out, MarshalAs(UnmanagedType.Struct)] ref object y, [In, Optional, MarshalAs(UnmanagedType.Struct)] object x2, [In, Optional, DefaultParameterValue(AlignmentConstants.vbLeftJustify)] AlignmentConstants iAlinhamento, [In, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.Struct)] object vFontName, [In, Optional, DefaultParameterValue((short) 8), MarshalAs(UnmanagedType.Struct)] object vFontSize, [In, Optional, DefaultParameterValue(false)] bool vFontBold, [In, Optional, DefaultParameterValue(false)] bool vFontItalic, [In, Optional, DefaultParameterValue(false)] bool vFontUnderLine, [In, Optional, DefaultParameterValue(false)] bool bNaoTentarArialNoErro, [In, Optional, DefaultParameterValue(0), MarshalAs(UnmanagedType.Struct)] object vCorFonte);
        /// <summary>
        /// Both corners are inputs by value, unlike WriteBox's ref width and height, so nothing is
        /// written back; bHachurado defaults to false.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003005c)]
        void WriteBox2([In, MarshalAs(UnmanagedType.Struct)] object X1, [In, MarshalAs(UnmanagedType.Struct)] object Y1, [In, MarshalAs(UnmanagedType.Struct)] object x2, [In, MarshalAs(UnmanagedType.Struct)] object y2, [In, Optional, DefaultParameterValue(0), MarshalAs(UnmanagedType.Struct)] object vCor, [In] bool bHachurado = false);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030062)]
        void SetaNroCopias([In] short iCopias);
        /// <summary>
        /// Same parameters as WriteControls, but returns a bool, so only this form reports a
        /// result.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030066)]
        bool WriteControls2([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oForm, [In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oContainer, [In, Out, MarshalAs(UnmanagedType.Struct)] ref object x, [In, Out, MarshalAs(UnmanagedType.Struct)] ref object y, [In] bool bPrintBoxOnTitles = false, [MarshalAs(UnmanagedType.BStr), In] string sTituloFrame = "");
        /// <summary>
        /// The result is marshaled as the COM interface CStatusImpressao and arrives as a runtime
        /// callable wrapper, which Marshal.ReleaseComObject can release.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Interface)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003006b)]
        CStatusImpressao CreateStatusImpressao();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030073)]
        void ExcluirArquivos();
        /// <summary>
        /// Same parameters as WriteBox except the last, bSelecionado, a bool that defaults to
        /// false.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030076)]
        void WriteBox3([In, MarshalAs(UnmanagedType.Struct)] object X1, [In, MarshalAs(UnmanagedType.Struct)] object Y1, [In, Out, Optional, MarshalAs(UnmanagedType.Struct)] ref object fWBox, [In, Out, Optional, MarshalAs(UnmanagedType.Struct)] ref object fHBox, [In, Optional, DefaultParameterValue(0), MarshalAs(UnmanagedType.Struct)] object vCor, [In] bool bSelecionado = false);
    }
}
