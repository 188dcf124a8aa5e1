/*
 * Declares the dual COM interface through which managed code drives a list control implemented in
 * an external COM component, so calls made through it are marshalled to that COM object and none
 * of the list's state is held in managed code. Some properties appear as ordinary C# properties.
 * Others appear as separate get_ and set_ methods that share one DispId and together form a single
 * COM property. The marshalling attributes turn strings into BSTR, object into VARIANT or
 * IDispatch, Array into SAFEARRAY and colours into OLE_COLOR values, and a caller must match those
 * shapes.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
using stdole;
namespace EvraRia
{
	/// <summary>
	/// ComImport with this Guid binds the interface to the COM interface identifier, so the GUID
	/// must not change or QueryInterface on the component will fail. Because the interface is dual,
	/// early-bound calls go through the vtable, which is laid out in declaration order. Reordering,
	/// inserting or removing members here would therefore call the wrong COM slot. FHidden keeps
	/// the interface out of type-library browsers.
	/// </summary>
	[Guid("CCFF9A0F-D1BB-465C-9D9B-CC96915C685F"), ComImport, InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FHidden)]
	public interface prList___v20
	{
		/// <summary>
		/// Properties declared with [param: In] set pass the new value one way by value. The set_
		/// methods further down take their value by ref, so C# callers must supply a variable
		/// there.
		/// </summary>
		[DispId(1073938432)]
		bool CancelaImpressao { get; [param: In] set; }

		/// <summary>
		/// DispId -552 is the standard OLE dispatch identifier reserved for showing a control's
		/// About box, which lets late-bound hosts find this method without knowing the interface.
		/// </summary>
		[DispId(-552)]
		void About();

		[DispId(1610809395)]
		void Refresh();

		/// <summary>
		/// get_PodeCopiar and set_PodeCopiar carry the same DispId, 1745027121, and are the read
		/// and write halves of one COM property, split into methods so the setter can take its
		/// argument by ref.
		/// </summary>
		[DispId(1745027121)]
		bool get_PodeCopiar();
		/// <summary>
		/// Because p0 is [In, Out] ref, a call looks like bool v = true; set_PodeCopiar(ref v); and
		/// the component may write a value back into v.
		/// </summary>
		[DispId(1745027121)]
		void set_PodeCopiar([In, Out] ref bool p0);

		[DispId(1745027120)]
		bool MultiSelect { get; [param: In] set; }

		[DispId(1745027119)]
		PrTipoMenuLista TipoMenu { get; [param: In] set; }

		[DispId(1745027118)]
		PrTipoMenuLista TipoMenuComPersonalizado { get; [param: In] set; }

		/// <summary>
		/// IndexerName makes this C# indexer appear in metadata and to COM as the property
		/// ItemMenuCaption. In C#, list["someTool"] reads or writes the caption for the menu entry
		/// keyed by that BSTR tool name.
		/// </summary>
		[DispId(1745027116), IndexerName("ItemMenuCaption")]
		string this[[In, MarshalAs(UnmanagedType.BStr)] string sToolName] { [DispId(1745027116)] [return: MarshalAs(UnmanagedType.BStr)] get; [DispId(1745027116)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }

		/// <summary>
		/// FNonBrowsable hides the member from property browsers only; it stays callable from code.
		/// </summary>
		[DispId(1745027115), TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
		bool get_ItemMenuEnabled([In, MarshalAs(UnmanagedType.BStr)] string sToolName);
		/// <summary>
		/// Unlike the single-value setters, this indexed setter takes both the key and the new
		/// value by value, so no variable is needed, e.g. set_ItemMenuEnabled("someTool", false).
		/// </summary>
		[DispId(1745027115), TypeLibFunc(TypeLibFuncFlags.FNonBrowsable), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		void set_ItemMenuEnabled([In, MarshalAs(UnmanagedType.BStr)] string sToolName, [In] bool p1);

		[DispId(1745027114)]
		bool get_ItemMenuSemPermissao([In, MarshalAs(UnmanagedType.BStr)] string sToolName);
		[DispId(1745027114), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		void set_ItemMenuSemPermissao([In, MarshalAs(UnmanagedType.BStr)] string sToolName, [In] bool p1);

		[DispId(1745027113), TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
		bool get_ItemMenuVisible([In, MarshalAs(UnmanagedType.BStr)] string sToolName);
		[DispId(1745027113), TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
		void set_ItemMenuVisible([In, MarshalAs(UnmanagedType.BStr)] string sToolName, [In] bool p1);

		/// <summary>
		/// Marshalled as IDispatch in both directions, so the object assigned must expose IDispatch
		/// or the interop layer cannot pass it.
		/// </summary>
		[DispId(1745027112)]
		object SmallIcons { [DispId(1745027112)] [return: MarshalAs(UnmanagedType.IDispatch)] get; [DispId(1745027112)] [param: In, MarshalAs(UnmanagedType.IDispatch)] set; }

		/// <summary>
		/// oBand is passed by ref as IDispatch, so after the call the variable may refer to a
		/// different object if the component replaces it.
		/// </summary>
		[DispId(1610809396), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		void SetaMenuPersonalizadoPorBand([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oBand);

		[DispId(1610809397), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		void SetaMenuPersonalizadoPorArray([In, Out] ref Array vMenu);

		/// <summary>
		/// The SAFEARRAY must contain VT_RECORD elements of the PrItemMenuLista structure. A
		/// managed array of another element type will not marshal to this signature.
		/// </summary>
		[DispId(1610809398), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		void SetaMenuPersonalizado([In, Out, MarshalAs(UnmanagedType.SafeArray, SafeArraySubType=VarEnum.VT_RECORD, SafeArrayUserDefinedSubType=typeof(PrItemMenuLista))] ref Array vMenu);

		[DispId(1610809401), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		void AdicionaMenuNaAplicacao([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oMenuAplicacao, [In, MarshalAs(UnmanagedType.BStr)] string sCaption);

		[DispId(1610809402), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		void EscondeMenuNaAplicacao();

		[DispId(1610809403), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		void MostraMenuNaAplicacao();

		/// <summary>
		/// The count comes back as a 32-bit int, unlike several index parameters below that are
		/// 16-bit short.
		/// </summary>
		[DispId(1610809404), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		int ContaItensChecados();

		[DispId(1610809405), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		int ContaItensSelecionados();

		/// <summary>
		/// The bool return and the by-ref SAFEARRAY are separate outputs: the component can hand
		/// back a replacement array through iIndices while reporting its result in the return
		/// value.
		/// </summary>
		[DispId(1610809406), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		bool RetornaIndicesSelecionados([In, Out] ref Array iIndices);

		[DispId(1745027111)]
		bool NaoSelecionar { get; [param: In] set; }

		/// <summary>
		/// Here the setter is declared before the getter, the reverse of most pairs. The order
		/// still fixes the vtable slots and must be kept.
		/// </summary>
		[DispId(1745027110), TypeLibFunc(TypeLibFuncFlags.FNonBrowsable), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		void set_EnabledAtualizaStatus([In, Out] ref bool p0);
		[DispId(1745027110), TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
		bool get_EnabledAtualizaStatus();

		[DispId(1745027109), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		void set_BotaoCaption([In, Out, MarshalAs(UnmanagedType.BStr)] ref string p0);
		[DispId(1745027109)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string get_BotaoCaption();

		[DispId(1745027108), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		void set_BotaoVisivel([In, Out] ref bool p0);
		[DispId(1745027108)]
		bool get_BotaoVisivel();

		[DispId(1745027107), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		void set_BotaoEnabled([In, Out] ref bool p0);
		[DispId(1745027107)]
		bool get_BotaoEnabled();

		[DispId(1745027106), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		void set_BotaoEliminar([In, Out] ref bool p0);
		[DispId(1745027106)]
		bool get_BotaoEliminar();

		[DispId(1745027105), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		void set_ContadorSingular([In, Out, MarshalAs(UnmanagedType.BStr)] ref string p0);
		[DispId(1745027105)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string get_ContadorSingular();

		[DispId(1745027104), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		void set_ContadorPlural([In, Out, MarshalAs(UnmanagedType.BStr)] ref string p0);
		[DispId(1745027104)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string get_ContadorPlural();

		/// <summary>
		/// Read-only from managed code: only a getter is declared, so there is no way to assign
		/// ColunaCount through this interface.
		/// </summary>
		[DispId(1745027103)]
		int ColunaCount { [DispId(1745027103), TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)] get; }

		[DispId(1745027102)]
		int ListCount { [DispId(1745027102), TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)] get; }

		[DispId(1745027101), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		void set_OrdenaPorColuna([In, Out] ref bool p0);
		[DispId(1745027101)]
		bool get_OrdenaPorColuna();

		[DispId(1745027100), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		void set_SelecaoPorLinha([In, Out] ref bool p0);
		[DispId(1745027100)]
		bool get_SelecaoPorLinha();

		[DispId(1745027099)]
		bool QuebraColunasImpressao { get; [param: In] set; }

		[DispId(1745027098), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		void set_GridLines([In, Out] ref bool p0);
		[DispId(1745027098)]
		bool get_GridLines();

		[DispId(1745027097), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		void set_CheckBox([In, Out] ref bool p0);
		[DispId(1745027097)]
		bool get_CheckBox();

		/// <summary>
		/// An indexed property split into methods: iIndex selects the row and p1 is the value, e.g.
		/// set_Check(3, true) and get_Check(3).
		/// </summary>
		[DispId(1745027096), TypeLibFunc(TypeLibFuncFlags.FNonBrowsable), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		void set_Check([In] int iIndex, [In] bool p1);
		[DispId(1745027096), TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
		bool get_Check([In] int iIndex);

		[DispId(1745027095), TypeLibFunc(TypeLibFuncFlags.FNonBrowsable), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		void set_ColunaVisivel([In] int iIndex, [In] bool p1);
		[DispId(1745027095), TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
		bool get_ColunaVisivel([In] int iIndex);

		[DispId(1745027094), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		void set_ColunaPodeOrdenar([In] int iIndex, [In] bool p1);
		[DispId(1745027094)]
		bool get_ColunaPodeOrdenar([In] int iIndex);

		/// <summary>
		/// sLista travels as a by-ref SAFEARRAY, so the caller's variable may hold a different
		/// array when the call returns.
		/// </summary>
		[DispId(1610809407), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		void CheckList([In, Out] ref Array sLista);

		[DispId(1745027093), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		void set_InfoStatus([In, Out, MarshalAs(UnmanagedType.BStr)] ref string p0);
		[DispId(1745027093)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string get_InfoStatus();

		[DispId(1745027092), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		void set_StatusBarVisible([In, Out] ref bool p0);
		[DispId(1745027092)]
		bool get_StatusBarVisible();

		/// <summary>
		/// The selected index is exchanged as a 32-bit int passed by ref, so set_ItemSelecionado
		/// needs a variable, e.g. int i = 2; set_ItemSelecionado(ref i).
		/// </summary>
		[DispId(1745027091), TypeLibFunc(TypeLibFuncFlags.FNonBrowsable), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		void set_ItemSelecionado([In, Out] ref int p0);
		[DispId(1745027091), TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
		int get_ItemSelecionado();

		/// <summary>
		/// iColuna is optional with a default of (short)1, and the tag p2 is marshalled as a
		/// VARIANT, so any boxed value that maps to a VARIANT can be stored.
		/// </summary>
		[DispId(1745027090), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		void set_ListItemTag([In] int iLinha, [Optional, DefaultParameterValue((short)1), In] short iColuna, [In, MarshalAs(UnmanagedType.Struct)] object p2);
		[DispId(1745027090), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		[return: MarshalAs(UnmanagedType.Struct)]
		object get_ListItemTag([In] int iLinha, [Optional, DefaultParameterValue((short)1), In] short iColuna);

		[DispId(1745027089), TypeLibFunc(TypeLibFuncFlags.FNonBrowsable), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		void set_ListItem([In] int iLinha, [Optional, DefaultParameterValue((short)1), In] short iColuna, [In, MarshalAs(UnmanagedType.BStr)] string p2);
		[DispId(1745027089), TypeLibFunc(TypeLibFuncFlags.FNonBrowsable), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string get_ListItem([In] int iLinha, [Optional, DefaultParameterValue((short)1), In] short iColuna);

		/// <summary>
		/// The optional iColuna comes before the required p1. A C# caller either passes the column
		/// positionally or names the value, e.g. set_ListSelected(p1: "text"), which sends column
		/// 1.
		/// </summary>
		[DispId(1745027088), TypeLibFunc(TypeLibFuncFlags.FNonBrowsable), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		void set_ListSelected([Optional, DefaultParameterValue((short)1), In] short iColuna, [In, MarshalAs(UnmanagedType.BStr)] string p1);
		[DispId(1745027088), TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string get_ListSelected([Optional, DefaultParameterValue((short)1), In] short iColuna);

		/// <summary>
		/// Both the row and the column arrive as VARIANTs rather than numbers, so the caller can
		/// pass any boxed value. How that value is interpreted is decided inside the component.
		/// </summary>
		[DispId(1745027087), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string get_ItemPorColuna([In, MarshalAs(UnmanagedType.Struct)] object vIndex, [In, MarshalAs(UnmanagedType.Struct)] object vColuna);
		[DispId(1745027087), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		void set_ItemPorColuna([In, MarshalAs(UnmanagedType.Struct)] object vIndex, [In, MarshalAs(UnmanagedType.Struct)] object vColuna, [In, MarshalAs(UnmanagedType.BStr)] string p2);

		/// <summary>
		/// The column argument is a VARIANT here as well, in contrast to the short column
		/// parameters used by get_ListItem and get_ListSelected.
		/// </summary>
		[DispId(1745027086), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string get_SelectedByColumn([In, MarshalAs(UnmanagedType.Struct)] object vColuna);
		[DispId(1745027086), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		void set_SelectedByColumn([In, MarshalAs(UnmanagedType.Struct)] object vColuna, [In, MarshalAs(UnmanagedType.BStr)] string p1);

		/// <summary>
		/// Colours are OLE_COLOR values carried as uint: an RGB colour is laid out as 0x00BBGGRR,
		/// so pure red is 0x000000FF. A value with the high bit 0x80000000 set denotes a system
		/// colour index.
		/// </summary>
		[DispId(1745027085), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		[return: ComAliasName("stdole.OLE_COLOR")]
		uint get_BackColor();
		/// <summary>
		/// The colour is passed by ref, so a variable is required, e.g. uint c = 0x00FFFFFF;
		/// set_BackColor(ref c).
		/// </summary>
		[DispId(1745027085), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		void set_BackColor([In, Out, ComAliasName("stdole.OLE_COLOR")] ref uint p0);

		[DispId(1745027084), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		[return: ComAliasName("stdole.OLE_COLOR")]
		uint get_ForeColor();
		[DispId(1745027084), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		void set_ForeColor([In, Out, ComAliasName("stdole.OLE_COLOR")] ref uint p0);

		/// <summary>
		/// The font is exchanged as a stdole StdFont COM interface, so assigning a
		/// System.Drawing.Font is not possible without conversion.
		/// </summary>
		[DispId(1745027083)]
		StdFont Font { [DispId(1745027083)] [return: MarshalAs(UnmanagedType.Interface)] get; [DispId(1745027083)] [param: In, MarshalAs(UnmanagedType.Interface)] set; }

		/// <summary>
		/// iIndex is a 16-bit short, so the range that can be expressed is -32768 to 32767. A
		/// caller holding an int index must narrow it explicitly before the call.
		/// </summary>
		[DispId(1610809408), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		void ListRemove([In] short iIndex);

		[DispId(1610809409), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		void AtualizaStatus();

		[DispId(1610809410), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		void AtualizaColunas();

		/// <summary>
		/// Both arguments are by ref. iIndice defaults to 0 when omitted, which works because C#
		/// lets callers leave out ref arguments on ComImport interfaces and supplies a temporary.
		/// </summary>
		[DispId(1610809411), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		void AdicionaItens([In, Out] ref Array sElementos, [Optional, DefaultParameterValue((short)0), In, Out] ref short iIndice);

		[DispId(1610809412), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		bool AlteraItens([In] int iIndex, [In, Out] ref Array sElementos);

		/// <summary>
		/// Omitted object parameters without a default are sent as Type.Missing, which COM sees as
		/// a missing argument. iInd instead defaults to a boxed (short)-1, and bVisivel and
		/// bPodeOrdenar default to true through compiler-supplied temporaries.
		/// </summary>
		[DispId(1610809413), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		void ColunaAdiciona([Optional, In, DefaultParameterValue((short)(-1)), MarshalAs(UnmanagedType.Struct)] object iInd, [Optional, In, MarshalAs(UnmanagedType.Struct)] object sKey, [Optional, In, MarshalAs(UnmanagedType.Struct)] object sText, [Optional, In, MarshalAs(UnmanagedType.Struct)] object iWidth, [Optional, In, MarshalAs(UnmanagedType.Struct)] object iAlign, [Optional, In, MarshalAs(UnmanagedType.Struct)] object sTAG, [Optional, DefaultParameterValue(true), In, Out] ref bool bVisivel, [Optional, DefaultParameterValue(true), In, Out] ref bool bPodeOrdenar);

		/// <summary>
		/// Unlike ColunaAdiciona, bVisivel here is passed by value while bPodeOrdenar stays by ref.
		/// The two signatures are not interchangeable when calling positionally.
		/// </summary>
		[DispId(1610809414), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		void ColunaAltera([In, MarshalAs(UnmanagedType.Struct)] object iInd, [Optional, In, MarshalAs(UnmanagedType.Struct)] object sKey, [Optional, In, MarshalAs(UnmanagedType.Struct)] object sText, [Optional, In, MarshalAs(UnmanagedType.Struct)] object iWidth, [Optional, In, MarshalAs(UnmanagedType.Struct)] object iAlign, [Optional, In, MarshalAs(UnmanagedType.Struct)] object sTAG, [Optional, DefaultParameterValue(true), In] bool bVisivel, [Optional, DefaultParameterValue(true), In, Out] ref bool bPodeOrdenar);

		/// <summary>
		/// Apart from iInd, every parameter is by ref and acts as an output slot. After
		/// ColunaInfo(1, ref key, ref text, ...), the caller's variables hold what the component
		/// wrote for that column.
		/// </summary>
		[DispId(1610809415), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		void ColunaInfo([In, MarshalAs(UnmanagedType.Struct)] object iInd, [Optional, In, Out, MarshalAs(UnmanagedType.Struct)] ref object sKey, [Optional, In, Out, MarshalAs(UnmanagedType.Struct)] ref object sText, [Optional, In, Out, MarshalAs(UnmanagedType.Struct)] ref object iWidth, [Optional, In, Out, MarshalAs(UnmanagedType.Struct)] ref object iAlign, [Optional, In, Out, MarshalAs(UnmanagedType.Struct)] ref object sTAG, [Optional, In, Out] ref bool bVisivel, [Optional, DefaultParameterValue(true), In, Out] ref bool bPodeOrdenar);

		/// <summary>
		/// bAscendente is an optional by-ref VARIANT. Leaving it out lets the component decide the
		/// direction instead of receiving a bool.
		/// </summary>
		[DispId(1610809416), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		void OrdenarColuna([In] short iIndex, [Optional, In, Out, MarshalAs(UnmanagedType.Struct)] ref object bAscendente);

		[DispId(1610809417), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		void ColunaOrdena([In] short iIndex);

		[DispId(1610809418), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		void ColunaRemove([In, MarshalAs(UnmanagedType.Struct)] object iInd);

		/// <summary>
		/// bBotaoEnabled is optional with no explicit default, so an omitted argument arrives as a
		/// temporary holding false.
		/// </summary>
		[DispId(1610809419), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		void ListClear([In, Out, Optional] ref bool bBotaoEnabled);

		/// <summary>
		/// This member carries no MethodImpl attribute, unlike its neighbours. On a ComImport
		/// interface the call is still routed to the COM object through its vtable slot.
		/// </summary>
		[DispId(1610809433)]
		void CopiarComotexto();

		[DispId(1610809434)]
		void CopiarComoPlanilha();

		[DispId(1745027082)]
		void set_BotaoImprimirVisivel([In, Out] ref bool p0);
		[DispId(1745027082)]
		bool get_BotaoImprimirVisivel();

		[DispId(1745027081)]
		void set_BotaoImprimirEnabled([In, Out] ref bool p0);
		[DispId(1745027081)]
		bool get_BotaoImprimirEnabled();

		/// <summary>
		/// The row limit is a 32-bit int passed by ref, so callers need a variable holding the
		/// value.
		/// </summary>
		[DispId(1745027080)]
		void set_NumeroMaximoLinhas([In, Out] ref int p0);
		[DispId(1745027080)]
		int get_NumeroMaximoLinhas();

		/// <summary>
		/// Geral must expose IDispatch and is passed by ref, so the component may replace the
		/// caller's reference.
		/// </summary>
		[DispId(1610809450)]
		void SetaClasseGeral([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object Geral);

		[DispId(1610809451)]
		void SetaFimDeConsulta();

		[DispId(1745027079)]
		void set_CabecalhoImpressao([In, Out, MarshalAs(UnmanagedType.BStr)] ref string p0);
		[DispId(1745027079)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string get_CabecalhoImpressao();

		[DispId(1745027078)]
		void set_CabecalhoCriterio([In, Out, MarshalAs(UnmanagedType.BStr)] ref string p0);
		[DispId(1745027078)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string get_CabecalhoCriterio();

		/// <summary>
		/// The per-line character count is limited to the 16-bit short range.
		/// </summary>
		[DispId(1745027077)]
		void set_CaracteresPorLinha([In, Out] ref short p0);
		[DispId(1745027077)]
		short get_CaracteresPorLinha();

		[DispId(1610809452)]
		void BotaoImprimir();

		/// <summary>
		/// The enum travels as its underlying integer by ref. A value outside the named members
		/// still marshals, and its meaning is left to the component.
		/// </summary>
		[DispId(1745027076)]
		void set_SaidaImpressao([In, Out] ref enumSaidaImpressao p0);
		[DispId(1745027076)]
		enumSaidaImpressao get_SaidaImpressao();

		[DispId(1610809455)]
		void PosicionaListaNoItem([In] int iIndex);

		[DispId(1610809456)]
		void PosicionaListaNoItemSelecionado();

		[DispId(1745027075)]
		bool Enabled { get; [param: In] set; }

		/// <summary>
		/// Unlike get_ListItem, the column here has no default, so both the line and the column
		/// must be given to address one cell's colour.
		/// </summary>
		[DispId(1745027074), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		[return: ComAliasName("stdole.OLE_COLOR")]
		uint get_ListItemForeColor([In] int iLinha, [In] short iColuna);
		[DispId(1745027074), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		void set_ListItemForeColor([In] int iLinha, [In] short iColuna, [In, ComAliasName("stdole.OLE_COLOR")] uint p2);

		/// <summary>
		/// The whole-line variant takes the colour by value, so a literal can be passed directly,
		/// e.g. SetForeColorLinha(4, 0x000000FF).
		/// </summary>
		[DispId(1610809457), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		void SetForeColorLinha([In] int iLinha, [In, ComAliasName("stdole.OLE_COLOR")] uint vColor);

		[DispId(1745027073), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		bool get_ListItemBold([In] int iLinha, [In] short iColuna);
		[DispId(1745027073), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		void set_ListItemBold([In] int iLinha, [In] short iColuna, [In] bool p2);

		[DispId(1610809458), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		void SetBoldLinha([In] int iLinha, [In] bool bValor);

		[DispId(1745027072)]
		enumBotoesMovimentoItens BotoesMovimentoItens { get; [param: In] set; }

		[DispId(1610809461)]
		void EscondeJanelaProcuraLista();

		/// <summary>
		/// vKey is a VARIANT, so it can carry whatever key type the component's icon list accepts.
		/// SetaIconePreDefinido below takes an enum value instead.
		/// </summary>
		[DispId(1610809462)]
		void SetaIcone([In] int iLinha, [In] short iColuna, [In, MarshalAs(UnmanagedType.Struct)] object vKey);

		[DispId(1610809463)]
		void SetaIconePreDefinido([In] int iLinha, [In] short iColuna, [In] enumIconesPreDefinidosPRList iIcone);

		/// <summary>
		/// The defaults differ from the cell accessors: iColuna defaults to 0 here but to 1 in
		/// get_ListItem. SelecionarItem("abc") therefore sends column 0, both flags false, and
		/// starting item 0.
		/// </summary>
		[DispId(1610809464)]
		int SelecionarItem([In, MarshalAs(UnmanagedType.Struct)] object vProcurarConteudo, [Optional, DefaultParameterValue((short)0), In] short iColuna, [Optional, DefaultParameterValue(false), In] bool bDiferenciarMaiuscMinusc, [Optional, DefaultParameterValue(false), In] bool bProcurarConteudoInteiro, [Optional, DefaultParameterValue(0), In] int iApartirItem);

		[DispId(1610809465), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		void ListaItensMenuImmediate();

		/// <summary>
		/// Read-only IDispatch property. The returned object is a COM reference obtained through
		/// the interop layer.
		/// </summary>
		[DispId(1745027194)]
		object pMenuLista { [DispId(1745027194)] [return: MarshalAs(UnmanagedType.IDispatch)] get; }

		[DispId(1745027197), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string get_ColunaHistorico([In] int iIndex);
		[DispId(1745027197), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		void set_ColunaHistorico([In] int iIndex, [In, MarshalAs(UnmanagedType.BStr)] string p1);

		/// <summary>
		/// The window handle is returned as a VARIANT, so the caller receives a boxed value and
		/// must convert it before using it as an IntPtr.
		/// </summary>
		[DispId(1745027201)]
		object hWnd { [DispId(1745027201)] [return: MarshalAs(UnmanagedType.Struct)] get; }

		/// <summary>
		/// The getter is declared without MethodImpl and before the setter. Like the other pairs,
		/// it keeps its place for the vtable layout.
		/// </summary>
		[DispId(1745027200)]
		short get_MousePointer();
		[DispId(1745027200), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		void set_MousePointer([In, Out] ref short p0);

		[DispId(1745027204), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		bool get_ItemMenuChecked([In, MarshalAs(UnmanagedType.BStr)] string sToolName);
		[DispId(1745027204), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		void set_ItemMenuChecked([In, MarshalAs(UnmanagedType.BStr)] string sToolName, [In] bool p1);

		/// <summary>
		/// Coordinates are single-precision floats, and the hit result comes back as an int.
		/// </summary>
		[DispId(1610809515), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		int HitTest([In] float x, [In] float Y);

		/// <summary>
		/// oObjImpressao is a by-ref IDispatch output and the bool return reports the outcome.
		/// bSomenteSelecionados defaults to false when omitted.
		/// </summary>
		[DispId(1610809553), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		bool ObterImpressao([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oObjImpressao, [Optional, DefaultParameterValue(false), In] bool bSomenteSelecionados);

		/// <summary>
		/// The search text is a BSTR string here, whereas SelecionarItem accepts any VARIANT as the
		/// value to look for.
		/// </summary>
		[DispId(1610809600)]
		int SelecionarAgrupando([In, MarshalAs(UnmanagedType.BStr)] string sTexto, [Optional, DefaultParameterValue((short)0), In] short iColuna, [Optional, DefaultParameterValue(false), In] bool bDifMaiuscMinusc, [Optional, DefaultParameterValue(false), In] bool bPalavraInteira);

		[DispId(1610809614)]
		void SelecionarByKey([In, MarshalAs(UnmanagedType.Struct)] object Index);

		/// <summary>
		/// The row key is a VARIANT and the column defaults to 1, matching the default used by
		/// get_ListItem.
		/// </summary>
		[DispId(1745027337), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string get_Item([In, MarshalAs(UnmanagedType.Struct)] object Index, [Optional, DefaultParameterValue((short)1), In] short iColuna);

		[DispId(1610809615)]
		void ListRemoveSelecionados();

		/// <summary>
		/// Unlike AdicionaItens, iIndice is passed by value here. aChaves is an optional by-ref
		/// VARIANT that is sent as Type.Missing when omitted.
		/// </summary>
		[DispId(1610809616), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		void AdicionaItens2([In, Out] ref Array aElementos, [Optional, In, Out, MarshalAs(UnmanagedType.Struct)] ref object aChaves, [Optional, DefaultParameterValue((short)0), In] short iIndice);

		/// <summary>
		/// The column index is returned as a short, so it cannot express a position above 32767.
		/// </summary>
		[DispId(1745027336), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		short get_GetColumnIndex([In, MarshalAs(UnmanagedType.BStr)] string sColuna);

		[DispId(1610809626)]
		void SetaMenuPersonalizadoEx([In, Out, MarshalAs(UnmanagedType.SafeArray, SafeArraySubType=VarEnum.VT_RECORD, SafeArrayUserDefinedSubType=typeof(PrItemMenuListaEx))] ref Array vMenu);

		[DispId(1610809669)]
		void AjustaTamanhoColunas();

		/// <summary>
		/// DispId is repeated on each accessor, which pins both the getter and the setter to the
		/// same dispatch identifier as the property.
		/// </summary>
		[DispId(1745027405)]
		bool ShowInfoMouse { [DispId(1745027405)] get; [DispId(1745027405)] [param: In] set; }

		/// <summary>
		/// Adds bConsideraAcentos after the four parameters of SelecionarAgrupando. All the
		/// optional flags default to false and the column defaults to 0.
		/// </summary>
		[DispId(1610809726), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		int SelecionarAgrupando2([In, MarshalAs(UnmanagedType.BStr)] string sTexto, [Optional, DefaultParameterValue((short)0), In] short iColuna, [Optional, DefaultParameterValue(false), In] bool bDifMaiuscMinusc, [Optional, DefaultParameterValue(false), In] bool bPalavraInteira, [Optional, DefaultParameterValue(false), In] bool bConsideraAcentos);

		/// <summary>
		/// bConsideraAcentos sits before iApartirItem, so argument lists written for SelecionarItem
		/// do not carry over. SelecionarItem2(v, 0, false, false, 5) fails to compile because 5
		/// lands on a bool parameter. The result is a VARIANT rather than an int.
		/// </summary>
		[DispId(1610809727), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		[return: MarshalAs(UnmanagedType.Struct)]
		object SelecionarItem2([In, MarshalAs(UnmanagedType.Struct)] object vProcurarConteudo, [Optional, DefaultParameterValue((short)0), In] short iColuna, [Optional, DefaultParameterValue(false), In] bool bDiferenciarMaiuscMinusc, [Optional, DefaultParameterValue(false), In] bool bProcurarConteudoInteiro, [Optional, DefaultParameterValue(false), In] bool bConsideraAcentos, [Optional, DefaultParameterValue(0), In] int iApartirItem);

		[DispId(1745027468)]
		bool BarraCriteriosAtiva { [DispId(1745027468)] get; [DispId(1745027468)] [param: In] set; }

		[DispId(1745027467)]
		bool BarraCriteriosAutoOcultar { [DispId(1745027467)] get; [DispId(1745027467)] [param: In] set; }

		/// <summary>
		/// The height is a single-precision float, in contrast to the integer-valued sizes
		/// elsewhere.
		/// </summary>
		[DispId(1745027466)]
		float BarraCriteriosAltura { [DispId(1745027466)] get; [DispId(1745027466)] [param: In] set; }

		[DispId(1745027465)]
		string BarraCriteriosInfoMsg { [DispId(1745027465), TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)] [return: MarshalAs(UnmanagedType.BStr)] get; [DispId(1745027465), TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }

		[DispId(1745027464)]
		bool AncorarAoForm { [DispId(1745027464)] get; [DispId(1745027464)] [param: In] set; }

		/// <summary>
		/// vKey and bPreDefinido are outputs written by the component, so the caller passes
		/// variables and reads them after the call.
		/// </summary>
		[DispId(1610809796), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		void PegaIcone([In] int iLinha, [In] short iColuna, [In, Out, MarshalAs(UnmanagedType.Struct)] ref object vKey, [In, Out] ref bool bPreDefinido);

		[DispId(1610809865)]
		void ExecutaBotaoLocalizar();

		[DispId(1610809866)]
		void EscondeBarraCriterios();

		[DispId(1610809877)]
		void SetaMenuPersonalizadoEx2([In, MarshalAs(UnmanagedType.Struct)] object oItens);

		/// <summary>
		/// oControle must expose IDispatch and is passed by ref. The bool is by value.
		/// </summary>
		[DispId(1610809940)]
		void SubstituiListView([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oControle, [In] bool bEscondeListView);

		[DispId(1745027678)]
		bool BarraCriteriosSemLocalizar { [DispId(1745027678)] get; [DispId(1745027678)] [param: In] set; }

		[DispId(1745027677)]
		bool BotoesLaterais { [DispId(1745027677)] get; [DispId(1745027677)] [param: In] set; }

		/// <summary>
		/// Returns a CItemMenuLista interface pointer looked up by tool name, marshalled as a plain
		/// COM interface rather than IDispatch.
		/// </summary>
		[DispId(1745027688), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		[return: MarshalAs(UnmanagedType.Interface)]
		CItemMenuLista get_pItemMenu([In, MarshalAs(UnmanagedType.BStr)] string sToolName);

		[DispId(1745027687)]
		PrCtrlBorderStyle BarraCriteriosBorderStyle { [DispId(1745027687)] get; [DispId(1745027687)] [param: In] set; }

		[DispId(1745027697)]
		bool ColumnHeadersVisible { [DispId(1745027697)] get; [DispId(1745027697)] [param: In] set; }

		[DispId(1745027706)]
		bool BotoesFecharAjuda { [DispId(1745027706)] get; [DispId(1745027706)] [param: In] set; }

		[DispId(1610810052)]
		void AlteraTituloBotaoFechar([In, MarshalAs(UnmanagedType.BStr)] string sTitulo);

		/// <summary>
		/// The getter returns an IDispatch reference, and the setter below takes one by ref. They
		/// share DispId 1745027789.
		/// </summary>
		[DispId(1745027789), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		[return: MarshalAs(UnmanagedType.IDispatch)]
		object get_BarraCriteriosSSTab();
		[DispId(1745027789), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		void set_BarraCriteriosSSTab([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object p0);

		[DispId(1610810098)]
		void HabilitaFmTabs();

		[DispId(1610810174)]
		bool OrdenacaoAtualCrescente();

		/// <summary>
		/// Extends AdicionaItens2 with an optional by-ref aIcones VARIANT, placed before iIndice,
		/// which still defaults to 0 and is passed by value.
		/// </summary>
		[DispId(1610810191), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		void AdicionaItens3([In, Out] ref Array aElementos, [Optional, In, Out, MarshalAs(UnmanagedType.Struct)] ref object aChaves, [Optional, In, Out, MarshalAs(UnmanagedType.Struct)] ref object aIcones, [Optional, DefaultParameterValue((short)0), In] short iIndice);

		/// <summary>
		/// The flag is optional by ref with a default of false, so MenuCopiarPlanilha() is a valid
		/// call from C#.
		/// </summary>
		[DispId(1610810229)]
		void MenuCopiarPlanilha([Optional, In, Out, DefaultParameterValue(false)] ref bool bAcionaExcel);

		[DispId(1610810312)]
		void Finaliza();

		/// <summary>
		/// The row index is returned as a short, and the column defaults to 1 as in the other
		/// lookups.
		/// </summary>
		[DispId(1745028049), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		short get_GetRowIndex([In, MarshalAs(UnmanagedType.BStr)] string sValor, [Optional, DefaultParameterValue((short)1), In] short iColuna);

		/// <summary>
		/// The getter is declared first without MethodImpl and the setter second with it. Their
		/// order must stay as written for the vtable.
		/// </summary>
		[DispId(1745028058)]
		bool get_ForcarBotoesItensMenu();
		[DispId(1745028058), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		void set_ForcarBotoesItensMenu([In, Out] ref bool p0);

		[DispId(1610810421)]
		void AtualizaResize();

		/// <summary>
		/// Members near the end of the interface occupy the last vtable slots. A new member can
		/// only be added here if the COM interface has a matching entry at the same position.
		/// </summary>
		[DispId(1745028150)]
		bool TotalizacaoAtiva { get; [param: In] set; }

		/// <summary>
		/// Read and write boolean property passed by value, the last member in the declared vtable
		/// order.
		/// </summary>
		[DispId(1745028151)]
		bool Dialogo { get; [param: In] set; }
	}
}
