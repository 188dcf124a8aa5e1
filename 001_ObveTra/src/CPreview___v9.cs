/*
 * Declares a COM interface that lets managed code drive an unmanaged print-layout component,
 * covering layout properties, text and shape writers, font calls, page selection and output. Every
 * member is an InternalCall stub that the runtime forwards to the COM object, so no logic runs on
 * the managed side. Positions, sizes and colours mostly travel as VARIANTs (object marshaled as
 * Struct). Many writers take their coordinates by ref, so the component can write a value back
 * into the caller's variable between successive calls.
 */
namespace ObveTra
{
	using System;
	using System.Runtime.CompilerServices;
	using System.Runtime.InteropServices;
	using VBRUN;

	/// <summary>
	/// The Guid binds this type to the component's interface ID, and TypeLibType 0x10 is the
	/// FHidden flag. With no InterfaceType attribute the runtime treats the interface as dual and
	/// maps members to vtable slots in declaration order. Adding, removing or reordering members
	/// would therefore shift every later slot.
	/// </summary>
	[ComImport, TypeLibType((short) 0x10), Guid("D4D10B77-1BF6-44B1-9FC7-778E38A807A5")]
	public interface CPreview___v9
	{
		/// <summary>
		/// Exposed as Int16, so managed callers see the value narrowed to the range of a short.
		/// </summary>
		[DispId(0x6803000d)]
		short PageTotal { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803000d)] get; }
		/// <summary>
		/// Marshaled as a raw IDispatch, so callers reach its members only through late binding or
		/// a cast to a known interface.
		/// </summary>
		[DispId(0x6803000c)]
		object ObjImpressao { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803000c)] [return: MarshalAs(UnmanagedType.IDispatch)] get; }
		/// <summary>
		/// Struct marshaling returns a VARIANT unwrapped into a boxed value whose runtime type is
		/// whatever the component stored. Convert it rather than casting to a fixed type.
		/// </summary>
		[DispId(0x6803000b)]
		object Ycorrente { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803000b)] [return: MarshalAs(UnmanagedType.Struct)] get; }
		/// <summary>
		/// Like the other three margin getters below, this returns a VARIANT and has no setter.
		/// </summary>
		[DispId(0x6803000a)]
		object MargemDireita { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803000a)] [return: MarshalAs(UnmanagedType.Struct)] get; }
		[DispId(0x68030009)]
		object MargemEsquerda { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030009)] [return: MarshalAs(UnmanagedType.Struct)] get; }
		[DispId(0x68030008)]
		object MargemSuperior { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030008)] [return: MarshalAs(UnmanagedType.Struct)] get; }
		[DispId(0x68030007)]
		object MargemInferior { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030007)] [return: MarshalAs(UnmanagedType.Struct)] get; }
		/// <summary>
		/// Header and footer each pair a style enum with a float height, and all four can be read
		/// and written.
		/// </summary>
		[DispId(0x68030006)]
		EstiloImpressao EstiloCabecalho { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030006)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030006)] [param: In] set; }
		[DispId(0x68030005)]
		float AlturaCabecalho { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030005)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030005)] [param: In] set; }
		[DispId(0x68030004)]
		EstiloImpressao EstiloRodape { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030004)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030004)] [param: In] set; }
		[DispId(0x68030003)]
		float AlturaRodape { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030003)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030003)] [param: In] set; }
		/// <summary>
		/// Read-only here, unlike the line-height property that follows.
		/// </summary>
		[DispId(0x68030002)]
		bool QuebraAutomatica { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030002)] get; }
		[DispId(0x68030001)]
		float AlturaLinha { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030001)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030001)] [param: In] set; }
		/// <summary>
		/// Has only a getter, whereas the line-height property above can also be set.
		/// </summary>
		[DispId(0x68030000)]
		float AlturaLinhaPadrao { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030000)] get; }
		[MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030010)]
		void WriteNewPage();
		/// <summary>
		/// The bool return is marshaled as a COM VARIANT_BOOL.
		/// </summary>
		[DispId(0x60030011), MethodImpl(MethodImplOptions.InternalCall)]
		bool WriteEndDoc();
		[MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030012)]
		void WriteKillDoc();
		/// <summary>
		/// Pic and both coordinates go by ref. When w or h is omitted, C# passes Type.Missing,
		/// which reaches the component as a missing-argument VARIANT.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030013)]
		void WritePicture([Out, MarshalAs(UnmanagedType.IDispatch), In] ref object Pic, [Out, In] ref float X1, [Out, In] ref float Y1, [In, MarshalAs(UnmanagedType.Struct), Optional] object w, [MarshalAs(UnmanagedType.Struct), In, Optional] object h);
		/// <summary>
		/// If a C# caller omits QtdLinhas, the compiler boxes (short)1 into a temporary, so any
		/// value the component writes back is discarded. Pass a variable to observe it.
		/// </summary>
		[DispId(0x60030014), MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Struct)]
		object VerificaSaltoProximaLinha([MarshalAs(UnmanagedType.Struct), In] object Y1, [MarshalAs(UnmanagedType.Struct), In, Out, Optional, DefaultParameterValue((short) 1)] ref object QtdLinhas);
		/// <summary>
		/// Has the same parameter shape and ref-default behaviour as the previous method.
		/// </summary>
		[DispId(0x60030015), MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Struct)]
		object ProximaLinha([In, MarshalAs(UnmanagedType.Struct)] object Y1, [In, Out, MarshalAs(UnmanagedType.Struct), Optional, DefaultParameterValue((short) 1)] ref object QtdLinhas);
		/// <summary>
		/// Both the text and Y1 go by ref, while the two horizontal bounds go by value.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030016)]
		void WriteCenter([Out, MarshalAs(UnmanagedType.BStr), In] ref string OutPutText, [MarshalAs(UnmanagedType.Struct), In] object X1, [Out, In, MarshalAs(UnmanagedType.Struct)] ref object Y1, [MarshalAs(UnmanagedType.Struct), In] object x2);
		/// <summary>
		/// Matches the previous writer except that the last VARIANT is named w rather than x2.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030017)]
		void WriteRight([Out, MarshalAs(UnmanagedType.BStr), In] ref string OutPutText, [MarshalAs(UnmanagedType.Struct), In] object X1, [MarshalAs(UnmanagedType.Struct), In, Out] ref object Y1, [MarshalAs(UnmanagedType.Struct), In] object w);
		/// <summary>
		/// Unlike the centre and right writers, the text goes by value as a VARIANT, and both x and
		/// y are by ref.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030018)]
		void WriteLeft([MarshalAs(UnmanagedType.Struct), In] object sText, [MarshalAs(UnmanagedType.Struct), In, Out] ref object x, [Out, MarshalAs(UnmanagedType.Struct), In] ref object y);
		[MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030019)]
		void WriteHachura([MarshalAs(UnmanagedType.Struct), In] object x, [MarshalAs(UnmanagedType.Struct), In] object y, [Out, DefaultParameterValue((short) 1), In, Optional, MarshalAs(UnmanagedType.Struct)] ref object iQtdLinhas);
		/// <summary>
		/// An omitted vCor defaults to the Int32 value 0, boxed into a VARIANT. Omitted x2 or y2
		/// arrive as missing arguments.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003001a)]
		void WriteLine([Out, MarshalAs(UnmanagedType.Struct), In] ref object X1, [MarshalAs(UnmanagedType.Struct), In, Out] ref object Y1, [MarshalAs(UnmanagedType.Struct), In, Optional] object x2, [In, MarshalAs(UnmanagedType.Struct), Optional] object y2, [Optional, DefaultParameterValue(0), In, MarshalAs(UnmanagedType.Struct)] object vCor);
		/// <summary>
		/// fWBox and fHBox are optional ref VARIANTs with no default, so omitting them passes
		/// Type.Missing through a temporary.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003001b)]
		void WriteBox([In, MarshalAs(UnmanagedType.Struct)] object X1, [In, MarshalAs(UnmanagedType.Struct)] object Y1, [Out, MarshalAs(UnmanagedType.Struct), In, Optional] ref object fWBox, [Out, Optional, MarshalAs(UnmanagedType.Struct), In] ref object fHBox, [DefaultParameterValue(0), In, Optional, MarshalAs(UnmanagedType.Struct)] object vCor);
		[MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003001c)]
		[return: MarshalAs(UnmanagedType.Struct)]
		object CalculaOrientacao([In, MarshalAs(UnmanagedType.Struct)] object vWidth);
		/// <summary>
		/// sPrinterDeviceName uses a C# default of an empty BSTR, whereas vTotPage uses
		/// DefaultParameterValue. Both apply only when the caller omits the argument.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003001d)]
		void InicializaManual([In] bool bPreview, [DefaultParameterValue((short) 0), In, Optional, MarshalAs(UnmanagedType.Struct)] object vTotPage, [MarshalAs(UnmanagedType.BStr), In] string sPrinterDeviceName = "");
		/// <summary>
		/// Omitted font arguments default to "Verdana" at size (short)8, the same defaults
		/// AjustaFont declares. WriteText instead defaults the font name to an empty string.
		/// </summary>
		[DispId(0x6003001e), MethodImpl(MethodImplOptions.InternalCall)]
		void Inicializa([In] bool bPreview, [MarshalAs(UnmanagedType.Struct), In, Optional, DefaultParameterValue((short) 1)] object vOrientacao, [MarshalAs(UnmanagedType.Struct), Optional, In, DefaultParameterValue((short) 0)] object vTotPage, [MarshalAs(UnmanagedType.Struct), In, DefaultParameterValue("Verdana"), Optional] object vFontName, [DefaultParameterValue((short) 8), MarshalAs(UnmanagedType.Struct), In, Optional] object vFontSize, [In] bool vFontBold = false, [In] bool vFontItalic = false, [In] bool vFontUnderLine = false, [MarshalAs(UnmanagedType.BStr), In] string sNulo = "");
		[MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003001f)]
		void SetFontBold([In] bool bValor);
		/// <summary>
		/// oForm and oContainer go as by-ref IDispatch pointers, so the component may replace the
		/// caller's references. WriteControls2 takes the same arguments but returns a VARIANT_BOOL.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030025)]
		void WriteControls([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oForm, [In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oContainer, [In, Out, MarshalAs(UnmanagedType.Struct)] ref object x, [MarshalAs(UnmanagedType.Struct), In, Out] ref object y, [In] bool bPrintBoxOnTitles = false, [MarshalAs(UnmanagedType.BStr), In] string sTituloFrame = "");
		/// <summary>
		/// Both directions marshal as BSTR, as does SubTitulo below.
		/// </summary>
		[DispId(0x68030021)]
		string Titulo { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030021)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030021)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }
		[DispId(0x68030020)]
		string SubTitulo { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030020)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030020)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }
		[DispId(0x4003002d)]
		bool SomenteLinhaBaseCabecalhoListas { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x4003002d)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x4003002d)] [param: In] set; }
		/// <summary>
		/// bFontBold and bFontItalic are Optional with no default, so C# passes false when they are
		/// omitted. vFontSize has no default and passes a missing VARIANT instead.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030029)]
		void WriteMultiLineText([In, MarshalAs(UnmanagedType.BStr)] string sText, [MarshalAs(UnmanagedType.Struct), In] object vLeft, [In, MarshalAs(UnmanagedType.Struct)] object vWidth, [MarshalAs(UnmanagedType.Struct), Out, In] ref object y, [In] AlignmentConstants iAlign, [In, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.Struct)] object vFontName, [In, Optional, MarshalAs(UnmanagedType.Struct)] object vFontSize, [Optional, In] bool bFontBold, [Optional, In] bool bFontItalic, [In] bool bWordWraper = false);
		/// <summary>
		/// Read-only Int16, exposed alongside PaginaAtual, which is also read-only. Only SetaPagina
		/// takes a page number from the caller.
		/// </summary>
		[DispId(0x6803002a)]
		short NroPagina { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803002a)] get; }
		/// <summary>
		/// vCorFonte defaults to Int32 0, and all the bool flags default to false.
		/// </summary>
		[DispId(0x6003002e), MethodImpl(MethodImplOptions.InternalCall)]
		void AjustaFont([DefaultParameterValue("Verdana"), MarshalAs(UnmanagedType.Struct), In, Optional] object vFontName, [DefaultParameterValue((short) 8), In, MarshalAs(UnmanagedType.Struct), Optional] object vFontSize, [DefaultParameterValue(false), Optional, In] bool vFontBold, [DefaultParameterValue(false), In, Optional] bool vFontItalic, [In, DefaultParameterValue(false), Optional] bool vFontUnderLine, [DefaultParameterValue(false), In, Optional] bool bNaoTentarArialNoErro, [DefaultParameterValue(0), Optional, In, MarshalAs(UnmanagedType.Struct)] object vCorFonte);
		[MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003002f)]
		void AjustaFontInicial();
		[DispId(0x68030030)]
		short PaginaAtual { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030030)] get; }
		[MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030034)]
		void SetaPagina([In] short iNroPagina);
		[MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030035)]
		void DefineComoControleGrafico();
		/// <summary>
		/// Writable bool that is marshaled as a VARIANT_BOOL.
		/// </summary>
		[DispId(0x68030036)]
		bool ImprimirColorido { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030036)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030036)] [param: In] set; }
		[MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003003e)]
		void EnviarParaImpressora();
		/// <summary>
		/// Takes the text as a BSTR and returns a float. TextHeight below has the same shape.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030046)]
		float TextWidth([MarshalAs(UnmanagedType.BStr), In] string sTexto);
		[DispId(0x60030047), MethodImpl(MethodImplOptions.InternalCall)]
		float TextHeight([In, MarshalAs(UnmanagedType.BStr)] string sTexto);
		/// <summary>
		/// y is passed by value here, so this call cannot report a new position back to the caller.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003004f)]
		void WriteContadorPaginas([In, MarshalAs(UnmanagedType.Struct)] object y);
		/// <summary>
		/// FromScale is optional with no default, so omitting it passes a missing VARIANT. ScaleY
		/// mirrors this signature.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030057)]
		float ScaleX([In] float Width, [In, Optional, MarshalAs(UnmanagedType.Struct)] object FromScale);
		[MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030058)]
		float ScaleY([In] float Height, [In, Optional, MarshalAs(UnmanagedType.Struct)] object FromScale);
		/// <summary>
		/// The widest signature, with twelve parameters. Only sText, x and y are required, x and y
		/// are by ref, and an omitted alignment falls back to vbLeftJustify from VBRUN.
		/// </summary>
		[DispId(0x6003005b), MethodImpl(MethodImplOptions.InternalCall)]
		void WriteText([MarshalAs(UnmanagedType.Struct), In] object sText, [MarshalAs(UnmanagedType.Struct), In, Out] ref object x, [MarshalAs(UnmanagedType.Struct), In, Out] ref object y, [MarshalAs(UnmanagedType.Struct), Optional, In] object x2, [Optional, In, DefaultParameterValue(AlignmentConstants.vbLeftJustify)] AlignmentConstants iAlinhamento, [Optional, MarshalAs(UnmanagedType.Struct), DefaultParameterValue(""), In] object vFontName, [DefaultParameterValue((short) 8), In, MarshalAs(UnmanagedType.Struct), Optional] object vFontSize, [In, Optional, DefaultParameterValue(false)] bool vFontBold, [Optional, In, DefaultParameterValue(false)] bool vFontItalic, [In, Optional, DefaultParameterValue(false)] bool vFontUnderLine, [Optional, In, DefaultParameterValue(false)] bool bNaoTentarArialNoErro, [In, Optional, DefaultParameterValue(0), MarshalAs(UnmanagedType.Struct)] object vCorFonte);
		/// <summary>
		/// Takes both corners by value, so unlike WriteBox nothing is written back. bHachurado
		/// defaults to false.
		/// </summary>
		[DispId(0x6003005c), MethodImpl(MethodImplOptions.InternalCall)]
		void WriteBox2([MarshalAs(UnmanagedType.Struct), In] object X1, [MarshalAs(UnmanagedType.Struct), In] object Y1, [MarshalAs(UnmanagedType.Struct), In] object x2, [MarshalAs(UnmanagedType.Struct), In] object y2, [In, DefaultParameterValue(0), Optional, MarshalAs(UnmanagedType.Struct)] object vCor, [In] bool bHachurado = false);
		/// <summary>
		/// The copy count is passed as an Int16.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030062)]
		void SetaNroCopias([In] short iCopias);
		[DispId(0x60030066), MethodImpl(MethodImplOptions.InternalCall)]
		bool WriteControls2([Out, In, MarshalAs(UnmanagedType.IDispatch)] ref object oForm, [Out, In, MarshalAs(UnmanagedType.IDispatch)] ref object oContainer, [In, Out, MarshalAs(UnmanagedType.Struct)] ref object x, [MarshalAs(UnmanagedType.Struct), In, Out] ref object y, [In] bool bPrintBoxOnTitles = false, [MarshalAs(UnmanagedType.BStr), In] string sTituloFrame = "");
		/// <summary>
		/// Interface marshaling returns a runtime callable wrapper already typed as
		/// CStatusImpressao, so no late binding is needed.
		/// </summary>
		[DispId(0x6003006b), MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		CStatusImpressao CreateStatusImpressao();
		[DispId(0x60030073), MethodImpl(MethodImplOptions.InternalCall)]
		void ExcluirArquivos();
		/// <summary>
		/// Same parameters as WriteBox except for a trailing bool that defaults to false.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030076)]
		void WriteBox3([In, MarshalAs(UnmanagedType.Struct)] object X1, [MarshalAs(UnmanagedType.Struct), In] object Y1, [MarshalAs(UnmanagedType.Struct), In, Out, Optional] ref object fWBox, [Optional, In, Out, MarshalAs(UnmanagedType.Struct)] ref object fHBox, [DefaultParameterValue(0), MarshalAs(UnmanagedType.Struct), In, Optional] object vCor, [In] bool bSelecionado = false);
	}
}
