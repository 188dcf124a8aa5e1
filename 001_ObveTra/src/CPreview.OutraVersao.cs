/*
 * Declares, for .NET callers, a COM interface whose implementation lives in a separate COM object,
 * so no managed code runs here. Each member is InternalCall with a fixed DispId, so a call on a
 * runtime-callable wrapper is forwarded through COM interop to that object. Many coordinates,
 * sizes and font values travel as VARIANTs (object marshaled as Struct) and text as BSTRs.
 * Parameters marked In and Out are copied back after the call, so callers should expect those
 * variables to hold whatever the COM side left in them.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
using ObveTra;
using VBRUN;

namespace ObveTra
{
	/// <summary>
	/// The Guid must equal the interface ID in the type library. 4304 is the TypeLibTypeFlags set
	/// FHidden, FDual, FNonExtensible and FDispatchable. Because the interface is dual, calls can
	/// go through the vtable, so member declaration order as well as each DispId must stay in step
	/// with the type library, or calls reach the wrong method.
	/// </summary>
	[Guid("0C1A204A-C8B8-469A-AE15-2E635887F4B5")]
	[ComImport]
	[TypeLibType(4304)]
	public interface _CPreview
	{
		/// <summary>
		/// Takes and returns nothing, so any effect lives in state held inside the COM object.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809360)]
		void WriteNewPage();

		/// <summary>
		/// On a COM interface method the bool result is marshaled as a VARIANT_BOOL by default.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809361)]
		bool WriteEndDoc();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809362)]
		void WriteKillDoc();

		/// <summary>
		/// Pic must expose IDispatch, and because it is ref the wrapper may hand back a different
		/// reference. X1 and Y1 are plain floats here, unlike the VARIANT coordinates elsewhere.
		/// Omitting w or h passes Type.Missing, which reaches COM as a missing-parameter VARIANT.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809363)]
		void WritePicture([In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object Pic, [In][Out] ref float X1, [In][Out] ref float Y1, [In][Optional][MarshalAs(UnmanagedType.Struct)] object w, [In][Optional][MarshalAs(UnmanagedType.Struct)] object h);

		/// <summary>
		/// The result is a VARIANT, so it arrives as a boxed value whose type the COM side chooses
		/// and the caller must convert. An omitted QtdLinhas becomes a boxed short 1, a 16-bit
		/// VARIANT.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809364)]
		[return: MarshalAs(UnmanagedType.Struct)]
		object VerificaSaltoProximaLinha([In][MarshalAs(UnmanagedType.Struct)] object Y1, [Out][In][Optional][DefaultParameterValue((short)1)][MarshalAs(UnmanagedType.Struct)] ref object QtdLinhas);

		/// <summary>
		/// Same parameter and return shape as the method above, including the boxed short 1
		/// default.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809365)]
		[return: MarshalAs(UnmanagedType.Struct)]
		object ProximaLinha([In][MarshalAs(UnmanagedType.Struct)] object Y1, [Out][In][Optional][DefaultParameterValue((short)1)][MarshalAs(UnmanagedType.Struct)] ref object QtdLinhas);

		/// <summary>
		/// The text is a ref BSTR and Y1 a ref VARIANT, so both may come back changed, while X1 and
		/// x2 go in by value only.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809366)]
		void WriteCenter([Out][In][MarshalAs(UnmanagedType.BStr)] ref string OutPutText, [In][MarshalAs(UnmanagedType.Struct)] object X1, [Out][In][MarshalAs(UnmanagedType.Struct)] ref object Y1, [In][MarshalAs(UnmanagedType.Struct)] object x2);

		/// <summary>
		/// Same shape as WriteCenter, except the last by-value VARIANT is w rather than x2.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809367)]
		void WriteRight([Out][In][MarshalAs(UnmanagedType.BStr)] ref string OutPutText, [In][MarshalAs(UnmanagedType.Struct)] object X1, [Out][In][MarshalAs(UnmanagedType.Struct)] ref object Y1, [In][MarshalAs(UnmanagedType.Struct)] object w);

		/// <summary>
		/// The text is a VARIANT rather than a BSTR, so the marshaler accepts any boxed value. The
		/// COM side decides how to render it.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809368)]
		void WriteLeft([In][MarshalAs(UnmanagedType.Struct)] object sText, [Out][In][MarshalAs(UnmanagedType.Struct)] ref object x, [Out][In][MarshalAs(UnmanagedType.Struct)] ref object y);

		/// <summary>
		/// Only iQtdLinhas is passed back; an omitted value becomes a boxed short 1.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809369)]
		void WriteHachura([In][MarshalAs(UnmanagedType.Struct)] object x, [In][MarshalAs(UnmanagedType.Struct)] object y, [Out][In][Optional][DefaultParameterValue((short)1)][MarshalAs(UnmanagedType.Struct)] ref object iQtdLinhas);

		/// <summary>
		/// vCor defaults to an int 0, which marshals as a 32-bit VARIANT, not the 16-bit one the
		/// short defaults produce.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809370)]
		void WriteLine([Out][In][MarshalAs(UnmanagedType.Struct)] ref object X1, [Out][In][MarshalAs(UnmanagedType.Struct)] ref object Y1, [In][Optional][MarshalAs(UnmanagedType.Struct)] object x2, [In][Optional][MarshalAs(UnmanagedType.Struct)] object y2, [In][Optional][DefaultParameterValue(0)][MarshalAs(UnmanagedType.Struct)] object vCor);

		/// <summary>
		/// fWBox and fHBox are optional yet ref, so an omitted one is sent as Type.Missing and
		/// nothing is copied back to the caller.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809371)]
		void WriteBox([In][MarshalAs(UnmanagedType.Struct)] object X1, [In][MarshalAs(UnmanagedType.Struct)] object Y1, [In][Out][Optional][MarshalAs(UnmanagedType.Struct)] ref object fWBox, [In][Out][Optional][MarshalAs(UnmanagedType.Struct)] ref object fHBox, [In][Optional][DefaultParameterValue(0)][MarshalAs(UnmanagedType.Struct)] object vCor);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809372)]
		[return: MarshalAs(UnmanagedType.Struct)]
		object CalculaOrientacao([In][MarshalAs(UnmanagedType.Struct)] object vWidth);

		/// <summary>
		/// An omitted sPrinterDeviceName is sent as an empty BSTR, not as a missing parameter.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809373)]
		void InicializaManual([In] bool bPreview, [In][Optional][DefaultParameterValue((short)0)][MarshalAs(UnmanagedType.Struct)] object vTotPage, [In][MarshalAs(UnmanagedType.BStr)] string sPrinterDeviceName = "");

		/// <summary>
		/// vFontName defaults to the boxed string "Verdana" and vFontSize to a boxed short 8. The
		/// three font flags default to false, and sNulo to an empty BSTR.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809374)]
		void Inicializa([In] bool bPreview, [In][Optional][DefaultParameterValue((short)1)][MarshalAs(UnmanagedType.Struct)] object vOrientacao, [In][Optional][DefaultParameterValue((short)0)][MarshalAs(UnmanagedType.Struct)] object vTotPage, [In][Optional][DefaultParameterValue("Verdana")][MarshalAs(UnmanagedType.Struct)] object vFontName, [In][Optional][DefaultParameterValue((short)8)][MarshalAs(UnmanagedType.Struct)] object vFontSize, [In] bool vFontBold = false, [In] bool vFontItalic = false, [In] bool vFontUnderLine = false, [In][MarshalAs(UnmanagedType.BStr)] string sNulo = "");

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809375)]
		void SetFontBold([In] bool bValor);

		/// <summary>
		/// oForm and oContainer must expose IDispatch and are ref, so the wrapper may return
		/// replaced references along with updated x and y.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809381)]
		void WriteControls([In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object oForm, [In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object oContainer, [In][Out][MarshalAs(UnmanagedType.Struct)] ref object x, [In][Out][MarshalAs(UnmanagedType.Struct)] ref object y, [In] bool bPrintBoxOnTitles = false, [In][MarshalAs(UnmanagedType.BStr)] string sTituloFrame = "");

		/// <summary>
		/// iAlign is the VBRUN AlignmentConstants enum, marshaled as its underlying integer. Only y
		/// is passed back to the caller.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809385)]
		void WriteMultiLineText([In][MarshalAs(UnmanagedType.BStr)] string sText, [In][MarshalAs(UnmanagedType.Struct)] object vLeft, [In][MarshalAs(UnmanagedType.Struct)] object vWidth, [In][Out][MarshalAs(UnmanagedType.Struct)] ref object y, [In] AlignmentConstants iAlign, [In][Optional][DefaultParameterValue("")][MarshalAs(UnmanagedType.Struct)] object vFontName, [In][Optional][MarshalAs(UnmanagedType.Struct)] object vFontSize, [In][Optional] bool bFontBold, [In][Optional] bool bFontItalic, [In] bool bWordWraper = false);

		/// <summary>
		/// Every parameter is optional, so a call with no arguments sends "Verdana", a short 8,
		/// four false flags and an int 0.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809390)]
		void AjustaFont([In][Optional][DefaultParameterValue("Verdana")][MarshalAs(UnmanagedType.Struct)] object vFontName, [In][Optional][DefaultParameterValue((short)8)][MarshalAs(UnmanagedType.Struct)] object vFontSize, [In][Optional][DefaultParameterValue(false)] bool vFontBold, [In][Optional][DefaultParameterValue(false)] bool vFontItalic, [In][Optional][DefaultParameterValue(false)] bool vFontUnderLine, [In][Optional][DefaultParameterValue(false)] bool bNaoTentarArialNoErro, [In][Optional][DefaultParameterValue(0)][MarshalAs(UnmanagedType.Struct)] object vCorFonte);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809391)]
		void AjustaFontInicial();

		/// <summary>
		/// The page number is a 16-bit short, so values above 32767 cannot be passed.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809396)]
		void SetaPagina([In] short iNroPagina);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809397)]
		void DefineComoControleGrafico();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809406)]
		void EnviarParaImpressora();

		/// <summary>
		/// Returns a plain float measured by the COM object for the given BSTR.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809414)]
		float TextWidth([In][MarshalAs(UnmanagedType.BStr)] string sTexto);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809415)]
		float TextHeight([In][MarshalAs(UnmanagedType.BStr)] string sTexto);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809423)]
		void WriteContadorPaginas([In][MarshalAs(UnmanagedType.Struct)] object y);

		/// <summary>
		/// An omitted FromScale reaches COM as a missing-parameter VARIANT.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809431)]
		float ScaleX([In] float Width, [Optional][In][MarshalAs(UnmanagedType.Struct)] object FromScale);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809432)]
		float ScaleY([In] float Height, [Optional][In][MarshalAs(UnmanagedType.Struct)] object FromScale);

		/// <summary>
		/// Only x and y are copied back. iAlinhamento defaults to vbLeftJustify, vFontName to an
		/// empty string and vFontSize to a boxed short 8.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809435)]
		void WriteText([In][MarshalAs(UnmanagedType.Struct)] object sText, [Out][In][MarshalAs(UnmanagedType.Struct)] ref object x, [Out][In][MarshalAs(UnmanagedType.Struct)] ref object y, [Optional][In][MarshalAs(UnmanagedType.Struct)] object x2, [Optional][In][DefaultParameterValue(AlignmentConstants.vbLeftJustify)] AlignmentConstants iAlinhamento, [Optional][In][DefaultParameterValue("")][MarshalAs(UnmanagedType.Struct)] object vFontName, [Optional][In][DefaultParameterValue((short)8)][MarshalAs(UnmanagedType.Struct)] object vFontSize, [Optional][In][DefaultParameterValue(false)] bool vFontBold, [Optional][In][DefaultParameterValue(false)] bool vFontItalic, [Optional][In][DefaultParameterValue(false)] bool vFontUnderLine, [Optional][In][DefaultParameterValue(false)] bool bNaoTentarArialNoErro, [Optional][In][DefaultParameterValue(0)][MarshalAs(UnmanagedType.Struct)] object vCorFonte);

		/// <summary>
		/// Unlike WriteBox, all four coordinates are by-value VARIANTs and nothing is copied back.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809436)]
		void WriteBox2([In][MarshalAs(UnmanagedType.Struct)] object X1, [In][MarshalAs(UnmanagedType.Struct)] object Y1, [In][MarshalAs(UnmanagedType.Struct)] object x2, [In][MarshalAs(UnmanagedType.Struct)] object y2, [In][Optional][DefaultParameterValue(0)][MarshalAs(UnmanagedType.Struct)] object vCor, [In] bool bHachurado = false);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809442)]
		void SetaNroCopias([In] short iCopias);

		/// <summary>
		/// Takes the same parameters as WriteControls under its own DispId and also returns a
		/// VARIANT_BOOL.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809446)]
		bool WriteControls2([In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object oForm, [In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object oContainer, [In][Out][MarshalAs(UnmanagedType.Struct)] ref object x, [In][Out][MarshalAs(UnmanagedType.Struct)] ref object y, [In] bool bPrintBoxOnTitles = false, [In][MarshalAs(UnmanagedType.BStr)] string sTituloFrame = "");

		/// <summary>
		/// The returned interface pointer is wrapped by the runtime and exposed as
		/// CStatusImpressao.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809451)]
		[return: MarshalAs(UnmanagedType.Interface)]
		CStatusImpressao CreateStatusImpressao();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809459)]
		void ExcluirArquivos();

		/// <summary>
		/// Same parameter shape as WriteBox, with a trailing bool in place of the end of that list.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809462)]
		void WriteBox3([In][MarshalAs(UnmanagedType.Struct)] object X1, [In][MarshalAs(UnmanagedType.Struct)] object Y1, [In][Out][Optional][MarshalAs(UnmanagedType.Struct)] ref object fWBox, [In][Out][Optional][MarshalAs(UnmanagedType.Struct)] ref object fHBox, [In][Optional][DefaultParameterValue(0)][MarshalAs(UnmanagedType.Struct)] object vCor, [In] bool bSelecionado = false);
	}
}
