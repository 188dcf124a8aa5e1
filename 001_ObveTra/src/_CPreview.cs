/*
 * Declares the dual COM interface through which the component's methods are called. Each member is
 * a runtime-implemented stub that can be reached through the vtable or through IDispatch by its
 * DispId. The interface is dual and has no managed implementation, so the order of its members
 * fixes their vtable slots. Reordering, inserting or removing a member would make early-bound
 * calls land in the wrong COM method. CPreviewClass repeats the same signatures and DispIds.
 * Parameters typed object are VARIANTs: those passed by ref with Out hand the component's changes
 * back to the caller, and those with DefaultParameterValue take that value when omitted.
 */
namespace ObveTra
{
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    using VBRUN;

    /// <summary>
    /// The Guid is the IID the runtime asks for through QueryInterface, so it must match the
    /// component's interface. FDual and FDispatchable mark the interface as derived from IDispatch
    /// and callable both early-bound and late-bound. FHidden hides it from type-library browsers.
    /// </summary>
    [Guid("46535CA0-48EF-11D7-AE0B-0040A70482AC"), TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface _CPreview
    {
        /// <summary>
        /// InternalCall with MethodCodeType.Runtime means the runtime supplies the call into COM.
        /// The DispId is what IDispatch::Invoke callers use, and it must stay equal to the value on
        /// the matching CPreviewClass member.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60070010)]
        void WriteNewPage();
        /// <summary>
        /// The bool result arrives as a VARIANT_BOOL.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60070011)]
        bool WriteEndDoc();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60070012)]
        void WriteKillDoc();
        /// <summary>
        /// Pic is an IDispatch pointer passed by ref, so the caller's reference may be replaced. X1
        /// and Y1 are floats rather than VARIANTs, and w and h are optional with no default.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60070013)]
        void WritePicture([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object Pic, [In, Out] ref float X1, [In, Out] ref float Y1, [In, MarshalAs(UnmanagedType.Struct), Optional] object w, [MarshalAs(UnmanagedType.Struct), Optional, In] object h);
        /// <summary>
        /// The attributes on QtdLinhas appear in a different order than on CPreviewClass, which has
        /// no effect. An omitted QtdLinhas is boxed (short)1, and the result is a VARIANT.
        /// </summary>
        [DispId(0x60070014), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object VerificaSaltoProximaLinha([In, MarshalAs(UnmanagedType.Struct)] object Y1, [DefaultParameterValue((short)1), In, Out, Optional, MarshalAs(UnmanagedType.Struct)] ref object QtdLinhas);
        /// <summary>
        /// Y1 is input only, so the result and QtdLinhas are the only values that can come back.
        /// </summary>
        [DispId(0x60070015), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object ProximaLinha([In, MarshalAs(UnmanagedType.Struct)] object Y1, [Out, Optional, DefaultParameterValue((short)1), In, MarshalAs(UnmanagedType.Struct)] ref object QtdLinhas);
        /// <summary>
        /// OutPutText and Y1 are copied back after the call, while X1 and x2 are input only.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60070016)]
        void WriteCenter([MarshalAs(UnmanagedType.BStr), In, Out] ref string OutPutText, [In, MarshalAs(UnmanagedType.Struct)] object X1, [MarshalAs(UnmanagedType.Struct), In, Out] ref object Y1, [In, MarshalAs(UnmanagedType.Struct)] object x2);
        /// <summary>
        /// Same shape as WriteCenter, with w as the last input.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60070017)]
        void WriteRight([In, Out, MarshalAs(UnmanagedType.BStr)] ref string OutPutText, [MarshalAs(UnmanagedType.Struct), In] object X1, [In, MarshalAs(UnmanagedType.Struct), Out] ref object Y1, [MarshalAs(UnmanagedType.Struct), In] object w);
        [DispId(0x60070018), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void WriteLeft([In, MarshalAs(UnmanagedType.Struct)] object sText, [In, Out, MarshalAs(UnmanagedType.Struct)] ref object x, [In, Out, MarshalAs(UnmanagedType.Struct)] ref object y);
        /// <summary>
        /// Only iQtdLinhas, which defaults to (short)1, is copied back.
        /// </summary>
        [DispId(0x60070019), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void WriteHachura([In, MarshalAs(UnmanagedType.Struct)] object x, [MarshalAs(UnmanagedType.Struct), In] object y, [Out, DefaultParameterValue((short)1), In, Optional, MarshalAs(UnmanagedType.Struct)] ref object iQtdLinhas);
        /// <summary>
        /// X1 and Y1 are ref. vCor defaults to the int 0, which becomes a 32-bit integer VARIANT.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6007001a)]
        void WriteLine([MarshalAs(UnmanagedType.Struct), Out, In] ref object X1, [MarshalAs(UnmanagedType.Struct), In, Out] ref object Y1, [MarshalAs(UnmanagedType.Struct), Optional, In] object x2, [MarshalAs(UnmanagedType.Struct), Optional, In] object y2, [Optional, MarshalAs(UnmanagedType.Struct), DefaultParameterValue(0), In] object vCor);
        /// <summary>
        /// fWBox and fHBox are optional ref VARIANTs with no default, so the component can write
        /// sizes back into them.
        /// </summary>
        [DispId(0x6007001b), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void WriteBox([In, MarshalAs(UnmanagedType.Struct)] object X1, [MarshalAs(UnmanagedType.Struct), In] object Y1, [Out, Optional, MarshalAs(UnmanagedType.Struct), In] ref object fWBox, [Optional, Out, MarshalAs(UnmanagedType.Struct), In] ref object fHBox, [DefaultParameterValue(0), MarshalAs(UnmanagedType.Struct), In, Optional] object vCor);
        [DispId(0x6007001c), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object CalculaOrientacao([MarshalAs(UnmanagedType.Struct), In] object vWidth);
        /// <summary>
        /// vTotPage defaults to (short)0 and sPrinterDeviceName to the empty string.
        /// </summary>
        [DispId(0x6007001d), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void InicializaManual([In] bool bPreview, [MarshalAs(UnmanagedType.Struct), In, Optional, DefaultParameterValue((short)0)] object vTotPage, [In, MarshalAs(UnmanagedType.BStr)] string sPrinterDeviceName = "");
        /// <summary>
        /// Defaults here use Optional with DefaultParameterValue instead of the C# `=` syntax.
        /// Callers see the same values either way, for example "Verdana" boxed as a string VARIANT
        /// and (short)8 as a 16-bit one.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6007001e)]
        void Inicializa([In] bool bPreview, [MarshalAs(UnmanagedType.Struct), Optional, In, DefaultParameterValue((short)1)] object vOrientacao, [DefaultParameterValue((short)0), In, MarshalAs(UnmanagedType.Struct), Optional] object vTotPage, [Optional, MarshalAs(UnmanagedType.Struct), In, DefaultParameterValue("Verdana")] object vFontName, [DefaultParameterValue((short)8), Optional, In, MarshalAs(UnmanagedType.Struct)] object vFontSize, [DefaultParameterValue(false), In, Optional] bool vFontBold, [Optional, In, DefaultParameterValue(false)] bool vFontItalic, [Optional, DefaultParameterValue(false), In] bool vFontUnderLine, [MarshalAs(UnmanagedType.BStr), In, DefaultParameterValue(""), Optional] string sNulo);
        [DispId(0x6007001f), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SetFontBold([In] bool bValor);
        /// <summary>
        /// The two IDispatch pointers, x and y are all passed by ref and copied back.
        /// bPrintBoxOnTitles defaults to false and sTituloFrame to "".
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60070025)]
        void WriteControls([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oForm, [Out, MarshalAs(UnmanagedType.IDispatch), In] ref object oContainer, [In, MarshalAs(UnmanagedType.Struct), Out] ref object x, [MarshalAs(UnmanagedType.Struct), In, Out] ref object y, [In, Optional, DefaultParameterValue(false)] bool bPrintBoxOnTitles, [Optional, In, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] string sTituloFrame);
        /// <summary>
        /// bWordWraper, bFontBold and bFontItalic are Optional with no DefaultParameterValue, so
        /// omitting them sends false. vFontSize omitted has no default value.
        /// </summary>
        [DispId(0x60070029), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void WriteMultiLineText([In, MarshalAs(UnmanagedType.BStr)] string sText, [MarshalAs(UnmanagedType.Struct), In] object vLeft, [In, MarshalAs(UnmanagedType.Struct)] object vWidth, [Out, MarshalAs(UnmanagedType.Struct), In] ref object y, [In] AlignmentConstants iAlign, [MarshalAs(UnmanagedType.Struct), Optional, DefaultParameterValue(""), In] object vFontName, [MarshalAs(UnmanagedType.Struct), Optional, In] object vFontSize, [Optional, In] bool bFontBold, [Optional, In] bool bFontItalic, [Optional, In] bool bWordWraper);
        /// <summary>
        /// All four bool flags default to false. vCorFonte defaults to the int 0.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6007002e)]
        void AjustaFont([Optional, In, DefaultParameterValue("Verdana"), MarshalAs(UnmanagedType.Struct)] object vFontName, [DefaultParameterValue((short)8), Optional, MarshalAs(UnmanagedType.Struct), In] object vFontSize, [Optional, In, DefaultParameterValue(false)] bool vFontBold, [Optional, In, DefaultParameterValue(false)] bool vFontItalic, [Optional, In, DefaultParameterValue(false)] bool vFontUnderLine, [Optional, In, DefaultParameterValue(false)] bool bNaoTentarArialNoErro, [Optional, In, DefaultParameterValue(0), MarshalAs(UnmanagedType.Struct)] object vCorFonte);
        [DispId(0x6007002f), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void AjustaFontInicial();
        /// <summary>
        /// The page number is a 16-bit short, limited to 32767.
        /// </summary>
        [DispId(0x60070034), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SetaPagina([In] short iNroPagina);
        [DispId(0x60070035), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void DefineComoControleGrafico();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6007003e)]
        void EnviarParaImpressora();
        /// <summary>
        /// Takes a BSTR and returns a single-precision float measured by the component.
        /// </summary>
        [DispId(0x60070046), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        float TextWidth([MarshalAs(UnmanagedType.BStr), In] string sTexto);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60070047)]
        float TextHeight([MarshalAs(UnmanagedType.BStr), In] string sTexto);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6007004f)]
        void WriteContadorPaginas([In, MarshalAs(UnmanagedType.Struct)] object y);
        /// <summary>
        /// FromScale is an optional VARIANT with no default. The value to convert is a plain float.
        /// </summary>
        [DispId(0x60070057), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        float ScaleX([In] float Width, [In, MarshalAs(UnmanagedType.Struct), Optional] object FromScale);
        [DispId(0x60070058), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        float ScaleY([In] float Height, [In, MarshalAs(UnmanagedType.Struct), Optional] object FromScale);
        /// <summary>
        /// x and y are the only arguments copied back. Every optional argument has a default except
        /// x2.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6007005b)]
        void WriteText([In, MarshalAs(UnmanagedType.Struct)] object sText, [MarshalAs(UnmanagedType.Struct), In, Out] ref object x, [MarshalAs(UnmanagedType.Struct), Out, In] ref object y, [Optional, MarshalAs(UnmanagedType.Struct), In] object x2, [In, DefaultParameterValue(AlignmentConstants.vbLeftJustify), Optional] AlignmentConstants iAlinhamento, [Optional, MarshalAs(UnmanagedType.Struct), In, DefaultParameterValue("")] object vFontName, [MarshalAs(UnmanagedType.Struct), In, Optional, DefaultParameterValue((short)8)] object vFontSize, [Optional, In, DefaultParameterValue(false)] bool vFontBold, [Optional, DefaultParameterValue(false), In] bool vFontItalic, [In, Optional, DefaultParameterValue(false)] bool vFontUnderLine, [Optional, DefaultParameterValue(false), In] bool bNaoTentarArialNoErro, [In, Optional, DefaultParameterValue(0), MarshalAs(UnmanagedType.Struct)] object vCorFonte);
        /// <summary>
        /// Both corners are input only. bHachurado defaults to false.
        /// </summary>
        [DispId(0x6007005c), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void WriteBox2([In, MarshalAs(UnmanagedType.Struct)] object X1, [MarshalAs(UnmanagedType.Struct), In] object Y1, [MarshalAs(UnmanagedType.Struct), In] object x2, [In, MarshalAs(UnmanagedType.Struct)] object y2, [DefaultParameterValue(0), Optional, In, MarshalAs(UnmanagedType.Struct)] object vCor, [In] bool bHachurado = false);
        /// <summary>
        /// The copy count is a 16-bit short.
        /// </summary>
        [DispId(0x60070062), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SetaNroCopias([In] short iCopias);
        /// <summary>
        /// Same parameters as WriteControls but with a VARIANT_BOOL result.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60070066)]
        bool WriteControls2([Out, MarshalAs(UnmanagedType.IDispatch), In] ref object oForm, [Out, MarshalAs(UnmanagedType.IDispatch), In] ref object oContainer, [MarshalAs(UnmanagedType.Struct), In, Out] ref object x, [In, Out, MarshalAs(UnmanagedType.Struct)] ref object y, [In, Optional, DefaultParameterValue(false)] bool bPrintBoxOnTitles, [Optional, In, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] string sTituloFrame);
        /// <summary>
        /// The interface pointer is returned as CStatusImpressao through a runtime callable
        /// wrapper.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6007006b)]
        [return: MarshalAs(UnmanagedType.Interface)]
        CStatusImpressao CreateStatusImpressao();
        [DispId(0x60070073), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void ExcluirArquivos();
        /// <summary>
        /// This member holds the last vtable slot, so new members belong after it to keep the
        /// earlier slots in place.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60070076)]
        void WriteBox3([MarshalAs(UnmanagedType.Struct), In] object X1, [In, MarshalAs(UnmanagedType.Struct)] object Y1, [Optional, Out, MarshalAs(UnmanagedType.Struct), In] ref object fWBox, [Optional, Out, MarshalAs(UnmanagedType.Struct), In] ref object fHBox, [Optional, In, DefaultParameterValue(0), MarshalAs(UnmanagedType.Struct)] object vCor, [In] bool bSelecionado = false);
    }
}
