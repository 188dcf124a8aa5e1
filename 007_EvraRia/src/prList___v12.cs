/*
 * Declares a COM interface that managed code uses to drive an external native object; the runtime
 * binds every member to that object, so no member has a managed body. Rows are addressed mostly by
 * int index and columns by short index or by VARIANT, alongside menu items keyed by string, print
 * settings and colours. Values cross the boundary as COM types: booleans as VARIANT_BOOL, strings
 * as BSTR, loose values as VARIANT, object references as IDispatch, colours as OLE_COLOR. Many
 * settings appear as get_/set_ method pairs sharing one DispId instead of C# properties, and
 * several setters take their value by ref, so callers must pass a variable that may be rewritten
 * on return.
 */
using System.Runtime.InteropServices;
using System.Runtime.CompilerServices;
using System;
using stdole;
namespace EvraRia;
/// <summary>
/// With ComImport and no InterfaceType attribute, the runtime treats this interface as dual.
/// Early-bound calls therefore go through vtable slots assigned in declaration order, so
/// reordering, inserting or removing a member sends every later call to the wrong native method.
/// </summary>
[ComImport]
[GuidAttribute("7abc0a99-f7ec-49b8-99c1-d21a4206bac0")]
[TypeLibType((short)16)]
public interface prList___v12
{
	/// <summary>
	/// This is a plain C# property. Both accessors share one DispId and marshal the value as
	/// VARIANT_BOOL (true becomes -1, false becomes 0 natively), and the setter takes the value by
	/// value, so a literal can be assigned.
	/// </summary>
	[DispId(1073938432)]
	bool CancelaImpressao
	{
		[DispId(1073938432)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.VariantBool)]
		get;
		[DispId(1073938432)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[param: In]
		[param: MarshalAs(UnmanagedType.VariantBool)]
		set;
	}

