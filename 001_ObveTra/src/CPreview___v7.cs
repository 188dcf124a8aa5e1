/*
 * Declares a COM interface for an object that places text, lines, boxes, pictures and form
 * controls on pages at given coordinates, and that also manages fonts, page numbers, copies and
 * the end of the document. None of the members has a managed body: the runtime forwards every call
 * to the COM object behind the interface. Coordinates, sizes, fonts and colours travel as VARIANTs
 * (object), and many are passed by reference, so the COM side may write new values back into the
 * caller's variables. The interface is dual by default, so the order of declarations fixes each
 * member's vtable slot and must match the type library, while the DispIds serve late-bound calls.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
using VBRUN;

namespace ObveTra
{
	/// <summary>
	/// The Guid is the interface ID. Casting a COM object to this type makes the runtime query for
	/// that ID, and an object that does not support it throws InvalidCastException.
	/// </summary>
	[Guid("8D6982F9-68C1-4FEB-8077-695F63D914F5")]
	[ComImport]
	[TypeLibType(TypeLibTypeFlags.FHidden)]
	public interface CPreview___v7
	{
		/// <summary>
		/// PageTotal has only a getter, so assigning to it through this interface does not compile;
		/// the value comes back as a 16-bit short.
		/// </summary>
		[DispId(1745027085)]
		short PageTotal
		{
			// Accessors marked InternalCall with Runtime code type have no IL body; the runtime
			// dispatches them to the COM object, and this holds for every member below.
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
			[DispId(1745027085)]
			get;
		}

		/// <summary>
		/// The value is marshalled as an IDispatch pointer, so callers get a late-bound object and
		/// must reach its members through dynamic or reflection.
		/// </summary>
		[DispId(1745027084)]
		object ObjImpressao
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
			[DispId(1745027084)]
			[return: MarshalAs(UnmanagedType.IDispatch)]
			get;
		}

		/// <summary>
		/// The returned VARIANT is unboxed to whatever type the COM side stored, so callers should
		/// convert it (for example with Convert.ToSingle) rather than cast it to one fixed numeric
		/// type.
		/// </summary>
		[DispId(1745027083)]
		object Ycorrente
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
			[DispId(1745027083)]
			[return: MarshalAs(UnmanagedType.Struct)]
			get;
		}

		/// <summary>
		/// Like Ycorrente, this margin and the three after it are read-only VARIANTs whose boxed
		/// type depends on the COM side.
		/// </summary>
		[DispId(1745027082)]
		object MargemDireita
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
			[DispId(1745027082)]
			[return: MarshalAs(UnmanagedType.Struct)]
			get;
		}

		[DispId(1745027081)]
		object MargemEsquerda
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
			[DispId(1745027081)]
			[return: MarshalAs(UnmanagedType.Struct)]
			get;
		}

		[DispId(1745027080)]
		object MargemSuperior
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
			[DispId(1745027080)]
			[return: MarshalAs(UnmanagedType.Struct)]
			get;
		}

		[DispId(1745027079)]
		object MargemInferior
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
			[DispId(1745027079)]
			[return: MarshalAs(UnmanagedType.Struct)]
			get;
		}

		/// <summary>
		/// This enum-typed property can be read and set; the setter's [In] means the value only
		/// goes to the COM object.
		/// </summary>
		[DispId(1745027078)]
		EstiloImpressao EstiloCabecalho
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
			[DispId(1745027078)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
			[DispId(1745027078)]
			[param: In]
			set;
		}

		/// <summary>
		/// Settable float, unlike the read-only margins above, which use VARIANTs.
		/// </summary>
		[DispId(1745027077)]
		float AlturaCabecalho
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
			[DispId(1745027077)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
			[DispId(1745027077)]
			[param: In]
			set;
		}

		[DispId(1745027076)]
		EstiloImpressao EstiloRodape
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
			[DispId(1745027076)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
			[DispId(1745027076)]
			[param: In]
			set;
		}

		[DispId(1745027075)]
		float AlturaRodape
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
			[DispId(1745027075)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
			[DispId(1745027075)]
			[param: In]
			set;
		}

		/// <summary>
		/// A bool in a COM interface marshals as VARIANT_BOOL by default; this one can only be
		/// read.
		/// </summary>
		[DispId(1745027074)]
		bool QuebraAutomatica
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
			[DispId(1745027074)]
			get;
		}

		/// <summary>
		/// AlturaLinha can be set, while AlturaLinhaPadrao below has only a getter.
		/// </summary>
		[DispId(1745027073)]
		float AlturaLinha
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
			[DispId(1745027073)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
			[DispId(1745027073)]
			[param: In]
			set;
		}

		[DispId(1745027072)]
		float AlturaLinhaPadrao
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
			[DispId(1745027072)]
			get;
		}

		/// <summary>
		/// Takes no arguments, so any page state it relies on lives inside the COM object.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(1610809360)]
		void WriteNewPage();

		/// <summary>
		/// The result is a bool from the COM side; callers that ignore it cannot tell how the call
		/// ended.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(1610809361)]
		bool WriteEndDoc();

		/// <summary>
		/// Returns nothing, unlike WriteEndDoc, so the caller gets no result from the COM side.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(1610809362)]
		void WriteKillDoc();

		/// <summary>
		/// Pic, X1 and Y1 are by reference and may come back changed. The optional w and h have no
		/// default, so when they are omitted C# sends a missing-value VARIANT.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(1610809363)]
		void WritePicture([In][MarshalAs(UnmanagedType.IDispatch)][Out] ref object Pic, [In][Out] ref float X1, [In][Out] ref float Y1, [MarshalAs(UnmanagedType.Struct)][In][Optional] object w, [MarshalAs(UnmanagedType.Struct)][In][Optional] object h);

		/// <summary>
		/// Y1 goes in by value, but QtdLinhas is by reference. If omitted, the compiler supplies
		/// (short)1, which travels as a 16-bit integer VARIANT.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[return: MarshalAs(UnmanagedType.Struct)]
		[DispId(1610809364)]
		object VerificaSaltoProximaLinha([MarshalAs(UnmanagedType.Struct)][In] object Y1, [Optional][DefaultParameterValue((short)1)][MarshalAs(UnmanagedType.Struct)][Out][In] ref object QtdLinhas);

		/// <summary>
		/// Same parameter shape and defaults as VerificaSaltoProximaLinha; only Y1 is required.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[return: MarshalAs(UnmanagedType.Struct)]
		[DispId(1610809365)]
		object ProximaLinha([MarshalAs(UnmanagedType.Struct)][In] object Y1, [DefaultParameterValue((short)1)][MarshalAs(UnmanagedType.Struct)][Out][Optional][In] ref object QtdLinhas);

		/// <summary>
		/// OutPutText and Y1 are by reference, so the caller's string and vertical position can
		/// both be rewritten; X1 and x2 are copied in only.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(1610809366)]
		void WriteCenter([MarshalAs(UnmanagedType.BStr)][In][Out] ref string OutPutText, [MarshalAs(UnmanagedType.Struct)][In] object X1, [MarshalAs(UnmanagedType.Struct)][In][Out] ref object Y1, [MarshalAs(UnmanagedType.Struct)][In] object x2);

		/// <summary>
		/// Same shape as WriteCenter, with w in the last position instead of x2.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(1610809367)]
		void WriteRight([MarshalAs(UnmanagedType.BStr)][In][Out] ref string OutPutText, [MarshalAs(UnmanagedType.Struct)][In] object X1, [MarshalAs(UnmanagedType.Struct)][In][Out] ref object Y1, [MarshalAs(UnmanagedType.Struct)][In] object w);

		/// <summary>
		/// Unlike WriteCenter and WriteRight, the text goes in as a by-value VARIANT, and both x
		/// and y are by reference.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(1610809368)]
		void WriteLeft([MarshalAs(UnmanagedType.Struct)][In] object sText, [MarshalAs(UnmanagedType.Struct)][In][Out] ref object x, [MarshalAs(UnmanagedType.Struct)][In][Out] ref object y);

		/// <summary>
		/// Only x and y are required; iQtdLinhas defaults to (short)1 and is returned by reference.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(1610809369)]
		void WriteHachura([MarshalAs(UnmanagedType.Struct)][In] object x, [MarshalAs(UnmanagedType.Struct)][In] object y, [MarshalAs(UnmanagedType.Struct)][Out][In][Optional][DefaultParameterValue((short)1)] ref object iQtdLinhas);

		/// <summary>
		/// x2 and y2 are optional without a default, so omitting them sends missing VARIANTs. vCor
		/// defaults to int 0, which travels as a 32-bit integer VARIANT, not a short.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(1610809370)]
		void WriteLine([MarshalAs(UnmanagedType.Struct)][In][Out] ref object X1, [MarshalAs(UnmanagedType.Struct)][In][Out] ref object Y1, [Optional][MarshalAs(UnmanagedType.Struct)][In] object x2, [Optional][MarshalAs(UnmanagedType.Struct)][In] object y2, [Optional][MarshalAs(UnmanagedType.Struct)][In][DefaultParameterValue(0)] object vCor);

		/// <summary>
		/// fWBox and fHBox are optional by-reference VARIANTs; C# lets them be left out, and then
		/// the caller sees nothing written back.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(1610809371)]
		void WriteBox([MarshalAs(UnmanagedType.Struct)][In] object X1, [MarshalAs(UnmanagedType.Struct)][In] object Y1, [Optional][MarshalAs(UnmanagedType.Struct)][Out][In] ref object fWBox, [Optional][MarshalAs(UnmanagedType.Struct)][Out][In] ref object fHBox, [Optional][DefaultParameterValue(0)][MarshalAs(UnmanagedType.Struct)][In] object vCor);

		/// <summary>
		/// Both argument and result are VARIANTs, so the numeric type of the result depends on the
		/// COM side.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[return: MarshalAs(UnmanagedType.Struct)]
		[DispId(1610809372)]
		object CalculaOrientacao([MarshalAs(UnmanagedType.Struct)][In] object vWidth);

		/// <summary>
		/// Only bPreview is required. vTotPage defaults to (short)0, and the compiler supplies the
		/// declared default for the printer name when it is omitted.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(1610809373)]
		void InicializaManual([In] bool bPreview, [Optional][MarshalAs(UnmanagedType.Struct)][In][DefaultParameterValue((short)0)] object vTotPage, [MarshalAs(UnmanagedType.BStr)][In] string sPrinterDeviceName = "");

		/// <summary>
		/// Only bPreview is required. Omitted arguments take the declared defaults: orientation
		/// (short)1, page total (short)0, font "Verdana", size (short)8, and bold, italic and
		/// underline false.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(1610809374)]
		void Inicializa([In] bool bPreview, [Optional][DefaultParameterValue((short)1)][MarshalAs(UnmanagedType.Struct)][In] object vOrientacao, [Optional][MarshalAs(UnmanagedType.Struct)][In][DefaultParameterValue((short)0)] object vTotPage, [Optional][MarshalAs(UnmanagedType.Struct)][In][DefaultParameterValue("Verdana")] object vFontName, [Optional][MarshalAs(UnmanagedType.Struct)][In][DefaultParameterValue((short)8)] object vFontSize, [In] bool vFontBold = false, [In] bool vFontItalic = false, [In] bool vFontUnderLine = false, [In][MarshalAs(UnmanagedType.BStr)] string sNulo = "");

		/// <summary>
		/// Takes a plain bool, marshalled as VARIANT_BOOL.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(1610809375)]
		void SetFontBold([In] bool bValor);

		/// <summary>
		/// oForm and oContainer must be objects that expose IDispatch; they, x and y are all by
		/// reference and may be replaced by the COM side.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(1610809381)]
		void WriteControls([MarshalAs(UnmanagedType.IDispatch)][In][Out] ref object oForm, [MarshalAs(UnmanagedType.IDispatch)][In][Out] ref object oContainer, [MarshalAs(UnmanagedType.Struct)][In][Out] ref object x, [MarshalAs(UnmanagedType.Struct)][In][Out] ref object y, [In] bool bPrintBoxOnTitles = false, [In][MarshalAs(UnmanagedType.BStr)] string sTituloFrame = "");

		/// <summary>
		/// A BSTR property; the string is copied across in both directions.
		/// </summary>
		[DispId(1745027105)]
		string Titulo
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
			[DispId(1745027105)]
			[return: MarshalAs(UnmanagedType.BStr)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
			[DispId(1745027105)]
			[param: MarshalAs(UnmanagedType.BStr)]
			[param: In]
			set;
		}

		[DispId(1745027104)]
		string SubTitulo
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
			[DispId(1745027104)]
			[return: MarshalAs(UnmanagedType.BStr)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
			[DispId(1745027104)]
			[param: MarshalAs(UnmanagedType.BStr)]
			[param: In]
			set;
		}

		/// <summary>
		/// A get/set bool whose DispId is shared by both accessors, as with every property here.
		/// </summary>
		[DispId(1073938477)]
		bool SomenteLinhaBaseCabecalhoListas
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
			[DispId(1073938477)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
			[DispId(1073938477)]
			[param: In]
			set;
		}

		/// <summary>
		/// sText, vLeft, vWidth, y and iAlign are required, and y comes back updated. If vFontSize
		/// is omitted it is sent as a missing VARIANT, and omitted bFontBold and bFontItalic are
		/// sent as false.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(1610809385)]
		void WriteMultiLineText([MarshalAs(UnmanagedType.BStr)][In] string sText, [MarshalAs(UnmanagedType.Struct)][In] object vLeft, [MarshalAs(UnmanagedType.Struct)][In] object vWidth, [MarshalAs(UnmanagedType.Struct)][In][Out] ref object y, [In] AlignmentConstants iAlign, [MarshalAs(UnmanagedType.Struct)][Optional][DefaultParameterValue("")][In] object vFontName, [MarshalAs(UnmanagedType.Struct)][Optional][In] object vFontSize, [Optional][In] bool bFontBold, [Optional][In] bool bFontItalic, [In] bool bWordWraper = false);

		/// <summary>
		/// NroPagina and PaginaAtual below are both read-only shorts; SetaPagina is the member here
		/// that takes a page number.
		/// </summary>
		[DispId(1745027114)]
		short NroPagina
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
			[DispId(1745027114)]
			get;
		}

		/// <summary>
		/// Every parameter is optional. The font defaults to "Verdana" at (short)8, and vCorFonte
		/// defaults to int 0, sent as a 32-bit integer VARIANT.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(1610809390)]
		void AjustaFont([Optional][DefaultParameterValue("Verdana")][MarshalAs(UnmanagedType.Struct)][In] object vFontName, [Optional][DefaultParameterValue((short)8)][MarshalAs(UnmanagedType.Struct)][In] object vFontSize, [Optional][DefaultParameterValue(false)][In] bool vFontBold, [Optional][DefaultParameterValue(false)][In] bool vFontItalic, [Optional][DefaultParameterValue(false)][In] bool vFontUnderLine, [Optional][DefaultParameterValue(false)][In] bool bNaoTentarArialNoErro, [Optional][DefaultParameterValue(0)][MarshalAs(UnmanagedType.Struct)][In] object vCorFonte);

		/// <summary>
		/// Has no arguments; any font state it sets up is held by the COM object.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(1610809391)]
		void AjustaFontInicial();

		[DispId(1745027120)]
		short PaginaAtual
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
			[DispId(1745027120)]
			get;
		}

		/// <summary>
		/// The page number is a short, so values outside -32768 to 32767 cannot be expressed.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(1610809396)]
		void SetaPagina([In] short iNroPagina);

		/// <summary>
		/// No arguments and no result; its effect is visible only through later calls on the same
		/// object.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(1610809397)]
		void DefineComoControleGrafico();

		/// <summary>
		/// A settable bool, marshalled as VARIANT_BOOL.
		/// </summary>
		[DispId(1745027126)]
		bool ImprimirColorido
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
			[DispId(1745027126)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
			[DispId(1745027126)]
			[param: In]
			set;
		}

		/// <summary>
		/// No arguments and no result are exchanged with the COM side.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(1610809406)]
		void EnviarParaImpressora();

		/// <summary>
		/// Returns a float for a BSTR input; TextHeight below has the same shape.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(1610809414)]
		float TextWidth([MarshalAs(UnmanagedType.BStr)][In] string sTexto);

		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(1610809415)]
		float TextHeight([MarshalAs(UnmanagedType.BStr)][In] string sTexto);

		/// <summary>
		/// y goes in by value, so unlike the Write methods that take y by reference, nothing comes
		/// back to the caller.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(1610809423)]
		void WriteContadorPaginas([MarshalAs(UnmanagedType.Struct)][In] object y);

		/// <summary>
		/// If FromScale is omitted, it is sent as a missing VARIANT; ScaleY below behaves the same.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(1610809431)]
		float ScaleX([In] float Width, [Optional][MarshalAs(UnmanagedType.Struct)][In] object FromScale);

		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(1610809432)]
		float ScaleY([In] float Height, [Optional][MarshalAs(UnmanagedType.Struct)][In] object FromScale);

		/// <summary>
		/// Only sText, x and y are required, and x and y are by reference. iAlinhamento defaults to
		/// vbLeftJustify, the font size to (short)8, the colour to int 0, and the boolean switches
		/// to false.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(1610809435)]
		void WriteText([MarshalAs(UnmanagedType.Struct)][In] object sText, [MarshalAs(UnmanagedType.Struct)][In][Out] ref object x, [MarshalAs(UnmanagedType.Struct)][In][Out] ref object y, [Optional][MarshalAs(UnmanagedType.Struct)][In] object x2, [Optional][DefaultParameterValue(AlignmentConstants.vbLeftJustify)][In] AlignmentConstants iAlinhamento, [Optional][MarshalAs(UnmanagedType.Struct)][DefaultParameterValue("")][In] object vFontName, [Optional][MarshalAs(UnmanagedType.Struct)][DefaultParameterValue((short)8)][In] object vFontSize, [Optional][DefaultParameterValue(false)][In] bool vFontBold, [Optional][DefaultParameterValue(false)][In] bool vFontItalic, [Optional][DefaultParameterValue(false)][In] bool vFontUnderLine, [Optional][DefaultParameterValue(false)][In] bool bNaoTentarArialNoErro, [Optional][MarshalAs(UnmanagedType.Struct)][DefaultParameterValue(0)][In] object vCorFonte);

		/// <summary>
		/// All four coordinates go in by value and none come back; vCor defaults to int 0 and
		/// bHachurado to false.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(1610809436)]
		void WriteBox2([MarshalAs(UnmanagedType.Struct)][In] object X1, [MarshalAs(UnmanagedType.Struct)][In] object Y1, [MarshalAs(UnmanagedType.Struct)][In] object x2, [MarshalAs(UnmanagedType.Struct)][In] object y2, [Optional][MarshalAs(UnmanagedType.Struct)][DefaultParameterValue(0)][In] object vCor, [In] bool bHachurado = false);

		/// <summary>
		/// The copy count is a short, passed in only.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(1610809442)]
		void SetaNroCopias([In] short iCopias);

		/// <summary>
		/// Same parameters as WriteControls, but it also returns a bool.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(1610809446)]
		bool WriteControls2([MarshalAs(UnmanagedType.IDispatch)][In][Out] ref object oForm, [MarshalAs(UnmanagedType.IDispatch)][In][Out] ref object oContainer, [MarshalAs(UnmanagedType.Struct)][In][Out] ref object x, [MarshalAs(UnmanagedType.Struct)][Out][In] ref object y, [In] bool bPrintBoxOnTitles = false, [In][MarshalAs(UnmanagedType.BStr)] string sTituloFrame = "");

		/// <summary>
		/// The result is marshalled as an interface pointer and wrapped as a CStatusImpressao on
		/// the managed side.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[return: MarshalAs(UnmanagedType.Interface)]
		[DispId(1610809451)]
		CStatusImpressao CreateStatusImpressao();

		/// <summary>
		/// No arguments and no result are exchanged with the COM side.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(1610809459)]
		void ExcluirArquivos();

		/// <summary>
		/// Same parameters as WriteBox, with one more bool, bSelecionado, that defaults to false.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(1610809462)]
		void WriteBox3([MarshalAs(UnmanagedType.Struct)][In] object X1, [MarshalAs(UnmanagedType.Struct)][In] object Y1, [Optional][MarshalAs(UnmanagedType.Struct)][Out][In] ref object fWBox, [Optional][MarshalAs(UnmanagedType.Struct)][Out][In] ref object fHBox, [Optional][MarshalAs(UnmanagedType.Struct)][In][DefaultParameterValue(0)] object vCor, [In] bool bSelecionado = false);
	}
}
