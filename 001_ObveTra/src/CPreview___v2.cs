/*
 * Declares the managed view of a COM interface, identified by the GUID below, so that .NET code
 * can drive an existing COM object that draws text, lines, boxes, pictures and form controls onto
 * pages and reports page counts, margins and line heights. There is no managed implementation:
 * every property read, property write and method call goes through the runtime-callable wrapper to
 * the COM object. Coordinates and most other values travel as VARIANTs boxed in object, text as
 * BSTR, and object handles as IDispatch. Many methods take [In, Out] by-reference arguments, so
 * the COM side can write new values back into the caller's variables, such as a position that has
 * moved on.
 */
namespace ObveTra
{
	/// <summary>
	/// ComImport tells the runtime that this interface is implemented by the COM object. The Guid
	/// must equal the interface ID in the type library; if it doesn't, casting the COM object to
	/// this interface fails with InvalidCastException. With no InterfaceType attribute the
	/// interface is treated as dual, so the order of members below is the vtable order, and
	/// inserting, removing or reordering members would send early-bound calls to the wrong slot.
	/// </summary>
	[System.Runtime.InteropServices.ComImport]
	[System.Runtime.InteropServices.TypeLibType((short)16)]
	[System.Runtime.InteropServices.Guid("596C7DDC-9756-4B4D-951B-C549B8544AEB")]
	public interface CPreview___v2
	{
		/// <summary>
		/// A read-only 16-bit count; callers that hold it in an int need no cast, but values
		/// written back to a short field must fit in -32768..32767.
		/// </summary>
		[System.Runtime.InteropServices.DispId(1745027085)]
		short PageTotal
		{
			// Each accessor repeats its property's DispId, so IDispatch callers reach the getter
			// and setter through the same member ID; changing one without the other would split
			// them.
			[System.Runtime.InteropServices.DispId(1745027085)]
			get;
		}

		/// <summary>
		/// The getter returns a raw IDispatch pointer wrapped as object; callers must use late
		/// binding (for example dynamic) or cast it to a known interface to use it.
		/// </summary>
		[System.Runtime.InteropServices.DispId(1745027084)]
		object ObjImpressao
		{
			[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)]
			[System.Runtime.InteropServices.DispId(1745027084)]
			get;
		}

		[System.Runtime.InteropServices.DispId(1745027083)]
		object Ycorrente
		{
			// UnmanagedType.Struct on an object return means a VARIANT, so the boxed type depends
			// on what the COM object stored; convert it explicitly, for example with
			// Convert.ToSingle, rather than unboxing to an assumed type.
			[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
			[System.Runtime.InteropServices.DispId(1745027083)]
			get;
		}

		[System.Runtime.InteropServices.DispId(1745027082)]
		object MargemDireita
		{
			// Same VARIANT return as the property above; the value is read-only from managed code.
			[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
			[System.Runtime.InteropServices.DispId(1745027082)]
			get;
		}

		[System.Runtime.InteropServices.DispId(1745027081)]
		object MargemEsquerda
		{
			// Same VARIANT return pattern; there is no setter, so assigning this property does not
			// compile.
			[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
			[System.Runtime.InteropServices.DispId(1745027081)]
			get;
		}

		[System.Runtime.InteropServices.DispId(1745027080)]
		object MargemSuperior
		{
			// Same VARIANT return pattern as the other read-only properties above.
			[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
			[System.Runtime.InteropServices.DispId(1745027080)]
			get;
		}

		[System.Runtime.InteropServices.DispId(1745027079)]
		object MargemInferior
		{
			// Same VARIANT return pattern; read-only like the three properties before it.
			[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
			[System.Runtime.InteropServices.DispId(1745027079)]
			get;
		}

		/// <summary>
		/// Read and written as an EstiloImpressao value; the setter's [In] means the value is only
		/// passed to the COM object, never copied back.
		/// </summary>
		[System.Runtime.InteropServices.DispId(1745027078)]
		EstiloImpressao EstiloCabecalho
		{
			[System.Runtime.InteropServices.DispId(1745027078)]
			get;
			[param: System.Runtime.InteropServices.In]
			[System.Runtime.InteropServices.DispId(1745027078)]
			set;
		}

		/// <summary>
		/// A plain single-precision float, read and written directly with no VARIANT boxing.
		/// </summary>
		[System.Runtime.InteropServices.DispId(1745027077)]
		float AlturaCabecalho
		{
			[System.Runtime.InteropServices.DispId(1745027077)]
			get;
			[param: System.Runtime.InteropServices.In]
			[System.Runtime.InteropServices.DispId(1745027077)]
			set;
		}

