/*
 * Declares the managed view of a COM list control's dual interface, through which .NET code sets
 * up columns, rows, cell text, tags, colors, icons, menu items, buttons, a status bar, a criteria
 * bar and print and copy settings. Every member is an InternalCall stub with no managed body: the
 * runtime wraps the native object and forwards each call either through the interface's vtable
 * slot or, when late bound, through IDispatch using the member's DispId. Strings cross as BSTRs,
 * object parameters marked Struct as VARIANTs, IDispatch-marked objects as dispatch pointers,
 * colors as OLE_COLOR unsigned integers and arrays as SAFEARRAYs. Rows are addressed by int in
 * most members and by short in a few, and several cell accessors fall back to column 1 when the
 * column is omitted.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
using stdole;

namespace EvraRia
{
	/// <summary>
	/// The Guid is the interface ID that the runtime passes to QueryInterface when a COM object is
	/// cast to this type, so it must match the native type library exactly. ComImport means there
	/// is no managed implementation. With no InterfaceType attribute the interface is treated as
	/// dual, so each member maps to a vtable slot in declaration order. Reordering, inserting or
	/// removing any member shifts every later slot and routes early-bound calls to the wrong native
	/// method.
	/// </summary>
	[Guid("458E0A67-22F4-42A5-A491-9536DFCE652E")]
	[ComImport]
	[TypeLibType(TypeLibTypeFlags.FHidden)]
	public interface prList___v23
	{
		/// <summary>
		/// This can be a plain C# property because its setter takes the value by value ([In]). Both
		/// accessors carry the same DispId, so late-bound callers see a single COM property.
		/// </summary>
		[DispId(1073938432)]
		bool CancelaImpressao
		{
			// Each accessor repeats the property's DispId and InternalCall so the runtime binds
			// the get and put halves to the same COM property.
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1073938432)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1073938432)]
			[param: In]
			set;
		}

		[DispId(-552)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void About();

		/// <summary>
		/// Takes no arguments and returns nothing, so the caller gets no status beyond a COM
		/// exception if the native call fails.
		/// </summary>
		[DispId(1610809395)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void Refresh();

		/// <summary>
		/// The get/set pair shares DispId 1745027121 and forms one COM property. Its setter takes
		/// the value by reference, which a C# property setter cannot express, so the two halves are
		/// kept as SpecialName methods instead.
		/// </summary>
		[DispId(1745027121)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		bool get_PodeCopiar();

		/// <summary>
		/// The [In][Out] ref lets the control write back into the caller's variable. Because the
		/// interface is ComImport, C# also accepts a plain value here. The compiler then passes a
		/// hidden temporary, so anything written back is lost.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1745027121)]
		[SpecialName]
		void set_PodeCopiar([In] [Out] ref bool p0);

		/// <summary>
		/// Ordinary by-value boolean property: reads and writes go straight to the control with no
		/// ref temporary.
		/// </summary>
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
		/// The enum crosses COM as its underlying integer. TipoMenuComPersonalizado uses the same
		/// enum type under a separate DispId, so the two values are stored independently.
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
		/// IndexerName makes the indexer compile to get_ItemMenuCaption and set_ItemMenuCaption,
		/// matching the COM property name. A C# interface cannot declare a second indexer with the
		/// same single-string signature, so the other menu properties keyed by sToolName are
		/// declared as method pairs further down.
		/// </summary>
		[IndexerName("ItemMenuCaption")]
		[DispId(1745027116)]
		string this[[In] [MarshalAs(UnmanagedType.BStr)] string sToolName]
		{
			// The control returns a BSTR, which the marshaler turns into a managed string for the
			// caller.
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027116)]
			[return: MarshalAs(UnmanagedType.BStr)]
			get;
			// Both the key and the assigned value are marshaled as BSTRs, and sToolName picks
			// which menu entry is changed.
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027116)]
			[param: In]
			[param: MarshalAs(UnmanagedType.BStr)]
			set;
		}

		/// <summary>
		/// FNonBrowsable only hides the member from object browsers and does not affect calls. The
		/// getter and setter are linked only by their shared DispId.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1745027115)]
		[TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
		[SpecialName]
		bool get_ItemMenuEnabled([In] [MarshalAs(UnmanagedType.BStr)] string sToolName);

		/// <summary>
		/// The key comes first and the new value p1 last, following the COM convention that the put
		/// value is the final parameter of an indexed property.
		/// </summary>
		[DispId(1745027115)]
		[TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
		[SpecialName]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void set_ItemMenuEnabled([In] [MarshalAs(UnmanagedType.BStr)] string sToolName, [In] bool p1);

		/// <summary>
		/// Same key-then-value shape as ItemMenuEnabled, but under its own DispId, so the two flags
		/// are read and written separately.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1745027114)]
		[SpecialName]
		bool get_ItemMenuSemPermissao([In] [MarshalAs(UnmanagedType.BStr)] string sToolName);

		[DispId(1745027114)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		void set_ItemMenuSemPermissao([In] [MarshalAs(UnmanagedType.BStr)] string sToolName, [In] bool p1);

		/// <summary>
		/// Third string-keyed flag on the same menu entry. Only the DispId tells these pairs apart
		/// at the COM level.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1745027113)]
		[SpecialName]
		[TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
		bool get_ItemMenuVisible([In] [MarshalAs(UnmanagedType.BStr)] string sToolName);

		[TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
		[DispId(1745027113)]
		[SpecialName]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void set_ItemMenuVisible([In] [MarshalAs(UnmanagedType.BStr)] string sToolName, [In] bool p1);

		/// <summary>
		/// The value is marshaled as an IDispatch pointer in both directions, so any object
		/// assigned here must expose IDispatch or the marshaling fails.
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
		/// The band object is passed by reference as IDispatch, so the control may replace the
		/// caller's reference when it returns.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809396)]
		void SetaMenuPersonalizadoPorBand([In] [Out] [MarshalAs(UnmanagedType.IDispatch)] ref object oBand);

		/// <summary>
		/// An untyped Array is marshaled as a SAFEARRAY whose element type comes from the managed
		/// array at call time. The ref lets the control hand back a different array.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809397)]
		void SetaMenuPersonalizadoPorArray([In] [Out] ref Array vMenu);

		/// <summary>
		/// The SAFEARRAY holds VT_RECORD elements of PrItemMenuLista. The marshaler builds each
		/// record from the struct's registered type information, so the array passed must actually
		/// contain PrItemMenuLista values.
		/// </summary>
		[DispId(1610809398)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void SetaMenuPersonalizado([In] [Out] [MarshalAs(UnmanagedType.SafeArray, SafeArraySubType = VarEnum.VT_RECORD, SafeArrayUserDefinedSubType = typeof(PrItemMenuLista))] ref Array vMenu);

		/// <summary>
		/// Takes an IDispatch menu object by reference plus a BSTR caption. The caption is passed
		/// by value, so the control cannot change the caller's string.
		/// </summary>
		[DispId(1610809401)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void AdicionaMenuNaAplicacao([In] [Out] [MarshalAs(UnmanagedType.IDispatch)] ref object oMenuAplicacao, [In] [MarshalAs(UnmanagedType.BStr)] string sCaption);

		[DispId(1610809402)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void EscondeMenuNaAplicacao();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809403)]
		void MostraMenuNaAplicacao();

		/// <summary>
		/// Both counting methods return a plain int computed on the native side and take no filter
		/// arguments.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809404)]
		int ContaItensChecados();

		[DispId(1610809405)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		int ContaItensSelecionados();

		/// <summary>
		/// The index array is passed by reference so the control can replace it. The bool result
		/// and the array's contents both come from the native call.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809406)]
		bool RetornaIndicesSelecionados([In] [Out] ref Array iIndices);

		/// <summary>
		/// By-value boolean property with both accessors under one DispId.
		/// </summary>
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
		/// Here the setter is declared before the getter. This order fixes their vtable slots and
		/// has to stay as written.
		/// </summary>
		[DispId(1745027110)]
		[TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
		[SpecialName]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void set_EnabledAtualizaStatus([In] [Out] ref bool p0);

		[TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1745027110)]
		[SpecialName]
		bool get_EnabledAtualizaStatus();

		/// <summary>
		/// The caption crosses as a BSTR in both directions. Because the setter takes it by ref,
		/// the control can rewrite the caller's string.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1745027109)]
		[SpecialName]
		void set_BotaoCaption([In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string p0);

		[DispId(1745027109)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[return: MarshalAs(UnmanagedType.BStr)]
		string get_BotaoCaption();

		/// <summary>
		/// Like the other Botao* flags, the setter takes a ref bool, so a literal argument is
		/// copied into a temporary and any write-back is dropped.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1745027108)]
		[SpecialName]
		void set_BotaoVisivel([In] [Out] ref bool p0);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1745027108)]
		[SpecialName]
		bool get_BotaoVisivel();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[DispId(1745027107)]
		void set_BotaoEnabled([In] [Out] ref bool p0);

		[SpecialName]
		[DispId(1745027107)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		bool get_BotaoEnabled();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[DispId(1745027106)]
		void set_BotaoEliminar([In] [Out] ref bool p0);

		[DispId(1745027106)]
		[SpecialName]
		[MethodImpl(MethodImplOptions.InternalCall)]
		bool get_BotaoEliminar();

		/// <summary>
		/// The singular and plural counter texts are separate BSTR properties with adjacent
		/// DispIds, and each is set and read on its own.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1745027105)]
		[SpecialName]
		void set_ContadorSingular([In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string p0);

		[SpecialName]
		[DispId(1745027105)]
		[return: MarshalAs(UnmanagedType.BStr)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		string get_ContadorSingular();

		[DispId(1745027104)]
		[SpecialName]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void set_ContadorPlural([In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string p0);

		[SpecialName]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1745027104)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string get_ContadorPlural();

		/// <summary>
		/// Read-only: there is no put accessor, so assigning ColunaCount does not compile.
		/// </summary>
		[DispId(1745027103)]
		int ColunaCount
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
			[DispId(1745027103)]
			get;
		}

		/// <summary>
		/// Read-only row count returned as int.
		/// </summary>
		[DispId(1745027102)]
		int ListCount
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
			[DispId(1745027102)]
			get;
		}

		/// <summary>
		/// Setter before getter again. The pair's declaration order mirrors the native vtable.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1745027101)]
		[SpecialName]
		void set_OrdenaPorColuna([In] [Out] ref bool p0);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[DispId(1745027101)]
		bool get_OrdenaPorColuna();

		[DispId(1745027100)]
		[SpecialName]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void set_SelecaoPorLinha([In] [Out] ref bool p0);

		[DispId(1745027100)]
		[SpecialName]
		[MethodImpl(MethodImplOptions.InternalCall)]
		bool get_SelecaoPorLinha();

		/// <summary>
		/// By-value boolean, so it can be a normal C# property unlike the ref-setter flags around
		/// it.
		/// </summary>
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

		/// <summary>
		/// Same ref-setter shape as OrdenaPorColuna and SelecaoPorLinha.
		/// </summary>
		[DispId(1745027098)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		void set_GridLines([In] [Out] ref bool p0);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[DispId(1745027098)]
		bool get_GridLines();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1745027097)]
		[SpecialName]
		void set_CheckBox([In] [Out] ref bool p0);

		[DispId(1745027097)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		bool get_CheckBox();

		/// <summary>
		/// Indexed by an int row and followed by the new value, so a call looks like set_Check(3,
		/// true) to change index 3.
		/// </summary>
		[SpecialName]
		[TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1745027096)]
		void set_Check([In] int iIndex, [In] bool p1);

		[DispId(1745027096)]
		[TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		bool get_Check([In] int iIndex);

		/// <summary>
		/// The column index is an int here, while most cell accessors take the column as a short.
		/// </summary>
		[TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
		[DispId(1745027095)]
		[SpecialName]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void set_ColunaVisivel([In] int iIndex, [In] bool p1);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[DispId(1745027095)]
		[TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
		bool get_ColunaVisivel([In] int iIndex);

		/// <summary>
		/// Per-column flag with the same index-then-value shape as ColunaVisivel.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[DispId(1745027094)]
		void set_ColunaPodeOrdenar([In] int iIndex, [In] bool p1);

		[DispId(1745027094)]
		[SpecialName]
		[MethodImpl(MethodImplOptions.InternalCall)]
		bool get_ColunaPodeOrdenar([In] int iIndex);

		/// <summary>
		/// Passes an untyped array by reference. Its elements are marshaled according to the
		/// managed array's element type.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809407)]
		void CheckList([In] [Out] ref Array sLista);

		/// <summary>
		/// Ref-setter BSTR property, the same pattern as BotaoCaption.
		/// </summary>
		[SpecialName]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1745027093)]
		void set_InfoStatus([In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string p0);

		[DispId(1745027093)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[return: MarshalAs(UnmanagedType.BStr)]
		string get_InfoStatus();

		[DispId(1745027092)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		void set_StatusBarVisible([In] [Out] ref bool p0);

		[DispId(1745027092)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		bool get_StatusBarVisible();

		/// <summary>
		/// The selected index is set through a ref int, so the control can write an adjusted value
		/// back to the caller's variable.
		/// </summary>
		[SpecialName]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
		[DispId(1745027091)]
		void set_ItemSelecionado([In] [Out] ref int p0);

		[DispId(1745027091)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
		int get_ItemSelecionado();

		/// <summary>
		/// The tag is a VARIANT, so any value that marshals to a VARIANT can be stored per row and
		/// column.
		/// </summary>
		[SpecialName]
		[DispId(1745027090)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void set_ListItemTag([In] int iLinha, [In] [Optional] [DefaultParameterValue((short)1)] short iColuna, [In] [MarshalAs(UnmanagedType.Struct)] object p2);

		/// <summary>
		/// Omitting iColuna reads column 1, so get_ListItemTag(5) reads row 5, column 1.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1745027090)]
		[SpecialName]
		[return: MarshalAs(UnmanagedType.Struct)]
		object get_ListItemTag([In] int iLinha, [In] short iColuna = 1);

		/// <summary>
		/// Text counterpart of ListItemTag. The cell value crosses as a BSTR and the column
		/// defaults to 1.
		/// </summary>
		[SpecialName]
		[DispId(1745027089)]
		[TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void set_ListItem([In] int iLinha, [In] [Optional] [DefaultParameterValue((short)1)] short iColuna, [In] [MarshalAs(UnmanagedType.BStr)] string p2);

		/// <summary>
		/// Same defaulting as get_ListItemTag: get_ListItem(0) reads column 1 of row 0.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1745027089)]
		[TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
		[SpecialName]
		[return: MarshalAs(UnmanagedType.BStr)]
		string get_ListItem([In] int iLinha, [In] short iColuna = 1);

		/// <summary>
		/// Takes no row, only an optional column that defaults to 1, so it acts on whatever the
		/// control treats as selected.
		/// </summary>
		[SpecialName]
		[DispId(1745027088)]
		[TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void set_ListSelected([In] [Optional] [DefaultParameterValue((short)1)] short iColuna, [In] [MarshalAs(UnmanagedType.BStr)] string p1);

		[DispId(1745027088)]
		[SpecialName]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string get_ListSelected([In] short iColuna = 1);

		/// <summary>
		/// Row and column are both VARIANTs, so a caller may pass a number or any other value the
		/// control accepts. Unlike get_ListItem, neither argument has a default.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1745027087)]
		[SpecialName]
		[return: MarshalAs(UnmanagedType.BStr)]
		string get_ItemPorColuna([In] [MarshalAs(UnmanagedType.Struct)] object vIndex, [In] [MarshalAs(UnmanagedType.Struct)] object vColuna);

		[DispId(1745027087)]
		[SpecialName]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void set_ItemPorColuna([In] [MarshalAs(UnmanagedType.Struct)] object vIndex, [In] [MarshalAs(UnmanagedType.Struct)] object vColuna, [In] [MarshalAs(UnmanagedType.BStr)] string p2);

		/// <summary>
		/// Column-keyed counterpart of ListSelected, taking the column as a VARIANT.
		/// </summary>
		[DispId(1745027086)]
		[SpecialName]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string get_SelectedByColumn([In] [MarshalAs(UnmanagedType.Struct)] object vColuna);

		[DispId(1745027086)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		void set_SelectedByColumn([In] [MarshalAs(UnmanagedType.Struct)] object vColuna, [In] [MarshalAs(UnmanagedType.BStr)] string p1);

		/// <summary>
		/// The OLE_COLOR alias is stored as an unsigned 32-bit value, and the return is passed
		/// through as a raw uint.
		/// </summary>
		[SpecialName]
		[DispId(1745027085)]
		[return: ComAliasName("stdole.OLE_COLOR")]
		[MethodImpl(MethodImplOptions.InternalCall)]
		uint get_BackColor();

		/// <summary>
		/// The color is taken by ref, so passing a literal uses a temporary.
		/// </summary>
		[SpecialName]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1745027085)]
		void set_BackColor([In] [Out] [ComAliasName("stdole.OLE_COLOR")] ref uint p0);

		[SpecialName]
		[DispId(1745027084)]
		[return: ComAliasName("stdole.OLE_COLOR")]
		[MethodImpl(MethodImplOptions.InternalCall)]
		uint get_ForeColor();

		[SpecialName]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1745027084)]
		void set_ForeColor([In] [Out] [ComAliasName("stdole.OLE_COLOR")] ref uint p0);

		/// <summary>
		/// The font is marshaled as a COM interface pointer to StdFont rather than through
		/// IDispatch.
		/// </summary>
		[DispId(1745027083)]
		StdFont Font
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027083)]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027083)]
			[param: In]
			[param: MarshalAs(UnmanagedType.Interface)]
			set;
		}

		/// <summary>
		/// The index is a 16-bit short, so this call can reach positions up to 32767 only, while
		/// ListCount and the row accessors use int.
		/// </summary>
		[DispId(1610809408)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void ListRemove([In] short iIndex);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809409)]
		void AtualizaStatus();

		[DispId(1610809410)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void AtualizaColunas();

		/// <summary>
		/// The elements array and the optional iIndice are both passed by reference. An omitted
		/// iIndice is sent as 0.
		/// </summary>
		[DispId(1610809411)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void AdicionaItens([In] [Out] ref Array sElementos, [In] [Out] [Optional] [DefaultParameterValue((short)0)] ref short iIndice);

		/// <summary>
		/// Takes the row as int and the new elements by reference. The bool result comes from the
		/// control.
		/// </summary>
		[DispId(1610809412)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		bool AlteraItens([In] int iIndex, [In] [Out] ref Array sElementos);

		/// <summary>
		/// Every descriptive argument is an optional VARIANT. Any argument left out is sent as a
		/// missing-parameter VARIANT, and iInd defaults to -1. For example, passing only iWidth:
		/// 1200 leaves key, text, alignment and tag missing while bVisivel and bPodeOrdenar go as
		/// true.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809413)]
		void ColunaAdiciona([In] [Optional] [DefaultParameterValue((short)(-1))] [MarshalAs(UnmanagedType.Struct)] object iInd, [In] [Optional] [MarshalAs(UnmanagedType.Struct)] object sKey, [In] [Optional] [MarshalAs(UnmanagedType.Struct)] object sText, [In] [Optional] [MarshalAs(UnmanagedType.Struct)] object iWidth, [In] [Optional] [MarshalAs(UnmanagedType.Struct)] object iAlign, [In] [Optional] [MarshalAs(UnmanagedType.Struct)] object sTAG, [In] [Out] [Optional] [DefaultParameterValue(true)] ref bool bVisivel, [In] [Out] [Optional] [DefaultParameterValue(true)] ref bool bPodeOrdenar);

		/// <summary>
		/// iInd is required here. bVisivel is passed by value, unlike ColunaAdiciona, so the same
		/// named arguments bind differently between the two.
		/// </summary>
		[DispId(1610809414)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void ColunaAltera([In] [MarshalAs(UnmanagedType.Struct)] object iInd, [In] [Optional] [MarshalAs(UnmanagedType.Struct)] object sKey, [In] [Optional] [MarshalAs(UnmanagedType.Struct)] object sText, [In] [Optional] [MarshalAs(UnmanagedType.Struct)] object iWidth, [In] [Optional] [MarshalAs(UnmanagedType.Struct)] object iAlign, [In] [Optional] [MarshalAs(UnmanagedType.Struct)] object sTAG, [In] [Optional] [DefaultParameterValue(true)] bool bVisivel, [In] [Out] [Optional] [DefaultParameterValue(true)] ref bool bPodeOrdenar);

		/// <summary>
		/// Each ref VARIANT is an output slot. To read a value the caller passes a variable and
		/// reads it after the call, while omitted optional slots return nothing.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809415)]
		void ColunaInfo([In] [MarshalAs(UnmanagedType.Struct)] object iInd, [In] [Out] [Optional] [MarshalAs(UnmanagedType.Struct)] ref object sKey, [In] [Out] [Optional] [MarshalAs(UnmanagedType.Struct)] ref object sText, [In] [Out] [Optional] [MarshalAs(UnmanagedType.Struct)] ref object iWidth, [In] [Out] [Optional] [MarshalAs(UnmanagedType.Struct)] ref object iAlign, [In] [Out] [Optional] [MarshalAs(UnmanagedType.Struct)] ref object sTAG, [In] [Out] [Optional] ref bool bVisivel, [In] [Out] [Optional] [DefaultParameterValue(true)] ref bool bPodeOrdenar);

		/// <summary>
		/// The direction is an optional ref VARIANT. Leaving it out sends a missing-parameter
		/// VARIANT and leaves the choice to the control.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809416)]
		void OrdenarColuna([In] short iIndex, [In] [Out] [Optional] [MarshalAs(UnmanagedType.Struct)] ref object bAscendente);

		/// <summary>
		/// Takes only a short column index, with no direction argument.
		/// </summary>
		[DispId(1610809417)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void ColunaOrdena([In] short iIndex);

		/// <summary>
		/// The column is given as a VARIANT, so the same call shape accepts whatever key kinds the
		/// control supports.
		/// </summary>
		[DispId(1610809418)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void ColunaRemove([In] [MarshalAs(UnmanagedType.Struct)] object iInd);

		/// <summary>
		/// The optional ref bool is the only argument. Omitting it sends a missing value.
		/// </summary>
		[DispId(1610809419)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void ListClear([In] [Out] [Optional] ref bool bBotaoEnabled);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809433)]
		void CopiarComotexto();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809434)]
		void CopiarComoPlanilha();

		/// <summary>
		/// The print button flags use the same ref-setter pattern as the other Botao* properties.
		/// </summary>
		[SpecialName]
		[DispId(1745027082)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void set_BotaoImprimirVisivel([In] [Out] ref bool p0);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[DispId(1745027082)]
		bool get_BotaoImprimirVisivel();

		[DispId(1745027081)]
		[SpecialName]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void set_BotaoImprimirEnabled([In] [Out] ref bool p0);

		[SpecialName]
		[DispId(1745027081)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		bool get_BotaoImprimirEnabled();

		/// <summary>
		/// The limit is an int passed by ref to the setter and returned by value from the getter.
		/// </summary>
		[DispId(1745027080)]
		[SpecialName]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void set_NumeroMaximoLinhas([In] [Out] ref int p0);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[DispId(1745027080)]
		int get_NumeroMaximoLinhas();

		/// <summary>
		/// The argument is an IDispatch reference passed by ref, so the control may replace it.
		/// </summary>
		[DispId(1610809450)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void SetaClasseGeral([In] [Out] [MarshalAs(UnmanagedType.IDispatch)] ref object Geral);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809451)]
		void SetaFimDeConsulta();

		/// <summary>
		/// Print header text is a BSTR property with a ref setter, matching CabecalhoCriterio
		/// below.
		/// </summary>
		[DispId(1745027079)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		void set_CabecalhoImpressao([In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string p0);

		[DispId(1745027079)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[return: MarshalAs(UnmanagedType.BStr)]
		string get_CabecalhoImpressao();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1745027078)]
		[SpecialName]
		void set_CabecalhoCriterio([In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string p0);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[DispId(1745027078)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string get_CabecalhoCriterio();

		/// <summary>
		/// Width is held as a 16-bit short, so values above 32767 cannot be set.
		/// </summary>
		[DispId(1745027077)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		void set_CaracteresPorLinha([In] [Out] ref short p0);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1745027077)]
		[SpecialName]
		short get_CaracteresPorLinha();

		[DispId(1610809452)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void BotaoImprimir();

		/// <summary>
		/// The enum crosses as its integer and is taken by ref in the setter.
		/// </summary>
		[DispId(1745027076)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		void set_SaidaImpressao([In] [Out] ref enumSaidaImpressao p0);

		[DispId(1745027076)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		enumSaidaImpressao get_SaidaImpressao();

		/// <summary>
		/// Positions by int index, while PosicionaListaNoItemSelecionado takes no index at all.
		/// </summary>
		[DispId(1610809455)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void PosicionaListaNoItem([In] int iIndex);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809456)]
		void PosicionaListaNoItemSelecionado();

		/// <summary>
		/// By-value boolean property shared by get and put under one DispId.
		/// </summary>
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
		/// Unlike get_ListItem, both row and column are required here, with no column default.
		/// </summary>
		[SpecialName]
		[DispId(1745027074)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: ComAliasName("stdole.OLE_COLOR")]
		uint get_ListItemForeColor([In] int iLinha, [In] short iColuna);

		[SpecialName]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1745027074)]
		void set_ListItemForeColor([In] int iLinha, [In] short iColuna, [In] [ComAliasName("stdole.OLE_COLOR")] uint p2);

		/// <summary>
		/// Takes only a row and a color, with no column argument.
		/// </summary>
		[DispId(1610809457)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void SetForeColorLinha([In] int iLinha, [In] [ComAliasName("stdole.OLE_COLOR")] uint vColor);

		/// <summary>
		/// Per-cell bold flag indexed by int row and short column, with the value last in the
		/// setter.
		/// </summary>
		[SpecialName]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1745027073)]
		bool get_ListItemBold([In] int iLinha, [In] short iColuna);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[DispId(1745027073)]
		void set_ListItemBold([In] int iLinha, [In] short iColuna, [In] bool p2);

		/// <summary>
		/// Row-wide counterpart of set_ListItemBold, taking no column.
		/// </summary>
		[DispId(1610809458)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void SetBoldLinha([In] int iLinha, [In] bool bValor);

		/// <summary>
		/// Enum property crossing as an integer, settable by value.
		/// </summary>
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
		/// The icon key is a VARIANT, while SetaIconePreDefinido takes an enum value for the same
		/// row and column pair.
		/// </summary>
		[DispId(1610809462)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void SetaIcone([In] int iLinha, [In] short iColuna, [In] [MarshalAs(UnmanagedType.Struct)] object vKey);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809463)]
		void SetaIconePreDefinido([In] int iLinha, [In] short iColuna, [In] enumIconesPreDefinidosPRList iIcone);

		/// <summary>
		/// Defaults are column 0, both flags false and start 0, so SelecionarItem(v) searches from
		/// item 0. The int result is whatever the control returns.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809464)]
		int SelecionarItem([In] [MarshalAs(UnmanagedType.Struct)] object vProcurarConteudo, [In] short iColuna = 0, [In] bool bDiferenciarMaiuscMinusc = false, [In] bool bProcurarConteudoInteiro = false, [In] int iApartirItem = 0);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809465)]
		void ListaItensMenuImmediate();

		/// <summary>
		/// Read-only IDispatch object, returned as a plain object that has to be late-bound or cast
		/// by the caller.
		/// </summary>
		[DispId(1745027194)]
		object pMenuLista
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027194)]
			[return: MarshalAs(UnmanagedType.IDispatch)]
			get;
		}

		/// <summary>
		/// Indexed BSTR property keyed by an int.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[DispId(1745027197)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string get_ColunaHistorico([In] int iIndex);

		[SpecialName]
		[DispId(1745027197)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void set_ColunaHistorico([In] int iIndex, [In] [MarshalAs(UnmanagedType.BStr)] string p1);

		/// <summary>
		/// Read-only and returned as a VARIANT, so the caller receives a boxed value whose exact
		/// numeric type depends on the control.
		/// </summary>
		[DispId(1745027201)]
		object hWnd
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027201)]
			[return: MarshalAs(UnmanagedType.Struct)]
			get;
		}

		/// <summary>
		/// Short-valued property with a ref setter, declared getter first.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1745027200)]
		[SpecialName]
		short get_MousePointer();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1745027200)]
		[SpecialName]
		void set_MousePointer([In] [Out] ref short p0);

		/// <summary>
		/// Fourth string-keyed menu flag. It sits far from the others in DispId and vtable order,
		/// so it must stay here.
		/// </summary>
		[SpecialName]
		[DispId(1745027204)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		bool get_ItemMenuChecked([In] [MarshalAs(UnmanagedType.BStr)] string sToolName);

		[DispId(1745027204)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		void set_ItemMenuChecked([In] [MarshalAs(UnmanagedType.BStr)] string sToolName, [In] bool p1);

		/// <summary>
		/// Takes coordinates as floats and returns an int from the control.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809515)]
		int HitTest([In] float x, [In] float Y);

		/// <summary>
		/// The print object comes back through the ref IDispatch argument. bSomenteSelecionados
		/// defaults to false and the bool result is the control's.
		/// </summary>
		[DispId(1610809553)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		bool ObterImpressao([In] [Out] [MarshalAs(UnmanagedType.IDispatch)] ref object oObjImpressao, [In] bool bSomenteSelecionados = false);

		/// <summary>
		/// Search parameters have the same defaults as SelecionarItem, but the text is a BSTR
		/// rather than a VARIANT.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809600)]
		int SelecionarAgrupando([In] [MarshalAs(UnmanagedType.BStr)] string sTexto, [In] short iColuna = 0, [In] bool bDifMaiuscMinusc = false, [In] bool bPalavraInteira = false);

		/// <summary>
		/// Takes its key as a VARIANT.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809614)]
		void SelecionarByKey([In] [MarshalAs(UnmanagedType.Struct)] object Index);

		/// <summary>
		/// The row is given as a VARIANT and the column defaults to 1.
		/// </summary>
		[DispId(1745027337)]
		[SpecialName]
		[return: MarshalAs(UnmanagedType.BStr)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		string get_Item([In] [MarshalAs(UnmanagedType.Struct)] object Index, [In] short iColuna = 1);

		[DispId(1610809615)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void ListRemoveSelecionados();

		/// <summary>
		/// Unlike AdicionaItens, iIndice here is by value with a default of 0. The optional keys
		/// VARIANT is passed by ref.
		/// </summary>
		[DispId(1610809616)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void AdicionaItens2([In] [Out] ref Array aElementos, [In] [Out] [Optional] [MarshalAs(UnmanagedType.Struct)] ref object aChaves, [In] short iIndice = 0);

		/// <summary>
		/// Maps a column name to a short index computed by the control.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[DispId(1745027336)]
		short get_GetColumnIndex([In] [MarshalAs(UnmanagedType.BStr)] string sColuna);

		/// <summary>
		/// Same record-SAFEARRAY marshaling as SetaMenuPersonalizado, but with PrItemMenuListaEx
		/// elements, so the array must hold that struct type.
		/// </summary>
		[DispId(1610809626)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void SetaMenuPersonalizadoEx([In] [Out] [MarshalAs(UnmanagedType.SafeArray, SafeArraySubType = VarEnum.VT_RECORD, SafeArrayUserDefinedSubType = typeof(PrItemMenuListaEx))] ref Array vMenu);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809669)]
		void AjustaTamanhoColunas();

		/// <summary>
		/// By-value boolean property.
		/// </summary>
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

		/// <summary>
		/// Adds bConsideraAcentos at the end, so positional calls written for SelecionarAgrupando
		/// compile unchanged and leave it false.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809726)]
		int SelecionarAgrupando2([In] [MarshalAs(UnmanagedType.BStr)] string sTexto, [In] short iColuna = 0, [In] bool bDifMaiuscMinusc = false, [In] bool bPalavraInteira = false, [In] bool bConsideraAcentos = false);

		/// <summary>
		/// Inserts bConsideraAcentos before iApartirItem. A fifth positional argument meant as a
		/// start index under SelecionarItem would now target a bool, so named arguments keep calls
		/// clear. The result is a VARIANT rather than an int.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809727)]
		[return: MarshalAs(UnmanagedType.Struct)]
		object SelecionarItem2([In] [MarshalAs(UnmanagedType.Struct)] object vProcurarConteudo, [In] short iColuna = 0, [In] bool bDiferenciarMaiuscMinusc = false, [In] bool bProcurarConteudoInteiro = false, [In] bool bConsideraAcentos = false, [In] int iApartirItem = 0);

		/// <summary>
		/// The BarraCriterios* members are separate COM properties with descending DispIds, each
		/// set independently.
		/// </summary>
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
		/// Height is a single-precision float.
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
		/// BSTR property marked non-browsable on both accessors.
		/// </summary>
		[DispId(1745027465)]
		string BarraCriteriosInfoMsg
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
			[DispId(1745027465)]
			[return: MarshalAs(UnmanagedType.BStr)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027465)]
			[TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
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

		/// <summary>
		/// Reports the cell's icon through the two ref arguments. The caller must pass variables to
		/// receive them.
		/// </summary>
		[DispId(1610809796)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void PegaIcone([In] int iLinha, [In] short iColuna, [In] [Out] [MarshalAs(UnmanagedType.Struct)] ref object vKey, [In] [Out] ref bool bPreDefinido);

		[DispId(1610809865)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void ExecutaBotaoLocalizar();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809866)]
		void EscondeBarraCriterios();

		/// <summary>
		/// Takes its items as a single VARIANT rather than a typed record SAFEARRAY.
		/// </summary>
		[DispId(1610809877)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void SetaMenuPersonalizadoEx2([In] [MarshalAs(UnmanagedType.Struct)] object oItens);

		/// <summary>
		/// The control object is passed by ref as IDispatch, along with a by-value flag.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809940)]
		void SubstituiListView([In] [Out] [MarshalAs(UnmanagedType.IDispatch)] ref object oControle, [In] bool bEscondeListView);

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
		/// Read-only indexed accessor returning a CItemMenuLista interface pointer for the named
		/// entry.
		/// </summary>
		[SpecialName]
		[DispId(1745027688)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		CItemMenuLista get_pItemMenu([In] [MarshalAs(UnmanagedType.BStr)] string sToolName);

		/// <summary>
		/// Enum-typed property crossing as its integer.
		/// </summary>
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

		[DispId(1610810052)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void AlteraTituloBotaoFechar([In] [MarshalAs(UnmanagedType.BStr)] string sTitulo);

		/// <summary>
		/// Getter declared before setter. The setter takes the IDispatch by ref, so the object can
		/// be replaced on return.
		/// </summary>
		[DispId(1745027789)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[return: MarshalAs(UnmanagedType.IDispatch)]
		object get_BarraCriteriosSSTab();

		[DispId(1745027789)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		void set_BarraCriteriosSSTab([In] [Out] [MarshalAs(UnmanagedType.IDispatch)] ref object p0);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610810098)]
		void HabilitaFmTabs();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610810174)]
		bool OrdenacaoAtualCrescente();

		/// <summary>
		/// Extends AdicionaItens2 with an optional icons VARIANT passed by ref before the default-0
		/// index.
		/// </summary>
		[DispId(1610810191)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void AdicionaItens3([In] [Out] ref Array aElementos, [In] [Out] [Optional] [MarshalAs(UnmanagedType.Struct)] ref object aChaves, [In] [Out] [Optional] [MarshalAs(UnmanagedType.Struct)] ref object aIcones, [In] short iIndice = 0);

		/// <summary>
		/// The optional ref bool defaults to false when omitted.
		/// </summary>
		[DispId(1610810229)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void MenuCopiarPlanilha([In] [Out] [Optional] [DefaultParameterValue(false)] ref bool bAcionaExcel);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610810312)]
		void Finaliza();

		/// <summary>
		/// Searches by a BSTR value in the given column, which defaults to 1, and returns a short
		/// index.
		/// </summary>
		[DispId(1745028049)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		short get_GetRowIndex([In] [MarshalAs(UnmanagedType.BStr)] string sValor, [In] short iColuna = 1);

		/// <summary>
		/// Ref-setter boolean pair, declared getter first.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1745028058)]
		[SpecialName]
		bool get_ForcarBotoesItensMenu();

		[DispId(1745028058)]
		[SpecialName]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void set_ForcarBotoesItensMenu([In] [Out] ref bool p0);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610810421)]
		void AtualizaResize();

		/// <summary>
		/// The last two properties take the final vtable slots, so new members can only be appended
		/// after them without shifting existing ones.
		/// </summary>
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
}
