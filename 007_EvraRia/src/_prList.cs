/*
 * Declares the managed view of a COM dual interface for a list component, so .NET code can call
 * into a native implementation through a runtime-callable wrapper. Each member is an InternalCall
 * stub with a DispId: early-bound calls go through vtable slots in declaration order, and
 * late-bound callers use the dispatch ids. Properties appear as get_/set_ method pairs that share
 * one DispId rather than as C# properties, and most scalar setters take their value by ref.
 * Strings cross as BSTR, variants as VARIANT (UnmanagedType.Struct), objects as IDispatch and
 * colors as OLE_COLOR unsigned integers.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace EvraRia
{
	/// <summary>
	/// This is the interface IID. It must match the native type library, or QueryInterface on the
	/// wrapped object fails and casting the wrapper to this interface throws InvalidCastException.
	/// </summary>
	[Guid("80D1DBB7-72DE-4B01-A386-8F3720404878")]
	[TypeLibType(4304)]
	[ComImport]
	public interface _prList
	{
		/// <summary>
		/// -552 is the standard DISPID_ABOUTBOX id, which containers use to find an about-box entry
		/// point by dispatch id rather than by name.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(-552)]
		void About();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809395)]
		void Refresh();

		/// <summary>
		/// The getter and the setter below share DispId 1745027121; IDispatch tells them apart by
		/// invoke kind (property get versus property put), not by id.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[DispId(1745027121)]
		bool get_PodeCopiar();

		/// <summary>
		/// The value goes by ref, so C# callers must pass an assignable bool variable rather than a
		/// literal, and the native side is able to write back through it.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[DispId(1745027121)]
		void set_PodeCopiar([In][Out] ref bool p0);

		/// <summary>
		/// TypeLibFunc 1024 is FNonBrowsable: the accessor is hidden from property browsers but
		/// remains callable. Menu items are addressed by a tool-name BSTR key, and a null C# string
		/// marshals as a null BSTR.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[TypeLibFunc(1024)]
		[DispId(1745027115)]
		[SpecialName]
		bool get_ItemMenuEnabled([In][MarshalAs(UnmanagedType.BStr)] string sToolName);

		/// <summary>
		/// Following the COM property-put convention, the indexed setter takes the key first and
		/// the new value last; here the value goes by value, unlike the by-ref scalar setters.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[TypeLibFunc(1024)]
		[DispId(1745027115)]
		[SpecialName]
		void set_ItemMenuEnabled([In][MarshalAs(UnmanagedType.BStr)] string sToolName, [In] bool p1);

		/// <summary>
		/// This pair carries no FNonBrowsable flag, unlike the ItemMenuEnabled and ItemMenuVisible
		/// pairs around it, so browsers list it.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[DispId(1745027114)]
		bool get_ItemMenuSemPermissao([In][MarshalAs(UnmanagedType.BStr)] string sToolName);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[DispId(1745027114)]
		void set_ItemMenuSemPermissao([In][MarshalAs(UnmanagedType.BStr)] string sToolName, [In] bool p1);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[TypeLibFunc(1024)]
		[SpecialName]
		[DispId(1745027113)]
		bool get_ItemMenuVisible([In][MarshalAs(UnmanagedType.BStr)] string sToolName);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[TypeLibFunc(1024)]
		[SpecialName]
		[DispId(1745027113)]
		void set_ItemMenuVisible([In][MarshalAs(UnmanagedType.BStr)] string sToolName, [In] bool p1);

		/// <summary>
		/// The band object is marshalled as IDispatch by ref. A managed object passed here is
		/// exposed through a COM-callable wrapper, and the variable may hold a different reference
		/// after the call.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809396)]
		void SetaMenuPersonalizadoPorBand([In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object oBand);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809397)]
		void SetaMenuPersonalizadoPorArray([In][Out] ref Array vMenu);

		/// <summary>
		/// The SAFEARRAY is declared as VT_RECORD with PrItemMenuLista as the record type, so the
		/// array's elements must be that struct for the marshaller to build matching record data.
		/// Because it is by ref, the caller's variable can come back pointing at a replaced array.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809398)]
		void SetaMenuPersonalizado([In][Out][MarshalAs(UnmanagedType.SafeArray, SafeArraySubType = VarEnum.VT_RECORD, SafeArrayUserDefinedSubType = typeof(PrItemMenuLista))] ref Array vMenu);

		/// <summary>
		/// Takes the host application's menu object as IDispatch by ref, together with a caption
		/// BSTR for the entry.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809401)]
		void AdicionaMenuNaAplicacao([In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object oMenuAplicacao, [In][MarshalAs(UnmanagedType.BStr)] string sCaption);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809402)]
		void EscondeMenuNaAplicacao();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809403)]
		void MostraMenuNaAplicacao();

		/// <summary>
		/// Both counters return a 32-bit int, so counts above int.MaxValue cannot be reported.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809404)]
		int ContaItensChecados();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809405)]
		int ContaItensSelecionados();

		/// <summary>
		/// Results come back through two channels: the bool return value and the array passed by
		/// ref, which the native side can resize or replace.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809406)]
		bool RetornaIndicesSelecionados([In][Out] ref Array iIndices);

		/// <summary>
		/// Here the setter precedes its getter, the reverse of the earlier pairs. The order has to
		/// stay as written because it fixes the vtable slots.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[TypeLibFunc(1024)]
		[SpecialName]
		[DispId(1745027110)]
		void set_EnabledAtualizaStatus([In][Out] ref bool p0);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[TypeLibFunc(1024)]
		[SpecialName]
		[DispId(1745027110)]
		bool get_EnabledAtualizaStatus();

		/// <summary>
		/// A string passed by ref marshals as an in/out BSTR, so the caller's variable may hold a
		/// different string after the call.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[DispId(1745027109)]
		void set_BotaoCaption([In][Out][MarshalAs(UnmanagedType.BStr)] ref string p0);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[DispId(1745027109)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string get_BotaoCaption();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[DispId(1745027108)]
		void set_BotaoVisivel([In][Out] ref bool p0);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[DispId(1745027108)]
		bool get_BotaoVisivel();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[DispId(1745027107)]
		void set_BotaoEnabled([In][Out] ref bool p0);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[DispId(1745027107)]
		bool get_BotaoEnabled();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[DispId(1745027106)]
		void set_BotaoEliminar([In][Out] ref bool p0);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[DispId(1745027106)]
		bool get_BotaoEliminar();

		/// <summary>
		/// Singular and plural counter captions are separate BSTR properties, each with a by-ref
		/// setter and a plain getter.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[DispId(1745027105)]
		void set_ContadorSingular([In][Out][MarshalAs(UnmanagedType.BStr)] ref string p0);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[DispId(1745027105)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string get_ContadorSingular();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[DispId(1745027104)]
		void set_ContadorPlural([In][Out][MarshalAs(UnmanagedType.BStr)] ref string p0);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[DispId(1745027104)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string get_ContadorPlural();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[DispId(1745027101)]
		void set_OrdenaPorColuna([In][Out] ref bool p0);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[DispId(1745027101)]
		bool get_OrdenaPorColuna();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[DispId(1745027100)]
		void set_SelecaoPorLinha([In][Out] ref bool p0);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[DispId(1745027100)]
		bool get_SelecaoPorLinha();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[DispId(1745027098)]
		void set_GridLines([In][Out] ref bool p0);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[DispId(1745027098)]
		bool get_GridLines();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[DispId(1745027097)]
		void set_CheckBox([In][Out] ref bool p0);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[DispId(1745027097)]
		bool get_CheckBox();

		/// <summary>
		/// Check is indexed by an int row. The setter takes the value by value, and both accessors
		/// are marked non-browsable.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[TypeLibFunc(1024)]
		[SpecialName]
		[DispId(1745027096)]
		void set_Check([In] int iIndex, [In] bool p1);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[TypeLibFunc(1024)]
		[SpecialName]
		[DispId(1745027096)]
		bool get_Check([In] int iIndex);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[TypeLibFunc(1024)]
		[SpecialName]
		[DispId(1745027095)]
		void set_ColunaVisivel([In] int iIndex, [In] bool p1);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[TypeLibFunc(1024)]
		[SpecialName]
		[DispId(1745027095)]
		bool get_ColunaVisivel([In] int iIndex);

		/// <summary>
		/// Unlike ColunaVisivel just above, this column flag pair is browsable; both pairs take an
		/// int column index and a by-value bool.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[DispId(1745027094)]
		void set_ColunaPodeOrdenar([In] int iIndex, [In] bool p1);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[DispId(1745027094)]
		bool get_ColunaPodeOrdenar([In] int iIndex);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809407)]
		void CheckList([In][Out] ref Array sLista);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[DispId(1745027093)]
		void set_InfoStatus([In][Out][MarshalAs(UnmanagedType.BStr)] ref string p0);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[DispId(1745027093)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string get_InfoStatus();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[DispId(1745027092)]
		void set_StatusBarVisible([In][Out] ref bool p0);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[DispId(1745027092)]
		bool get_StatusBarVisible();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[TypeLibFunc(1024)]
		[SpecialName]
		[DispId(1745027091)]
		void set_ItemSelecionado([In][Out] ref int p0);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[TypeLibFunc(1024)]
		[SpecialName]
		[DispId(1745027091)]
		int get_ItemSelecionado();

		/// <summary>
		/// The column is optional with a default of 1, and the matching getter also defaults to 1,
		/// so omitting it reads and writes column 1. The tag travels as a VARIANT, so any value
		/// that can be boxed into one is accepted.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[DispId(1745027090)]
		void set_ListItemTag([In] int iLinha, [In][Optional][DefaultParameterValue((short)1)] short iColuna, [In][MarshalAs(UnmanagedType.Struct)] object p2);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[DispId(1745027090)]
		[return: MarshalAs(UnmanagedType.Struct)]
		object get_ListItemTag([In] int iLinha, [In] short iColuna = 1);

		/// <summary>
		/// Cell text is a BSTR addressed by an int row and a short column. Short caps the column
		/// index at 32767.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[TypeLibFunc(1024)]
		[SpecialName]
		[DispId(1745027089)]
		void set_ListItem([In] int iLinha, [In][Optional][DefaultParameterValue((short)1)] short iColuna, [In][MarshalAs(UnmanagedType.BStr)] string p2);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[TypeLibFunc(1024)]
		[SpecialName]
		[DispId(1745027089)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string get_ListItem([In] int iLinha, [In] short iColuna = 1);

		/// <summary>
		/// Takes only a column and a value, with no row index, unlike ListItem.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[TypeLibFunc(1024)]
		[SpecialName]
		[DispId(1745027088)]
		void set_ListSelected([In][Optional][DefaultParameterValue((short)1)] short iColuna, [In][MarshalAs(UnmanagedType.BStr)] string p1);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[TypeLibFunc(1024)]
		[SpecialName]
		[DispId(1745027088)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string get_ListSelected([In] short iColuna = 1);

		/// <summary>
		/// Both the row and the column travel as VARIANTs here, so callers may box either numbers
		/// or strings; the native side decides how each is resolved.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[DispId(1745027087)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string get_ItemPorColuna([In][MarshalAs(UnmanagedType.Struct)] object vIndex, [In][MarshalAs(UnmanagedType.Struct)] object vColuna);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[DispId(1745027087)]
		void set_ItemPorColuna([In][MarshalAs(UnmanagedType.Struct)] object vIndex, [In][MarshalAs(UnmanagedType.Struct)] object vColuna, [In][MarshalAs(UnmanagedType.BStr)] string p2);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[DispId(1745027086)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string get_SelectedByColumn([In][MarshalAs(UnmanagedType.Struct)] object vColuna);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[DispId(1745027086)]
		void set_SelectedByColumn([In][MarshalAs(UnmanagedType.Struct)] object vColuna, [In][MarshalAs(UnmanagedType.BStr)] string p1);

		/// <summary>
		/// OLE_COLOR is carried as a 32-bit unsigned int, and ComAliasName only records the type
		/// alias. In that format the low three bytes hold blue, green and red from high to low, so
		/// pure red is 0x000000FF, and a high byte of 0x80 marks a system color index.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[DispId(1745027085)]
		[return: ComAliasName("stdole.OLE_COLOR")]
		uint get_BackColor();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[DispId(1745027085)]
		void set_BackColor([In][Out][ComAliasName("stdole.OLE_COLOR")] ref uint p0);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[DispId(1745027084)]
		[return: ComAliasName("stdole.OLE_COLOR")]
		uint get_ForeColor();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[DispId(1745027084)]
		void set_ForeColor([In][Out][ComAliasName("stdole.OLE_COLOR")] ref uint p0);

		/// <summary>
		/// The index is a 16-bit short, although rows are int in most other members, so rows beyond
		/// 32767 cannot be addressed through this call.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809408)]
		void ListRemove([In] short iIndex);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809409)]
		void AtualizaStatus();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809410)]
		void AtualizaColunas();

		/// <summary>
		/// The insertion index is optional with a default of 0 and goes by ref, while
		/// AdicionaItens2 and AdicionaItens3 take the same index by value.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809411)]
		void AdicionaItens([In][Out] ref Array sElementos, [In][Out][Optional][DefaultParameterValue((short)0)] ref short iIndice);

		/// <summary>
		/// The row is an int; the elements array is by ref and the call reports its result as a
		/// bool.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809412)]
		bool AlteraItens([In] int iIndex, [In][Out] ref Array sElementos);

		/// <summary>
		/// When C# omits an optional object parameter that has no default, it passes Type.Missing,
		/// which reaches COM as VT_ERROR with DISP_E_PARAMNOTFOUND. Omitting iInd instead passes
		/// the boxed short -1, and the two trailing flags default to true and go by ref.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809413)]
		void ColunaAdiciona([In][Optional][DefaultParameterValue((short)(-1))][MarshalAs(UnmanagedType.Struct)] object iInd, [In][Optional][MarshalAs(UnmanagedType.Struct)] object sKey, [In][Optional][MarshalAs(UnmanagedType.Struct)] object sText, [In][Optional][MarshalAs(UnmanagedType.Struct)] object iWidth, [In][Optional][MarshalAs(UnmanagedType.Struct)] object iAlign, [In][Optional][MarshalAs(UnmanagedType.Struct)] object sTAG, [In][Out][Optional][DefaultParameterValue(true)] ref bool bVisivel, [In][Out][Optional][DefaultParameterValue(true)] ref bool bPodeOrdenar);

		/// <summary>
		/// The column argument is required here. bVisivel goes by value while bPodeOrdenar goes by
		/// ref, the reverse of ColunaAdiciona where both are by ref.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809414)]
		void ColunaAltera([In][MarshalAs(UnmanagedType.Struct)] object iInd, [In][Optional][MarshalAs(UnmanagedType.Struct)] object sKey, [In][Optional][MarshalAs(UnmanagedType.Struct)] object sText, [In][Optional][MarshalAs(UnmanagedType.Struct)] object iWidth, [In][Optional][MarshalAs(UnmanagedType.Struct)] object iAlign, [In][Optional][MarshalAs(UnmanagedType.Struct)] object sTAG, [In][Optional][DefaultParameterValue(true)] bool bVisivel, [In][Out][Optional][DefaultParameterValue(true)] ref bool bPodeOrdenar);

		/// <summary>
		/// Every argument after the column goes by ref, so callers pass variables that the native
		/// side fills in; omitted ones receive Type.Missing.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809415)]
		void ColunaInfo([In][MarshalAs(UnmanagedType.Struct)] object iInd, [In][Out][Optional][MarshalAs(UnmanagedType.Struct)] ref object sKey, [In][Out][Optional][MarshalAs(UnmanagedType.Struct)] ref object sText, [In][Out][Optional][MarshalAs(UnmanagedType.Struct)] ref object iWidth, [In][Out][Optional][MarshalAs(UnmanagedType.Struct)] ref object iAlign, [In][Out][Optional][MarshalAs(UnmanagedType.Struct)] ref object sTAG, [In][Out][Optional] ref bool bVisivel, [In][Out][Optional][DefaultParameterValue(true)] ref bool bPodeOrdenar);

		/// <summary>
		/// The direction is an optional by-ref VARIANT, while ColunaOrdena below takes only the
		/// column index.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809416)]
		void OrdenarColuna([In] short iIndex, [In][Out][Optional][MarshalAs(UnmanagedType.Struct)] ref object bAscendente);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809417)]
		void ColunaOrdena([In] short iIndex);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809418)]
		void ColunaRemove([In][MarshalAs(UnmanagedType.Struct)] object iInd);

		/// <summary>
		/// The flag is optional and goes by ref; when it is omitted, C# passes default(bool), which
		/// is false.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809419)]
		void ListClear([In][Out][Optional] ref bool bBotaoEnabled);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809433)]
		void CopiarComotexto();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809434)]
		void CopiarComoPlanilha();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[DispId(1745027082)]
		void set_BotaoImprimirVisivel([In][Out] ref bool p0);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[DispId(1745027082)]
		bool get_BotaoImprimirVisivel();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[DispId(1745027081)]
		void set_BotaoImprimirEnabled([In][Out] ref bool p0);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[DispId(1745027081)]
		bool get_BotaoImprimirEnabled();

		/// <summary>
		/// The row limit is a 32-bit int with a by-ref setter and a plain getter.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[DispId(1745027080)]
		void set_NumeroMaximoLinhas([In][Out] ref int p0);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[DispId(1745027080)]
		int get_NumeroMaximoLinhas();

		/// <summary>
		/// The object is passed as IDispatch by ref, so the caller's variable may be replaced on
		/// return.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809450)]
		void SetaClasseGeral([In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object Geral);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809451)]
		void SetaFimDeConsulta();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[DispId(1745027079)]
		void set_CabecalhoImpressao([In][Out][MarshalAs(UnmanagedType.BStr)] ref string p0);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[DispId(1745027079)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string get_CabecalhoImpressao();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[DispId(1745027078)]
		void set_CabecalhoCriterio([In][Out][MarshalAs(UnmanagedType.BStr)] ref string p0);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[DispId(1745027078)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string get_CabecalhoCriterio();

		/// <summary>
		/// Characters per line is a 16-bit short.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[DispId(1745027077)]
		void set_CaracteresPorLinha([In][Out] ref short p0);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[DispId(1745027077)]
		short get_CaracteresPorLinha();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809452)]
		void BotaoImprimir();

		/// <summary>
		/// The enum marshals as its underlying integer, by ref in the setter.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[DispId(1745027076)]
		void set_SaidaImpressao([In][Out] ref enumSaidaImpressao p0);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[DispId(1745027076)]
		enumSaidaImpressao get_SaidaImpressao();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809455)]
		void PosicionaListaNoItem([In] int iIndex);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809456)]
		void PosicionaListaNoItemSelecionado();

		/// <summary>
		/// Cell color takes both the int row and the short column as required arguments, with no
		/// default column unlike ListItem.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[DispId(1745027074)]
		[return: ComAliasName("stdole.OLE_COLOR")]
		uint get_ListItemForeColor([In] int iLinha, [In] short iColuna);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[DispId(1745027074)]
		void set_ListItemForeColor([In] int iLinha, [In] short iColuna, [In][ComAliasName("stdole.OLE_COLOR")] uint p2);

		/// <summary>
		/// Applies one OLE_COLOR to a whole row, in contrast to the per-cell ListItemForeColor
		/// accessor.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809457)]
		void SetForeColorLinha([In] int iLinha, [In][ComAliasName("stdole.OLE_COLOR")] uint vColor);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[DispId(1745027073)]
		bool get_ListItemBold([In] int iLinha, [In] short iColuna);

		/// <summary>
		/// The per-cell bold setter takes the value last and by value; SetBoldLinha below applies a
		/// bool to a row.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[DispId(1745027073)]
		void set_ListItemBold([In] int iLinha, [In] short iColuna, [In] bool p2);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809458)]
		void SetBoldLinha([In] int iLinha, [In] bool bValor);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809461)]
		void EscondeJanelaProcuraLista();

		/// <summary>
		/// The icon key is a VARIANT, whereas SetaIconePreDefinido takes a value of
		/// enumIconesPreDefinidosPRList.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809462)]
		void SetaIcone([In] int iLinha, [In] short iColuna, [In][MarshalAs(UnmanagedType.Struct)] object vKey);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809463)]
		void SetaIconePreDefinido([In] int iLinha, [In] short iColuna, [In] enumIconesPreDefinidosPRList iIcone);

		/// <summary>
		/// Search defaults to column 0, while the item accessors default to column 1. The starting
		/// row is the last parameter and defaults to 0.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809464)]
		int SelecionarItem([In][MarshalAs(UnmanagedType.Struct)] object vProcurarConteudo, [In] short iColuna = 0, [In] bool bDiferenciarMaiuscMinusc = false, [In] bool bProcurarConteudoInteiro = false, [In] int iApartirItem = 0);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809465)]
		void ListaItensMenuImmediate();

		/// <summary>
		/// An indexed BSTR property with an int index; the setter takes the value last and by
		/// value.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[DispId(1745027197)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string get_ColunaHistorico([In] int iIndex);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[DispId(1745027197)]
		void set_ColunaHistorico([In] int iIndex, [In][MarshalAs(UnmanagedType.BStr)] string p1);

		/// <summary>
		/// The pointer value is a 16-bit short, with the getter declared before the by-ref setter.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[DispId(1745027200)]
		short get_MousePointer();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[DispId(1745027200)]
		void set_MousePointer([In][Out] ref short p0);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[DispId(1745027204)]
		bool get_ItemMenuChecked([In][MarshalAs(UnmanagedType.BStr)] string sToolName);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[DispId(1745027204)]
		void set_ItemMenuChecked([In][MarshalAs(UnmanagedType.BStr)] string sToolName, [In] bool p1);

		/// <summary>
		/// Takes two floats and returns an int.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809515)]
		int HitTest([In] float x, [In] float Y);

		/// <summary>
		/// The IDispatch argument is by ref and receives an object from the native side; the bool
		/// limits the output to selected rows when true and defaults to false.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809553)]
		bool ObterImpressao([In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object oObjImpressao, [In] bool bSomenteSelecionados = false);

		/// <summary>
		/// Same defaults pattern as SelecionarItem, with the column defaulting to 0 and both match
		/// flags to false.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809600)]
		int SelecionarAgrupando([In][MarshalAs(UnmanagedType.BStr)] string sTexto, [In] short iColuna = 0, [In] bool bDifMaiuscMinusc = false, [In] bool bPalavraInteira = false);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809614)]
		void SelecionarByKey([In][MarshalAs(UnmanagedType.Struct)] object Index);

		/// <summary>
		/// The row is a VARIANT, so it can be a number or a key; the column defaults to 1.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[DispId(1745027337)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string get_Item([In][MarshalAs(UnmanagedType.Struct)] object Index, [In] short iColuna = 1);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809615)]
		void ListRemoveSelecionados();

		/// <summary>
		/// The keys argument is an optional by-ref VARIANT, and the insertion index is a by-value
		/// short that defaults to 0.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809616)]
		void AdicionaItens2([In][Out] ref Array aElementos, [In][Out][Optional][MarshalAs(UnmanagedType.Struct)] ref object aChaves, [In] short iIndice = 0);

		/// <summary>
		/// Looks up a column by its BSTR name and returns a 16-bit short.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[DispId(1745027336)]
		short get_GetColumnIndex([In][MarshalAs(UnmanagedType.BStr)] string sColuna);

		/// <summary>
		/// Same marshalling as SetaMenuPersonalizado, but the records must be PrItemMenuListaEx
		/// structs.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809626)]
		void SetaMenuPersonalizadoEx([In][Out][MarshalAs(UnmanagedType.SafeArray, SafeArraySubType = VarEnum.VT_RECORD, SafeArrayUserDefinedSubType = typeof(PrItemMenuListaEx))] ref Array vMenu);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809669)]
		void AjustaTamanhoColunas();

		/// <summary>
		/// Adds bConsideraAcentos at the end, so positional calls written for SelecionarAgrupando
		/// still line up.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809726)]
		int SelecionarAgrupando2([In][MarshalAs(UnmanagedType.BStr)] string sTexto, [In] short iColuna = 0, [In] bool bDifMaiuscMinusc = false, [In] bool bPalavraInteira = false, [In] bool bConsideraAcentos = false);

		/// <summary>
		/// Returns a VARIANT instead of an int, and bConsideraAcentos sits before iApartirItem. A
		/// call written as SelecionarItem(v, 0, false, false, 5) does not carry over: in this
		/// method the fifth argument is a bool, so the int 5 fails to compile and must move to the
		/// sixth position.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809727)]
		[return: MarshalAs(UnmanagedType.Struct)]
		object SelecionarItem2([In][MarshalAs(UnmanagedType.Struct)] object vProcurarConteudo, [In] short iColuna = 0, [In] bool bDiferenciarMaiuscMinusc = false, [In] bool bProcurarConteudoInteiro = false, [In] bool bConsideraAcentos = false, [In] int iApartirItem = 0);

		/// <summary>
		/// Both outputs come back by ref: the icon key as a VARIANT, and a bool telling whether it
		/// is predefined.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809796)]
		void PegaIcone([In] int iLinha, [In] short iColuna, [In][Out][MarshalAs(UnmanagedType.Struct)] ref object vKey, [In][Out] ref bool bPreDefinido);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809865)]
		void ExecutaBotaoLocalizar();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809866)]
		void EscondeBarraCriterios();

		/// <summary>
		/// Unlike the other custom-menu setters, this one takes its items as a by-value VARIANT.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809877)]
		void SetaMenuPersonalizadoEx2([In][MarshalAs(UnmanagedType.Struct)] object oItens);

		/// <summary>
		/// The replacement control goes as IDispatch by ref; the bool is passed by value.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809940)]
		void SubstituiListView([In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object oControle, [In] bool bEscondeListView);

		/// <summary>
		/// Returns a CItemMenuLista interface pointer wrapped in a runtime-callable wrapper, looked
		/// up by tool-name BSTR.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[DispId(1745027688)]
		[return: MarshalAs(UnmanagedType.Interface)]
		CItemMenuLista get_pItemMenu([In][MarshalAs(UnmanagedType.BStr)] string sToolName);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610810052)]
		void AlteraTituloBotaoFechar([In][MarshalAs(UnmanagedType.BStr)] string sTitulo);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[DispId(1745027789)]
		[return: MarshalAs(UnmanagedType.IDispatch)]
		object get_BarraCriteriosSSTab();

		/// <summary>
		/// The tab object is exchanged as IDispatch, with a by-ref setter.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[DispId(1745027789)]
		void set_BarraCriteriosSSTab([In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object p0);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610810098)]
		void HabilitaFmTabs();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610810174)]
		bool OrdenacaoAtualCrescente();

		/// <summary>
		/// Extends AdicionaItens2 with an optional by-ref icons VARIANT, placed before the by-value
		/// index that defaults to 0.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610810191)]
		void AdicionaItens3([In][Out] ref Array aElementos, [In][Out][Optional][MarshalAs(UnmanagedType.Struct)] ref object aChaves, [In][Out][Optional][MarshalAs(UnmanagedType.Struct)] ref object aIcones, [In] short iIndice = 0);

		/// <summary>
		/// The flag is optional with a default of false and goes by ref.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610810229)]
		void MenuCopiarPlanilha([In][Out][Optional][DefaultParameterValue(false)] ref bool bAcionaExcel);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610810312)]
		void Finaliza();

		/// <summary>
		/// Returns a 16-bit short row index, so it cannot express rows above 32767; the column
		/// defaults to 1.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[DispId(1745028049)]
		short get_GetRowIndex([In][MarshalAs(UnmanagedType.BStr)] string sValor, [In] short iColuna = 1);

		/// <summary>
		/// The getter precedes the by-ref setter; the pair shares DispId 1745028058.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[DispId(1745028058)]
		bool get_ForcarBotoesItensMenu();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[DispId(1745028058)]
		void set_ForcarBotoesItensMenu([In][Out] ref bool p0);

		/// <summary>
		/// This is the final vtable slot. New members must be added after it so that every existing
		/// slot keeps its position.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610810421)]
		void AtualizaResize();
	}
}