		/// <summary>
		/// Same get/set pattern as EstiloCabecalho, with its own DispId.
		/// </summary>
		[System.Runtime.InteropServices.DispId(1745027076)]
		EstiloImpressao EstiloRodape
		{
			[System.Runtime.InteropServices.DispId(1745027076)]
			get;
			[param: System.Runtime.InteropServices.In]
			[System.Runtime.InteropServices.DispId(1745027076)]
			set;
		}

		/// <summary>
		/// Same float get/set pattern as AlturaCabecalho.
		/// </summary>
		[System.Runtime.InteropServices.DispId(1745027075)]
		float AlturaRodape
		{
			[System.Runtime.InteropServices.DispId(1745027075)]
			get;
			[param: System.Runtime.InteropServices.In]
			[System.Runtime.InteropServices.DispId(1745027075)]
			set;
		}

		/// <summary>
		/// A read-only bool; in a COM interface bool is marshalled as VARIANT_BOOL by default, so
		/// the COM side sees -1 for true and 0 for false.
		/// </summary>
		[System.Runtime.InteropServices.DispId(1745027074)]
		bool QuebraAutomatica
		{
			[System.Runtime.InteropServices.DispId(1745027074)]
			get;
		}

		/// <summary>
		/// Writable float; the read-only AlturaLinhaPadrao below is a separate member with its own
		/// DispId.
		/// </summary>
		[System.Runtime.InteropServices.DispId(1745027073)]
		float AlturaLinha
		{
			[System.Runtime.InteropServices.DispId(1745027073)]
			get;
			[param: System.Runtime.InteropServices.In]
			[System.Runtime.InteropServices.DispId(1745027073)]
			set;
		}

		/// <summary>
		/// Read-only float; there is no setter.
		/// </summary>
		[System.Runtime.InteropServices.DispId(1745027072)]
		float AlturaLinhaPadrao
		{
			[System.Runtime.InteropServices.DispId(1745027072)]
			get;
		}