	/// <summary>
	/// Takes and returns nothing, so any effect happens entirely inside the native object; its
	/// negative DispId must be kept exactly as declared for late-bound callers.
	/// </summary>
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(-552)]
	void About();

	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1610809395)]
	void Refresh();

	/// <summary>
	/// SpecialName marks this method and set_PodeCopiar as the two halves of one COM property under
	/// a shared DispId. Because they are declared as methods, C# code calls them by name rather
	/// than with property syntax.
	/// </summary>
	[SpecialName]
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1745027121)]
	[return: MarshalAs(UnmanagedType.VariantBool)]
	bool get_PodeCopiar();

	/// <summary>
	/// The value is passed by ref with In and Out, so the caller must supply a variable, not a
	/// literal, and whatever the native side leaves in it is copied back. For example, after bool b
	/// = true; set_PodeCopiar(ref b); read b again rather than assuming it is still true.
	/// </summary>
	[SpecialName]
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1745027121)]
	void set_PodeCopiar([In][Out][MarshalAs(UnmanagedType.VariantBool)] ref bool p0);

	[DispId(1745027120)]
	bool MultiSelect
	{
		[DispId(1745027120)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.VariantBool)]
		get;
		[DispId(1745027120)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[param: In]
		[param: MarshalAs(UnmanagedType.VariantBool)]
		set;
	}

	/// <summary>
	/// This property is enum-typed: a PrTipoMenuLista value crosses as its underlying integer, so
	/// the enum's numbers must match the native enumeration's numbers.
	/// </summary>
	[DispId(1745027119)]
	PrTipoMenuLista TipoMenu
	{
		[DispId(1745027119)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		get;
		[DispId(1745027119)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[param: In]
		set;
	}

	[DispId(1745027118)]
	PrTipoMenuLista TipoMenuComPersonalizado
	{
		[DispId(1745027118)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		get;
		[DispId(1745027118)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[param: In]
		set;
	}

	/// <summary>
	/// IndexerName makes the accessors compile as get_ItemMenuCaption and set_ItemMenuCaption. C#
	/// code still reads and writes the value as list[toolName], with both the key and the value
	/// marshaled as BSTR.
	/// </summary>
	[IndexerName("ItemMenuCaption")]
	[DispId(1745027116)]
	string this[[In][MarshalAs(UnmanagedType.BStr)] string sToolName]
	{
		[DispId(1745027116)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		get;
		[DispId(1745027116)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[param: In]
		[param: MarshalAs(UnmanagedType.BStr)]
		set;
	}

	/// <summary>
	/// This property takes an argument, which C# cannot declare by name, so it appears as a
	/// get_/set_ pair keyed by the same sToolName string as the indexer, with the key first and the
	/// value last.
	/// </summary>
	[SpecialName]
	[TypeLibFunc((short)1024)]
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1745027115)]
	[return: MarshalAs(UnmanagedType.VariantBool)]
	bool get_ItemMenuEnabled([In][MarshalAs(UnmanagedType.BStr)] string sToolName);

	/// <summary>
	/// Unlike the single-value setters elsewhere, the new value here follows the key by value, so a
	/// literal such as false can be passed directly.
	/// </summary>
	[SpecialName]
	[TypeLibFunc((short)1024)]
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1745027115)]
	void set_ItemMenuEnabled([In][MarshalAs(UnmanagedType.BStr)] string sToolName, [In][MarshalAs(UnmanagedType.VariantBool)] bool p1);

	[SpecialName]
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1745027114)]
	[return: MarshalAs(UnmanagedType.VariantBool)]
	bool get_ItemMenuSemPermissao([In][MarshalAs(UnmanagedType.BStr)] string sToolName);

	[SpecialName]
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1745027114)]
	void set_ItemMenuSemPermissao([In][MarshalAs(UnmanagedType.BStr)] string sToolName, [In][MarshalAs(UnmanagedType.VariantBool)] bool p1);

	[SpecialName]
	[TypeLibFunc((short)1024)]
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1745027113)]
	[return: MarshalAs(UnmanagedType.VariantBool)]
	bool get_ItemMenuVisible([In][MarshalAs(UnmanagedType.BStr)] string sToolName);

	[SpecialName]
	[TypeLibFunc((short)1024)]
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1745027113)]
	void set_ItemMenuVisible([In][MarshalAs(UnmanagedType.BStr)] string sToolName, [In][MarshalAs(UnmanagedType.VariantBool)] bool p1);

	/// <summary>
	/// The value travels as an IDispatch pointer in both directions. Assigning a managed object
	/// requires it to be visible to COM through IDispatch, and a read returns a runtime-callable
	/// wrapper typed as object.
	/// </summary>
	[DispId(1745027112)]
	object SmallIcons
	{
		[DispId(1745027112)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.IDispatch)]
		get;
		[DispId(1745027112)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[param: In]
		[param: MarshalAs(UnmanagedType.IDispatch)]
		set;
	}

	/// <summary>
	/// oBand is passed by ref as IDispatch, so the caller must hold it in an object variable, which
	/// may refer to a different object after the call.
	/// </summary>
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1610809396)]
	void SetaMenuPersonalizadoPorBand([In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object oBand);

	/// <summary>
	/// The array is passed by ref with no MarshalAs, so it uses the runtime's default array
	/// marshaling; SetaMenuPersonalizado below fixes the element type explicitly instead.
	/// </summary>
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1610809397)]
	void SetaMenuPersonalizadoPorArray([In][Out] ref Array vMenu);

	/// <summary>
	/// The SafeArray attributes marshal the array as a SAFEARRAY of VT_RECORD, so it must hold
	/// PrItemMenuLista structs whose layout matches the native record field for field.
	/// </summary>
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1610809398)]
	void SetaMenuPersonalizado([In][Out][MarshalAs(UnmanagedType.SafeArray, SafeArraySubType = VarEnum.VT_RECORD, SafeArrayUserDefinedSubType = typeof(PrItemMenuLista))] ref Array vMenu);

	/// <summary>
	/// The target menu object goes by ref as IDispatch and the caption by value as BSTR;
	/// EscondeMenuNaAplicacao and MostraMenuNaAplicacao, declared next, take no arguments at all.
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
	/// Returns a 32-bit count computed by the native object; no managed state backs it.
	/// </summary>
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1610809404)]
	int ContaItensChecados();

	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1610809405)]
	int ContaItensSelecionados();

	/// <summary>
	/// Returns a VARIANT_BOOL result and also fills iIndices through the ref parameter. The
	/// marshaler can hand back a new array instance, so read the array from the variable after the
	/// call, not from a reference saved earlier.
	/// </summary>
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1610809406)]
	[return: MarshalAs(UnmanagedType.VariantBool)]
	bool RetornaIndicesSelecionados([In][Out] ref Array iIndices);

	[DispId(1745027111)]
	bool NaoSelecionar
	{
		[DispId(1745027111)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.VariantBool)]
		get;
		[DispId(1745027111)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[param: In]
		[param: MarshalAs(UnmanagedType.VariantBool)]
		set;
	}

	/// <summary>
	/// Here the setter is declared before the getter, the reverse of most pairs above. Because
	/// slots follow declaration order, this order is part of the binding and must stay as it is.
	/// </summary>
	[SpecialName]
	[TypeLibFunc((short)1024)]
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1745027110)]
	void set_EnabledAtualizaStatus([In][Out][MarshalAs(UnmanagedType.VariantBool)] ref bool p0);

	[SpecialName]
	[TypeLibFunc((short)1024)]
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1745027110)]
	[return: MarshalAs(UnmanagedType.VariantBool)]
	bool get_EnabledAtualizaStatus();

	/// <summary>
	/// A string setter taken by ref: the BSTR is marshaled in and back out, so the caller's
	/// variable is reassigned from the returned copy after the call.
	/// </summary>
	[SpecialName]
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1745027109)]
	void set_BotaoCaption([In][Out][MarshalAs(UnmanagedType.BStr)] ref string p0);

	[SpecialName]
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1745027109)]
	[return: MarshalAs(UnmanagedType.BStr)]
	string get_BotaoCaption();

	[SpecialName]
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1745027108)]
	void set_BotaoVisivel([In][Out][MarshalAs(UnmanagedType.VariantBool)] ref bool p0);

	[SpecialName]
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1745027108)]
	[return: MarshalAs(UnmanagedType.VariantBool)]
	bool get_BotaoVisivel();

	[SpecialName]
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1745027107)]
	void set_BotaoEnabled([In][Out][MarshalAs(UnmanagedType.VariantBool)] ref bool p0);

	[SpecialName]
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1745027107)]
	[return: MarshalAs(UnmanagedType.VariantBool)]
	bool get_BotaoEnabled();

	[SpecialName]
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1745027106)]
	void set_BotaoEliminar([In][Out][MarshalAs(UnmanagedType.VariantBool)] ref bool p0);

	[SpecialName]
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1745027106)]
	[return: MarshalAs(UnmanagedType.VariantBool)]
	bool get_BotaoEliminar();

	[SpecialName]
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1745027105)]
	void set_ContadorSingular([In][Out][MarshalAs(UnmanagedType.BStr)] ref string p0);

	[SpecialName]
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1745027105)]
	[return: MarshalAs(UnmanagedType.BStr)]
	string get_ContadorSingular();

	[SpecialName]
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1745027104)]
	void set_ContadorPlural([In][Out][MarshalAs(UnmanagedType.BStr)] ref string p0);

	[SpecialName]
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1745027104)]
	[return: MarshalAs(UnmanagedType.BStr)]
	string get_ContadorPlural();

	/// <summary>
	/// This property is read-only: only a getter is declared, so assigning to it through this
	/// interface does not compile.
	/// </summary>
	[DispId(1745027103)]
	int ColunaCount
	{
		[DispId(1745027103)]
		[TypeLibFunc((short)1024)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		get;
	}

	/// <summary>
	/// Also read-only, returning a 32-bit count from the native side.
	/// </summary>
	[DispId(1745027102)]
	int ListCount
	{
		[DispId(1745027102)]
		[TypeLibFunc((short)1024)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		get;
	}

	[SpecialName]
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1745027101)]
	void set_OrdenaPorColuna([In][Out][MarshalAs(UnmanagedType.VariantBool)] ref bool p0);

	[SpecialName]
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1745027101)]
	[return: MarshalAs(UnmanagedType.VariantBool)]
	bool get_OrdenaPorColuna();

	[SpecialName]
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1745027100)]
	void set_SelecaoPorLinha([In][Out][MarshalAs(UnmanagedType.VariantBool)] ref bool p0);

	[SpecialName]
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1745027100)]
	[return: MarshalAs(UnmanagedType.VariantBool)]
	bool get_SelecaoPorLinha();

	[DispId(1745027099)]
	bool QuebraColunasImpressao
	{
		[DispId(1745027099)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.VariantBool)]
		get;
		[DispId(1745027099)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[param: In]
		[param: MarshalAs(UnmanagedType.VariantBool)]
		set;
	}

	[SpecialName]
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1745027098)]
	void set_GridLines([In][Out][MarshalAs(UnmanagedType.VariantBool)] ref bool p0);

	[SpecialName]
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1745027098)]
	[return: MarshalAs(UnmanagedType.VariantBool)]
	bool get_GridLines();

	[SpecialName]
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1745027097)]
	void set_CheckBox([In][Out][MarshalAs(UnmanagedType.VariantBool)] ref bool p0);

	[SpecialName]
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1745027097)]
	[return: MarshalAs(UnmanagedType.VariantBool)]
	bool get_CheckBox();

	/// <summary>
	/// Takes the row index first and then the VARIANT_BOOL value by value; the matching getter
	/// takes only the index. No managed code checks the index range, so an out-of-range index is
	/// handled only by the native object.
	/// </summary>
	[SpecialName]
	[TypeLibFunc((short)1024)]
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1745027096)]
	void set_Check([In] int iIndex, [In][MarshalAs(UnmanagedType.VariantBool)] bool p1);

	[SpecialName]
	[TypeLibFunc((short)1024)]
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1745027096)]
	[return: MarshalAs(UnmanagedType.VariantBool)]
	bool get_Check([In] int iIndex);

	/// <summary>
	/// Same index-then-value layout as set_Check, applied to a column index.
	/// </summary>
	[SpecialName]
	[TypeLibFunc((short)1024)]
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1745027095)]
	void set_ColunaVisivel([In] int iIndex, [In][MarshalAs(UnmanagedType.VariantBool)] bool p1);

	[SpecialName]
	[TypeLibFunc((short)1024)]
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1745027095)]
	[return: MarshalAs(UnmanagedType.VariantBool)]
	bool get_ColunaVisivel([In] int iIndex);

	[SpecialName]
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1745027094)]
	void set_ColunaPodeOrdenar([In] int iIndex, [In][MarshalAs(UnmanagedType.VariantBool)] bool p1);

	[SpecialName]
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1745027094)]
	[return: MarshalAs(UnmanagedType.VariantBool)]
	bool get_ColunaPodeOrdenar([In] int iIndex);

	/// <summary>
	/// Takes the whole array by ref in a single call, like the other array-loading methods.
	/// </summary>
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1610809407)]
	void CheckList([In][Out] ref Array sLista);

	[SpecialName]
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1745027093)]
	void set_InfoStatus([In][Out][MarshalAs(UnmanagedType.BStr)] ref string p0);

	[SpecialName]
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1745027093)]
	[return: MarshalAs(UnmanagedType.BStr)]
	string get_InfoStatus();

	[SpecialName]
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1745027092)]
	void set_StatusBarVisible([In][Out][MarshalAs(UnmanagedType.VariantBool)] ref bool p0);

	[SpecialName]
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1745027092)]
	[return: MarshalAs(UnmanagedType.VariantBool)]
	bool get_StatusBarVisible();

	/// <summary>
	/// Takes an int by ref, so even a constant needs a temporary variable, e.g. int i = 3;
	/// set_ItemSelecionado(ref i);.
	/// </summary>
	[SpecialName]
	[TypeLibFunc((short)1024)]
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1745027091)]
	void set_ItemSelecionado([In][Out] ref int p0);

	[SpecialName]
	[TypeLibFunc((short)1024)]
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1745027091)]
	int get_ItemSelecionado();

	/// <summary>
	/// iColuna is marked optional with a default of 1, but the required value p2 comes after it. A
	/// positional C# call must therefore still supply the column; only a named-argument call such
	/// as set_ListItemTag(iLinha: 5, p2: tag) lets it default to 1. p2 is a VARIANT, so any value
	/// that converts to VARIANT can be stored.
	/// </summary>
	[SpecialName]
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1745027090)]
	void set_ListItemTag([In] int iLinha, [In][Optional][DefaultParameterValue((short)1)] short iColuna, [In][MarshalAs(UnmanagedType.Struct)] object p2);

	/// <summary>
	/// Uses the = 1 syntax for the same default, so get_ListItemTag(5) reads column 1 of row 5. The
	/// row is an int while the column is a short, so column numbers cannot go above 32767.
	/// </summary>
	[SpecialName]
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1745027090)]
	[return: MarshalAs(UnmanagedType.Struct)]
	object get_ListItemTag([In] int iLinha, [In] short iColuna = 1);

	/// <summary>
	/// Same argument layout as set_ListItemTag, but the value is a BSTR string; a null string is
	/// marshaled as a null BSTR.
	/// </summary>
	[SpecialName]
	[TypeLibFunc((short)1024)]
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1745027089)]
	void set_ListItem([In] int iLinha, [In][Optional][DefaultParameterValue((short)1)] short iColuna, [In][MarshalAs(UnmanagedType.BStr)] string p2);

	[SpecialName]
	[TypeLibFunc((short)1024)]
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1745027089)]
	[return: MarshalAs(UnmanagedType.BStr)]
	string get_ListItem([In] int iLinha, [In] short iColuna = 1);

	/// <summary>
	/// Takes only a column and a string, with no row index; the column defaults to 1 only when
	/// named arguments skip it.
	/// </summary>
	[SpecialName]
	[TypeLibFunc((short)1024)]
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1745027088)]
	void set_ListSelected([In][Optional][DefaultParameterValue((short)1)] short iColuna, [In][MarshalAs(UnmanagedType.BStr)] string p1);

	[SpecialName]
	[TypeLibFunc((short)1024)]
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1745027088)]
	[return: MarshalAs(UnmanagedType.BStr)]
	string get_ListSelected([In] short iColuna = 1);

	/// <summary>
	/// Both the row and the column are VARIANTs here, so a caller may pass an int, a short or a
	/// string, and the native side decides how to resolve each. get_ListItem, by contrast, fixes
	/// them to int and short.
	/// </summary>
	[SpecialName]
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1745027087)]
	[return: MarshalAs(UnmanagedType.BStr)]
	string get_ItemPorColuna([In][MarshalAs(UnmanagedType.Struct)] object vIndex, [In][MarshalAs(UnmanagedType.Struct)] object vColuna);

	[SpecialName]
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1745027087)]
	void set_ItemPorColuna([In][MarshalAs(UnmanagedType.Struct)] object vIndex, [In][MarshalAs(UnmanagedType.Struct)] object vColuna, [In][MarshalAs(UnmanagedType.BStr)] string p2);

	/// <summary>
	/// Takes only a VARIANT column, with no row, and returns a BSTR.
	/// </summary>
	[SpecialName]
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1745027086)]
	[return: MarshalAs(UnmanagedType.BStr)]
	string get_SelectedByColumn([In][MarshalAs(UnmanagedType.Struct)] object vColuna);

	[SpecialName]
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1745027086)]
	void set_SelectedByColumn([In][MarshalAs(UnmanagedType.Struct)] object vColuna, [In][MarshalAs(UnmanagedType.BStr)] string p1);

	/// <summary>
	/// ComAliasName only records that the uint is an OLE_COLOR; it does not change marshaling, so
	/// the 32-bit value passes through unchanged.
	/// </summary>
	[SpecialName]
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1745027085)]
	[return: ComAliasName("stdole.OLE_COLOR")]
	uint get_BackColor();

	/// <summary>
	/// The colour is passed by ref, so the caller needs a uint variable rather than a literal.
	/// </summary>
	[SpecialName]
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1745027085)]
	void set_BackColor([In][Out][ComAliasName("stdole.OLE_COLOR")] ref uint p0);

	[SpecialName]
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1745027084)]
	[return: ComAliasName("stdole.OLE_COLOR")]
	uint get_ForeColor();

	[SpecialName]
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1745027084)]
	void set_ForeColor([In][Out][ComAliasName("stdole.OLE_COLOR")] ref uint p0);

	/// <summary>
	/// The font is marshaled as the stdole StdFont interface pointer in both directions.
	/// </summary>
	[DispId(1745027083)]
	StdFont Font
	{
		[DispId(1745027083)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		get;
		[DispId(1745027083)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[param: In]
		[param: MarshalAs(UnmanagedType.Interface)]
		set;
	}

	/// <summary>
	/// The index here is a short, although row indexes elsewhere are int, so rows past 32767 cannot
	/// be reached through this method.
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
	/// iIndice is optional with a default of 0 and is also passed by ref. C# allows omitting a ref
	/// argument only on COM interfaces like this one; when it is omitted, a temporary holding 0 is
	/// sent and any value written back to it is discarded.
	/// </summary>
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1610809411)]
	void AdicionaItens([In][Out] ref Array sElementos, [In][Out][Optional][DefaultParameterValue((short)0)] ref short iIndice);

	/// <summary>
	/// Returns a VARIANT_BOOL. The row index goes by value as an int, while the element array goes
	/// by ref and may come back as a different instance.
	/// </summary>
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1610809412)]
	[return: MarshalAs(UnmanagedType.VariantBool)]
	bool AlteraItens([In] int iIndex, [In][Out] ref Array sElementos);

	/// <summary>
	/// Every leading parameter is an optional VARIANT. iInd defaults to a boxed short -1, while
	/// sKey, sText, iWidth, iAlign and sTAG have no default, so an omitted one is sent as
	/// Type.Missing, which COM receives as a missing parameter. bVisivel and bPodeOrdenar default
	/// to true and are by ref, so omitting them sends temporaries.
	/// </summary>
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1610809413)]
	void ColunaAdiciona([In][Optional][MarshalAs(UnmanagedType.Struct)][DefaultParameterValue((short)(-1))] object iInd, [In][Optional][MarshalAs(UnmanagedType.Struct)] object sKey, [In][Optional][MarshalAs(UnmanagedType.Struct)] object sText, [In][Optional][MarshalAs(UnmanagedType.Struct)] object iWidth, [In][Optional][MarshalAs(UnmanagedType.Struct)] object iAlign, [In][Optional][MarshalAs(UnmanagedType.Struct)] object sTAG, [In][Out][Optional][DefaultParameterValue(true)][MarshalAs(UnmanagedType.VariantBool)] ref bool bVisivel, [In][Out][Optional][DefaultParameterValue(true)][MarshalAs(UnmanagedType.VariantBool)] ref bool bPodeOrdenar);

	/// <summary>
	/// Unlike ColunaAdiciona, iInd is required and bVisivel is passed by value, while bPodeOrdenar
	/// stays by ref. These shapes must match the native signature exactly.
	/// </summary>
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1610809414)]
	void ColunaAltera([In][MarshalAs(UnmanagedType.Struct)] object iInd, [In][Optional][MarshalAs(UnmanagedType.Struct)] object sKey, [In][Optional][MarshalAs(UnmanagedType.Struct)] object sText, [In][Optional][MarshalAs(UnmanagedType.Struct)] object iWidth, [In][Optional][MarshalAs(UnmanagedType.Struct)] object iAlign, [In][Optional][MarshalAs(UnmanagedType.Struct)] object sTAG, [In][Optional][DefaultParameterValue(true)] [MarshalAs(UnmanagedType.VariantBool)] bool bVisivel, [In][Out][Optional][DefaultParameterValue(true)][MarshalAs(UnmanagedType.VariantBool)] ref bool bPodeOrdenar);

	/// <summary>
	/// Every descriptive argument is a ref VARIANT, so callers pass variables and read back
	/// whatever the native side writes into them. bVisivel has no explicit default, so omitting it
	/// sends false, whereas an omitted bPodeOrdenar sends true.
	/// </summary>
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1610809415)]
	void ColunaInfo([In][MarshalAs(UnmanagedType.Struct)] object iInd, [In][Out][Optional][MarshalAs(UnmanagedType.Struct)] ref object sKey, [In][Out][Optional][MarshalAs(UnmanagedType.Struct)] ref object sText, [In][Out][Optional][MarshalAs(UnmanagedType.Struct)] ref object iWidth, [In][Out][Optional][MarshalAs(UnmanagedType.Struct)] ref object iAlign, [In][Out][Optional][MarshalAs(UnmanagedType.Struct)] ref object sTAG, [In][Out][Optional] [MarshalAs(UnmanagedType.VariantBool)] ref bool bVisivel, [In][Out][Optional][DefaultParameterValue(true)][MarshalAs(UnmanagedType.VariantBool)] ref bool bPodeOrdenar);

	/// <summary>
	/// bAscendente is an optional ref VARIANT rather than a bool, so omitting it sends a
	/// missing-parameter VARIANT instead of a boolean value.
	/// </summary>
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1610809416)]
	void OrdenarColuna([In] short iIndex, [In][Out][Optional][MarshalAs(UnmanagedType.Struct)] ref object bAscendente);

	/// <summary>
	/// Takes only a short column index, unlike OrdenarColuna just above.
	/// </summary>
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1610809417)]
	void ColunaOrdena([In] short iIndex);

	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1610809418)]
	void ColunaRemove([In][MarshalAs(UnmanagedType.Struct)] object iInd);

	/// <summary>
	/// The optional ref bool has no explicit default, so an omitted argument sends false.
	/// </summary>
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1610809419)]
	void ListClear([In][Out][Optional] [MarshalAs(UnmanagedType.VariantBool)] ref bool bBotaoEnabled);

	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1610809433)]
	void CopiarComotexto();

	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1610809434)]
	void CopiarComoPlanilha();

	[SpecialName]
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1745027082)]
	void set_BotaoImprimirVisivel([In][Out][MarshalAs(UnmanagedType.VariantBool)] ref bool p0);

	[SpecialName]
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1745027082)]
	[return: MarshalAs(UnmanagedType.VariantBool)]
	bool get_BotaoImprimirVisivel();

	[SpecialName]
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1745027081)]
	void set_BotaoImprimirEnabled([In][Out][MarshalAs(UnmanagedType.VariantBool)] ref bool p0);

	[SpecialName]
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1745027081)]
	[return: MarshalAs(UnmanagedType.VariantBool)]
	bool get_BotaoImprimirEnabled();

	/// <summary>
	/// The 32-bit limit is passed by ref, so the caller needs an int variable rather than a
	/// literal.
	/// </summary>
	[SpecialName]
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1745027080)]
	void set_NumeroMaximoLinhas([In][Out] ref int p0);

	[SpecialName]
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1745027080)]
	int get_NumeroMaximoLinhas();

	/// <summary>
	/// Hands the native object an IDispatch reference by ref, so the caller's object variable may
	/// point to a different object after the call.
	/// </summary>
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1610809450)]
	void SetaClasseGeral([In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object Geral);

	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1610809451)]
	void SetaFimDeConsulta();

	[SpecialName]
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1745027079)]
	void set_CabecalhoImpressao([In][Out][MarshalAs(UnmanagedType.BStr)] ref string p0);

	[SpecialName]
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1745027079)]
	[return: MarshalAs(UnmanagedType.BStr)]
	string get_CabecalhoImpressao();

	[SpecialName]
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1745027078)]
	void set_CabecalhoCriterio([In][Out][MarshalAs(UnmanagedType.BStr)] ref string p0);

	[SpecialName]
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1745027078)]
	[return: MarshalAs(UnmanagedType.BStr)]
	string get_CabecalhoCriterio();

	/// <summary>
	/// A 16-bit short passed by ref, so values above 32767 cannot be expressed.
	/// </summary>
	[SpecialName]
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1745027077)]
	void set_CaracteresPorLinha([In][Out] ref short p0);

	[SpecialName]
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1745027077)]
	short get_CaracteresPorLinha();

	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1610809452)]
	void BotaoImprimir();

	/// <summary>
	/// The enumSaidaImpressao value is marshaled by ref as its underlying integer, so the enum's
	/// numbers must match the native ones.
	/// </summary>
	[SpecialName]
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1745027076)]
	void set_SaidaImpressao([In][Out] ref enumSaidaImpressao p0);

	[SpecialName]
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1745027076)]
	enumSaidaImpressao get_SaidaImpressao();

	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1610809455)]
	void PosicionaListaNoItem([In] int iIndex);

	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1610809456)]
	void PosicionaListaNoItemSelecionado();

	[DispId(1745027075)]
	bool Enabled
	{
		[DispId(1745027075)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.VariantBool)]
		get;
		[DispId(1745027075)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[param: In]
		[param: MarshalAs(UnmanagedType.VariantBool)]
		set;
	}

	/// <summary>
	/// Both row and column are required here with no default column, unlike get_ListItem.
	/// </summary>
	[SpecialName]
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1745027074)]
	[return: ComAliasName("stdole.OLE_COLOR")]
	uint get_ListItemForeColor([In] int iLinha, [In] short iColuna);

	[SpecialName]
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1745027074)]
	void set_ListItemForeColor([In] int iLinha, [In] short iColuna, [In][ComAliasName("stdole.OLE_COLOR")] uint p2);

	/// <summary>
	/// Takes a row and a colour by value with no column, alongside the ListItemForeColor pair,
	/// which needs a row and a column for each value.
	/// </summary>
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1610809457)]
	void SetForeColorLinha([In] int iLinha, [In][ComAliasName("stdole.OLE_COLOR")] uint vColor);

	[SpecialName]
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1745027073)]
	[return: MarshalAs(UnmanagedType.VariantBool)]
	bool get_ListItemBold([In] int iLinha, [In] short iColuna);

	[SpecialName]
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1745027073)]
	void set_ListItemBold([In] int iLinha, [In] short iColuna, [In][MarshalAs(UnmanagedType.VariantBool)] bool p2);

	/// <summary>
	/// Same row-only pattern as SetForeColorLinha, with a VARIANT_BOOL passed by value.
	/// </summary>
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1610809458)]
	void SetBoldLinha([In] int iLinha, [In][MarshalAs(UnmanagedType.VariantBool)] bool bValor);

	/// <summary>
	/// An enum-typed property whose enumBotoesMovimentoItens value crosses as its underlying
	/// integer.
	/// </summary>
	[DispId(1745027072)]
	enumBotoesMovimentoItens BotoesMovimentoItens
	{
		[DispId(1745027072)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		get;
		[DispId(1745027072)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[param: In]
		set;
	}

	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1610809461)]
	void EscondeJanelaProcuraLista();

	/// <summary>
	/// The key is a VARIANT, so either a number or a string can be passed. SetaIconePreDefinido
	/// takes an enum instead, and PegaIcone later returns a key and a bPreDefinido flag through ref
	/// arguments for the same row and column.
	/// </summary>
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1610809462)]
	void SetaIcone([In] int iLinha, [In] short iColuna, [In][MarshalAs(UnmanagedType.Struct)] object vKey);

	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1610809463)]
	void SetaIconePreDefinido([In] int iLinha, [In] short iColuna, [In] enumIconesPreDefinidosPRList iIcone);

	/// <summary>
	/// Uses = defaults, so SelecionarItem("abc") searches column 0 with both flags false, starting
	/// at item 0; note that column 0 is the default here while the column getters default to 1. Its
	/// bools carry no MarshalAs, but COM interface methods marshal bool as VARIANT_BOOL by default,
	/// which matches the explicitly attributed members.
	/// </summary>
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1610809464)]
	int SelecionarItem([In][MarshalAs(UnmanagedType.Struct)] object vProcurarConteudo, [In] short iColuna = 0, [In] bool bDiferenciarMaiuscMinusc = false, [In] bool bProcurarConteudoInteiro = false, [In] int iApartirItem = 0);

	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1610809465)]
	void ListaItensMenuImmediate();

	/// <summary>
	/// This property is read-only and returns an IDispatch reference wrapped as object.
	/// </summary>
	[DispId(1745027194)]
	object pMenuLista
	{
		[DispId(1745027194)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.IDispatch)]
		get;
	}

	[SpecialName]
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1745027197)]
	[return: MarshalAs(UnmanagedType.BStr)]
	string get_ColunaHistorico([In] int iIndex);

	[SpecialName]
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1745027197)]
	void set_ColunaHistorico([In] int iIndex, [In][MarshalAs(UnmanagedType.BStr)] string p1);

	/// <summary>
	/// Returned as a VARIANT boxed in object rather than as an IntPtr, so callers must convert the
	/// boxed value themselves before treating it as a number.
	/// </summary>
	[DispId(1745027201)]
	object hWnd
	{
		[DispId(1745027201)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Struct)]
		get;
	}

	[SpecialName]
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1745027200)]
	short get_MousePointer();

	/// <summary>
	/// The 16-bit value is passed by ref, so the caller needs a short variable.
	/// </summary>
	[SpecialName]
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1745027200)]
	void set_MousePointer([In][Out] ref short p0);

	[SpecialName]
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1745027204)]
	[return: MarshalAs(UnmanagedType.VariantBool)]
	bool get_ItemMenuChecked([In][MarshalAs(UnmanagedType.BStr)] string sToolName);

	[SpecialName]
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1745027204)]
	void set_ItemMenuChecked([In][MarshalAs(UnmanagedType.BStr)] string sToolName, [In][MarshalAs(UnmanagedType.VariantBool)] bool p1);

	/// <summary>
	/// The coordinates are passed by value as 32-bit floats, and the int result comes straight from
	/// native code.
	/// </summary>
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1610809515)]
	int HitTest([In] float x, [In] float Y);

	/// <summary>
	/// Returns a VARIANT_BOOL and passes oObjImpressao by ref as IDispatch, so the caller reads the
	/// object from its own variable after the call; bSomenteSelecionados defaults to false.
	/// </summary>
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1610809553)]
	[return: MarshalAs(UnmanagedType.VariantBool)]
	bool ObterImpressao([In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object oObjImpressao, [In][MarshalAs(UnmanagedType.VariantBool)] bool bSomenteSelecionados = false);

	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1610809600)]
	int SelecionarAgrupando([In][MarshalAs(UnmanagedType.BStr)] string sTexto, [In] short iColuna = 0, [In] bool bDifMaiuscMinusc = false, [In] bool bPalavraInteira = false);

	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1610809614)]
	void SelecionarByKey([In][MarshalAs(UnmanagedType.Struct)] object Index);

	/// <summary>
	/// The index is a VARIANT and the column defaults to 1. Because it is declared as a method, it
	/// does not act as a C# indexer, unlike the ItemMenuCaption indexer above.
	/// </summary>
	[SpecialName]
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1745027337)]
	[return: MarshalAs(UnmanagedType.BStr)]
	string get_Item([In][MarshalAs(UnmanagedType.Struct)] object Index, [In] short iColuna = 1);

	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1610809615)]
	void ListRemoveSelecionados();

	/// <summary>
	/// aChaves is an optional ref VARIANT, sent as Type.Missing when omitted. iIndice defaults to 0
	/// and is passed by value, unlike the ref short in AdicionaItens.
	/// </summary>
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1610809616)]
	void AdicionaItens2([In][Out] ref Array aElementos, [In][Out][Optional][MarshalAs(UnmanagedType.Struct)] ref object aChaves, [In] short iIndice = 0);

	/// <summary>
	/// Returns a short column index, and the BSTR column name is its only input.
	/// </summary>
	[SpecialName]
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1745027336)]
	short get_GetColumnIndex([In][MarshalAs(UnmanagedType.BStr)] string sColuna);

	/// <summary>
	/// Same shape as SetaMenuPersonalizado, but the SAFEARRAY records must be PrItemMenuListaEx
	/// structs, with a layout matching their native record.
	/// </summary>
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1610809626)]
	void SetaMenuPersonalizadoEx([In][Out][MarshalAs(UnmanagedType.SafeArray, SafeArraySubType = VarEnum.VT_RECORD, SafeArrayUserDefinedSubType = typeof(PrItemMenuListaEx))] ref Array vMenu);

	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1610809669)]
	void AjustaTamanhoColunas();

	[DispId(1745027405)]
	bool ShowInfoMouse
	{
		[DispId(1745027405)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.VariantBool)]
		get;
		[DispId(1745027405)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[param: In]
		[param: MarshalAs(UnmanagedType.VariantBool)]
		set;
	}

	/// <summary>
	/// Matches SelecionarAgrupando plus a trailing bConsideraAcentos that defaults to false. Both
	/// methods exist side by side, each with its own slot and DispId.
	/// </summary>
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1610809726)]
	int SelecionarAgrupando2([In][MarshalAs(UnmanagedType.BStr)] string sTexto, [In] short iColuna = 0, [In] bool bDifMaiuscMinusc = false, [In] bool bPalavraInteira = false, [In] bool bConsideraAcentos = false);

	/// <summary>
	/// Returns a VARIANT as object rather than an int like SelecionarItem, so callers must unbox
	/// whatever type comes back. bConsideraAcentos sits before iApartirItem, so a positional call
	/// copied from SelecionarItem(x, 0, false, false, 5) would put 5 into the bool position and
	/// fail to compile.
	/// </summary>
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1610809727)]
	[return: MarshalAs(UnmanagedType.Struct)]
	object SelecionarItem2([In][MarshalAs(UnmanagedType.Struct)] object vProcurarConteudo, [In] short iColuna = 0, [In] bool bDiferenciarMaiuscMinusc = false, [In] bool bProcurarConteudoInteiro = false, [In] bool bConsideraAcentos = false, [In] int iApartirItem = 0);

	[DispId(1745027468)]
	bool BarraCriteriosAtiva
	{
		[DispId(1745027468)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.VariantBool)]
		get;
		[DispId(1745027468)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[param: In]
		[param: MarshalAs(UnmanagedType.VariantBool)]
		set;
	}

	[DispId(1745027467)]
	bool BarraCriteriosAutoOcultar
	{
		[DispId(1745027467)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.VariantBool)]
		get;
		[DispId(1745027467)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[param: In]
		[param: MarshalAs(UnmanagedType.VariantBool)]
		set;
	}

	/// <summary>
	/// A 32-bit float property, passed by value in both directions.
	/// </summary>
	[DispId(1745027466)]
	float BarraCriteriosAltura
	{
		[DispId(1745027466)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		get;
		[DispId(1745027466)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[param: In]
		set;
	}

	[DispId(1745027465)]
	string BarraCriteriosInfoMsg
	{
		[DispId(1745027465)]
		[TypeLibFunc((short)1024)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		get;
		[DispId(1745027465)]
		[TypeLibFunc((short)1024)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[param: In]
		[param: MarshalAs(UnmanagedType.BStr)]
		set;
	}

	[DispId(1745027464)]
	bool AncorarAoForm
	{
		[DispId(1745027464)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.VariantBool)]
		get;
		[DispId(1745027464)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[param: In]
		[param: MarshalAs(UnmanagedType.VariantBool)]
		set;
	}

	/// <summary>
	/// Both outputs are passed by ref: vKey as a VARIANT and bPreDefinido as a VARIANT_BOOL. The
	/// caller passes variables and reads them back after the call.
	/// </summary>
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1610809796)]
	void PegaIcone([In] int iLinha, [In] short iColuna, [In][Out][MarshalAs(UnmanagedType.Struct)] ref object vKey, [In][Out][MarshalAs(UnmanagedType.VariantBool)] ref bool bPreDefinido);

	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1610809865)]
	void ExecutaBotaoLocalizar();

	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1610809866)]
	void EscondeBarraCriterios();

	/// <summary>
	/// Takes the items as a single VARIANT by value, in place of the typed record arrays used by
	/// the earlier SetaMenuPersonalizado variants.
	/// </summary>
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1610809877)]
	void SetaMenuPersonalizadoEx2([In][MarshalAs(UnmanagedType.Struct)] object oItens);

	/// <summary>
	/// The control reference goes by ref as IDispatch, while the bool goes by value as
	/// VARIANT_BOOL.
	/// </summary>
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1610809940)]
	void SubstituiListView([In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object oControle, [In][MarshalAs(UnmanagedType.VariantBool)] bool bEscondeListView);

	[DispId(1745027678)]
	bool BarraCriteriosSemLocalizar
	{
		[DispId(1745027678)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.VariantBool)]
		get;
		[DispId(1745027678)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[param: In]
		[param: MarshalAs(UnmanagedType.VariantBool)]
		set;
	}

	[DispId(1745027677)]
	bool BotoesLaterais
	{
		[DispId(1745027677)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.VariantBool)]
		get;
		[DispId(1745027677)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[param: In]
		[param: MarshalAs(UnmanagedType.VariantBool)]
		set;
	}

	/// <summary>
	/// A getter-only member keyed by sToolName that returns a CItemMenuLista interface pointer.
	/// </summary>
	[SpecialName]
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1745027688)]
	[return: MarshalAs(UnmanagedType.Interface)]
	CItemMenuLista get_pItemMenu([In][MarshalAs(UnmanagedType.BStr)] string sToolName);

	/// <summary>
	/// An enum-typed property whose PrCtrlBorderStyle value crosses as its underlying integer.
	/// </summary>
	[DispId(1745027687)]
	PrCtrlBorderStyle BarraCriteriosBorderStyle
	{
		[DispId(1745027687)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		get;
		[DispId(1745027687)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[param: In]
		set;
	}

	[DispId(1745027697)]
	bool ColumnHeadersVisible
	{
		[DispId(1745027697)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.VariantBool)]
		get;
		[DispId(1745027697)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[param: In]
		[param: MarshalAs(UnmanagedType.VariantBool)]
		set;
	}

	[DispId(1745027706)]
	bool BotoesFecharAjuda
	{
		[DispId(1745027706)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.VariantBool)]
		get;
		[DispId(1745027706)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[param: In]
		[param: MarshalAs(UnmanagedType.VariantBool)]
		set;
	}

	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1610810052)]
	void AlteraTituloBotaoFechar([In][MarshalAs(UnmanagedType.BStr)] string sTitulo);

	/// <summary>
	/// The getter comes before its setter here, and the setter below takes the IDispatch reference
	/// by ref.
	/// </summary>
	[SpecialName]
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1745027789)]
	[return: MarshalAs(UnmanagedType.IDispatch)]
	object get_BarraCriteriosSSTab();

	[SpecialName]
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1745027789)]
	void set_BarraCriteriosSSTab([In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object p0);

	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1610810098)]
	void HabilitaFmTabs();

	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1610810174)]
	[return: MarshalAs(UnmanagedType.VariantBool)]
	bool OrdenacaoAtualCrescente();

	/// <summary>
	/// Extends AdicionaItens2 with aIcones, another optional ref VARIANT, placed before iIndice.
	/// </summary>
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1610810191)]
	void AdicionaItens3([In][Out] ref Array aElementos, [In][Out][Optional][MarshalAs(UnmanagedType.Struct)] ref object aChaves, [In][Out][Optional][MarshalAs(UnmanagedType.Struct)] ref object aIcones, [In] short iIndice = 0);

	/// <summary>
	/// An optional ref bool with an explicit default of false, so an omitted argument sends a
	/// temporary false.
	/// </summary>
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1610810229)]
	void MenuCopiarPlanilha([In][Out][Optional][DefaultParameterValue(false)] ref bool bAcionaExcel);

	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1610810312)]
	void Finaliza();

	/// <summary>
	/// Returns the row index as a short, although rows are int elsewhere; the column defaults to 1.
	/// </summary>
	[SpecialName]
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1745028049)]
	short get_GetRowIndex([In][MarshalAs(UnmanagedType.BStr)] string sValor, [In] short iColuna = 1);

	/// <summary>
	/// The getter precedes the ref-taking setter; keep the pair in this order.
	/// </summary>
	[SpecialName]
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1745028058)]
	[return: MarshalAs(UnmanagedType.VariantBool)]
	bool get_ForcarBotoesItensMenu();

	[SpecialName]
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1745028058)]
	void set_ForcarBotoesItensMenu([In][Out][MarshalAs(UnmanagedType.VariantBool)] ref bool p0);

	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1610810421)]
	void AtualizaResize();

	[DispId(1745028150)]
	bool TotalizacaoAtiva
	{
		[DispId(1745028150)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.VariantBool)]
		get;
		[DispId(1745028150)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[param: In]
		[param: MarshalAs(UnmanagedType.VariantBool)]
		set;
	}

	/// <summary>
	/// This is the last vtable slot. Because slots follow declaration order, any added member must
	/// appear where the native interface places it.
	/// </summary>
	[DispId(1745028151)]
	bool Dialogo
	{
		[DispId(1745028151)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.VariantBool)]
		get;
		[DispId(1745028151)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[param: In]
		[param: MarshalAs(UnmanagedType.VariantBool)]
		set;
	}
}
