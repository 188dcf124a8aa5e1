/*
 * Declares a COM interface whose members are all InternalCall, so the runtime forwards every call
 * to the external COM object behind it rather than to managed code. Strings cross as BSTRs and
 * parameters typed object as VARIANTs. Arrays cross as SAFEARRAYs, IDispatch-marshaled parameters
 * as automation objects, and some enums come from the VBA namespace. The interface declares no
 * fields, so no state is kept on the managed side; a caller gets an instance from COM and calls
 * its members directly.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
using VBA;

namespace ObveTra
{
	/// <summary>
	/// The GUID must equal the interface ID the component registers, or casting a COM object to
	/// this interface throws an InvalidCastException. With no InterfaceType attribute the interface
	/// is treated as dual, so calls bind through vtable slots in declaration order: inserting,
	/// removing or reordering members shifts every later slot. TypeLibType(16) is the
	/// TypeLibTypeFlags.FHidden flag.
	/// </summary>
	[ComImport]
	[Guid("A9893DF9-B895-11D7-AE48-0040A70482AC")]
	[TypeLibType(16)]
	public interface CFunGen___v4
	{
		/// <summary>
		/// The default of true for bTudoMinuscAntes is compiled into each C# call site that omits
		/// it, not applied by the component.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809345)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string FCase([In][MarshalAs(UnmanagedType.BStr)] string sTexto, [In] bool bTudoMinuscAntes = true);

		/// <summary>
		/// vSeculo is an Optional VARIANT passed by reference, so a value the component writes into
		/// it replaces the caller's variable.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809346)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string ForDcob([In][MarshalAs(UnmanagedType.Struct)] object Data, [Optional][In][Out][MarshalAs(UnmanagedType.Struct)] ref object vSeculo);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809347)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string ForData([In][MarshalAs(UnmanagedType.Struct)] object sData, [In] bool bSemBarras = false);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809348)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string ForHora([In][MarshalAs(UnmanagedType.Struct)] object Hora, [In] bool NoSeconds = false);

		/// <summary>
		/// An omitted sStrReplace is sent as an empty-string VARIANT, so leaving it out and passing
		/// "" make the same call.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809349)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string StrTran([In][MarshalAs(UnmanagedType.Struct)] object sStrInicial, [In][MarshalAs(UnmanagedType.Struct)] object sStrSearch, [Optional][DefaultParameterValue("")][In][MarshalAs(UnmanagedType.Struct)] object sStrReplace);

		/// <summary>
		/// b1Let is passed by reference with a default of false; a caller that supplies a variable
		/// sees any change the component makes to it.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809350)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string FormataTexto([In][MarshalAs(UnmanagedType.BStr)] string sTexto, [Optional][DefaultParameterValue(false)][In][Out] ref bool b1Let);

		[DispId(1610809351)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void SetaTituloAvisos([In][MarshalAs(UnmanagedType.BStr)] string sTitulo);

		[DispId(1610809352)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void Aviso([In][MarshalAs(UnmanagedType.BStr)] string pMsg, [Optional][In][MarshalAs(UnmanagedType.Struct)] object oControl);

		/// <summary>
		/// oERRO crosses as an IDispatch pointer in both directions, so the reference the caller
		/// holds can be replaced by the call.
		/// </summary>
		[DispId(1610809353)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void SalvaErro([In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object oERRO);

		/// <summary>
		/// IDispatchConstant makes an omitted oERRO arrive as a VARIANT holding a null IDispatch
		/// instead of a missing-argument value.
		/// </summary>
		[DispId(1610809354)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void TrataErro([In][MarshalAs(UnmanagedType.BStr)] string sRotina, [Optional][In][MarshalAs(UnmanagedType.IDispatch)][IDispatchConstant] object oERRO, [In][MarshalAs(UnmanagedType.BStr)] string sTitulo = "");

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809355)]
		void GravaLog([In][MarshalAs(UnmanagedType.Struct)] object sRotina, [MarshalAs(UnmanagedType.IDispatch)][In] object oERRO);

		/// <summary>
		/// The return width must match the COM signature: this method returns a 16-bit short, while
		/// CalculaDigito11 returns a byte.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809356)]
		short CalculaDigito10([In][MarshalAs(UnmanagedType.Struct)] object Numero);

		/// <summary>
		/// The result is a VARIANT, so its runtime type depends on what the component puts in it,
		/// and callers must check or convert it.
		/// </summary>
		[DispId(1610809357)]
		[return: MarshalAs(UnmanagedType.Struct)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		object TiraMascara([In][MarshalAs(UnmanagedType.Struct)] object sValor, [Optional][DefaultParameterValue(true)][In] bool bNumerico, [Optional][In][MarshalAs(UnmanagedType.BStr)] string sMask);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809358)]
		[return: MarshalAs(UnmanagedType.Struct)]
		object NomeDoMes([In][MarshalAs(UnmanagedType.Struct)] object iMes);

		/// <summary>
		/// aElementos is a SAFEARRAY passed by reference: the managed array's element type and rank
		/// must be ones the component accepts, and the call may replace the array.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809359)]
		void AdicionaListView([In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object lvwLista, [In][Out] ref Array aElementos, [Optional][In][Out][MarshalAs(UnmanagedType.Struct)] ref object Key, [Optional][In][Out][MarshalAs(UnmanagedType.Struct)] ref object Tag, [Optional][In][Out][MarshalAs(UnmanagedType.Struct)] ref object Icon);

		/// <summary>
		/// iIndice defaults to 0, bMontaStatus to false, and the two text arguments to "item" and
		/// "itens"; C# fills these in at the call site when the caller omits them.
		/// </summary>
		[DispId(1610809360)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void AdicionaListView2([In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object lvwLista, [In][Out] ref Array aElementos, [Optional][DefaultParameterValue((short)0)][In][Out] ref short iIndice, [Optional][In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object fForm, [In] bool bMontaStatus = false, [In][MarshalAs(UnmanagedType.BStr)] string s1ocor = "item", [In][MarshalAs(UnmanagedType.BStr)] string sVariasOcor = "itens");

		[DispId(1610809361)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Struct)]
		object NomeGenerico([In][MarshalAs(UnmanagedType.Struct)] object txt);

		[DispId(1610809362)]
		[return: MarshalAs(UnmanagedType.Struct)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		object FileVersion([In][MarshalAs(UnmanagedType.BStr)] string sArq, [Optional][In][Out][MarshalAs(UnmanagedType.BStr)] ref string sNomeProduto);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809363)]
		void SetaReadOnlyForm([In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object oForm);

		/// <summary>
		/// This read-only property uses a separate DispId range from the methods. It returns the
		/// CSysCom pointer marshaled as an interface rather than as IDispatch.
		/// </summary>
		[DispId(1745027072)]
		CSysCom pSysComInterno
		{
			[DispId(1745027072)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
		}

		[DispId(1610809364)]
		[return: MarshalAs(UnmanagedType.Struct)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		object FileDescription([In][MarshalAs(UnmanagedType.BStr)] string sArq);

		/// <summary>
		/// For the omitted Optional VARIANT vTitulo, C# passes Type.Missing, which the component
		/// receives as a missing argument. An omitted Botoes is sent as the enum's zero value.
		/// </summary>
		[DispId(1610809365)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		VbMsgBoxResult MsgBox([In][MarshalAs(UnmanagedType.Struct)] object vMensagem, [Optional][In] VbMsgBoxStyle Botoes, [Optional][In][MarshalAs(UnmanagedType.Struct)] object vTitulo);

		[DispId(1610809366)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void TrataErro2([In][MarshalAs(UnmanagedType.BStr)] string sRotina, [In][MarshalAs(UnmanagedType.Struct)] object vCodErro, [In][MarshalAs(UnmanagedType.Struct)] object vDescrErro, [In][MarshalAs(UnmanagedType.Struct)] object vOrigErro, [In][MarshalAs(UnmanagedType.BStr)] string sTituloJanela = "");

		/// <summary>
		/// The week settings default to vbSunday and vbFirstJan1. Formato is an Optional VARIANT
		/// without a default.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809367)]
		[return: MarshalAs(UnmanagedType.Struct)]
		object Format([In][MarshalAs(UnmanagedType.Struct)] object Expressao, [Optional][In][MarshalAs(UnmanagedType.Struct)] object Formato, [In] VbDayOfWeek PrimeiroDiaDaSemana = VbDayOfWeek.vbSunday, [In] VbFirstWeekOfYear PrimeiraSemanaDoAno = VbFirstWeekOfYear.vbFirstJan1);

		/// <summary>
		/// The three BSTR parameters are passed by reference, so the component's values replace the
		/// caller's strings after the call.
		/// </summary>
		[DispId(1610809368)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void FileInformation([In][MarshalAs(UnmanagedType.BStr)] string sArq, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string sVersao, [MarshalAs(UnmanagedType.BStr)][In][Out] ref string sNomeProduto, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string sDescricao);

		[DispId(1610809370)]
		[return: MarshalAs(UnmanagedType.IDispatch)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		object CreateCAutoModulosOffLine();

		[DispId(1610809375)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void SetaImpressoraSistema([In][MarshalAs(UnmanagedType.BStr)] string sDeviceName, [In][MarshalAs(UnmanagedType.BStr)] string sDriverName, [In][MarshalAs(UnmanagedType.BStr)] string sPort);

		/// <summary>
		/// pPrinterDevice, pPrinterDriver and pPrinterPort are get-only; this interface offers no
		/// setter for them.
		/// </summary>
		[DispId(1745027101)]
		string pPrinterDevice
		{
			[DispId(1745027101)]
			[return: MarshalAs(UnmanagedType.BStr)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			get;
		}

		[DispId(1745027100)]
		string pPrinterDriver
		{
			[DispId(1745027100)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			[return: MarshalAs(UnmanagedType.BStr)]
			get;
		}

		[DispId(1745027099)]
		string pPrinterPort
		{
			[DispId(1745027099)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			[return: MarshalAs(UnmanagedType.BStr)]
			get;
		}

		[DispId(1610809376)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void GravaLog2([In][MarshalAs(UnmanagedType.BStr)] string sRotina, [In][MarshalAs(UnmanagedType.Struct)] object vCodErro, [In][MarshalAs(UnmanagedType.Struct)] object vDescrErro, [In][MarshalAs(UnmanagedType.Struct)] object vOrigErro);

		[DispId(1610809378)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		bool CarregaDGID109();

		/// <summary>
		/// The return is a single byte, unlike the short returned by CalculaDigito10.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809379)]
		byte CalculaDigito11([In][MarshalAs(UnmanagedType.Struct)] object Numero);

		[DispId(1610809383)]
		[return: MarshalAs(UnmanagedType.IDispatch)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		object RetornaUserControl([In][MarshalAs(UnmanagedType.Struct)] object oUser);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809387)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string FormataProtocolo([In][MarshalAs(UnmanagedType.Struct)] object vTipoProtocolo, [In][MarshalAs(UnmanagedType.Struct)] object vNroProtocolo, [In] bool bTituloComNumero = true);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809388)]
		void AbrirPaginaInternet([In][MarshalAs(UnmanagedType.BStr)] string sEndereco, [In] bool bFontUnderline = true);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809390)]
		bool SendMail([In][MarshalAs(UnmanagedType.BStr)] string sWindow, [In][MarshalAs(UnmanagedType.BStr)] string sAssunto, [In][MarshalAs(UnmanagedType.BStr)] string sMsg);

		/// <summary>
		/// The three outputs are Optional ref parameters, so a caller that passes variables gets
		/// back whatever the component writes into them.
		/// </summary>
		[DispId(1610809392)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		verWin VersaoWindows([In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string sNro, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string sNome, [Optional][In][Out] ref int lPlataforma);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809395)]
		void ImprimirRTF([In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object oRichTextBox);

		[DispId(1610809398)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void ImprimirPicture([In][MarshalAs(UnmanagedType.IDispatch)] object Pic);

		[DispId(1610809399)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		bool Zipar([In][MarshalAs(UnmanagedType.BStr)] string sArquivoZip, [In][Out] ref Array sArquivos);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809401)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string ForDCompCob([In][MarshalAs(UnmanagedType.Struct)] object DataCompet);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809402)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string ForCompetencia([In][MarshalAs(UnmanagedType.Struct)] object sDataCompet, [In] bool bSemBarras = false);

		/// <summary>
		/// The SAFEARRAY comes back as a System.Array whose element type is set by the component,
		/// so callers must check it before casting.
		/// </summary>
		[DispId(1610809405)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		Array DecodeBase64([In][MarshalAs(UnmanagedType.BStr)] string iStrbase64);

		/// <summary>
		/// bytImagem is passed by reference as a SAFEARRAY, so the caller's array variable can be
		/// replaced by the call.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809406)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string EncodeBase64([In][Out] ref Array bytImagem);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809409)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string XMLToText([In][MarshalAs(UnmanagedType.BStr)] string sXML);
	}
}