		/// <summary>
		/// Takes no arguments and returns nothing.
		/// </summary>
		[System.Runtime.InteropServices.DispId(1610809360)]
		void WriteNewPage();
		/// <summary>
		/// Returns a bool marshalled as VARIANT_BOOL.
		/// </summary>
		[System.Runtime.InteropServices.DispId(1610809361)]
		bool WriteEndDoc();
		/// <summary>
		/// Takes no arguments and returns nothing.
		/// </summary>
		[System.Runtime.InteropServices.DispId(1610809362)]
		void WriteKillDoc();
		/// <summary>
		/// Pic, X1 and Y1 are [In, Out] by reference, so the COM side may replace the picture
		/// reference or the coordinates and the caller sees the new values. w and h are optional
		/// with no default; when omitted, C# passes Type.Missing, which reaches COM as a "parameter
		/// not found" VARIANT.
		/// </summary>
		[System.Runtime.InteropServices.DispId(1610809363)]
		void WritePicture([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch), System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref object Pic, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref float X1, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref float Y1, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct), System.Runtime.InteropServices.In, System.Runtime.InteropServices.Optional] object w, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct), System.Runtime.InteropServices.In, System.Runtime.InteropServices.Optional] object h);
		/// <summary>
		/// Y1 goes in only; QtdLinhas is by reference with a default of (short)1, so when omitted
		/// it is sent as a 16-bit VARIANT holding 1. For COM interop methods C# lets callers drop
		/// the ref keyword, but then any value written back is lost.
		/// </summary>
		[System.Runtime.InteropServices.DispId(1610809364)]
		[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
		object VerificaSaltoProximaLinha([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct), System.Runtime.InteropServices.In] object Y1, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct), System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.DefaultParameterValue((short)1), System.Runtime.InteropServices.Optional] ref object QtdLinhas);
		/// <summary>
		/// Same parameter shape and defaults as VerificaSaltoProximaLinha, with its own DispId; the
		/// result is a VARIANT the caller must convert.
		/// </summary>
		[System.Runtime.InteropServices.DispId(1610809365)]
		[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
		object ProximaLinha([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct), System.Runtime.InteropServices.In] object Y1, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct), System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.DefaultParameterValue((short)1), System.Runtime.InteropServices.Optional] ref object QtdLinhas);
		/// <summary>
		/// OutPutText and Y1 are by reference, while X1 and x2 go in only. If a string literal is
		/// passed without ref, C# makes a temporary and any change the COM side makes to the text
		/// is dropped.
		/// </summary>
		[System.Runtime.InteropServices.DispId(1610809366)]
		void WriteCenter([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr), System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref string OutPutText, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct), System.Runtime.InteropServices.In] object X1, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct), System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref object Y1, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct), System.Runtime.InteropServices.In] object x2);
		/// <summary>
		/// Same shape as WriteCenter except the last input is named w; OutPutText and Y1 can be
		/// written back.
		/// </summary>
		[System.Runtime.InteropServices.DispId(1610809367)]
		void WriteRight([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr), System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref string OutPutText, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct), System.Runtime.InteropServices.In] object X1, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct), System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref object Y1, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct), System.Runtime.InteropServices.In] object w);
		/// <summary>
		/// The text goes in as a VARIANT, not a BSTR, so any boxed value can be passed; x and y are
		/// by reference and may come back changed.
		/// </summary>
		[System.Runtime.InteropServices.DispId(1610809368)]
		void WriteLeft([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct), System.Runtime.InteropServices.In] object sText, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct), System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref object x, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct), System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref object y);
		/// <summary>
		/// x and y go in only; iQtdLinhas defaults to (short)1 and, being by reference, may be
		/// written back.
		/// </summary>
		[System.Runtime.InteropServices.DispId(1610809369)]
		void WriteHachura([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct), System.Runtime.InteropServices.In] object x, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct), System.Runtime.InteropServices.In] object y, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct), System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.DefaultParameterValue((short)1), System.Runtime.InteropServices.Optional] ref object iQtdLinhas);
		/// <summary>
		/// X1 and Y1 are by reference; x2 and y2 are optional with no default and become
		/// Type.Missing when omitted. vCor defaults to 0 as an int, so it is sent as a 32-bit
		/// VARIANT, unlike the short defaults elsewhere.
		/// </summary>
		[System.Runtime.InteropServices.DispId(1610809370)]
		void WriteLine([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct), System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref object X1, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct), System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref object Y1, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct), System.Runtime.InteropServices.In, System.Runtime.InteropServices.Optional] object x2, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct), System.Runtime.InteropServices.In, System.Runtime.InteropServices.Optional] object y2, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct), System.Runtime.InteropServices.In, System.Runtime.InteropServices.DefaultParameterValue(0), System.Runtime.InteropServices.Optional] object vCor);
		/// <summary>
		/// fWBox and fHBox are optional by-reference VARIANTs, so the COM side may write values
		/// back into them; vCor defaults to the int 0.
		/// </summary>
		[System.Runtime.InteropServices.DispId(1610809371)]
		void WriteBox([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct), System.Runtime.InteropServices.In] object X1, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct), System.Runtime.InteropServices.In] object Y1, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct), System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional] ref object fWBox, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct), System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional] ref object fHBox, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct), System.Runtime.InteropServices.In, System.Runtime.InteropServices.DefaultParameterValue(0), System.Runtime.InteropServices.Optional] object vCor);
		/// <summary>
		/// Takes and returns a VARIANT; the caller converts the result to whatever type the COM
		/// object placed in it.
		/// </summary>
		[System.Runtime.InteropServices.DispId(1610809372)]
		[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
		object CalculaOrientacao([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct), System.Runtime.InteropServices.In] object vWidth);
		/// <summary>
		/// bPreview is required; vTotPage defaults to (short)0. sPrinterDeviceName uses a C#
		/// default of "" and is sent as a BSTR.
		/// </summary>
		[System.Runtime.InteropServices.DispId(1610809373)]
		void InicializaManual([System.Runtime.InteropServices.In] bool bPreview, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct), System.Runtime.InteropServices.In, System.Runtime.InteropServices.DefaultParameterValue((short)0), System.Runtime.InteropServices.Optional] object vTotPage, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr), System.Runtime.InteropServices.In] string sPrinterDeviceName = "");
		/// <summary>
		/// Only bPreview is required. When omitted, vOrientacao is sent as (short)1, vTotPage as
		/// (short)0, vFontName as "Verdana", vFontSize as (short)8, the three style flags as false
		/// and sNulo as "". Named arguments let a caller set, for example, only vFontSize: 10 and
		/// keep the rest.
		/// </summary>
		[System.Runtime.InteropServices.DispId(1610809374)]
		void Inicializa([System.Runtime.InteropServices.In] bool bPreview, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct), System.Runtime.InteropServices.In, System.Runtime.InteropServices.DefaultParameterValue((short)1), System.Runtime.InteropServices.Optional] object vOrientacao, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct), System.Runtime.InteropServices.In, System.Runtime.InteropServices.DefaultParameterValue((short)0), System.Runtime.InteropServices.Optional] object vTotPage, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct), System.Runtime.InteropServices.In, System.Runtime.InteropServices.DefaultParameterValue("Verdana"), System.Runtime.InteropServices.Optional] object vFontName, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct), System.Runtime.InteropServices.In, System.Runtime.InteropServices.DefaultParameterValue((short)8), System.Runtime.InteropServices.Optional] object vFontSize, [System.Runtime.InteropServices.In] bool vFontBold = false, [System.Runtime.InteropServices.In] bool vFontItalic = false, [System.Runtime.InteropServices.In] bool vFontUnderLine = false, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr), System.Runtime.InteropServices.In] string sNulo = "");
		/// <summary>
		/// Takes a single bool marshalled as VARIANT_BOOL.
		/// </summary>
		[System.Runtime.InteropServices.DispId(1610809375)]
		void SetFontBold([System.Runtime.InteropServices.In] bool bValor);
		/// <summary>
		/// oForm and oContainer are by-reference IDispatch arguments, so form objects must be
		/// passed as COM-visible objects. x and y are by reference and may come back changed; the
		/// last two parameters default to false and "".
		/// </summary>
		[System.Runtime.InteropServices.DispId(1610809381)]
		void WriteControls([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch), System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref object oForm, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch), System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref object oContainer, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct), System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref object x, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct), System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref object y, [System.Runtime.InteropServices.In] bool bPrintBoxOnTitles = false, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr), System.Runtime.InteropServices.In] string sTituloFrame = "");
		/// <summary>
		/// A BSTR property; assigning null sends a null BSTR, which COM code commonly treats as an
		/// empty string.
		/// </summary>
		[System.Runtime.InteropServices.DispId(1745027105)]
		string Titulo
		{
			[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
			[System.Runtime.InteropServices.DispId(1745027105)]
			get;
			[param: System.Runtime.InteropServices.In]
			[param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
			[System.Runtime.InteropServices.DispId(1745027105)]
			set;
		}

		/// <summary>
		/// Same BSTR get/set pattern as Titulo.
		/// </summary>
		[System.Runtime.InteropServices.DispId(1745027104)]
		string SubTitulo
		{
			[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
			[System.Runtime.InteropServices.DispId(1745027104)]
			get;
			[param: System.Runtime.InteropServices.In]
			[param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
			[System.Runtime.InteropServices.DispId(1745027104)]
			set;
		}

		/// <summary>
		/// Its DispId is not in the sequence of its neighbours; it must stay as declared for
		/// IDispatch callers to reach it.
		/// </summary>
		[System.Runtime.InteropServices.DispId(1073938477)]
		bool SomenteLinhaBaseCabecalhoListas
		{
			[System.Runtime.InteropServices.DispId(1073938477)]
			get;
			[param: System.Runtime.InteropServices.In]
			[System.Runtime.InteropServices.DispId(1073938477)]
			set;
		}

		/// <summary>
		/// iAlign is required and sits between other required and optional parameters, so callers
		/// must pass it explicitly. bFontBold and bFontItalic are optional without
		/// DefaultParameterValue, so when omitted they are sent as false; vFontSize becomes
		/// Type.Missing and vFontName defaults to "". y is by reference and may be written back.
		/// </summary>
		[System.Runtime.InteropServices.DispId(1610809385)]
		void WriteMultiLineText([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr), System.Runtime.InteropServices.In] string sText, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct), System.Runtime.InteropServices.In] object vLeft, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct), System.Runtime.InteropServices.In] object vWidth, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct), System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref object y, [System.Runtime.InteropServices.In] VBRUN.AlignmentConstants iAlign, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct), System.Runtime.InteropServices.In, System.Runtime.InteropServices.DefaultParameterValue(""), System.Runtime.InteropServices.Optional] object vFontName, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct), System.Runtime.InteropServices.In, System.Runtime.InteropServices.Optional] object vFontSize, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Optional] bool bFontBold, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Optional] bool bFontItalic, [System.Runtime.InteropServices.In] bool bWordWraper = false);
		/// <summary>
		/// Read-only 16-bit value.
		/// </summary>
		[System.Runtime.InteropServices.DispId(1745027114)]
		short NroPagina
		{
			[System.Runtime.InteropServices.DispId(1745027114)]
			get;
		}

		/// <summary>
		/// Every parameter is optional: vFontName defaults to "Verdana", vFontSize to (short)8,
		/// each bool to false and vCorFonte to the int 0, so AjustaFont() with no arguments sends
		/// exactly those values.
		/// </summary>
		[System.Runtime.InteropServices.DispId(1610809390)]
		void AjustaFont([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct), System.Runtime.InteropServices.In, System.Runtime.InteropServices.DefaultParameterValue("Verdana"), System.Runtime.InteropServices.Optional] object vFontName, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct), System.Runtime.InteropServices.In, System.Runtime.InteropServices.DefaultParameterValue((short)8), System.Runtime.InteropServices.Optional] object vFontSize, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.DefaultParameterValue(false), System.Runtime.InteropServices.Optional] bool vFontBold, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.DefaultParameterValue(false), System.Runtime.InteropServices.Optional] bool vFontItalic, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.DefaultParameterValue(false), System.Runtime.InteropServices.Optional] bool vFontUnderLine, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.DefaultParameterValue(false), System.Runtime.InteropServices.Optional] bool bNaoTentarArialNoErro, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct), System.Runtime.InteropServices.In, System.Runtime.InteropServices.DefaultParameterValue(0), System.Runtime.InteropServices.Optional] object vCorFonte);
		/// <summary>
		/// Takes no arguments and returns nothing.
		/// </summary>
		[System.Runtime.InteropServices.DispId(1610809391)]
		void AjustaFontInicial();
		/// <summary>
		/// Read-only 16-bit value, separate from NroPagina and PageTotal.
		/// </summary>
		[System.Runtime.InteropServices.DispId(1745027120)]
		short PaginaAtual
		{
			[System.Runtime.InteropServices.DispId(1745027120)]
			get;
		}

		/// <summary>
		/// Takes a short, so an int argument needs an explicit cast and values above 32767 cannot
		/// be passed.
		/// </summary>
		[System.Runtime.InteropServices.DispId(1610809396)]
		void SetaPagina([System.Runtime.InteropServices.In] short iNroPagina);
		/// <summary>
		/// Takes no arguments and returns nothing.
		/// </summary>
		[System.Runtime.InteropServices.DispId(1610809397)]
		void DefineComoControleGrafico();
		/// <summary>
		/// A bool get/set marshalled as VARIANT_BOOL.
		/// </summary>
		[System.Runtime.InteropServices.DispId(1745027126)]
		bool ImprimirColorido
		{
			[System.Runtime.InteropServices.DispId(1745027126)]
			get;
			[param: System.Runtime.InteropServices.In]
			[System.Runtime.InteropServices.DispId(1745027126)]
			set;
		}

		/// <summary>
		/// Takes no arguments and returns nothing.
		/// </summary>
		[System.Runtime.InteropServices.DispId(1610809406)]
		void EnviarParaImpressora();
		/// <summary>
		/// Takes the text as a BSTR and returns a float.
		/// </summary>
		[System.Runtime.InteropServices.DispId(1610809414)]
		float TextWidth([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr), System.Runtime.InteropServices.In] string sTexto);
		/// <summary>
		/// Same shape as TextWidth: a BSTR in, a float out.
		/// </summary>
		[System.Runtime.InteropServices.DispId(1610809415)]
		float TextHeight([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr), System.Runtime.InteropServices.In] string sTexto);
		/// <summary>
		/// y goes in only as a VARIANT; nothing is written back.
		/// </summary>
		[System.Runtime.InteropServices.DispId(1610809423)]
		void WriteContadorPaginas([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct), System.Runtime.InteropServices.In] object y);
		/// <summary>
		/// Width is a plain float; FromScale is optional with no default, so omitting it passes
		/// Type.Missing.
		/// </summary>
		[System.Runtime.InteropServices.DispId(1610809431)]
		float ScaleX([System.Runtime.InteropServices.In] float Width, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct), System.Runtime.InteropServices.In, System.Runtime.InteropServices.Optional] object FromScale);
		/// <summary>
		/// Same shape as ScaleX, with Height as the float input.
		/// </summary>
		[System.Runtime.InteropServices.DispId(1610809432)]
		float ScaleY([System.Runtime.InteropServices.In] float Height, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct), System.Runtime.InteropServices.In, System.Runtime.InteropServices.Optional] object FromScale);
		/// <summary>
		/// sText, x and y are required, with x and y by reference; every other parameter is
		/// optional. iAlinhamento defaults to vbLeftJustify, vFontName to "", vFontSize to
		/// (short)8, the bools to false and vCorFonte to the int 0, while x2 becomes Type.Missing
		/// when omitted.
		/// </summary>
		[System.Runtime.InteropServices.DispId(1610809435)]
		void WriteText([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct), System.Runtime.InteropServices.In] object sText, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct), System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref object x, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct), System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref object y, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct), System.Runtime.InteropServices.In, System.Runtime.InteropServices.Optional] object x2, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.DefaultParameterValue(VBRUN.AlignmentConstants.vbLeftJustify), System.Runtime.InteropServices.Optional] VBRUN.AlignmentConstants iAlinhamento, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct), System.Runtime.InteropServices.In, System.Runtime.InteropServices.DefaultParameterValue(""), System.Runtime.InteropServices.Optional] object vFontName, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct), System.Runtime.InteropServices.In, System.Runtime.InteropServices.DefaultParameterValue((short)8), System.Runtime.InteropServices.Optional] object vFontSize, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.DefaultParameterValue(false), System.Runtime.InteropServices.Optional] bool vFontBold, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.DefaultParameterValue(false), System.Runtime.InteropServices.Optional] bool vFontItalic, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.DefaultParameterValue(false), System.Runtime.InteropServices.Optional] bool vFontUnderLine, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.DefaultParameterValue(false), System.Runtime.InteropServices.Optional] bool bNaoTentarArialNoErro, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct), System.Runtime.InteropServices.In, System.Runtime.InteropServices.DefaultParameterValue(0), System.Runtime.InteropServices.Optional] object vCorFonte);
		/// <summary>
		/// All four coordinates are required inputs and none is written back; vCor defaults to the
		/// int 0 and bHachurado to false.
		/// </summary>
		[System.Runtime.InteropServices.DispId(1610809436)]
		void WriteBox2([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct), System.Runtime.InteropServices.In] object X1, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct), System.Runtime.InteropServices.In] object Y1, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct), System.Runtime.InteropServices.In] object x2, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct), System.Runtime.InteropServices.In] object y2, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct), System.Runtime.InteropServices.In, System.Runtime.InteropServices.DefaultParameterValue(0), System.Runtime.InteropServices.Optional] object vCor, [System.Runtime.InteropServices.In] bool bHachurado = false);
		/// <summary>
		/// Takes a short, so an int must be cast before the call.
		/// </summary>
		[System.Runtime.InteropServices.DispId(1610809442)]
		void SetaNroCopias([System.Runtime.InteropServices.In] short iCopias);
		/// <summary>
		/// Same parameters and defaults as WriteControls, but returns a bool marshalled as
		/// VARIANT_BOOL.
		/// </summary>
		[System.Runtime.InteropServices.DispId(1610809446)]
		bool WriteControls2([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch), System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref object oForm, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch), System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref object oContainer, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct), System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref object x, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct), System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref object y, [System.Runtime.InteropServices.In] bool bPrintBoxOnTitles = false, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr), System.Runtime.InteropServices.In] string sTituloFrame = "");
		/// <summary>
		/// UnmanagedType.Interface makes the runtime wrap the returned COM pointer as a
		/// CStatusImpressao; the caller receives a runtime-callable wrapper, not a managed object.
		/// </summary>
		[System.Runtime.InteropServices.DispId(1610809451)]
		[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
		CStatusImpressao CreateStatusImpressao();
		/// <summary>
		/// Takes no arguments and returns nothing.
		/// </summary>
		[System.Runtime.InteropServices.DispId(1610809459)]
		void ExcluirArquivos();
		/// <summary>
		/// Same parameters and defaults as WriteBox, plus bSelecionado, which defaults to false and
		/// is sent as VARIANT_BOOL.
		/// </summary>
		[System.Runtime.InteropServices.DispId(1610809462)]
		void WriteBox3([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct), System.Runtime.InteropServices.In] object X1, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct), System.Runtime.InteropServices.In] object Y1, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct), System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional] ref object fWBox, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct), System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional] ref object fHBox, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct), System.Runtime.InteropServices.In, System.Runtime.InteropServices.DefaultParameterValue(0), System.Runtime.InteropServices.Optional] object vCor, [System.Runtime.InteropServices.In] bool bSelecionado = false);
	}
}
