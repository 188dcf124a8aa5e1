/*
 * Declares a hidden, COM-imported interface through which managed code calls a component
 * implemented outside .NET. The runtime supplies the implementation from the GUID, and every
 * member carries a DispId and InternalCall, so no member has a managed body. Most numeric and
 * position arguments travel as VARIANTs (object marshalled as Struct). Arguments passed by ref
 * with In and Out are copied back after the call, which is how a caller receives values the
 * component changes. Strings cross as BSTRs, and form, container and picture objects cross as
 * IDispatch pointers.
 */
namespace ObveTra
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    using VBRUN;
    
    
    /// <summary>
    /// With no InterfaceType attribute the interface is treated as dual, so early-bound calls go
    /// through the vtable in declaration order. Adding, removing or reordering members would send
    /// calls to the wrong slots, and changing the GUID breaks the binding. FHidden only hides the
    /// interface from type-library browsers.
    /// </summary>
    [TypeLibType(TypeLibTypeFlags.FHidden)]
    [ComImport()]
    [Guid("A8A219B9-48F2-11D7-AE0B-0040A70482AC")]
    public interface _CPreview
    {
        /// <summary>
        /// Only a getter is declared, so this value can be read but not assigned through this
        /// interface.
        /// </summary>
        [DispId(1745027085)]
        short PageTotal
        {
            // InternalCall marks the accessor as bodiless, so the runtime forwards the call to the
            // COM object. The property and its accessor carry the same DispId, which must match
            // the component's type library for late-bound calls.
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027085)]
            get;
        }

        /// <summary>
        /// The result is marshalled as an IDispatch pointer, so managed code receives an untyped
        /// COM object and must reach its members late-bound, for example through dynamic or
        /// reflection.
        /// </summary>
        [DispId(1745027084)]
        object ObjImpressao
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027084)]
            [return: MarshalAs(UnmanagedType.IDispatch)]
            get;
        }

        /// <summary>
        /// Returned as a VARIANT, so the boxed managed type depends on what the component stores.
        /// An unboxing cast to the wrong numeric type throws, so convert the value instead of
        /// casting it.
        /// </summary>
        [DispId(1745027083)]
        object Ycorrente
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027083)]
            [return: MarshalAs(UnmanagedType.Struct)]
            get;
        }

        /// <summary>
        /// This and the next three properties follow the same read-only VARIANT rule as Ycorrente;
        /// none declares a setter.
        /// </summary>
        [DispId(1745027082)]
        object MargemDireita
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027082)]
            [return: MarshalAs(UnmanagedType.Struct)]
            get;
        }

        [DispId(1745027081)]
        object MargemEsquerda
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027081)]
            [return: MarshalAs(UnmanagedType.Struct)]
            get;
        }

        [DispId(1745027080)]
        object MargemSuperior
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027080)]
            [return: MarshalAs(UnmanagedType.Struct)]
            get;
        }

        [DispId(1745027079)]
        object MargemInferior
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027079)]
            [return: MarshalAs(UnmanagedType.Struct)]
            get;
        }

        /// <summary>
        /// The getter and the setter share one DispId, acting as the COM property-get and
        /// property-put. [param: In] marks the assigned value as input only.
        /// </summary>
        [DispId(1745027078)]
        EstiloImpressao EstiloCabecalho
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027078)]
            get;

            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027078)]
            [param: In]
            set;
        }

        /// <summary>
        /// A float marshals as a 4-byte single, so a double assigned here loses precision before
        /// the component sees it.
        /// </summary>
        [DispId(1745027077)]
        float AlturaCabecalho
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027077)]
            get;

            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027077)]
            [param: In]
            set;
        }

        [DispId(1745027076)]
        EstiloImpressao EstiloRodape
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027076)]
            get;

            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027076)]
            [param: In]
            set;
        }

        [DispId(1745027075)]
        float AlturaRodape
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027075)]
            get;

            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027075)]
            [param: In]
            set;
        }

        /// <summary>
        /// In COM interop, bool marshals by default as a 2-byte VARIANT_BOOL, which the runtime
        /// converts to and from managed bool.
        /// </summary>
        [DispId(1745027074)]
        bool QuebraAutomatica
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027074)]
            get;
        }

        [DispId(1745027073)]
        float AlturaLinha
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027073)]
            get;

            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027073)]
            [param: In]
            set;
        }

        /// <summary>
        /// Unlike AlturaLinha above, this value has only a getter.
        /// </summary>
        [DispId(1745027072)]
        float AlturaLinhaPadrao
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027072)]
            get;
        }
        
        [DispId(1610809360)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void WriteNewPage();
        
        /// <summary>
        /// The bool result arrives as a VARIANT_BOOL; what true and false mean is decided by the
        /// component.
        /// </summary>
        [DispId(1610809361)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool WriteEndDoc();
        
        [DispId(1610809362)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void WriteKillDoc();
        
        /// <summary>
        /// Pic, X1 and Y1 are In/Out, so the caller's variables are overwritten with whatever the
        /// component leaves in them. w and h are Optional with no default value, so the component
        /// must handle their absence.
        /// </summary>
        [DispId(1610809363)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void WritePicture([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object Pic, [In, Out] ref float X1, [In, Out] ref float Y1, [Optional, MarshalAs(UnmanagedType.Struct), In] object w, [Optional, MarshalAs(UnmanagedType.Struct), In] object h);
        
        /// <summary>
        /// QtdLinhas defaults to (short)1, so when it is omitted the VARIANT holds a 16-bit integer
        /// 1, not an int. Being ref, any value the component writes to it is copied back.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Struct)]
        [DispId(1610809364)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        object VerificaSaltoProximaLinha([MarshalAs(UnmanagedType.Struct), In] object Y1, [Optional, DefaultParameterValue((short)1), MarshalAs(UnmanagedType.Struct), Out, In] ref object QtdLinhas);
        
        /// <summary>
        /// Same signature and defaults as VerificaSaltoProximaLinha: Y1 goes in by value and
        /// QtdLinhas defaults to (short)1 and is copied back.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Struct)]
        [DispId(1610809365)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        object ProximaLinha([MarshalAs(UnmanagedType.Struct), In] object Y1, [Optional, DefaultParameterValue((short)1), MarshalAs(UnmanagedType.Struct), Out, In] ref object QtdLinhas);
        
        /// <summary>
        /// OutPutText and Y1 are copied back after the call, so pass variables you expect to
        /// change. X1 and x2 are input-only VARIANTs.
        /// </summary>
        [DispId(1610809366)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void WriteCenter([In, Out, MarshalAs(UnmanagedType.BStr)] ref string OutPutText, [MarshalAs(UnmanagedType.Struct), In] object X1, [In, Out, MarshalAs(UnmanagedType.Struct)] ref object Y1, [MarshalAs(UnmanagedType.Struct), In] object x2);
        
        /// <summary>
        /// Same shape as WriteCenter, except that the last input is w instead of x2.
        /// </summary>
        [DispId(1610809367)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void WriteRight([In, Out, MarshalAs(UnmanagedType.BStr)] ref string OutPutText, [MarshalAs(UnmanagedType.Struct), In] object X1, [In, Out, MarshalAs(UnmanagedType.Struct)] ref object Y1, [MarshalAs(UnmanagedType.Struct), In] object w);
        
        /// <summary>
        /// Unlike WriteCenter and WriteRight, the text goes in as an input-only VARIANT rather than
        /// a ref BSTR, while x and y are both copied back.
        /// </summary>
        [DispId(1610809368)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void WriteLeft([MarshalAs(UnmanagedType.Struct), In] object sText, [In, Out, MarshalAs(UnmanagedType.Struct)] ref object x, [In, Out, MarshalAs(UnmanagedType.Struct)] ref object y);
        
        /// <summary>
        /// iQtdLinhas defaults to (short)1 and is In/Out, so an explicit argument may come back
        /// changed.
        /// </summary>
        [DispId(1610809369)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void WriteHachura([MarshalAs(UnmanagedType.Struct), In] object x, [MarshalAs(UnmanagedType.Struct), In] object y, [Optional, DefaultParameterValue((short)1), MarshalAs(UnmanagedType.Struct), Out, In] ref object iQtdLinhas);

        /// <summary>
        /// x2 and y2 have no default, but vCor defaults to 0 declared as an int. When vCor is
        /// omitted, the VARIANT therefore carries a 32-bit integer, unlike the short defaults
        /// elsewhere.
        /// </summary>
        [DispId(1610809370)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void WriteLine([In, Out, MarshalAs(UnmanagedType.Struct)] ref object X1, [In, Out, MarshalAs(UnmanagedType.Struct)] ref object Y1, [Optional, MarshalAs(UnmanagedType.Struct), In] object x2, [Optional, MarshalAs(UnmanagedType.Struct), In] object y2, [MarshalAs(UnmanagedType.Struct), Optional, DefaultParameterValue(0), In] object vCor);
        
        /// <summary>
        /// fWBox and fHBox are optional ref VARIANTs with no default, and values the component
        /// writes to them are copied back. vCor defaults to the int 0, as in WriteLine.
        /// </summary>
        [DispId(1610809371)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void WriteBox([MarshalAs(UnmanagedType.Struct), In] object X1, [MarshalAs(UnmanagedType.Struct), In] object Y1, [In, Out, MarshalAs(UnmanagedType.Struct), Optional] ref object fWBox, [In, Out, MarshalAs(UnmanagedType.Struct), Optional] ref object fHBox, [In, Optional, MarshalAs(UnmanagedType.Struct), DefaultParameterValue(0)] object vCor);
        
        /// <summary>
        /// Takes a VARIANT and returns a VARIANT, so both the argument type and the result type are
        /// fixed only by the component.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Struct)]
        [DispId(1610809372)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        object CalculaOrientacao([MarshalAs(UnmanagedType.Struct), In] object vWidth);
        
        /// <summary>
        /// Only bPreview is required. Omitted, vTotPage becomes (short)0 and sPrinterDeviceName an
        /// empty BSTR.
        /// </summary>
        [DispId(1610809373)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void InicializaManual([In] bool bPreview, [Optional, DefaultParameterValue((short)0), MarshalAs(UnmanagedType.Struct), In] object vTotPage, [In, MarshalAs(UnmanagedType.BStr)] string sPrinterDeviceName = "");
        
        /// <summary>
        /// Inicializa(true) sends vOrientacao as (short)1, vTotPage as (short)0, vFontName as its
        /// declared string default, vFontSize as (short)8, the three font flags as false and sNulo
        /// as an empty BSTR.
        /// </summary>
        [DispId(1610809374)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Inicializa([In] bool bPreview, [Optional, DefaultParameterValue((short)1), MarshalAs(UnmanagedType.Struct), In] object vOrientacao, [Optional, DefaultParameterValue((short)0), MarshalAs(UnmanagedType.Struct), In] object vTotPage, [Optional, DefaultParameterValue("Verdana"), MarshalAs(UnmanagedType.Struct), In] object vFontName, [Optional, DefaultParameterValue((short)8), MarshalAs(UnmanagedType.Struct), In] object vFontSize, [In] bool vFontBold = false, [In] bool vFontItalic = false, [In] bool vFontUnderLine = false, [In, MarshalAs(UnmanagedType.BStr)] string sNulo = "");
        
        [DispId(1610809375)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SetFontBold([In] bool bValor);
        
        /// <summary>
        /// oForm and oContainer are ref IDispatch and x and y are ref VARIANTs, so all four are
        /// copied back after the call. The two trailing parameters default to false and an empty
        /// BSTR.
        /// </summary>
        [DispId(1610809381)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void WriteControls([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oForm, [In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oContainer, [In, Out, MarshalAs(UnmanagedType.Struct)] ref object x, [In, Out, MarshalAs(UnmanagedType.Struct)] ref object y, [In] bool bPrintBoxOnTitles = false, [In, MarshalAs(UnmanagedType.BStr)] string sTituloFrame = "");
        
        /// <summary>
        /// Marshalled as BSTR in both directions; the getter and the setter share one DispId.
        /// </summary>
        [DispId(1745027105)]
        string Titulo
        {
            [return: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027105)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027105)]
            [param: In, MarshalAs(UnmanagedType.BStr)]
            set;
        }
        
        /// <summary>
        /// Same BSTR get/set arrangement as Titulo.
        /// </summary>
        [DispId(1745027104)]
        string SubTitulo
        {
            [return: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027104)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027104)]
            [param: In, MarshalAs(UnmanagedType.BStr)]
            set;
        }
        
        /// <summary>
        /// Its DispId sits outside the numeric run the neighbouring properties use, but it must
        /// still match the component's type library exactly.
        /// </summary>
        [DispId(1073938477)]
        bool SomenteLinhaBaseCabecalhoListas
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938477)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938477)]
            [param: In]
            set;
        }
        
        /// <summary>
        /// sText is a plain input BSTR here, whereas WriteText and WriteLeft take text as a
        /// VARIANT. iAlign is required. vFontSize, bFontBold and bFontItalic are Optional with no
        /// default; for the bools that means false.
        /// </summary>
        [DispId(1610809385)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void WriteMultiLineText([In, MarshalAs(UnmanagedType.BStr)] string sText, [MarshalAs(UnmanagedType.Struct), In] object vLeft, [MarshalAs(UnmanagedType.Struct), In] object vWidth, [In, Out, MarshalAs(UnmanagedType.Struct)] ref object y, [In] VBRUN.AlignmentConstants iAlign, [Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.Struct), In] object vFontName, [Optional, MarshalAs(UnmanagedType.Struct), In] object vFontSize, [In, Optional] bool bFontBold, [In, Optional] bool bFontItalic, [In] bool bWordWraper = false);
        
        /// <summary>
        /// Read-only 16-bit value; a page count beyond 32767 cannot be represented.
        /// </summary>
        [DispId(1745027114)]
        short NroPagina
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027114)]
            get;
        }
        
        /// <summary>
        /// Defaults match the font defaults of Inicializa (string name, (short)8 size, false
        /// flags), plus bNaoTentarArialNoErro false and vCorFonte the int 0.
        /// </summary>
        [DispId(1610809390)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void AjustaFont([Optional, DefaultParameterValue("Verdana"), MarshalAs(UnmanagedType.Struct), In] object vFontName, [Optional, DefaultParameterValue((short)8), MarshalAs(UnmanagedType.Struct), In] object vFontSize, [In, Optional, DefaultParameterValue(false)] bool vFontBold, [In, Optional, DefaultParameterValue(false)] bool vFontItalic, [In, Optional, DefaultParameterValue(false)] bool vFontUnderLine, [In, Optional, DefaultParameterValue(false)] bool bNaoTentarArialNoErro, [MarshalAs(UnmanagedType.Struct), Optional, DefaultParameterValue(0), In] object vCorFonte);
        
        [DispId(1610809391)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void AjustaFontInicial();
        
        /// <summary>
        /// No setter is declared. SetaPagina below is the shown member that takes a page number.
        /// </summary>
        [DispId(1745027120)]
        short PaginaAtual
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027120)]
            get;
        }
        
        [DispId(1610809396)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SetaPagina([In] short iNroPagina);
        
        [DispId(1610809397)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void DefineComoControleGrafico();
        
        [DispId(1745027126)]
        bool ImprimirColorido
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027126)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027126)]
            [param: In]
            set;
        }
        
        /// <summary>
        /// Takes no arguments and returns nothing, so success or failure can only come back as a
        /// COM error, which the runtime raises as an exception.
        /// </summary>
        [DispId(1610809406)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void EnviarParaImpressora();
        
        /// <summary>
        /// Takes the text as a BSTR and returns a 4-byte float, as TextHeight does below.
        /// </summary>
        [DispId(1610809414)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        float TextWidth([In, MarshalAs(UnmanagedType.BStr)] string sTexto);
        
        [DispId(1610809415)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        float TextHeight([In, MarshalAs(UnmanagedType.BStr)] string sTexto);
        
        /// <summary>
        /// Unlike most write methods, y is passed by value, so no updated position comes back to
        /// the caller.
        /// </summary>
        [DispId(1610809423)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void WriteContadorPaginas([MarshalAs(UnmanagedType.Struct), In] object y);
        
        /// <summary>
        /// FromScale is Optional with no default, so it can be left out. ScaleY below has the same
        /// shape for heights.
        /// </summary>
        [DispId(1610809431)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        float ScaleX([In] float Width, [Optional, MarshalAs(UnmanagedType.Struct), In] object FromScale);
        
        [DispId(1610809432)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        float ScaleY([In] float Height, [Optional, MarshalAs(UnmanagedType.Struct), In] object FromScale);
        
        /// <summary>
        /// x and y are copied back. iAlinhamento defaults to vbLeftJustify. vFontName defaults to
        /// an empty string here, unlike the named default in AjustaFont, and vFontSize to (short)8.
        /// vCorFonte defaults to the int 0.
        /// </summary>
        [DispId(1610809435)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void WriteText([MarshalAs(UnmanagedType.Struct), In] object sText, [In, Out, MarshalAs(UnmanagedType.Struct)] ref object x, [In, Out, MarshalAs(UnmanagedType.Struct)] ref object y, [Optional, MarshalAs(UnmanagedType.Struct), In] object x2, [Optional, DefaultParameterValue(VBRUN.AlignmentConstants.vbLeftJustify), In] VBRUN.AlignmentConstants iAlinhamento, [Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.Struct), In] object vFontName, [Optional, DefaultParameterValue((short)8), MarshalAs(UnmanagedType.Struct), In] object vFontSize, [Optional, DefaultParameterValue(false), In] bool vFontBold, [Optional, DefaultParameterValue(false), In] bool vFontItalic, [Optional, DefaultParameterValue(false), In] bool vFontUnderLine, [Optional, DefaultParameterValue(false), In] bool bNaoTentarArialNoErro, [Optional, DefaultParameterValue(0), MarshalAs(UnmanagedType.Struct), In] object vCorFonte);
        
        /// <summary>
        /// All four coordinates are input-only, so unlike WriteBox nothing is copied back. vCor
        /// defaults to the int 0 and bHachurado to false.
        /// </summary>
        [DispId(1610809436)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void WriteBox2([MarshalAs(UnmanagedType.Struct), In] object X1, [MarshalAs(UnmanagedType.Struct), In] object Y1, [MarshalAs(UnmanagedType.Struct), In] object x2, [MarshalAs(UnmanagedType.Struct), In] object y2, [In, Optional, MarshalAs(UnmanagedType.Struct), DefaultParameterValue(0)] object vCor, [In] bool bHachurado = false);
        
        /// <summary>
        /// The copy count is a 16-bit short, which limits it to 32767.
        /// </summary>
        [DispId(1610809442)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SetaNroCopias([In] short iCopias);
        
        /// <summary>
        /// Same parameters and copy-back behaviour as WriteControls, but this variant returns a
        /// bool (VARIANT_BOOL) result.
        /// </summary>
        [DispId(1610809446)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool WriteControls2([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oForm, [In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oContainer, [In, Out, MarshalAs(UnmanagedType.Struct)] ref object x, [In, Out, MarshalAs(UnmanagedType.Struct)] ref object y, [In] bool bPrintBoxOnTitles = false, [In, MarshalAs(UnmanagedType.BStr)] string sTituloFrame = "");
        
        /// <summary>
        /// Marshalled as an interface pointer, so the runtime wraps the returned object in a
        /// wrapper typed as CStatusImpressao.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Interface)]
        [DispId(1610809451)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        CStatusImpressao CreateStatusImpressao();
        
        [DispId(1610809459)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ExcluirArquivos();
        
        /// <summary>
        /// Same parameters as WriteBox (fWBox and fHBox copied back, vCor defaulting to the int 0),
        /// plus a trailing bSelecionado flag that defaults to false.
        /// </summary>
        [DispId(1610809462)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void WriteBox3([MarshalAs(UnmanagedType.Struct), In] object X1, [MarshalAs(UnmanagedType.Struct), In] object Y1, [In, Out, MarshalAs(UnmanagedType.Struct), Optional] ref object fWBox, [In, Out, MarshalAs(UnmanagedType.Struct), Optional] ref object fHBox, [MarshalAs(UnmanagedType.Struct), Optional, DefaultParameterValue(0), In] object vCor, [In] bool bSelecionado = false);
    }
}
