/*
 * Declares a hidden COM interface that managed code uses to call an external COM object; it has no
 * managed implementation. Every member is InternalCall, so each call crosses the COM boundary
 * instead of running C# code. Values travel as VARIANTs (object marked UnmanagedType.Struct),
 * BSTRs, IDispatch pointers, shorts, floats and bools. Many position and size arguments are passed
 * by ref, so the object can write new values back into the caller's variables.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
namespace ObveTra
{
	/// <summary>
	/// There is no InterfaceType attribute, so the runtime treats this as a dual interface and
	/// binds calls to vtable slots in declaration order. Reordering, inserting or removing any
	/// member, including a getter or setter, shifts every later slot and sends calls to the wrong
	/// native method.
	/// </summary>
	[ComImport]
	[Guid("72DB8B78-5714-4BBB-97D4-BCACE348431A")]
	[TypeLibType(TypeLibTypeFlags.FHidden)]
	public interface CPreview___v14
	{
		/// <summary>
		/// DispIds matter only to late-bound IDispatch callers; calls made through this interface
		/// use the vtable slot.
		/// </summary>
		[DispId(1745027085)]
		short PageTotal
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027085)]
			get;
		}

		/// <summary>
		/// The result is a runtime callable wrapper over an IDispatch pointer, so its members are
		/// reached late-bound (dynamic or reflection) unless it is cast to a known interface.
		/// </summary>
		[DispId(1745027084)]
		object ObjImpressao
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027084)]
			[return: MarshalAs(UnmanagedType.IDispatch)]
			get;
		}

		[DispId(1745027083)]
		object Ycorrente
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027083)]
			[return: MarshalAs(UnmanagedType.Struct)]
			get;
		}

		/// <summary>
		/// This getter and the three margin getters below return VARIANTs in the same way as
		/// Ycorrente.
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
		/// The enum crosses the boundary as its underlying integer; [param: In] makes the setter's
		/// value one-way.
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
		/// In COM interop a bool defaults to VARIANT_BOOL, a 2-byte value where true is -1, and the
		/// runtime converts it both ways.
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

		[DispId(1745027072)]
		float AlturaLinhaPadrao
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027072)]
			get;
		}

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809360)]
		void WriteNewPage();

		/// <summary>
		/// Without PreserveSig, a failing HRESULT throws COMException, and the bool shown is the
		/// native [out, retval] value, so false means the call itself succeeded.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809361)]
		bool WriteEndDoc();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809362)]
		void WriteKillDoc();

		/// <summary>
		/// Pic must be a COM object exposing IDispatch. If the caller omits w or h, C# passes
		/// Type.Missing, which arrives as a VARIANT the object can recognise as an absent argument.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809363)]
		void WritePicture([In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object Pic, [In][Out] ref float X1, [In][Out] ref float Y1, [MarshalAs(UnmanagedType.Struct)][Optional][In] object w, [MarshalAs(UnmanagedType.Struct)][Optional][In] object h);

		/// <summary>
		/// If the caller omits QtdLinhas, C# boxes (short)1 and passes it as a VT_I2. Omitting a
		/// ref argument is allowed only on COM interop calls: the compiler then uses a temporary,
		/// so any value the object writes back is discarded.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809364)]
		[return: MarshalAs(UnmanagedType.Struct)]
		object VerificaSaltoProximaLinha([MarshalAs(UnmanagedType.Struct)][In] object Y1, [MarshalAs(UnmanagedType.Struct)][In][Out][Optional][DefaultParameterValue((short)1)] ref object QtdLinhas);

		/// <summary>
		/// This has the same shape as VerificaSaltoProximaLinha: Y1 goes in by value and the answer
		/// comes back as a fresh VARIANT.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809365)]
		[return: MarshalAs(UnmanagedType.Struct)]
		object ProximaLinha([MarshalAs(UnmanagedType.Struct)][In] object Y1, [MarshalAs(UnmanagedType.Struct)][In][Out][Optional][DefaultParameterValue((short)1)] ref object QtdLinhas);

		/// <summary>
		/// OutPutText goes as a BSTR in both directions, so after the call the caller's string
		/// variable may point to a different string. X1 and x2 are one-way; only Y1 can come back
		/// changed.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809366)]
		void WriteCenter([MarshalAs(UnmanagedType.BStr)][In][Out] ref string OutPutText, [MarshalAs(UnmanagedType.Struct)][In] object X1, [MarshalAs(UnmanagedType.Struct)][In][Out] ref object Y1, [MarshalAs(UnmanagedType.Struct)][In] object x2);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809367)]
		void WriteRight([MarshalAs(UnmanagedType.BStr)][In][Out] ref string OutPutText, [MarshalAs(UnmanagedType.Struct)][In] object X1, [MarshalAs(UnmanagedType.Struct)][In][Out] ref object Y1, [MarshalAs(UnmanagedType.Struct)][In] object w);

		/// <summary>
		/// Unlike WriteCenter, the text is a VARIANT, so numbers and strings can be passed without
		/// conversion. Both coordinates are ref and may be updated.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809368)]
		void WriteLeft([MarshalAs(UnmanagedType.Struct)][In] object sText, [MarshalAs(UnmanagedType.Struct)][In][Out] ref object x, [MarshalAs(UnmanagedType.Struct)][In][Out] ref object y);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809369)]
		void WriteHachura([MarshalAs(UnmanagedType.Struct)][In] object x, [MarshalAs(UnmanagedType.Struct)][In] object y, [MarshalAs(UnmanagedType.Struct)][In][Out][Optional][DefaultParameterValue((short)1)] ref object iQtdLinhas);

		/// <summary>
		/// x2 and y2 have no default, so omitting them sends Type.Missing. Omitting vCor boxes the
		/// int 0 as a VT_I4.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809370)]
		void WriteLine([MarshalAs(UnmanagedType.Struct)][In][Out] ref object X1, [MarshalAs(UnmanagedType.Struct)][In][Out] ref object Y1, [MarshalAs(UnmanagedType.Struct)][In][Optional] object x2, [MarshalAs(UnmanagedType.Struct)][In][Optional] object y2, [MarshalAs(UnmanagedType.Struct)][In][Optional][DefaultParameterValue(0)] object vCor);

		/// <summary>
		/// fWBox and fHBox are optional ref VARIANTs. When they are omitted, the compiler supplies
		/// Type.Missing in a temporary, and any size the object writes back is lost.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809371)]
		void WriteBox([MarshalAs(UnmanagedType.Struct)][In] object X1, [MarshalAs(UnmanagedType.Struct)][In] object Y1, [MarshalAs(UnmanagedType.Struct)][In][Out][Optional] ref object fWBox, [MarshalAs(UnmanagedType.Struct)][In][Out][Optional] ref object fHBox, [MarshalAs(UnmanagedType.Struct)][In][Optional][DefaultParameterValue(0)] object vCor);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809372)]
		[return: MarshalAs(UnmanagedType.Struct)]
		object CalculaOrientacao([MarshalAs(UnmanagedType.Struct)][In] object vWidth);

		/// <summary>
		/// vTotPage defaults to a boxed (short)0; the printer name is a one-way BSTR.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809373)]
		void InicializaManual([In] bool bPreview, [MarshalAs(UnmanagedType.Struct)][In][Optional][DefaultParameterValue((short)0)] object vTotPage, [MarshalAs(UnmanagedType.BStr)][In] string sPrinterDeviceName = "");

		/// <summary>
		/// C#-style defaults (= false) and DefaultParameterValue compile the same way, so a bare
		/// Inicializa(true) sends (short)1, (short)0, "Verdana" as VT_BSTR, (short)8, three false
		/// flags and an empty BSTR. Named arguments let a caller set one later option without
		/// repeating the earlier ones.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809374)]
		void Inicializa([In] bool bPreview, [MarshalAs(UnmanagedType.Struct)][In][Optional][DefaultParameterValue((short)1)] object vOrientacao, [MarshalAs(UnmanagedType.Struct)][In][Optional][DefaultParameterValue((short)0)] object vTotPage, [MarshalAs(UnmanagedType.Struct)][In][Optional][DefaultParameterValue("Verdana")] object vFontName, [MarshalAs(UnmanagedType.Struct)][In][Optional][DefaultParameterValue((short)8)] object vFontSize, [In] bool vFontBold = false, [In] bool vFontItalic = false, [In] bool vFontUnderLine = false, [MarshalAs(UnmanagedType.BStr)][In] string sNulo = "");

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809375)]
		void SetFontBold([In] bool bValor);

		/// <summary>
		/// oForm and oContainer are passed as IDispatch by ref, so the object may replace the
		/// references held in the caller's variables. The coordinates x and y can also be written
		/// back.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809381)]
		void WriteControls([In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object oForm, [In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object oContainer, [MarshalAs(UnmanagedType.Struct)][In][Out] ref object x, [MarshalAs(UnmanagedType.Struct)][In][Out] ref object y, [In] bool bPrintBoxOnTitles = false, [MarshalAs(UnmanagedType.BStr)][In] string sTituloFrame = "");

		[DispId(1745027105)]
		string Titulo
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027105)]
			[return: MarshalAs(UnmanagedType.BStr)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027105)]
			[param: In]
			[param: MarshalAs(UnmanagedType.BStr)]
			set;
		}

		[DispId(1745027104)]
		string SubTitulo
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027104)]
			[return: MarshalAs(UnmanagedType.BStr)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027104)]
			[param: In]
			[param: MarshalAs(UnmanagedType.BStr)]
			set;
		}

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
		/// iAlign uses the AlignmentConstants enum from the VBRUN interop types. vFontSize has no
		/// default and becomes Type.Missing when omitted, while the optional bools without defaults
		/// are sent as false.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809385)]
		void WriteMultiLineText([MarshalAs(UnmanagedType.BStr)][In] string sText, [MarshalAs(UnmanagedType.Struct)][In] object vLeft, [MarshalAs(UnmanagedType.Struct)][In] object vWidth, [MarshalAs(UnmanagedType.Struct)][In][Out] ref object y, [In] VBRUN.AlignmentConstants iAlign, [MarshalAs(UnmanagedType.Struct)][In][Optional][DefaultParameterValue("")] object vFontName, [MarshalAs(UnmanagedType.Struct)][In][Optional] object vFontSize, [In][Optional] bool bFontBold, [In][Optional] bool bFontItalic, [In] bool bWordWraper = false);

		[DispId(1745027114)]
		short NroPagina
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027114)]
			get;
		}

		/// <summary>
		/// With no arguments this sends "Verdana", (short)8, five false flags and a boxed 0 for
		/// vCorFonte.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809390)]
		void AjustaFont([In][Optional][DefaultParameterValue("Verdana")] [MarshalAs(UnmanagedType.Struct)] object vFontName, [In][Optional][DefaultParameterValue((short)8)] [MarshalAs(UnmanagedType.Struct)] object vFontSize, [In][Optional][DefaultParameterValue(false)] bool vFontBold, [In][Optional][DefaultParameterValue(false)] bool vFontItalic, [In][Optional][DefaultParameterValue(false)] bool vFontUnderLine, [In][Optional][DefaultParameterValue(false)] bool bNaoTentarArialNoErro, [In] [Optional] [DefaultParameterValue(0)] [MarshalAs(UnmanagedType.Struct)] object vCorFonte);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809391)]
		void AjustaFontInicial();

		[DispId(1745027120)]
		short PaginaAtual
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027120)]
			get;
		}

		/// <summary>
		/// The argument is a 16-bit short, so an int variable needs an explicit cast; for example,
		/// (short)40000 wraps to -25536.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809396)]
		void SetaPagina([In] short iNroPagina);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809397)]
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

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809406)]
		void EnviarParaImpressora();

		/// <summary>
		/// The width comes back as a 4-byte float straight from the native call; TextHeight below
		/// works the same way.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809414)]
		float TextWidth([MarshalAs(UnmanagedType.BStr)][In] string sTexto);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809415)]
		float TextHeight([MarshalAs(UnmanagedType.BStr)][In] string sTexto);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809423)]
		void WriteContadorPaginas([MarshalAs(UnmanagedType.Struct)][In] object y);

		/// <summary>
		/// If FromScale is omitted, Type.Missing is sent, so the object receives an absent-argument
		/// VARIANT, not zero.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809431)]
		float ScaleX([In] float Width, [MarshalAs(UnmanagedType.Struct)][Optional][In] object FromScale);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809432)]
		float ScaleY([In] float Height, [MarshalAs(UnmanagedType.Struct)][Optional][In] object FromScale);

		/// <summary>
		/// There are twelve parameters, nine of them optional. Named arguments such as vFontBold:
		/// true avoid counting positions, and x and y are the only values that can come back
		/// changed.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809435)]
		void WriteText([MarshalAs(UnmanagedType.Struct)][In] object sText, [MarshalAs(UnmanagedType.Struct)][In][Out] ref object x, [MarshalAs(UnmanagedType.Struct)][In][Out] ref object y, [MarshalAs(UnmanagedType.Struct)][In][Optional] object x2, [In][Optional][DefaultParameterValue(VBRUN.AlignmentConstants.vbLeftJustify)] VBRUN.AlignmentConstants iAlinhamento, [MarshalAs(UnmanagedType.Struct)][In][Optional][DefaultParameterValue("")] object vFontName, [MarshalAs(UnmanagedType.Struct)][In][Optional][DefaultParameterValue((short)8)] object vFontSize, [In][Optional][DefaultParameterValue(false)] bool vFontBold, [In][Optional][DefaultParameterValue(false)] bool vFontItalic, [In][Optional][DefaultParameterValue(false)] bool vFontUnderLine, [In][Optional][DefaultParameterValue(false)] bool bNaoTentarArialNoErro, [In] [Optional] [DefaultParameterValue(0)] [MarshalAs(UnmanagedType.Struct)] object vCorFonte);

		/// <summary>
		/// Both corners go in by value, so nothing is written back, unlike WriteBox, whose width
		/// and height are ref.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809436)]
		void WriteBox2([MarshalAs(UnmanagedType.Struct)][In] object X1, [MarshalAs(UnmanagedType.Struct)][In] object Y1, [MarshalAs(UnmanagedType.Struct)][In] object x2, [MarshalAs(UnmanagedType.Struct)][In] object y2, [MarshalAs(UnmanagedType.Struct)][In][Optional][DefaultParameterValue(0)] object vCor, [In] bool bHachurado = false);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809442)]
		void SetaNroCopias([In] short iCopias);

		/// <summary>
		/// The parameters match WriteControls, but this version also returns the native
		/// VARIANT_BOOL result as a bool.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809446)]
		bool WriteControls2([In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object oForm, [In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object oContainer, [MarshalAs(UnmanagedType.Struct)][In][Out] ref object x, [MarshalAs(UnmanagedType.Struct)][In][Out] ref object y, [In] bool bPrintBoxOnTitles = false, [MarshalAs(UnmanagedType.BStr)][In] string sTituloFrame = "");

		/// <summary>
		/// The returned interface pointer is wrapped as a CStatusImpressao runtime callable
		/// wrapper, and calls on it follow that interface's own slot order.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809451)]
		[return: MarshalAs(UnmanagedType.Interface)]
		CStatusImpressao CreateStatusImpressao();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809459)]
		void ExcluirArquivos();

		/// <summary>
		/// The parameters follow WriteBox, including the ref width and height, with one extra
		/// one-way bool at the end.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809462)]
		void WriteBox3([MarshalAs(UnmanagedType.Struct)][In] object X1, [MarshalAs(UnmanagedType.Struct)][In] object Y1, [MarshalAs(UnmanagedType.Struct)][In][Out][Optional] ref object fWBox, [MarshalAs(UnmanagedType.Struct)][In][Out][Optional] ref object fHBox, [MarshalAs(UnmanagedType.Struct)][In][Optional][DefaultParameterValue(0)] object vCor, [In] bool bSelecionado = false);
	}
}
