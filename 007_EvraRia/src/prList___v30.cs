/*
 * Declares a COM interface through which .NET code drives a list object implemented outside
 * managed code: rows and columns, selection, check marks, colours, menus, printing and a criteria
 * bar. Nothing is implemented here. A cast of a COM object to this interface gives a
 * runtime-callable wrapper, and each call is marshaled to the COM object, which holds every value
 * these members read or write. Because no InterfaceType attribute is given, the runtime treats the
 * interface as dual. Each member therefore takes a vtable slot in declaration order, and
 * late-bound callers reach the same member through its DispId.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace EvraRia
{
	/// <summary>
	/// The Guid is the interface ID the wrapper asks for through QueryInterface when a COM object
	/// is cast to this type. A different value makes that cast fail with InvalidCastException.
	/// TypeLibType copies the type-library flags as a raw number, and ComImport marks the interface
	/// as defined by the COM side rather than by this assembly.
	/// </summary>
	[Guid("956B20B2-678B-4587-9F43-1E7F5AE32D1D")]
	[TypeLibType(16)]
	[ComImport]
	public interface prList___v30
	{
		/// <summary>
		/// The getter and setter share one DispId, so a late-bound caller sees a single property
		/// with get and put entries. In the vtable they still take two consecutive slots, getter
		/// first.
		/// </summary>
		[DispId(1073938432)]
		bool CancelaImpressao
		{
			[DispId(1073938432)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			get;
			[DispId(1073938432)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			[param: In]
			set;
		}

		/// <summary>
		/// Negative DispIds fall in the range reserved for standard dispatch members, unlike the
		/// large positive ids used everywhere else in this interface.
		/// </summary>
		[DispId(-552)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void About();

		/// <summary>
		/// Vtable order follows declaration order, not DispId order. That is why this method, whose
		/// id is in a different series, sits between property members. Moving or inserting any
		/// declaration shifts every later slot, so early-bound calls would reach the wrong COM
		/// method.
		/// </summary>
		[DispId(1610809395)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void Refresh();

		/// <summary>
		/// This pair is declared as two SpecialName methods rather than a C# property because the
		/// setter takes its value by ref, which a C# property accessor cannot do. Callers invoke
		/// get_PodeCopiar and set_PodeCopiar directly.
		/// </summary>
		[DispId(1745027121)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		bool get_PodeCopiar();

		/// <summary>
		/// The value goes in by reference with In and Out, so the caller must pass a variable, not
		/// a literal. Whatever the COM side writes back is copied into that variable after the call
		/// returns.
		/// </summary>
		[DispId(1745027121)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		void set_PodeCopiar([In][Out] ref bool p0);

		/// <summary>
		/// An ordinary property, unlike the ref-setter pairs: the setter takes its value by plain
		/// In, so nothing is written back to the caller.
		/// </summary>
		[DispId(1745027120)]
		bool MultiSelect
		{
			[DispId(1745027120)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			get;
			[DispId(1745027120)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			[param: In]
			set;
		}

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
		/// A C# indexer that the IndexerName attribute exposes under the name ItemMenuCaption. Code
		/// reads it as list[toolName] and assigns it the same way. The key and the result are both
		/// marshaled as BSTR strings.
		/// </summary>
		[DispId(1745027116)]
		[IndexerName("ItemMenuCaption")]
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
		/// Indexed by the same tool-name string as the caption indexer, but written as explicit get
		/// and set methods, so the value is a separate trailing parameter. TypeLibFunc copies the
		/// function flags from the type library as a raw number.
		/// </summary>
		[DispId(1745027115)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[TypeLibFunc(1024)]
		bool get_ItemMenuEnabled([In][MarshalAs(UnmanagedType.BStr)] string sToolName);

		/// <summary>
		/// For property setters the new value is the last parameter (p1) and the lookup key comes
		/// first. Every keyed setter in this interface keeps that layout.
		/// </summary>
		[DispId(1745027115)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[TypeLibFunc(1024)]
		void set_ItemMenuEnabled([In][MarshalAs(UnmanagedType.BStr)] string sToolName, [In] bool p1);

		[DispId(1745027114)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		bool get_ItemMenuSemPermissao([In][MarshalAs(UnmanagedType.BStr)] string sToolName);

		[DispId(1745027114)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		void set_ItemMenuSemPermissao([In][MarshalAs(UnmanagedType.BStr)] string sToolName, [In] bool p1);

		[DispId(1745027113)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[TypeLibFunc(1024)]
		bool get_ItemMenuVisible([In][MarshalAs(UnmanagedType.BStr)] string sToolName);

		[DispId(1745027113)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[TypeLibFunc(1024)]
		void set_ItemMenuVisible([In][MarshalAs(UnmanagedType.BStr)] string sToolName, [In] bool p1);

		/// <summary>
		/// Both accessors marshal the value as an IDispatch pointer. Whatever is assigned must be
		/// exposable through IDispatch, and the getter hands back a plain object that callers use
		/// late-bound.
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
		/// The object goes by ref as IDispatch, so the COM side may replace the caller's reference,
		/// and the variable holds the returned object afterwards.
		/// </summary>
		[DispId(1610809396)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void SetaMenuPersonalizadoPorBand([In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object oBand);

		/// <summary>
		/// With no MarshalAs attribute, the Array goes as a SAFEARRAY whose element type comes from
		/// the array's runtime element type. Because it is In and Out, the caller's variable may
		/// point to a different array after the call.
		/// </summary>
		[DispId(1610809397)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void SetaMenuPersonalizadoPorArray([In][Out] ref Array vMenu);

		/// <summary>
		/// The SAFEARRAY is declared as VT_RECORD of PrItemMenuLista, so the array passed must hold
		/// exactly that struct. The record layout comes from the struct's definition, and changing
		/// its fields breaks the exchange.
		/// </summary>
		[DispId(1610809398)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void SetaMenuPersonalizado([In][Out][MarshalAs(UnmanagedType.SafeArray, SafeArraySubType = VarEnum.VT_RECORD, SafeArrayUserDefinedSubType = typeof(PrItemMenuLista))] ref Array vMenu);

		[DispId(1610809401)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void AdicionaMenuNaAplicacao([In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object oMenuAplicacao, [In][MarshalAs(UnmanagedType.BStr)] string sCaption);

		[DispId(1610809402)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void EscondeMenuNaAplicacao();

		[DispId(1610809403)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void MostraMenuNaAplicacao();

		/// <summary>
		/// Both counters return a plain int computed by the COM object. Nothing is cached on the
		/// managed side, so each call crosses into COM again.
		/// </summary>
		[DispId(1610809404)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		int ContaItensChecados();

		[DispId(1610809405)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		int ContaItensSelecionados();

		/// <summary>
		/// Returns a bool alongside the array, which goes in and out by ref. The caller's Array
		/// variable can come back as a different array and should be read only after the call.
		/// </summary>
		[DispId(1610809406)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		bool RetornaIndicesSelecionados([In][Out] ref Array iIndices);

		[DispId(1745027111)]
		bool NaoSelecionar
		{
			[DispId(1745027111)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			get;
			[DispId(1745027111)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			[param: In]
			set;
		}

		/// <summary>
		/// Here the setter is declared before the getter, the reverse of most pairs. Each order
		/// fixes the slot numbers, so the two must not be swapped.
		/// </summary>
		[DispId(1745027110)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[TypeLibFunc(1024)]
		void set_EnabledAtualizaStatus([In][Out] ref bool p0);

		[DispId(1745027110)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[TypeLibFunc(1024)]
		bool get_EnabledAtualizaStatus();

		/// <summary>
		/// String setters of this kind pass a BSTR by ref with In and Out. The caller must supply a
		/// string variable, and any string the COM side writes back replaces it.
		/// </summary>
		[DispId(1745027109)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		void set_BotaoCaption([In][Out][MarshalAs(UnmanagedType.BStr)] ref string p0);

		[DispId(1745027109)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[return: MarshalAs(UnmanagedType.BStr)]
		string get_BotaoCaption();

		[DispId(1745027108)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		void set_BotaoVisivel([In][Out] ref bool p0);

		[DispId(1745027108)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		bool get_BotaoVisivel();

		[DispId(1745027107)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		void set_BotaoEnabled([In][Out] ref bool p0);

		[DispId(1745027107)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		bool get_BotaoEnabled();

		[DispId(1745027106)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		void set_BotaoEliminar([In][Out] ref bool p0);

		[DispId(1745027106)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		bool get_BotaoEliminar();

		[DispId(1745027105)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		void set_ContadorSingular([In][Out][MarshalAs(UnmanagedType.BStr)] ref string p0);

		[DispId(1745027105)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[return: MarshalAs(UnmanagedType.BStr)]
		string get_ContadorSingular();

		[DispId(1745027104)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		void set_ContadorPlural([In][Out][MarshalAs(UnmanagedType.BStr)] ref string p0);

		[DispId(1745027104)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[return: MarshalAs(UnmanagedType.BStr)]
		string get_ContadorPlural();

		/// <summary>
		/// Read-only: only a getter is declared, so there is no put entry and assigning it does not
		/// compile.
		/// </summary>
		[DispId(1745027103)]
		int ColunaCount
		{
			[DispId(1745027103)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			[TypeLibFunc(1024)]
			get;
		}

		[DispId(1745027102)]
		int ListCount
		{
			[DispId(1745027102)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			[TypeLibFunc(1024)]
			get;
		}

		[DispId(1745027101)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		void set_OrdenaPorColuna([In][Out] ref bool p0);

		[DispId(1745027101)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		bool get_OrdenaPorColuna();

		[DispId(1745027100)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		void set_SelecaoPorLinha([In][Out] ref bool p0);

		[DispId(1745027100)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		bool get_SelecaoPorLinha();

		[DispId(1745027099)]
		bool QuebraColunasImpressao
		{
			[DispId(1745027099)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			get;
			[DispId(1745027099)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			[param: In]
			set;
		}

		[DispId(1745027098)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		void set_GridLines([In][Out] ref bool p0);

		[DispId(1745027098)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		bool get_GridLines();

		[DispId(1745027097)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		void set_CheckBox([In][Out] ref bool p0);

		[DispId(1745027097)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		bool get_CheckBox();

		/// <summary>
		/// Row-indexed pairs take an int row first and the boolean value last. The index is given
		/// as-is, and any range checking happens in the COM object.
		/// </summary>
		[DispId(1745027096)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[TypeLibFunc(1024)]
		void set_Check([In] int iIndex, [In] bool p1);

		[DispId(1745027096)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[TypeLibFunc(1024)]
		bool get_Check([In] int iIndex);

		[DispId(1745027095)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[TypeLibFunc(1024)]
		void set_ColunaVisivel([In] int iIndex, [In] bool p1);

		[DispId(1745027095)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[TypeLibFunc(1024)]
		bool get_ColunaVisivel([In] int iIndex);

		[DispId(1745027094)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		void set_ColunaPodeOrdenar([In] int iIndex, [In] bool p1);

		[DispId(1745027094)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		bool get_ColunaPodeOrdenar([In] int iIndex);

		[DispId(1610809407)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void CheckList([In][Out] ref Array sLista);

		[DispId(1745027093)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		void set_InfoStatus([In][Out][MarshalAs(UnmanagedType.BStr)] ref string p0);

		[DispId(1745027093)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[return: MarshalAs(UnmanagedType.BStr)]
		string get_InfoStatus();

		[DispId(1745027092)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		void set_StatusBarVisible([In][Out] ref bool p0);

		[DispId(1745027092)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		bool get_StatusBarVisible();

		[DispId(1745027091)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[TypeLibFunc(1024)]
		void set_ItemSelecionado([In][Out] ref int p0);

		[DispId(1745027091)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[TypeLibFunc(1024)]
		int get_ItemSelecionado();

		/// <summary>
		/// The optional column (default 1) comes before the required value p2, as COM property
		/// setters need. A positional C# call must spell out the column, or the value has to be
		/// passed by name.
		/// </summary>
		[DispId(1745027090)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		void set_ListItemTag([In] int iLinha, [In][Optional][DefaultParameterValue((short)1)] short iColuna, [In][MarshalAs(UnmanagedType.Struct)] object p2);

		/// <summary>
		/// When the column is omitted it defaults to 1, so get_ListItemTag(row) reads column 1 of
		/// that row. The tag travels as a VARIANT and comes back as object.
		/// </summary>
		[DispId(1745027090)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[return: MarshalAs(UnmanagedType.Struct)]
		object get_ListItemTag([In] int iLinha, [In] short iColuna = 1);

		/// <summary>
		/// Same layout as the tag pair, with column 1 as the default, but the cell value is
		/// marshaled as a BSTR instead of a VARIANT.
		/// </summary>
		[DispId(1745027089)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[TypeLibFunc(1024)]
		void set_ListItem([In] int iLinha, [In][Optional][DefaultParameterValue((short)1)] short iColuna, [In][MarshalAs(UnmanagedType.BStr)] string p2);

		[DispId(1745027089)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[TypeLibFunc(1024)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string get_ListItem([In] int iLinha, [In] short iColuna = 1);

		/// <summary>
		/// Takes no row argument, only an optional column (default 1), so which row it addresses is
		/// decided inside the COM object.
		/// </summary>
		[DispId(1745027088)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[TypeLibFunc(1024)]
		void set_ListSelected([In][Optional][DefaultParameterValue((short)1)] short iColuna, [In][MarshalAs(UnmanagedType.BStr)] string p1);

		[DispId(1745027088)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[TypeLibFunc(1024)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string get_ListSelected([In] short iColuna = 1);

		/// <summary>
		/// Row and column are both VARIANTs, so a caller can pass an index number or another value
		/// the COM side accepts. The cell text comes back as a BSTR.
		/// </summary>
		[DispId(1745027087)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[return: MarshalAs(UnmanagedType.BStr)]
		string get_ItemPorColuna([In][MarshalAs(UnmanagedType.Struct)] object vIndex, [In][MarshalAs(UnmanagedType.Struct)] object vColuna);

		[DispId(1745027087)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		void set_ItemPorColuna([In][MarshalAs(UnmanagedType.Struct)] object vIndex, [In][MarshalAs(UnmanagedType.Struct)] object vColuna, [In][MarshalAs(UnmanagedType.BStr)] string p2);

		[DispId(1745027086)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[return: MarshalAs(UnmanagedType.BStr)]
		string get_SelectedByColumn([In][MarshalAs(UnmanagedType.Struct)] object vColuna);

		[DispId(1745027086)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		void set_SelectedByColumn([In][MarshalAs(UnmanagedType.Struct)] object vColuna, [In][MarshalAs(UnmanagedType.BStr)] string p1);

		/// <summary>
		/// Colours use the OLE_COLOR alias carried as a 32-bit unsigned integer. The getter returns
		/// it directly, while the setter below takes it by ref.
		/// </summary>
		[DispId(1745027085)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[return: ComAliasName("stdole.OLE_COLOR")]
		uint get_BackColor();

		[DispId(1745027085)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		void set_BackColor([In][Out][ComAliasName("stdole.OLE_COLOR")] ref uint p0);

		[DispId(1745027084)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[return: ComAliasName("stdole.OLE_COLOR")]
		uint get_ForeColor();

		[DispId(1745027084)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		void set_ForeColor([In][Out][ComAliasName("stdole.OLE_COLOR")] ref uint p0);

		/// <summary>
		/// Uses the stdole StdFont interface, so the project needs a reference to the stdole
		/// interop assembly. Both accessors pass an interface pointer, and the getter may return
		/// the same font object the control uses.
		/// </summary>
		[DispId(1745027083)]
		stdole.StdFont Font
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
		/// The index here is a short, unlike the int row indexes elsewhere, so values above 32767
		/// cannot be passed to this member.
		/// </summary>
		[DispId(1610809408)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void ListRemove([In] short iIndex);

		[DispId(1610809409)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void AtualizaStatus();

		[DispId(1610809410)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void AtualizaColunas();

		/// <summary>
		/// The element array goes in and out by ref. The optional iIndice is a ref short defaulting
		/// to 0, and C# allows it to be left out on a COM import, in which case a temporary holding
		/// 0 is passed.
		/// </summary>
		[DispId(1610809411)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void AdicionaItens([In][Out] ref Array sElementos, [In][Out][Optional][DefaultParameterValue((short)0)] ref short iIndice);

		[DispId(1610809412)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		bool AlteraItens([In] int iIndex, [In][Out] ref Array sElementos);

		/// <summary>
		/// Every descriptive argument is an optional VARIANT. Left-out object arguments reach COM
		/// as Type.Missing, marking the parameter as not supplied. iInd defaults to a boxed short
		/// of -1. The two trailing ref bools default to true.
		/// </summary>
		[DispId(1610809413)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void ColunaAdiciona([In][Optional][DefaultParameterValue((short)(-1))][MarshalAs(UnmanagedType.Struct)] object iInd, [In][Optional][MarshalAs(UnmanagedType.Struct)] object sKey, [In][Optional][MarshalAs(UnmanagedType.Struct)] object sText, [In][Optional][MarshalAs(UnmanagedType.Struct)] object iWidth, [In][Optional][MarshalAs(UnmanagedType.Struct)] object iAlign, [In][Optional][MarshalAs(UnmanagedType.Struct)] object sTAG, [In][Out][Optional][DefaultParameterValue(true)] ref bool bVisivel, [In][Out][Optional][DefaultParameterValue(true)] ref bool bPodeOrdenar);

		/// <summary>
		/// Unlike ColunaAdiciona, iInd is required and bVisivel goes by value, while bPodeOrdenar
		/// is still a ref bool defaulting to true. Callers must follow each signature separately.
		/// </summary>
		[DispId(1610809414)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void ColunaAltera([In][MarshalAs(UnmanagedType.Struct)] object iInd, [In][Optional][MarshalAs(UnmanagedType.Struct)] object sKey, [In][Optional][MarshalAs(UnmanagedType.Struct)] object sText, [In][Optional][MarshalAs(UnmanagedType.Struct)] object iWidth, [In][Optional][MarshalAs(UnmanagedType.Struct)] object iAlign, [In][Optional][MarshalAs(UnmanagedType.Struct)] object sTAG, [In][Optional][DefaultParameterValue(true)] bool bVisivel, [In][Out][Optional][DefaultParameterValue(true)] ref bool bPodeOrdenar);

		/// <summary>
		/// Only iInd is an input. The remaining parameters are ref slots the COM object fills, so
		/// the caller passes variables for the values it wants and reads them after the call.
		/// </summary>
		[DispId(1610809415)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void ColunaInfo([In][MarshalAs(UnmanagedType.Struct)] object iInd, [In][Out][Optional][MarshalAs(UnmanagedType.Struct)] ref object sKey, [In][Out][Optional][MarshalAs(UnmanagedType.Struct)] ref object sText, [In][Out][Optional][MarshalAs(UnmanagedType.Struct)] ref object iWidth, [In][Out][Optional][MarshalAs(UnmanagedType.Struct)] ref object iAlign, [In][Out][Optional][MarshalAs(UnmanagedType.Struct)] ref object sTAG, [In][Out][Optional] ref bool bVisivel, [In][Out][Optional][DefaultParameterValue(true)] ref bool bPodeOrdenar);

		/// <summary>
		/// The sort direction is an optional ref VARIANT. When it is left out C# passes
		/// Type.Missing, so the COM side gets no direction value.
		/// </summary>
		[DispId(1610809416)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void OrdenarColuna([In] short iIndex, [In][Out][Optional][MarshalAs(UnmanagedType.Struct)] ref object bAscendente);

		[DispId(1610809417)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void ColunaOrdena([In] short iIndex);

		[DispId(1610809418)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void ColunaRemove([In][MarshalAs(UnmanagedType.Struct)] object iInd);

		/// <summary>
		/// The ref bool is optional with no stated default, so C# passes false through a temporary
		/// when it is omitted.
		/// </summary>
		[DispId(1610809419)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void ListClear([In][Out][Optional] ref bool bBotaoEnabled);

		[DispId(1610809433)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void CopiarComotexto();

		[DispId(1610809434)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void CopiarComoPlanilha();

		[DispId(1745027082)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		void set_BotaoImprimirVisivel([In][Out] ref bool p0);

		[DispId(1745027082)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		bool get_BotaoImprimirVisivel();

		[DispId(1745027081)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		void set_BotaoImprimirEnabled([In][Out] ref bool p0);

		[DispId(1745027081)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		bool get_BotaoImprimirEnabled();

		/// <summary>
		/// Takes the count as a ref int, so a literal cannot be passed. The caller needs an int
		/// variable, and its value may be rewritten on return.
		/// </summary>
		[DispId(1745027080)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		void set_NumeroMaximoLinhas([In][Out] ref int p0);

		[DispId(1745027080)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		int get_NumeroMaximoLinhas();

		[DispId(1610809450)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void SetaClasseGeral([In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object Geral);

		[DispId(1610809451)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void SetaFimDeConsulta();

		[DispId(1745027079)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		void set_CabecalhoImpressao([In][Out][MarshalAs(UnmanagedType.BStr)] ref string p0);

		[DispId(1745027079)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[return: MarshalAs(UnmanagedType.BStr)]
		string get_CabecalhoImpressao();

		[DispId(1745027078)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		void set_CabecalhoCriterio([In][Out][MarshalAs(UnmanagedType.BStr)] ref string p0);

		[DispId(1745027078)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[return: MarshalAs(UnmanagedType.BStr)]
		string get_CabecalhoCriterio();

		/// <summary>
		/// Carried as a short, which limits the settable range to short values.
		/// </summary>
		[DispId(1745027077)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		void set_CaracteresPorLinha([In][Out] ref short p0);

		[DispId(1745027077)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		short get_CaracteresPorLinha();

		[DispId(1610809452)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void BotaoImprimir();

		/// <summary>
		/// The enum goes by ref, so the caller passes an enumSaidaImpressao variable. It is
		/// marshaled as its underlying integer.
		/// </summary>
		[DispId(1745027076)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		void set_SaidaImpressao([In][Out] ref enumSaidaImpressao p0);

		[DispId(1745027076)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		enumSaidaImpressao get_SaidaImpressao();

		[DispId(1610809455)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void PosicionaListaNoItem([In] int iIndex);

		[DispId(1610809456)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void PosicionaListaNoItemSelecionado();

		[DispId(1745027075)]
		bool Enabled
		{
			[DispId(1745027075)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			get;
			[DispId(1745027075)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			[param: In]
			set;
		}

		/// <summary>
		/// Unlike get_ListItem, the column here has no default, so the row and the column are both
		/// required on read and on write.
		/// </summary>
		[DispId(1745027074)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[return: ComAliasName("stdole.OLE_COLOR")]
		uint get_ListItemForeColor([In] int iLinha, [In] short iColuna);

		[DispId(1745027074)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		void set_ListItemForeColor([In] int iLinha, [In] short iColuna, [In][ComAliasName("stdole.OLE_COLOR")] uint p2);

		/// <summary>
		/// Takes a colour for a whole row in a single call, passed by value, rather than one cell
		/// at a time.
		/// </summary>
		[DispId(1610809457)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void SetForeColorLinha([In] int iLinha, [In][ComAliasName("stdole.OLE_COLOR")] uint vColor);

		[DispId(1745027073)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		bool get_ListItemBold([In] int iLinha, [In] short iColuna);

		[DispId(1745027073)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		void set_ListItemBold([In] int iLinha, [In] short iColuna, [In] bool p2);

		[DispId(1610809458)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void SetBoldLinha([In] int iLinha, [In] bool bValor);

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

		[DispId(1610809461)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void EscondeJanelaProcuraLista();

		[DispId(1610809462)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void SetaIcone([In] int iLinha, [In] short iColuna, [In][MarshalAs(UnmanagedType.Struct)] object vKey);

		[DispId(1610809463)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void SetaIconePreDefinido([In] int iLinha, [In] short iColuna, [In] enumIconesPreDefinidosPRList iIcone);

		/// <summary>
		/// Trailing arguments default to column 0, case-insensitive, partial match and start item
		/// 0. The search value is a VARIANT, and the int result comes from the COM object.
		/// </summary>
		[DispId(1610809464)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		int SelecionarItem([In][MarshalAs(UnmanagedType.Struct)] object vProcurarConteudo, [In] short iColuna = 0, [In] bool bDiferenciarMaiuscMinusc = false, [In] bool bProcurarConteudoInteiro = false, [In] int iApartirItem = 0);

		[DispId(1610809465)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void ListaItensMenuImmediate();

		/// <summary>
		/// Read-only, and returned as IDispatch, so it has to be used late-bound or cast to a
		/// matching COM interface.
		/// </summary>
		[DispId(1745027194)]
		object pMenuLista
		{
			[DispId(1745027194)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			[return: MarshalAs(UnmanagedType.IDispatch)]
			get;
		}

		[DispId(1745027197)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[return: MarshalAs(UnmanagedType.BStr)]
		string get_ColunaHistorico([In] int iIndex);

		[DispId(1745027197)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		void set_ColunaHistorico([In] int iIndex, [In][MarshalAs(UnmanagedType.BStr)] string p1);

		/// <summary>
		/// Returned as a VARIANT, not an IntPtr. Callers must convert the object to a numeric
		/// handle type themselves.
		/// </summary>
		[DispId(1745027201)]
		object hWnd
		{
			[DispId(1745027201)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			[return: MarshalAs(UnmanagedType.Struct)]
			get;
		}

		[DispId(1745027200)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		short get_MousePointer();

		[DispId(1745027200)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		void set_MousePointer([In][Out] ref short p0);

		[DispId(1745027204)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		bool get_ItemMenuChecked([In][MarshalAs(UnmanagedType.BStr)] string sToolName);

		[DispId(1745027204)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		void set_ItemMenuChecked([In][MarshalAs(UnmanagedType.BStr)] string sToolName, [In] bool p1);

		/// <summary>
		/// Takes the coordinates as floats and returns an int computed by the COM object.
		/// </summary>
		[DispId(1610809515)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		int HitTest([In] float x, [In] float Y);

		/// <summary>
		/// The print object goes by ref as IDispatch and may be replaced. bSomenteSelecionados
		/// defaults to false, and the bool return comes from the COM side.
		/// </summary>
		[DispId(1610809553)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		bool ObterImpressao([In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object oObjImpressao, [In] bool bSomenteSelecionados = false);

		[DispId(1610809600)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		int SelecionarAgrupando([In][MarshalAs(UnmanagedType.BStr)] string sTexto, [In] short iColuna = 0, [In] bool bDifMaiuscMinusc = false, [In] bool bPalavraInteira = false);

		[DispId(1610809614)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void SelecionarByKey([In][MarshalAs(UnmanagedType.Struct)] object Index);

		/// <summary>
		/// A getter with no setter: the row is a VARIANT key or index and the column defaults to 1,
		/// so item reads are one-way through this member.
		/// </summary>
		[DispId(1745027337)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[return: MarshalAs(UnmanagedType.BStr)]
		string get_Item([In][MarshalAs(UnmanagedType.Struct)] object Index, [In] short iColuna = 1);

		[DispId(1610809615)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void ListRemoveSelecionados();

		/// <summary>
		/// aChaves is an optional ref VARIANT. When omitted, C# passes Type.Missing through a
		/// temporary, and iIndice defaults to 0 by value, unlike the ref short in AdicionaItens.
		/// </summary>
		[DispId(1610809616)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void AdicionaItens2([In][Out] ref Array aElementos, [In][Out][Optional][MarshalAs(UnmanagedType.Struct)] ref object aChaves, [In] short iIndice = 0);

		/// <summary>
		/// Returns a short taken from the COM object for the given column name. What it returns for
		/// a name that does not exist is decided there.
		/// </summary>
		[DispId(1745027336)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		short get_GetColumnIndex([In][MarshalAs(UnmanagedType.BStr)] string sColuna);

		/// <summary>
		/// Same record-array marshaling as SetaMenuPersonalizado, but the elements must be
		/// PrItemMenuListaEx structs. Passing the other struct type does not match the declared
		/// subtype.
		/// </summary>
		[DispId(1610809626)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void SetaMenuPersonalizadoEx([In][Out][MarshalAs(UnmanagedType.SafeArray, SafeArraySubType = VarEnum.VT_RECORD, SafeArrayUserDefinedSubType = typeof(PrItemMenuListaEx))] ref Array vMenu);

		[DispId(1610809669)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void AjustaTamanhoColunas();

		[DispId(1745027405)]
		bool ShowInfoMouse
		{
			[DispId(1745027405)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			get;
			[DispId(1745027405)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			[param: In]
			set;
		}

		/// <summary>
		/// Same parameters as SelecionarAgrupando plus a trailing bConsideraAcentos (default
		/// false). Being a separate member with its own DispId, it leaves the earlier method's slot
		/// and signature untouched.
		/// </summary>
		[DispId(1610809726)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		int SelecionarAgrupando2([In][MarshalAs(UnmanagedType.BStr)] string sTexto, [In] short iColuna = 0, [In] bool bDifMaiuscMinusc = false, [In] bool bPalavraInteira = false, [In] bool bConsideraAcentos = false);

		/// <summary>
		/// Returns a VARIANT, not an int, so the caller has to inspect the runtime type of the
		/// result before converting it.
		/// </summary>
		[DispId(1610809727)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Struct)]
		object SelecionarItem2([In][MarshalAs(UnmanagedType.Struct)] object vProcurarConteudo, [In] short iColuna = 0, [In] bool bDiferenciarMaiuscMinusc = false, [In] bool bProcurarConteudoInteiro = false, [In] bool bConsideraAcentos = false, [In] int iApartirItem = 0);

		[DispId(1745027468)]
		bool BarraCriteriosAtiva
		{
			[DispId(1745027468)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			get;
			[DispId(1745027468)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			[param: In]
			set;
		}

		[DispId(1745027467)]
		bool BarraCriteriosAutoOcultar
		{
			[DispId(1745027467)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			get;
			[DispId(1745027467)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			[param: In]
			set;
		}

		/// <summary>
		/// Carried as a float, unlike the int and short sizes used elsewhere.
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

		/// <summary>
		/// The TypeLibFunc flags sit on each accessor rather than on the property, because in this
		/// form every accessor becomes its own vtable method.
		/// </summary>
		[DispId(1745027465)]
		string BarraCriteriosInfoMsg
		{
			[DispId(1745027465)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			[return: MarshalAs(UnmanagedType.BStr)]
			[TypeLibFunc(1024)]
			get;
			[DispId(1745027465)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			[TypeLibFunc(1024)]
			[param: In]
			[param: MarshalAs(UnmanagedType.BStr)]
			set;
		}

		[DispId(1745027464)]
		bool AncorarAoForm
		{
			[DispId(1745027464)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			get;
			[DispId(1745027464)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			[param: In]
			set;
		}

		/// <summary>
		/// vKey and bPreDefinido are both outputs by ref. The caller passes variables and reads
		/// both after the call to learn the icon key and whether it is a predefined one.
		/// </summary>
		[DispId(1610809796)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void PegaIcone([In] int iLinha, [In] short iColuna, [In][Out][MarshalAs(UnmanagedType.Struct)] ref object vKey, [In][Out] ref bool bPreDefinido);

		[DispId(1610809865)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void ExecutaBotaoLocalizar();

		[DispId(1610809866)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void EscondeBarraCriterios();

		/// <summary>
		/// Unlike the other menu setters, the items go in a single VARIANT by value, so no array
		/// type is imposed at compile time and nothing comes back.
		/// </summary>
		[DispId(1610809877)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void SetaMenuPersonalizadoEx2([In][MarshalAs(UnmanagedType.Struct)] object oItens);

		[DispId(1610809940)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void SubstituiListView([In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object oControle, [In] bool bEscondeListView);

		[DispId(1745027678)]
		bool BarraCriteriosSemLocalizar
		{
			[DispId(1745027678)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			get;
			[DispId(1745027678)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			[param: In]
			set;
		}

		[DispId(1745027677)]
		bool BotoesLaterais
		{
			[DispId(1745027677)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			get;
			[DispId(1745027677)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			[param: In]
			set;
		}

		/// <summary>
		/// Returns a CItemMenuLista interface pointer looked up by tool name, marshaled as an
		/// interface rather than IDispatch, so the result can be used early-bound.
		/// </summary>
		[DispId(1745027688)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[return: MarshalAs(UnmanagedType.Interface)]
		CItemMenuLista get_pItemMenu([In][MarshalAs(UnmanagedType.BStr)] string sToolName);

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
			get;
			[DispId(1745027697)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			[param: In]
			set;
		}

		[DispId(1745027706)]
		bool BotoesFecharAjuda
		{
			[DispId(1745027706)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			get;
			[DispId(1745027706)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			[param: In]
			set;
		}

		[DispId(1610810052)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void AlteraTituloBotaoFechar([In][MarshalAs(UnmanagedType.BStr)] string sTitulo);

		/// <summary>
		/// Getter before setter here, and the setter takes the IDispatch by ref. Because of that
		/// the pair cannot be a C# property and stays as explicit methods.
		/// </summary>
		[DispId(1745027789)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[return: MarshalAs(UnmanagedType.IDispatch)]
		object get_BarraCriteriosSSTab();

		[DispId(1745027789)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		void set_BarraCriteriosSSTab([In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object p0);

		[DispId(1610810098)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void HabilitaFmTabs();

		[DispId(1610810174)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		bool OrdenacaoAtualCrescente();

		/// <summary>
		/// Extends AdicionaItens2 with an optional ref VARIANT for icons before iIndice. Omitted
		/// optional object arguments arrive as Type.Missing.
		/// </summary>
		[DispId(1610810191)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void AdicionaItens3([In][Out] ref Array aElementos, [In][Out][Optional][MarshalAs(UnmanagedType.Struct)] ref object aChaves, [In][Out][Optional][MarshalAs(UnmanagedType.Struct)] ref object aIcones, [In] short iIndice = 0);

		/// <summary>
		/// The ref bool defaults to true only if declared so; here it defaults to false, and an
		/// omitted argument passes false through a temporary.
		/// </summary>
		[DispId(1610810229)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void MenuCopiarPlanilha([In][Out][Optional][DefaultParameterValue(false)] ref bool bAcionaExcel);

		[DispId(1610810312)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void Finaliza();

		/// <summary>
		/// The column defaults to 1 and the result is a short, so row positions beyond the short
		/// range cannot be returned.
		/// </summary>
		[DispId(1745028049)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		short get_GetRowIndex([In][MarshalAs(UnmanagedType.BStr)] string sValor, [In] short iColuna = 1);

		[DispId(1745028058)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		bool get_ForcarBotoesItensMenu();

		[DispId(1745028058)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		void set_ForcarBotoesItensMenu([In][Out] ref bool p0);

		[DispId(1610810421)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void AtualizaResize();

		/// <summary>
		/// Members at the end of the declaration occupy the last vtable slots. Adding new members
		/// after them leaves every earlier slot in place.
		/// </summary>
		[DispId(1745028150)]
		bool TotalizacaoAtiva
		{
			[DispId(1745028150)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			get;
			[DispId(1745028150)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			[param: In]
			set;
		}

		[DispId(1745028151)]
		bool Dialogo
		{
			[DispId(1745028151)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			get;
			[DispId(1745028151)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			[param: In]
			set;
		}
	}
}
