/*
 * Declares the managed binding for a COM object whose members place text, lines, boxes, pictures
 * and form controls at x/y positions, set fonts, margins and header and footer sizes, and move
 * between pages. No member has a body; the runtime carries out each call through the COM wrapper,
 * so the object behind it holds all state. This interface only fixes how values cross that
 * boundary. Most coordinates and options travel as VARIANTs, so the callee receives whatever boxed
 * type the caller passes. By-reference parameters copy the callee's value back into the caller's
 * variable when the call returns.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace ObveTra
{
    /// <summary>
    /// The Guid is the interface ID used when a wrapper is cast to this type: the cast runs
    /// QueryInterface with it and throws InvalidCastException if the object does not expose it.
    /// With no InterfaceType attribute the interface is treated as dual, so early-bound calls go
    /// through vtable slots in declaration order. Inserting, removing or reordering members shifts
    /// every later slot and calls the wrong method. FHidden only hides the interface from
    /// type-library browsers.
    /// </summary>
    [Guid("5410C8C3-8F2E-41ED-8231-860ABBCA9828")]
    [TypeLibType(TypeLibTypeFlags.FHidden)]
    [ComImport]
    public interface CPreview___v4
    {
        /// <summary>
        /// Read-only 16-bit value (-32768 to 32767). The property and its getter carry the same
        /// DispId, which late-bound callers use, so the two must stay equal.
        /// </summary>
        [DispId(1745027085)]
        short PageTotal {
            [DispId(1745027085)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            get;
        }

        /// <summary>
        /// Comes back as an IDispatch pointer wrapped in a runtime callable wrapper, so its members
        /// can only be reached late-bound (dynamic or reflection) unless the caller casts it to a
        /// known interface.
        /// </summary>
        [DispId(1745027084)]
        object ObjImpressao {
            [DispId(1745027084)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [return: MarshalAs(UnmanagedType.IDispatch)]
            get;
        }

        /// <summary>
        /// Ycorrente and the four margin properties return VARIANTs with no fixed type. Callers
        /// must convert the boxed value, for example with Convert.ToSingle, rather than cast it to
        /// one type. None of them has a setter here.
        /// </summary>
        [DispId(1745027083)]
        object Ycorrente {
            [DispId(1745027083)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [return: MarshalAs(UnmanagedType.Struct)]
            get;
        }

        [DispId(1745027082)]
        object MargemDireita {
            [DispId(1745027082)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [return: MarshalAs(UnmanagedType.Struct)]
            get;
        }

        [DispId(1745027081)]
        object MargemEsquerda {
            [DispId(1745027081)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [return: MarshalAs(UnmanagedType.Struct)]
            get;
        }

        [DispId(1745027080)]
        object MargemSuperior {
            [DispId(1745027080)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [return: MarshalAs(UnmanagedType.Struct)]
            get;
        }

        [DispId(1745027079)]
        object MargemInferior {
            [DispId(1745027079)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [return: MarshalAs(UnmanagedType.Struct)]
            get;
        }

        /// <summary>
        /// Getter and setter share one DispId. The setter's value is marked In, so nothing is
        /// copied back to the caller.
        /// </summary>
        [DispId(1745027078)]
        EstiloImpressao EstiloCabecalho {
            [DispId(1745027078)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            get;
            [DispId(1745027078)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [param: In]
            set;
        }

        [DispId(1745027077)]
        float AlturaCabecalho {
            [DispId(1745027077)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            get;
            [DispId(1745027077)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [param: In]
            set;
        }

        [DispId(1745027076)]
        EstiloImpressao EstiloRodape {
            [DispId(1745027076)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            get;
            [DispId(1745027076)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [param: In]
            set;
        }

        [DispId(1745027075)]
        float AlturaRodape {
            [DispId(1745027075)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            get;
            [DispId(1745027075)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [param: In]
            set;
        }

        /// <summary>
        /// No setter is declared, so managed code cannot assign this flag through this interface.
        /// </summary>
        [DispId(1745027074)]
        bool QuebraAutomatica {
            [DispId(1745027074)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            get;
        }

        [DispId(1745027073)]
        float AlturaLinha {
            [DispId(1745027073)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            get;
            [DispId(1745027073)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [param: In]
            set;
        }

        [DispId(1745027072)]
        float AlturaLinhaPadrao {
            [DispId(1745027072)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            get;
        }

        /// <summary>
        /// None of these methods uses PreserveSig, so a failing HRESULT from the object surfaces as
        /// a COMException (or a mapped exception type) rather than as a return value.
        /// </summary>
        [DispId(1610809360)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void WriteNewPage();

        /// <summary>
        /// The bool result is marshaled as a VARIANT_BOOL, the default for COM interface members,
        /// so any nonzero value arrives as true.
        /// </summary>
        [DispId(1610809361)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        bool WriteEndDoc();

        [DispId(1610809362)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void WriteKillDoc();

        /// <summary>
        /// Pic, X1 and Y1 are passed by reference in both directions, so the caller's variables can
        /// be overwritten on return. C# lets COM callers leave out the ref keyword; the compiler
        /// then passes a temporary, and the written-back value is lost. An omitted w or h arrives
        /// as Type.Missing, a VT_ERROR VARIANT holding DISP_E_PARAMNOTFOUND.
        /// </summary>
        [DispId(1610809363)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void WritePicture([In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object Pic, [In][Out] ref float X1, [In][Out] ref float Y1, [Optional][In][MarshalAs(UnmanagedType.Struct)] object w, [Optional][In][MarshalAs(UnmanagedType.Struct)] object h);

        /// <summary>
        /// Y1 is input only, while QtdLinhas is in/out. If QtdLinhas is omitted, the compiler
        /// passes a temporary holding a boxed short 1 (VT_I2), and whatever the object writes back
        /// to it is discarded. The result is an untyped VARIANT.
        /// </summary>
        [DispId(1610809364)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object VerificaSaltoProximaLinha([In][MarshalAs(UnmanagedType.Struct)] object Y1, [Optional][DefaultParameterValue((short)1)][In][Out][MarshalAs(UnmanagedType.Struct)] ref object QtdLinhas);

        /// <summary>
        /// Same parameter contract as VerificaSaltoProximaLinha, so the same omission rule applies
        /// to QtdLinhas.
        /// </summary>
        [DispId(1610809365)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object ProximaLinha([In][MarshalAs(UnmanagedType.Struct)] object Y1, [Optional][DefaultParameterValue((short)1)][In][Out][MarshalAs(UnmanagedType.Struct)] ref object QtdLinhas);

        /// <summary>
        /// OutPutText is a BSTR passed by reference, so the object can replace the string and the
        /// caller sees the new one. Y1 is also written back, while X1 and x2 are input only.
        /// Passing a float for X1 sends VT_R4 and an int sends VT_I4; the callee receives whichever
        /// type was boxed.
        /// </summary>
        [DispId(1610809366)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void WriteCenter([In][Out][MarshalAs(UnmanagedType.BStr)] ref string OutPutText, [In][MarshalAs(UnmanagedType.Struct)] object X1, [In][Out][MarshalAs(UnmanagedType.Struct)] ref object Y1, [In][MarshalAs(UnmanagedType.Struct)] object x2);

        [DispId(1610809367)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void WriteRight([In][Out][MarshalAs(UnmanagedType.BStr)] ref string OutPutText, [In][MarshalAs(UnmanagedType.Struct)] object X1, [In][Out][MarshalAs(UnmanagedType.Struct)] ref object Y1, [In][MarshalAs(UnmanagedType.Struct)] object w);

        /// <summary>
        /// Unlike WriteCenter and WriteRight, the text goes in as a read-only VARIANT while both
        /// coordinates are in/out.
        /// </summary>
        [DispId(1610809368)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void WriteLeft([In][MarshalAs(UnmanagedType.Struct)] object sText, [In][Out][MarshalAs(UnmanagedType.Struct)] ref object x, [In][Out][MarshalAs(UnmanagedType.Struct)] ref object y);

        [DispId(1610809369)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void WriteHachura([In][MarshalAs(UnmanagedType.Struct)] object x, [In][MarshalAs(UnmanagedType.Struct)] object y, [Optional][DefaultParameterValue((short)1)][In][Out][MarshalAs(UnmanagedType.Struct)] ref object iQtdLinhas);

        /// <summary>
        /// Only X1 and Y1 are passed back. An omitted x2 or y2 arrives as Type.Missing. The default
        /// for vCor is a boxed int 0 (VT_I4), unlike the short defaults used elsewhere.
        /// </summary>
        [DispId(1610809370)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void WriteLine([In][Out][MarshalAs(UnmanagedType.Struct)] ref object X1, [In][Out][MarshalAs(UnmanagedType.Struct)] ref object Y1, [Optional][In][MarshalAs(UnmanagedType.Struct)] object x2, [Optional][In][MarshalAs(UnmanagedType.Struct)] object y2, [Optional][DefaultParameterValue(0)][In][MarshalAs(UnmanagedType.Struct)] object vCor);

        /// <summary>
        /// fWBox and fHBox are optional yet by reference. When they are omitted, the compiler
        /// supplies temporaries holding Type.Missing, and any size the object writes into them is
        /// dropped.
        /// </summary>
        [DispId(1610809371)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void WriteBox([In][MarshalAs(UnmanagedType.Struct)] object X1, [In][MarshalAs(UnmanagedType.Struct)] object Y1, [Optional][In][Out][MarshalAs(UnmanagedType.Struct)] ref object fWBox, [Optional][In][Out][MarshalAs(UnmanagedType.Struct)] ref object fHBox, [Optional][DefaultParameterValue(0)][In][MarshalAs(UnmanagedType.Struct)] object vCor);

        [DispId(1610809372)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object CalculaOrientacao([In][MarshalAs(UnmanagedType.Struct)] object vWidth);

        /// <summary>
        /// The compiler fills both optional parameters from the signature: vTotPage as a boxed
        /// short and sPrinterDeviceName as a BSTR.
        /// </summary>
        [DispId(1610809373)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void InicializaManual([In] bool bPreview, [Optional][DefaultParameterValue((short)0)][In][MarshalAs(UnmanagedType.Struct)] object vTotPage, [In][MarshalAs(UnmanagedType.BStr)] string sPrinterDeviceName = "");

        /// <summary>
        /// A call such as Inicializa(true) sends vOrientacao as short 1, vTotPage as short 0,
        /// vFontName as the BSTR "Verdana", vFontSize as short 8 and the three style flags as
        /// false. Named arguments let a caller set only vFontSize without restating the earlier
        /// ones.
        /// </summary>
        [DispId(1610809374)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void Inicializa([In] bool bPreview, [Optional][DefaultParameterValue((short)1)][In][MarshalAs(UnmanagedType.Struct)] object vOrientacao, [Optional][DefaultParameterValue((short)0)][In][MarshalAs(UnmanagedType.Struct)] object vTotPage, [Optional][DefaultParameterValue("Verdana")][In][MarshalAs(UnmanagedType.Struct)] object vFontName, [Optional][DefaultParameterValue((short)8)][In][MarshalAs(UnmanagedType.Struct)] object vFontSize, [In] bool vFontBold = false, [In] bool vFontItalic = false, [In] bool vFontUnderLine = false, [In][MarshalAs(UnmanagedType.BStr)] string sNulo = "");

        [DispId(1610809375)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void SetFontBold([In] bool bValor);

        /// <summary>
        /// oForm, oContainer, x and y are all passed by reference both ways, so the caller must
        /// pass variables to keep the updated values. oForm and oContainer are marshaled as
        /// IDispatch, so the objects must expose that interface.
        /// </summary>
        [DispId(1610809381)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void WriteControls([In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object oForm, [In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object oContainer, [In][Out][MarshalAs(UnmanagedType.Struct)] ref object x, [In][Out][MarshalAs(UnmanagedType.Struct)] ref object y, [In] bool bPrintBoxOnTitles = false, [In][MarshalAs(UnmanagedType.BStr)] string sTituloFrame = "");

        /// <summary>
        /// Strings cross as BSTRs in both directions. A null assigned from managed code is
        /// marshaled as a null BSTR.
        /// </summary>
        [DispId(1745027105)]
        string Titulo {
            [DispId(1745027105)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [DispId(1745027105)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [param: In]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }

        [DispId(1745027104)]
        string SubTitulo {
            [DispId(1745027104)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [DispId(1745027104)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [param: In]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }

        [DispId(1073938477)]
        bool SomenteLinhaBaseCabecalhoListas {
            [DispId(1073938477)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            get;
            [DispId(1073938477)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [param: In]
            set;
        }

        /// <summary>
        /// iAlign is a typed enum sent as its integer value. bFontBold and bFontItalic are optional
        /// with no stated default, so an omitted one is sent as false. An omitted vFontSize arrives
        /// as Type.Missing. Only y is written back.
        /// </summary>
        [DispId(1610809385)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void WriteMultiLineText([In][MarshalAs(UnmanagedType.BStr)] string sText, [In][MarshalAs(UnmanagedType.Struct)] object vLeft, [In][MarshalAs(UnmanagedType.Struct)] object vWidth, [In][Out][MarshalAs(UnmanagedType.Struct)] ref object y, [In] VBRUN.AlignmentConstants iAlign, [Optional][DefaultParameterValue("")][In][MarshalAs(UnmanagedType.Struct)] object vFontName, [Optional][In][MarshalAs(UnmanagedType.Struct)] object vFontSize, [Optional][In] bool bFontBold, [Optional][In] bool bFontItalic, [In] bool bWordWraper = false);

        [DispId(1745027114)]
        short NroPagina {
            [DispId(1745027114)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            get;
        }

        /// <summary>
        /// All seven parameters are optional, so AjustaFont() sends "Verdana", short 8, four false
        /// flags and int 0 for vCorFonte.
        /// </summary>
        [DispId(1610809390)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void AjustaFont([Optional][DefaultParameterValue("Verdana")][In][MarshalAs(UnmanagedType.Struct)] object vFontName, [Optional][DefaultParameterValue((short)8)][In][MarshalAs(UnmanagedType.Struct)] object vFontSize, [Optional][DefaultParameterValue(false)][In] bool vFontBold, [Optional][DefaultParameterValue(false)][In] bool vFontItalic, [Optional][DefaultParameterValue(false)][In] bool vFontUnderLine, [Optional][DefaultParameterValue(false)][In] bool bNaoTentarArialNoErro, [Optional][DefaultParameterValue(0)][In][MarshalAs(UnmanagedType.Struct)] object vCorFonte);

        [DispId(1610809391)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void AjustaFontInicial();

        [DispId(1745027120)]
        short PaginaAtual {
            [DispId(1745027120)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            get;
        }

        /// <summary>
        /// Takes a 16-bit page number. Larger values need an explicit cast, which wraps in
        /// unchecked code: 40000 becomes 40000 - 65536 = -25536.
        /// </summary>
        [DispId(1610809396)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void SetaPagina([In] short iNroPagina);

        [DispId(1610809397)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void DefineComoControleGrafico();

        [DispId(1745027126)]
        bool ImprimirColorido {
            [DispId(1745027126)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            get;
            [DispId(1745027126)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [param: In]
            set;
        }

        [DispId(1610809406)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void EnviarParaImpressora();

        /// <summary>
        /// Returns a single-precision width for the given text. This declaration does not fix the
        /// units; they are whatever the object uses.
        /// </summary>
        [DispId(1610809414)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        float TextWidth([In][MarshalAs(UnmanagedType.BStr)] string sTexto);

        [DispId(1610809415)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        float TextHeight([In][MarshalAs(UnmanagedType.BStr)] string sTexto);

        [DispId(1610809423)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void WriteContadorPaginas([In][MarshalAs(UnmanagedType.Struct)] object y);

        /// <summary>
        /// FromScale is an optional VARIANT with no default, so omitting it passes Type.Missing and
        /// leaves the choice of source scale to the object.
        /// </summary>
        [DispId(1610809431)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        float ScaleX([In] float Width, [Optional][In][MarshalAs(UnmanagedType.Struct)] object FromScale);

        [DispId(1610809432)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        float ScaleY([In] float Height, [Optional][In][MarshalAs(UnmanagedType.Struct)] object FromScale);

        /// <summary>
        /// Twelve parameters, the last nine optional. WriteText(s, ref x, ref y, vFontBold: true)
        /// sends x2 as Type.Missing, iAlinhamento as vbLeftJustify, vFontName as the string in the
        /// signature, vFontSize as short 8, the other flags as false and vCorFonte as int 0. Only x
        /// and y are copied back.
        /// </summary>
        [DispId(1610809435)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void WriteText([In][MarshalAs(UnmanagedType.Struct)] object sText, [In][Out][MarshalAs(UnmanagedType.Struct)] ref object x, [In][Out][MarshalAs(UnmanagedType.Struct)] ref object y, [Optional][In][MarshalAs(UnmanagedType.Struct)] object x2, [Optional][DefaultParameterValue(VBRUN.AlignmentConstants.vbLeftJustify)][In] VBRUN.AlignmentConstants iAlinhamento, [Optional][DefaultParameterValue("")][In][MarshalAs(UnmanagedType.Struct)] object vFontName, [Optional][DefaultParameterValue((short)8)][In][MarshalAs(UnmanagedType.Struct)] object vFontSize, [Optional][DefaultParameterValue(false)][In] bool vFontBold, [Optional][DefaultParameterValue(false)][In] bool vFontItalic, [Optional][DefaultParameterValue(false)][In] bool vFontUnderLine, [Optional][DefaultParameterValue(false)][In] bool bNaoTentarArialNoErro, [Optional][DefaultParameterValue(0)][In][MarshalAs(UnmanagedType.Struct)] object vCorFonte);

        /// <summary>
        /// All four coordinates are input-only VARIANTs. bHachurado is a plain C# default, sent as
        /// VARIANT_BOOL false when omitted.
        /// </summary>
        [DispId(1610809436)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void WriteBox2([In][MarshalAs(UnmanagedType.Struct)] object X1, [In][MarshalAs(UnmanagedType.Struct)] object Y1, [In][MarshalAs(UnmanagedType.Struct)] object x2, [In][MarshalAs(UnmanagedType.Struct)] object y2, [Optional][DefaultParameterValue(0)][In][MarshalAs(UnmanagedType.Struct)] object vCor, [In] bool bHachurado = false);

        [DispId(1610809442)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void SetaNroCopias([In] short iCopias);

        /// <summary>
        /// Same parameters as WriteControls, but with a bool result read back as VARIANT_BOOL.
        /// </summary>
        [DispId(1610809446)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        bool WriteControls2([In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object oForm, [In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object oContainer, [In][Out][MarshalAs(UnmanagedType.Struct)] ref object x, [In][Out][MarshalAs(UnmanagedType.Struct)] ref object y, [In] bool bPrintBoxOnTitles = false, [In][MarshalAs(UnmanagedType.BStr)] string sTituloFrame = "");

        /// <summary>
        /// The returned interface pointer is wrapped in a runtime callable wrapper typed as
        /// CStatusImpressao. The wrapper holds a reference on the COM object until it is collected
        /// or released with Marshal.ReleaseComObject.
        /// </summary>
        [DispId(1610809451)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.Interface)]
        CStatusImpressao CreateStatusImpressao();

        [DispId(1610809459)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void ExcluirArquivos();

        /// <summary>
        /// Same shape as WriteBox, except that the last argument is bSelecionado, a plain C#
        /// default of false. fWBox and fHBox are still optional by-reference values whose
        /// write-back is lost when omitted.
        /// </summary>
        [DispId(1610809462)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void WriteBox3([In][MarshalAs(UnmanagedType.Struct)] object X1, [In][MarshalAs(UnmanagedType.Struct)] object Y1, [Optional][In][Out][MarshalAs(UnmanagedType.Struct)] ref object fWBox, [Optional][In][Out][MarshalAs(UnmanagedType.Struct)] ref object fHBox, [Optional][DefaultParameterValue(0)][In][MarshalAs(UnmanagedType.Struct)] object vCor, [In] bool bSelecionado = false);
    }
}
