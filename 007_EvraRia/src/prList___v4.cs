/*
 * Declares the COM interface through which managed code drives an external component that holds
 * rows and columns of string cells, per-cell tags, colors, icons and bold flags, column settings,
 * menu items keyed by a tool name, and many boolean, string and numeric settings. No logic runs
 * here: every member carries MethodImplOptions.InternalCall, so the runtime turns each call into a
 * COM call on whichever object implements the interface identified by the Guid. Many settings
 * appear as get_/set_ method pairs sharing one DispId instead of C# properties, because their
 * setters take the value by ref or take extra index arguments. Callers get an instance by casting
 * a COM object to this interface type.
 */
namespace EvraRia;

using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
using stdole;

/// <summary>
/// ComImport with this Guid means the runtime never supplies an implementation; casting a COM
/// object to this interface asks that object for the Guid, so changing the Guid makes every such
/// cast fail. TypeLibType value 16 is TypeLibTypeFlags.FHidden. No InterfaceType attribute is
/// given, so the interface is treated as dual and early-bound calls go through vtable slots in
/// declaration order. Inserting, removing or reordering any member, including the accessor methods,
/// shifts every later slot and sends calls to the wrong method.
/// </summary>
[TypeLibType(16)]
[ComImport]
[Guid("51F0C1EC-C39E-11D7-AE48-0040A70482AC")]
public interface prList___v4
{
	/// <summary>
	/// Plain read/write bool property. The [param: In] on the setter marshals the new value one way
	/// only, unlike the ref-based setters further down, which let the callee write back. Getter and
	/// setter share the property's DispId, so late-bound callers see a single property.
	/// </summary>
	[DispId(1073938432)]
	bool CancelaImpressao
	{
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1073938432)]
		get;
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1073938432)]
		[param: In]
		set;
	}

	/// <summary>
	/// DispId -552 is the standard DISPID_ABOUTBOX, the id that OLE containers use for an About
	/// entry. The call takes no arguments and returns nothing.
	/// </summary>
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(-552)]
	void About();

	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1610809395)]
	void Refresh();

	/// <summary>
	/// PodeCopiar is a get_/set_ pair rather than a C# property because its setter takes the value
	/// by ref. SpecialName and the shared DispId 1745027121 still mark the two methods as one COM
	/// property. Here the getter comes before the setter, while several later pairs put the setter
	/// first; each order matches the vtable and must be kept.
	/// </summary>
	[MethodImpl(MethodImplOptions.InternalCall)]
	[SpecialName]
	[DispId(1745027121)]
	bool get_PodeCopiar();

	/// <summary>
	/// [In][Out] ref marshals the bool in and copies it back after the call, so the callee may
	/// overwrite the caller's variable. Because the interface is ComImport, C# callers may omit the
	/// ref keyword, and the compiler then passes a temporary whose new value is discarded.
	/// </summary>
	[MethodImpl(MethodImplOptions.InternalCall)]
	[SpecialName]
	[DispId(1745027121)]
	void set_PodeCopiar([In][Out] ref bool p0);

	[DispId(1745027120)]
	bool MultiSelect
	{
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1745027120)]
		get;
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1745027120)]
		[param: In]
		set;
	}

	/// <summary>
	/// The PrTipoMenuLista enum travels as its underlying integer. TipoMenuComPersonalizado below
	/// uses the same enum type under its own DispId.
	/// </summary>
	[DispId(1745027119)]
	PrTipoMenuLista TipoMenu
	{
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1745027119)]
		get;
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1745027119)]
		[param: In]
		set;
	}

	[DispId(1745027118)]
	PrTipoMenuLista TipoMenuComPersonalizado
	{
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1745027118)]
		get;
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1745027118)]
		[param: In]
		set;
	}

	/// <summary>
	/// C# allows only one indexer per type, so this string-keyed COM property is written as the
	/// indexer, and IndexerName keeps ItemMenuCaption as its metadata name; callers write
	/// list[sToolName]. Both the key and the caption travel as BSTRs. The other properties keyed by
	/// sToolName (ItemMenuEnabled, ItemMenuSemPermissao, ItemMenuVisible, ItemMenuChecked) cannot
	/// also be indexers, so they are written as get_/set_ methods that take the name first.
	/// </summary>
	[IndexerName("ItemMenuCaption")]
	[DispId(1745027116)]
	string this[[In][MarshalAs(UnmanagedType.BStr)] string sToolName]
	{
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1745027116)]
		[return: MarshalAs(UnmanagedType.BStr)]
		get;
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1745027116)]
		[param: In]
		[param: MarshalAs(UnmanagedType.BStr)]
		set;
	}

	/// <summary>
	/// TypeLibFunc value 1024 is TypeLibFuncFlags.FNonBrowsable. It hides the member from property
	/// browsers but does not change how it is called or marshaled.
	/// </summary>
	[TypeLibFunc(1024)]
	[MethodImpl(MethodImplOptions.InternalCall)]
	[SpecialName]
	[DispId(1745027115)]
	bool get_ItemMenuEnabled([In][MarshalAs(UnmanagedType.BStr)] string sToolName);

	/// <summary>
	/// The setter follows the layout of a parameterized COM property put: the key comes first and
	/// the new value comes last, as p1, passed by value rather than by ref.
	/// </summary>
	[TypeLibFunc(1024)]
	[MethodImpl(MethodImplOptions.InternalCall)]
	[SpecialName]
	[DispId(1745027115)]
	void set_ItemMenuEnabled([In][MarshalAs(UnmanagedType.BStr)] string sToolName, [In] bool p1);

	[MethodImpl(MethodImplOptions.InternalCall)]
	[SpecialName]
	[DispId(1745027114)]
	bool get_ItemMenuSemPermissao([In][MarshalAs(UnmanagedType.BStr)] string sToolName);

	[MethodImpl(MethodImplOptions.InternalCall)]
	[SpecialName]
	[DispId(1745027114)]
	void set_ItemMenuSemPermissao([In][MarshalAs(UnmanagedType.BStr)] string sToolName, [In] bool p1);

	[TypeLibFunc(1024)]
	[MethodImpl(MethodImplOptions.InternalCall)]
	[SpecialName]
	[DispId(1745027113)]
	bool get_ItemMenuVisible([In][MarshalAs(UnmanagedType.BStr)] string sToolName);

	[TypeLibFunc(1024)]
	[MethodImpl(MethodImplOptions.InternalCall)]
	[SpecialName]
	[DispId(1745027113)]
	void set_ItemMenuVisible([In][MarshalAs(UnmanagedType.BStr)] string sToolName, [In] bool p1);

	/// <summary>
	/// Marshaled as IDispatch in both directions, so any late-bindable COM object can be assigned.
	/// The interface does not narrow the type further; a managed object passed here reaches the
	/// component through a COM-callable wrapper.
	/// </summary>
	[DispId(1745027112)]
	object SmallIcons
	{
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1745027112)]
		[return: MarshalAs(UnmanagedType.IDispatch)]
		get;
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1745027112)]
		[param: In]
		[param: MarshalAs(UnmanagedType.IDispatch)]
		set;
	}

	/// <summary>
	/// The band is passed by ref as IDispatch, so when the call returns the caller's variable may
	/// refer to a different object than the one passed in.
	/// </summary>
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1610809396)]
	void SetaMenuPersonalizadoPorBand([In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object oBand);

	/// <summary>
	/// The Array is passed by ref as a SAFEARRAY, so after the call the caller's variable may hold
	/// a different array. No element type is declared here, unlike SetaMenuPersonalizado below.
	/// </summary>
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1610809397)]
	void SetaMenuPersonalizadoPorArray([In][Out] ref Array vMenu);

	/// <summary>
	/// The SAFEARRAY is declared with VT_RECORD elements of the PrItemMenuLista struct, so the
	/// managed array must be an array of that struct. An array of any other element type does not
	/// match the declared record type and cannot be marshaled. SetaMenuPersonalizadoEx uses the
	/// same scheme with PrItemMenuListaEx, and SetaMenuPersonalizadoEx2 takes a plain VARIANT
	/// instead.
	/// </summary>
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1610809398)]
	void SetaMenuPersonalizado([In][Out][MarshalAs(UnmanagedType.SafeArray, SafeArraySubType = VarEnum.VT_RECORD, SafeArrayUserDefinedSubType = typeof(PrItemMenuLista))] ref Array vMenu);

	/// <summary>
	/// oMenuAplicacao goes by ref as IDispatch and can be replaced on return. sCaption is an
	/// in-only BSTR.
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

	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1610809404)]
	int ContaItensChecados();

	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1610809405)]
	int ContaItensSelecionados();

	/// <summary>
	/// The bool result comes back alongside an array passed by ref. The caller reads the indices
	/// from its own variable after the call, and that variable may now point to a new array.
	/// </summary>
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1610809406)]
	bool RetornaIndicesSelecionados([In][Out] ref Array iIndices);

	[DispId(1745027111)]
	bool NaoSelecionar
	{
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1745027111)]
		get;
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1745027111)]
		[param: In]
		set;
	}

	/// <summary>
	/// In this pair the setter precedes the getter, the reverse of PodeCopiar. The order mirrors
	/// the vtable, so swapping the two would send gets to the put slot.
	/// </summary>
	[TypeLibFunc(1024)]
	[MethodImpl(MethodImplOptions.InternalCall)]
	[SpecialName]
	[DispId(1745027110)]
	void set_EnabledAtualizaStatus([In][Out] ref bool p0);

	[TypeLibFunc(1024)]
	[MethodImpl(MethodImplOptions.InternalCall)]
	[SpecialName]
	[DispId(1745027110)]
	bool get_EnabledAtualizaStatus();

	/// <summary>
	/// String setters of this form take a ref string. The BSTR is marshaled in and back, so the
	/// caller's variable can change after the call.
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

	/// <summary>
	/// Only a getter is declared, so this interface exposes no way to assign the count. ListCount
	/// below is read-only in the same way.
	/// </summary>
	[DispId(1745027103)]
	int ColunaCount
	{
		[TypeLibFunc(1024)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1745027103)]
		get;
	}

	[DispId(1745027102)]
	int ListCount
	{
		[TypeLibFunc(1024)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1745027102)]
		get;
	}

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

	[DispId(1745027099)]
	bool QuebraColunasImpressao
	{
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1745027099)]
		get;
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1745027099)]
		[param: In]
		set;
	}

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
	/// This property is indexed by an int passed before the value. Unlike the unindexed boolean
	/// settings above, its setter passes the bool by value. ColunaVisivel and ColunaPodeOrdenar
	/// follow the same index-then-value layout.
	/// </summary>
	[TypeLibFunc(1024)]
	[MethodImpl(MethodImplOptions.InternalCall)]
	[SpecialName]
	[DispId(1745027096)]
	void set_Check([In] int iIndex, [In] bool p1);

	[TypeLibFunc(1024)]
	[MethodImpl(MethodImplOptions.InternalCall)]
	[SpecialName]
	[DispId(1745027096)]
	bool get_Check([In] int iIndex);

	[TypeLibFunc(1024)]
	[MethodImpl(MethodImplOptions.InternalCall)]
	[SpecialName]
	[DispId(1745027095)]
	void set_ColunaVisivel([In] int iIndex, [In] bool p1);

	[TypeLibFunc(1024)]
	[MethodImpl(MethodImplOptions.InternalCall)]
	[SpecialName]
	[DispId(1745027095)]
	bool get_ColunaVisivel([In] int iIndex);

	[MethodImpl(MethodImplOptions.InternalCall)]
	[SpecialName]
	[DispId(1745027094)]
	void set_ColunaPodeOrdenar([In] int iIndex, [In] bool p1);

	[MethodImpl(MethodImplOptions.InternalCall)]
	[SpecialName]
	[DispId(1745027094)]
	bool get_ColunaPodeOrdenar([In] int iIndex);

	/// <summary>
	/// The list goes by ref as a SAFEARRAY, so its contents or identity may change after the call.
	/// </summary>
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

	/// <summary>
	/// The int is passed by ref, so the setter can adjust the caller's variable, just as the
	/// boolean ref setters can.
	/// </summary>
	[TypeLibFunc(1024)]
	[MethodImpl(MethodImplOptions.InternalCall)]
	[SpecialName]
	[DispId(1745027091)]
	void set_ItemSelecionado([In][Out] ref int p0);

	[TypeLibFunc(1024)]
	[MethodImpl(MethodImplOptions.InternalCall)]
	[SpecialName]
	[DispId(1745027091)]
	int get_ItemSelecionado();

	/// <summary>
	/// Cell members take the row as an int and the column as a short. Both the getter and the
	/// setter give the column a default of 1. The tag is a VARIANT (UnmanagedType.Struct on
	/// object), so the interface places no type restriction on what is stored.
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
	/// Uses the same row and column addressing as ListItemTag, but the cell value is a BSTR.
	/// Writing text to row 3, column 2 is set_ListItem(3, 2, text), and reading it back is
	/// get_ListItem(3, 2).
	/// </summary>
	[TypeLibFunc(1024)]
	[MethodImpl(MethodImplOptions.InternalCall)]
	[SpecialName]
	[DispId(1745027089)]
	void set_ListItem([In] int iLinha, [In][Optional][DefaultParameterValue((short)1)] short iColuna, [In][MarshalAs(UnmanagedType.BStr)] string p2);

	[TypeLibFunc(1024)]
	[MethodImpl(MethodImplOptions.InternalCall)]
	[SpecialName]
	[DispId(1745027089)]
	[return: MarshalAs(UnmanagedType.BStr)]
	string get_ListItem([In] int iLinha, [In] short iColuna = 1);

	/// <summary>
	/// Has no row argument, only an optional column (default 1) and, for the setter, the BSTR
	/// value.
	/// </summary>
	[TypeLibFunc(1024)]
	[MethodImpl(MethodImplOptions.InternalCall)]
	[SpecialName]
	[DispId(1745027088)]
	void set_ListSelected([In][Optional][DefaultParameterValue((short)1)] short iColuna, [In][MarshalAs(UnmanagedType.BStr)] string p1);

	[TypeLibFunc(1024)]
	[MethodImpl(MethodImplOptions.InternalCall)]
	[SpecialName]
	[DispId(1745027088)]
	[return: MarshalAs(UnmanagedType.BStr)]
	string get_ListSelected([In] short iColuna = 1);

	/// <summary>
	/// Row and column are both VARIANTs here, unlike ListItem's int and short pair, so the
	/// interface accepts any managed value for either. SelectedByColumn below takes its column the
	/// same way.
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
	/// OLE_COLOR is carried as a uint. ComAliasName only records the stdole alias for tools and
	/// does not change marshaling. With the high byte 0 the value has COLORREF layout 0x00BBGGRR,
	/// so 0x000000FF is red 255, green 0, blue 0.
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
	/// StdFont from stdole is passed as a COM interface pointer in both directions, not as a
	/// VARIANT or IDispatch.
	/// </summary>
	[DispId(1745027083)]
	StdFont Font
	{
		[DispId(1745027083)]
		[return: MarshalAs(UnmanagedType.Interface)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		get;
		[DispId(1745027083)]
		[param: In]
		[param: MarshalAs(UnmanagedType.Interface)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		set;
	}

	/// <summary>
	/// Takes a short index, while row members such as set_ListItem and PosicionaListaNoItem take an
	/// int. Passing an int needs an explicit cast, and a value above 32767 does not fit in short.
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
	/// iIndice is optional with a default of 0 but is passed by ref, so the callee may write back
	/// into it. If a C# caller omits it, a temporary holding 0 is passed and any returned value is
	/// lost. AdicionaItens2 and AdicionaItens3 add optional by-ref VARIANT arrays and take the
	/// index by value.
	/// </summary>
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1610809411)]
	void AdicionaItens([In][Out] ref Array sElementos, [Optional][DefaultParameterValue((short)0)][In][Out] ref short iIndice);

	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1610809412)]
	bool AlteraItens([In] int iIndex, [In][Out] ref Array sElementos);

	/// <summary>
	/// All eight parameters are optional. iInd defaults to the short -1. The five VARIANTs without
	/// a default receive Type.Missing when omitted, which COM sees as a missing argument. The two
	/// trailing bools default to true and go by ref. For example, ColunaAdiciona(sKey: k, sText: t)
	/// sends -1, k, t, three missing VARIANTs (iWidth, iAlign, sTAG), true and true.
	/// </summary>
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1610809413)]
	void ColunaAdiciona([Optional][DefaultParameterValue((short)(-1))][In][MarshalAs(UnmanagedType.Struct)] object iInd, [Optional][In][MarshalAs(UnmanagedType.Struct)] object sKey, [Optional][In][MarshalAs(UnmanagedType.Struct)] object sText, [Optional][In][MarshalAs(UnmanagedType.Struct)] object iWidth, [Optional][In][MarshalAs(UnmanagedType.Struct)] object iAlign, [Optional][In][MarshalAs(UnmanagedType.Struct)] object sTAG, [Optional][DefaultParameterValue(true)][In][Out] ref bool bVisivel, [Optional][DefaultParameterValue(true)][In][Out] ref bool bPodeOrdenar);

	/// <summary>
	/// Takes the same parameters as ColunaAdiciona, except that iInd is required and bVisivel is
	/// passed by value. bPodeOrdenar still goes by ref.
	/// </summary>
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1610809414)]
	void ColunaAltera([In][MarshalAs(UnmanagedType.Struct)] object iInd, [Optional][In][MarshalAs(UnmanagedType.Struct)] object sKey, [Optional][In][MarshalAs(UnmanagedType.Struct)] object sText, [Optional][In][MarshalAs(UnmanagedType.Struct)] object iWidth, [Optional][In][MarshalAs(UnmanagedType.Struct)] object iAlign, [Optional][In][MarshalAs(UnmanagedType.Struct)] object sTAG, [Optional][DefaultParameterValue(true)][In] bool bVisivel, [Optional][DefaultParameterValue(true)][In][Out] ref bool bPodeOrdenar);

	/// <summary>
	/// Every parameter after iInd is by ref, so the callee can fill it. To read a value, a caller
	/// must pass its own variable, because an omitted argument lands in a compiler temporary that
	/// is discarded. bVisivel has no default, so if it is omitted false is passed in.
	/// </summary>
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1610809415)]
	void ColunaInfo([In][MarshalAs(UnmanagedType.Struct)] object iInd, [Optional][In][Out][MarshalAs(UnmanagedType.Struct)] ref object sKey, [Optional][In][Out][MarshalAs(UnmanagedType.Struct)] ref object sText, [Optional][In][Out][MarshalAs(UnmanagedType.Struct)] ref object iWidth, [Optional][In][Out][MarshalAs(UnmanagedType.Struct)] ref object iAlign, [Optional][In][Out][MarshalAs(UnmanagedType.Struct)] ref object sTAG, [Optional][In][Out] ref bool bVisivel, [Optional][DefaultParameterValue(true)][In][Out] ref bool bPodeOrdenar);

	/// <summary>
	/// bAscendente is an optional by-ref VARIANT. If it is omitted, Type.Missing is sent.
	/// ColunaOrdena below takes only the short index.
	/// </summary>
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1610809416)]
	void OrdenarColuna([In] short iIndex, [Optional][In][Out][MarshalAs(UnmanagedType.Struct)] ref object bAscendente);

	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1610809417)]
	void ColunaOrdena([In] short iIndex);

	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1610809418)]
	void ColunaRemove([In][MarshalAs(UnmanagedType.Struct)] object iInd);

	/// <summary>
	/// bBotaoEnabled is optional without a DefaultParameterValue, so when it is omitted C# passes
	/// default(bool), which is false, in a temporary.
	/// </summary>
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1610809419)]
	void ListClear([Optional][In][Out] ref bool bBotaoEnabled);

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

	[MethodImpl(MethodImplOptions.InternalCall)]
	[SpecialName]
	[DispId(1745027080)]
	void set_NumeroMaximoLinhas([In][Out] ref int p0);

	[MethodImpl(MethodImplOptions.InternalCall)]
	[SpecialName]
	[DispId(1745027080)]
	int get_NumeroMaximoLinhas();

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
	/// A short, so only values from -32768 to 32767 can be set. The value goes by ref like the
	/// other scalar setters.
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
	/// The enumSaidaImpressao value is passed by ref as its underlying integer, so the callee can
	/// write back a different member.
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

	[DispId(1745027075)]
	bool Enabled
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
	/// Here both row and column are required, unlike ListItem, where the column is optional.
	/// SetForeColorLinha below takes only a row and one OLE_COLOR.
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

	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1610809457)]
	void SetForeColorLinha([In] int iLinha, [In][ComAliasName("stdole.OLE_COLOR")] uint vColor);

	/// <summary>
	/// The bold flag uses the same required row and column pair. SetBoldLinha takes only a row and
	/// a bool.
	/// </summary>
	[MethodImpl(MethodImplOptions.InternalCall)]
	[SpecialName]
	[DispId(1745027073)]
	bool get_ListItemBold([In] int iLinha, [In] short iColuna);

	[MethodImpl(MethodImplOptions.InternalCall)]
	[SpecialName]
	[DispId(1745027073)]
	void set_ListItemBold([In] int iLinha, [In] short iColuna, [In] bool p2);

	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1610809458)]
	void SetBoldLinha([In] int iLinha, [In] bool bValor);

	[DispId(1745027072)]
	enumBotoesMovimentoItens BotoesMovimentoItens
	{
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1745027072)]
		get;
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1745027072)]
		[param: In]
		set;
	}

	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1610809461)]
	void EscondeJanelaProcuraLista();

	/// <summary>
	/// The icon key is an untyped VARIANT. SetaIconePreDefinido takes an
	/// enumIconesPreDefinidosPRList value instead. PegaIcone reads back either form: it returns the
	/// key through vKey and sets bPreDefinido through its by-ref bool.
	/// </summary>
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1610809462)]
	void SetaIcone([In] int iLinha, [In] short iColuna, [In][MarshalAs(UnmanagedType.Struct)] object vKey);

	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1610809463)]
	void SetaIconePreDefinido([In] int iLinha, [In] short iColuna, [In] enumIconesPreDefinidosPRList iIcone);

	/// <summary>
	/// The optional search settings default to column 0, both bool flags false, and a start item of
	/// 0. Note that this column default is 0, while the cell accessors default to column 1. The
	/// result is an int. SelecionarItem2 adds bConsideraAcentos before iApartirItem and returns a
	/// VARIANT instead.
	/// </summary>
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1610809464)]
	int SelecionarItem([In][MarshalAs(UnmanagedType.Struct)] object vProcurarConteudo, [Optional][DefaultParameterValue((short)0)][In] short iColuna, [Optional][DefaultParameterValue(false)][In] bool bDiferenciarMaiuscMinusc, [Optional][DefaultParameterValue(false)][In] bool bProcurarConteudoInteiro, [Optional][DefaultParameterValue(0)][In] int iApartirItem);

	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1610809465)]
	void ListaItensMenuImmediate();

	/// <summary>
	/// Read-only and returned as IDispatch, so callers use late binding or a cast to reach its
	/// members.
	/// </summary>
	[DispId(1745027194)]
	object pMenuLista
	{
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1745027194)]
		[return: MarshalAs(UnmanagedType.IDispatch)]
		get;
	}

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
	/// Returned as a VARIANT, so the caller receives a boxed value whose runtime type depends on
	/// the component. It must be converted explicitly before it can be used as a handle.
	/// </summary>
	[DispId(1745027201)]
	object hWnd
	{
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1745027201)]
		[return: MarshalAs(UnmanagedType.Struct)]
		get;
	}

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
	/// Takes float coordinates and returns an int. The interface does not state the units of x and
	/// Y.
	/// </summary>
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1610809515)]
	int HitTest([In] float x, [In] float Y);

	/// <summary>
	/// oObjImpressao goes by ref as IDispatch, so the object the caller holds may be replaced.
	/// bSomenteSelecionados defaults to false.
	/// </summary>
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1610809553)]
	bool ObterImpressao([In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object oObjImpressao, [In][Optional][DefaultParameterValue(false)] bool bSomenteSelecionados);

	/// <summary>
	/// Its defaults match SelecionarItem's: column 0 and both flags false. SelecionarAgrupando2
	/// adds a fifth flag, bConsideraAcentos, which also defaults to false.
	/// </summary>
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1610809600)]
	int SelecionarAgrupando([In][MarshalAs(UnmanagedType.BStr)] string sTexto, [Optional][DefaultParameterValue((short)0)][In] short iColuna, [Optional][DefaultParameterValue(false)][In] bool bDifMaiuscMinusc, [Optional][DefaultParameterValue(false)][In] bool bPalavraInteira);

	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1610809614)]
	void SelecionarByKey([In][MarshalAs(UnmanagedType.Struct)] object Index);

	/// <summary>
	/// Getter only, with no matching setter. The row key is a VARIANT and the column defaults to 1.
	/// It is a get_ method rather than an indexer because the type's single indexer is
	/// ItemMenuCaption.
	/// </summary>
	[MethodImpl(MethodImplOptions.InternalCall)]
	[SpecialName]
	[DispId(1745027337)]
	[return: MarshalAs(UnmanagedType.BStr)]
	string get_Item([In][MarshalAs(UnmanagedType.Struct)] object Index, [Optional][DefaultParameterValue((short)1)][In] short iColuna);

	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1610809615)]
	void ListRemoveSelecionados();

	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1610809616)]
	void AdicionaItens2([In][Out] ref Array aElementos, [Optional][In][Out][MarshalAs(UnmanagedType.Struct)] ref object aChaves, [Optional][DefaultParameterValue((short)0)][In] short iIndice);

	/// <summary>
	/// Looks up by a BSTR column name and returns a short. get_GetRowIndex further down also
	/// returns a short, taking a value and an optional column that defaults to 1.
	/// </summary>
	[MethodImpl(MethodImplOptions.InternalCall)]
	[SpecialName]
	[DispId(1745027336)]
	short get_GetColumnIndex([In][MarshalAs(UnmanagedType.BStr)] string sColuna);

	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1610809626)]
	void SetaMenuPersonalizadoEx([In][Out][MarshalAs(UnmanagedType.SafeArray, SafeArraySubType = VarEnum.VT_RECORD, SafeArrayUserDefinedSubType = typeof(PrItemMenuListaEx))] ref Array vMenu);

	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1610809669)]
	void AjustaTamanhoColunas();

	[DispId(1745027405)]
	bool ShowInfoMouse
	{
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1745027405)]
		get;
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1745027405)]
		[param: In]
		set;
	}

	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1610809726)]
	int SelecionarAgrupando2([In][MarshalAs(UnmanagedType.BStr)] string sTexto, [Optional][DefaultParameterValue((short)0)][In] short iColuna, [Optional][DefaultParameterValue(false)][In] bool bDifMaiuscMinusc, [Optional][DefaultParameterValue(false)][In] bool bPalavraInteira, [Optional][DefaultParameterValue(false)][In] bool bConsideraAcentos);

	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1610809727)]
	[return: MarshalAs(UnmanagedType.Struct)]
	object SelecionarItem2([In][MarshalAs(UnmanagedType.Struct)] object vProcurarConteudo, [Optional][DefaultParameterValue((short)0)][In] short iColuna, [Optional][DefaultParameterValue(false)][In] bool bDiferenciarMaiuscMinusc, [Optional][DefaultParameterValue(false)][In] bool bProcurarConteudoInteiro, [Optional][DefaultParameterValue(false)][In] bool bConsideraAcentos, [Optional][DefaultParameterValue(0)][In] int iApartirItem);

	[DispId(1745027468)]
	bool BarraCriteriosAtiva
	{
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1745027468)]
		get;
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1745027468)]
		[param: In]
		set;
	}

	[DispId(1745027467)]
	bool BarraCriteriosAutoOcultar
	{
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1745027467)]
		get;
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1745027467)]
		[param: In]
		set;
	}

	/// <summary>
	/// A float, unlike the short and int scalars elsewhere. The interface does not state its units.
	/// </summary>
	[DispId(1745027466)]
	float BarraCriteriosAltura
	{
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1745027466)]
		get;
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1745027466)]
		[param: In]
		set;
	}

	/// <summary>
	/// FNonBrowsable on both accessors hides the property from browsers. The string still travels
	/// as a BSTR in each direction.
	/// </summary>
	[DispId(1745027465)]
	string BarraCriteriosInfoMsg
	{
		[TypeLibFunc(1024)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1745027465)]
		[return: MarshalAs(UnmanagedType.BStr)]
		get;
		[TypeLibFunc(1024)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1745027465)]
		[param: In]
		[param: MarshalAs(UnmanagedType.BStr)]
		set;
	}

	[DispId(1745027464)]
	bool AncorarAoForm
	{
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1745027464)]
		get;
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1745027464)]
		[param: In]
		set;
	}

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
	/// A fourth way to supply the custom menu, taking a single VARIANT by value. Unlike the array
	/// overloads above, nothing is written back to the caller.
	/// </summary>
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1610809877)]
	void SetaMenuPersonalizadoEx2([In][MarshalAs(UnmanagedType.Struct)] object oItens);

	/// <summary>
	/// oControle goes by ref as IDispatch and can be replaced on return. The bool is in-only.
	/// </summary>
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1610809940)]
	void SubstituiListView([In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object oControle, [In] bool bEscondeListView);

	[DispId(1745027678)]
	bool BarraCriteriosSemLocalizar
	{
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1745027678)]
		get;
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1745027678)]
		[param: In]
		set;
	}

	[DispId(1745027677)]
	bool BotoesLaterais
	{
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1745027677)]
		get;
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1745027677)]
		[param: In]
		set;
	}

	/// <summary>
	/// Read-only per tool name and returned as the CItemMenuLista interface rather than IDispatch,
	/// so callers get early-bound access to it.
	/// </summary>
	[MethodImpl(MethodImplOptions.InternalCall)]
	[SpecialName]
	[DispId(1745027688)]
	[return: MarshalAs(UnmanagedType.Interface)]
	CItemMenuLista get_pItemMenu([In][MarshalAs(UnmanagedType.BStr)] string sToolName);
	[DispId(1745027687)]
	PrCtrlBorderStyle BarraCriteriosBorderStyle
	{
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1745027687)]
		get;
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1745027687)]
		[param: In]
		set;
	}

	[DispId(1745027697)]
	bool ColumnHeadersVisible
	{
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1745027697)]
		get;
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1745027697)]
		[param: In]
		set;
	}

	[DispId(1745027706)]
	bool BotoesFecharAjuda
	{
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1745027706)]
		get;
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1745027706)]
		[param: In]
		set;
	}

	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1610810052)]
	void AlteraTituloBotaoFechar([In][MarshalAs(UnmanagedType.BStr)] string sTitulo);

	/// <summary>
	/// The getter returns IDispatch by value, while the setter takes it by ref, so an assignment
	/// may replace the caller's reference.
	/// </summary>
	[MethodImpl(MethodImplOptions.InternalCall)]
	[SpecialName]
	[DispId(1745027789)]
	[return: MarshalAs(UnmanagedType.IDispatch)]
	object get_BarraCriteriosSSTab();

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
	/// Extends AdicionaItens2 with an aIcones VARIANT, also optional and by ref. Omitted VARIANTs
	/// are sent as Type.Missing. iIndice defaults to 0 and is passed by value.
	/// </summary>
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1610810191)]
	void AdicionaItens3([In][Out] ref Array aElementos, [Optional][In][Out][MarshalAs(UnmanagedType.Struct)] ref object aChaves, [Optional][In][Out][MarshalAs(UnmanagedType.Struct)] ref object aIcones, [Optional][DefaultParameterValue((short)0)][In] short iIndice);

	/// <summary>
	/// bAcionaExcel is optional with a default of false, and passed by ref.
	/// </summary>
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1610810229)]
	void MenuCopiarPlanilha([Optional][DefaultParameterValue(false)][In][Out] ref bool bAcionaExcel);

	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1610810312)]
	void Finaliza();

	/// <summary>
	/// Returns a short, like ListRemove's index, so a result can only range from -32768 to 32767.
	/// </summary>
	[MethodImpl(MethodImplOptions.InternalCall)]
	[SpecialName]
	[DispId(1745028049)]
	short get_GetRowIndex([In][MarshalAs(UnmanagedType.BStr)] string sValor, [Optional][DefaultParameterValue((short)1)][In] short iColuna);

	[MethodImpl(MethodImplOptions.InternalCall)]
	[SpecialName]
	[DispId(1745028058)]
	bool get_ForcarBotoesItensMenu();

	[MethodImpl(MethodImplOptions.InternalCall)]
	[SpecialName]
	[DispId(1745028058)]
	void set_ForcarBotoesItensMenu([In][Out] ref bool p0);

	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1610810421)]
	void AtualizaResize();

	[DispId(1745028150)]
	bool TotalizacaoAtiva
	{
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1745028150)]
		get;
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1745028150)]
		[param: In]
		set;
	}

	/// <summary>
	/// Dialogo is the last slot of the interface. Any new member must be appended after it so that
	/// the slots above stay where the component expects them.
	/// </summary>
	[DispId(1745028151)]
	bool Dialogo
	{
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1745028151)]
		get;
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1745028151)]
		[param: In]
		set;
	}
}
