/*
 * Declares the managed binding for a COM object whose members, as declared, manage rows, columns,
 * selection, context menus, a criteria bar, printing and copying. The interface has no managed
 * body. The runtime builds a wrapper around the COM object, and each member call is routed to the
 * COM implementation, with the marshaling attributes deciding how each argument crosses. Property
 * accessors are declared in two ways. Some are C# properties. Others are `get_`/`set_` method
 * pairs that share one DispId, because they take keys or pass the value by reference. Early-bound
 * calls go by member position, so the declaration order here has to match the COM interface
 * exactly.
 */
namespace EvraRia
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// ComImport with this Guid means a COM object cast to this type is queried for that IID, and
    /// the cast throws InvalidCastException if the object refuses it. TypeLibType 0x10 is
    /// TypeLibTypeFlags.FHidden. No InterfaceType attribute is given, so the default of a dual
    /// interface applies, and slots follow declaration order. Reordering, inserting or removing a
    /// member shifts every later call to the wrong slot.
    /// </summary>
    [ComImport, Guid("9290406C-6371-11D7-AE16-0040A70482AC"), TypeLibType((short) 0x10)]
    public interface prList___v1
    {
        /// <summary>
        /// Getter and setter share DispId 0x40030000; IDispatch tells them apart only by invoke
        /// kind (property get versus put). A bool crosses as VARIANT_BOOL, so true arrives as -1
        /// and false as 0.
        /// </summary>
        [DispId(0x40030000)]
        bool CancelaImpressao
        {
            // InternalCall marks the accessor as having no IL body; the runtime supplies the call
            // through the COM wrapper, and so does every other member here.
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030000)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030000)]
            [param: In]
            set;
        }
        /// <summary>
        /// DispId -552 is the standard DISPID_ABOUTBOX that hosting containers invoke to show an
        /// About dialog.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(-552)]
        void About();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030033)]
        void Refresh();
        /// <summary>
        /// This pair is declared as special-name methods rather than a C# property because the
        /// setter takes its value by reference, so C# callers must call the methods directly, for
        /// example `bool v = true; obj.set_PodeCopiar(ref v);`.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030031)]
        bool get_PodeCopiar();
        /// <summary>
        /// Being [In, Out], the value is copied back after the call, so the caller's variable holds
        /// whatever the callee left in it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030031)]
        void set_PodeCopiar([In, Out] ref bool p0);
        [DispId(0x68030030)]
        bool MultiSelect
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030030)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030030)]
            [param: In]
            set;
        }
        /// <summary>
        /// The enum crosses as its underlying integer, so any value not defined in PrTipoMenuLista
        /// still passes through unchecked on the managed side.
        /// </summary>
        [DispId(0x6803002f)]
        PrTipoMenuLista TipoMenu
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803002f)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803002f)]
            [param: In]
            set;
        }
        [DispId(0x6803002e)]
        PrTipoMenuLista TipoMenuComPersonalizado
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803002e)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803002e)]
            [param: In]
            set;
        }
        /// <summary>
        /// IndexerName exposes this C# indexer under the name ItemMenuCaption, so C# code writes
        /// `list["tool"]` while late-bound callers use the name. The key crosses as a BSTR. C#
        /// allows only one indexer per parameter list, so the other string-keyed menu members below
        /// are `get_`/`set_` pairs.
        /// </summary>
        [IndexerName("ItemMenuCaption"), DispId(0x6803002c)]
        string this[[In, MarshalAs(UnmanagedType.BStr)] string sToolName]
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803002c)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803002c)]
            [param: In, MarshalAs(UnmanagedType.BStr)]
            set;
        }
        /// <summary>
        /// TypeLibFunc 0x400 is FNonBrowsable: property browsers hide the member, but code can
        /// still call it. The same tool-name key addresses the item as in the indexer above.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x6803002b), TypeLibFunc((short) 0x400)]
        bool get_ItemMenuEnabled([In, MarshalAs(UnmanagedType.BStr)] string sToolName);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x6803002b), TypeLibFunc((short) 0x400)]
        void set_ItemMenuEnabled([In, MarshalAs(UnmanagedType.BStr)] string sToolName, [In] bool p1);
        /// <summary>
        /// Same keyed shape as ItemMenuEnabled but without the non-browsable flag; the value is
        /// passed by value, after the key.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x6803002a)]
        bool get_ItemMenuSemPermissao([In, MarshalAs(UnmanagedType.BStr)] string sToolName);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x6803002a)]
        void set_ItemMenuSemPermissao([In, MarshalAs(UnmanagedType.BStr)] string sToolName, [In] bool p1);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, TypeLibFunc((short) 0x400), DispId(0x68030029)]
        bool get_ItemMenuVisible([In, MarshalAs(UnmanagedType.BStr)] string sToolName);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, TypeLibFunc((short) 0x400), DispId(0x68030029)]
        void set_ItemMenuVisible([In, MarshalAs(UnmanagedType.BStr)] string sToolName, [In] bool p1);
        /// <summary>
        /// Marshaled as IDispatch, so the value must be an object reachable through IDispatch; a
        /// managed object handed in is wrapped in a COM-callable wrapper.
        /// </summary>
        [DispId(0x68030028)]
        object SmallIcons
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030028)]
            [return: MarshalAs(UnmanagedType.IDispatch)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030028)]
            [param: In, MarshalAs(UnmanagedType.IDispatch)]
            set;
        }
        /// <summary>
        /// The band is passed by reference as IDispatch, so after the call the caller's variable
        /// may refer to a different object than the one passed.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030034)]
        void SetaMenuPersonalizadoPorBand([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oBand);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030035)]
        void SetaMenuPersonalizadoPorArray([In, Out] ref Array vMenu);
        /// <summary>
        /// The SAFEARRAY must hold VT_RECORD elements of PrItemMenuLista. The marshaler describes
        /// each element from that struct's record info, so an array of any other element type fails
        /// to marshal. By reference, the array can come back replaced.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030036)]
        void SetaMenuPersonalizado([In, Out, MarshalAs(UnmanagedType.SafeArray, SafeArraySubType=VarEnum.VT_RECORD, SafeArrayUserDefinedSubType=typeof(PrItemMenuLista))] ref Array vMenu);
        /// <summary>
        /// The menu object crosses as an IDispatch reference that can be swapped by the callee; the
        /// caption crosses as a BSTR.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030039)]
        void AdicionaMenuNaAplicacao([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oMenuAplicacao, [MarshalAs(UnmanagedType.BStr), In] string sCaption);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003003a)]
        void EscondeMenuNaAplicacao();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003003b)]
        void MostraMenuNaAplicacao();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003003c)]
        int ContaItensChecados();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003003d)]
        int ContaItensSelecionados();
        /// <summary>
        /// The index array goes in and comes back by reference, so read the indices from the
        /// caller's variable after the call; the bool result is separate from the array contents.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003003e)]
        bool RetornaIndicesSelecionados([In, Out] ref Array iIndices);
        [DispId(0x68030027)]
        bool NaoSelecionar
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030027)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030027)]
            [param: In]
            set;
        }
        /// <summary>
        /// Here the setter slot precedes the getter slot, the reverse of some later pairs; the
        /// order is part of the slot layout and must stay as written. FNonBrowsable again.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, TypeLibFunc((short) 0x400), DispId(0x68030026)]
        void set_EnabledAtualizaStatus([In, Out] ref bool p0);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030026), TypeLibFunc((short) 0x400)]
        bool get_EnabledAtualizaStatus();
        /// <summary>
        /// A by-reference BSTR: the marshaler allocates a BSTR from the string going in and
        /// converts the result back into the caller's variable.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030025)]
        void set_BotaoCaption([In, Out, MarshalAs(UnmanagedType.BStr)] ref string p0);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030025)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_BotaoCaption();
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030024)]
        void set_BotaoVisivel([In, Out] ref bool p0);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030024)]
        bool get_BotaoVisivel();
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030023)]
        void set_BotaoEnabled([In, Out] ref bool p0);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030023)]
        bool get_BotaoEnabled();
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030022)]
        void set_BotaoEliminar([In, Out] ref bool p0);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030022)]
        bool get_BotaoEliminar();
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030021)]
        void set_ContadorSingular([In, Out, MarshalAs(UnmanagedType.BStr)] ref string p0);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030021)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_ContadorSingular();
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030020)]
        void set_ContadorPlural([In, Out, MarshalAs(UnmanagedType.BStr)] ref string p0);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030020)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_ContadorPlural();
        /// <summary>
        /// Only a getter is declared, so assigning ColunaCount does not compile. FNonBrowsable
        /// hides it from browsers.
        /// </summary>
        [DispId(0x6803001f)]
        int ColunaCount
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803001f), TypeLibFunc((short) 0x400)]
            get;
        }
        /// <summary>
        /// Read-only row count as a 32-bit int, unlike several index parameters below that are
        /// 16-bit shorts.
        /// </summary>
        [DispId(0x6803001e)]
        int ListCount
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803001e), TypeLibFunc((short) 0x400)]
            get;
        }
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x6803001d)]
        void set_OrdenaPorColuna([In, Out] ref bool p0);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x6803001d)]
        bool get_OrdenaPorColuna();
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x6803001c)]
        void set_SelecaoPorLinha([In, Out] ref bool p0);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x6803001c)]
        bool get_SelecaoPorLinha();
        [DispId(0x6803001b)]
        bool QuebraColunasImpressao
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803001b)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803001b)]
            [param: In]
            set;
        }
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x6803001a)]
        void set_GridLines([In, Out] ref bool p0);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x6803001a)]
        bool get_GridLines();
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030019)]
        void set_CheckBox([In, Out] ref bool p0);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030019)]
        bool get_CheckBox();
        /// <summary>
        /// An index-keyed property: the row or item index comes first and the value last, both by
        /// value. This differs from the single-value setters above, which take `ref`.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, TypeLibFunc((short) 0x400), DispId(0x68030018)]
        void set_Check([In] int iIndex, [In] bool p1);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, TypeLibFunc((short) 0x400), DispId(0x68030018)]
        bool get_Check([In] int iIndex);
        /// <summary>
        /// Column-keyed visibility flag; same index-then-value shape as set_Check.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030017), TypeLibFunc((short) 0x400)]
        void set_ColunaVisivel([In] int iIndex, [In] bool p1);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, TypeLibFunc((short) 0x400), DispId(0x68030017)]
        bool get_ColunaVisivel([In] int iIndex);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030016)]
        void set_ColunaPodeOrdenar([In] int iIndex, [In] bool p1);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030016)]
        bool get_ColunaPodeOrdenar([In] int iIndex);
        /// <summary>
        /// The array crosses by reference, so the caller's variable may hold a different array
        /// afterwards.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003003f)]
        void CheckList([In, Out] ref Array sLista);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030015)]
        void set_InfoStatus([In, Out, MarshalAs(UnmanagedType.BStr)] ref string p0);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030015)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_InfoStatus();
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030014)]
        void set_StatusBarVisible([In, Out] ref bool p0);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030014)]
        bool get_StatusBarVisible();
        /// <summary>
        /// By-reference int setter with a plain getter, both FNonBrowsable; the getter returns the
        /// value as an int.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, TypeLibFunc((short) 0x400), DispId(0x68030013)]
        void set_ItemSelecionado([In, Out] ref int p0);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, TypeLibFunc((short) 0x400), DispId(0x68030013)]
        int get_ItemSelecionado();
        /// <summary>
        /// The tag value crosses as a VARIANT. iColuna is optional with default 1 even though the
        /// required value follows it, so a C# caller either passes a column or names `p2` to skip
        /// it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030012)]
        void set_ListItemTag([In] int iLinha, [In, Optional, DefaultParameterValue((short) 1)] short iColuna, [In, MarshalAs(UnmanagedType.Struct)] object p2);
        /// <summary>
        /// With the C# default, `get_ListItemTag(5)` is the same call as `get_ListItemTag(5, 1)`; a
        /// column is a short.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030012)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object get_ListItemTag([In] int iLinha, [In] short iColuna = 1);
        /// <summary>
        /// Text version of ListItemTag: same row, optional column (default 1) and value order, but
        /// the value is a BSTR.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030011), TypeLibFunc((short) 0x400)]
        void set_ListItem([In] int iLinha, [In, Optional, DefaultParameterValue((short) 1)] short iColuna, [In, MarshalAs(UnmanagedType.BStr)] string p2);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, TypeLibFunc((short) 0x400), DispId(0x68030011)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_ListItem([In] int iLinha, [In] short iColuna = 1);
        /// <summary>
        /// Only the optional column (default 1) keys this property; no row argument is taken.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, TypeLibFunc((short) 0x400), DispId(0x68030010)]
        void set_ListSelected([In, Optional, DefaultParameterValue((short) 1)] short iColuna, [MarshalAs(UnmanagedType.BStr), In] string p1);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030010), TypeLibFunc((short) 0x400)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_ListSelected([In] short iColuna = 1);
        /// <summary>
        /// Both the index and the column are VARIANTs, so the caller may pass any type the COM side
        /// accepts; the managed side does no conversion.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x6803000f)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_ItemPorColuna([In, MarshalAs(UnmanagedType.Struct)] object vIndex, [In, MarshalAs(UnmanagedType.Struct)] object vColuna);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x6803000f)]
        void set_ItemPorColuna([In, MarshalAs(UnmanagedType.Struct)] object vIndex, [In, MarshalAs(UnmanagedType.Struct)] object vColuna, [In, MarshalAs(UnmanagedType.BStr)] string p2);
        /// <summary>
        /// A column-only counterpart of ItemPorColuna, with the column also passed as a VARIANT.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x6803000e)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_SelectedByColumn([In, MarshalAs(UnmanagedType.Struct)] object vColuna);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x6803000e)]
        void set_SelectedByColumn([In, MarshalAs(UnmanagedType.Struct)] object vColuna, [In, MarshalAs(UnmanagedType.BStr)] string p1);
        /// <summary>
        /// OLE_COLOR crosses as a 32-bit uint in 0x00BBGGRR layout: 0x000000FF is pure red and
        /// 0x00FF0000 is pure blue. A high byte of 0x80, as in 0x80000005, marks a system color
        /// index instead of an RGB value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x6803000d)]
        [return: ComAliasName("stdole.OLE_COLOR")]
        uint get_BackColor();
        /// <summary>
        /// The color is passed by reference, so the caller needs a uint variable: `uint c =
        /// 0x00FFFFFF; set_BackColor(ref c);`.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x6803000d)]
        void set_BackColor([In, Out, ComAliasName("stdole.OLE_COLOR")] ref uint p0);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x6803000c)]
        [return: ComAliasName("stdole.OLE_COLOR")]
        uint get_ForeColor();
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x6803000c)]
        void set_ForeColor([In, Out, ComAliasName("stdole.OLE_COLOR")] ref uint p0);
        /// <summary>
        /// The font crosses as an interface pointer of stdole.StdFont, so the value must come from
        /// the stdole interop types.
        /// </summary>
        [DispId(0x6803000b)]
        stdole.StdFont Font
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803000b)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803000b)]
            [param: In, MarshalAs(UnmanagedType.Interface)]
            set;
        }
        /// <summary>
        /// The index is a short, so only values from -32768 to 32767 can be passed here.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030040)]
        void ListRemove([In] short iIndex);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030041)]
        void AtualizaStatus();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030042)]
        void AtualizaColunas();
        /// <summary>
        /// iIndice is optional, by reference, and defaults to 0. The element array also crosses by
        /// reference.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030043)]
        void AdicionaItens([In, Out] ref Array sElementos, [In, Out, Optional, DefaultParameterValue((short) 0)] ref short iIndice);
        /// <summary>
        /// The row index is an int here, unlike ListRemove; the bool result is returned separately
        /// from the element array.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030044)]
        bool AlteraItens([In] int iIndex, [In, Out] ref Array sElementos);
        /// <summary>
        /// Every column attribute is a VARIANT. iInd defaults to -1 as a short. An omitted VARIANT
        /// with no default is sent as Missing, which COM sees as VT_ERROR with
        /// DISP_E_PARAMNOTFOUND. The two flags default to true and travel by reference.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030045)]
        void ColunaAdiciona([In, Optional, DefaultParameterValue((short) -1), MarshalAs(UnmanagedType.Struct)] object iInd, [In, Optional, MarshalAs(UnmanagedType.Struct)] object sKey, [In, Optional, MarshalAs(UnmanagedType.Struct)] object sText, [In, Optional, MarshalAs(UnmanagedType.Struct)] object iWidth, [In, Optional, MarshalAs(UnmanagedType.Struct)] object iAlign, [In, Optional, MarshalAs(UnmanagedType.Struct)] object sTAG, [In, Out, Optional, DefaultParameterValue(true)] ref bool bVisivel, [In, Out, Optional, DefaultParameterValue(true)] ref bool bPodeOrdenar);
        /// <summary>
        /// iInd is required here. bVisivel goes by value while bPodeOrdenar goes by reference; both
        /// default to true.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030046)]
        void ColunaAltera([In, MarshalAs(UnmanagedType.Struct)] object iInd, [In, Optional, MarshalAs(UnmanagedType.Struct)] object sKey, [In, Optional, MarshalAs(UnmanagedType.Struct)] object sText, [In, Optional, MarshalAs(UnmanagedType.Struct)] object iWidth, [In, Optional, MarshalAs(UnmanagedType.Struct)] object iAlign, [In, Optional, MarshalAs(UnmanagedType.Struct)] object sTAG, [In, Optional, DefaultParameterValue(true)] bool bVisivel, [In, Out, Optional, DefaultParameterValue(true)] ref bool bPodeOrdenar);
        /// <summary>
        /// Every attribute is a by-reference VARIANT, so the call can write column information back
        /// into the caller's variables. bVisivel has no declared default and becomes false when
        /// omitted.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030047)]
        void ColunaInfo([In, MarshalAs(UnmanagedType.Struct)] object iInd, [In, Out, Optional, MarshalAs(UnmanagedType.Struct)] ref object sKey, [In, Out, Optional, MarshalAs(UnmanagedType.Struct)] ref object sText, [In, Out, Optional, MarshalAs(UnmanagedType.Struct)] ref object iWidth, [In, Out, Optional, MarshalAs(UnmanagedType.Struct)] ref object iAlign, [In, Out, Optional, MarshalAs(UnmanagedType.Struct)] ref object sTAG, [In, Out, Optional] ref bool bVisivel, [In, Out, Optional, DefaultParameterValue(true)] ref bool bPodeOrdenar);
        /// <summary>
        /// bAscendente is an optional by-reference VARIANT; omitting it sends Missing rather than a
        /// bool.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030048)]
        void OrdenarColuna([In] short iIndex, [In, Out, Optional, MarshalAs(UnmanagedType.Struct)] ref object bAscendente);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030049)]
        void ColunaOrdena([In] short iIndex);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003004a)]
        void ColunaRemove([In, MarshalAs(UnmanagedType.Struct)] object iInd);
        /// <summary>
        /// The optional by-reference flag has no declared default, so omitting it passes false.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003004b)]
        void ListClear([In, Out, Optional] ref bool bBotaoEnabled);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030059)]
        void CopiarComotexto();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003005a)]
        void CopiarComoPlanilha();
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x6803000a)]
        void set_BotaoImprimirVisivel([In, Out] ref bool p0);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x6803000a)]
        bool get_BotaoImprimirVisivel();
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030009)]
        void set_BotaoImprimirEnabled([In, Out] ref bool p0);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030009)]
        bool get_BotaoImprimirEnabled();
        /// <summary>
        /// A 32-bit int row limit, set by reference like the other single-value setters.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030008)]
        void set_NumeroMaximoLinhas([In, Out] ref int p0);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030008)]
        int get_NumeroMaximoLinhas();
        /// <summary>
        /// The object crosses as an IDispatch reference that the callee may replace in the caller's
        /// variable.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003006a)]
        void SetaClasseGeral([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object Geral);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003006b)]
        void SetaFimDeConsulta();
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030007)]
        void set_CabecalhoImpressao([In, Out, MarshalAs(UnmanagedType.BStr)] ref string p0);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030007)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_CabecalhoImpressao();
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030006)]
        void set_CabecalhoCriterio([In, Out, MarshalAs(UnmanagedType.BStr)] ref string p0);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030006)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_CabecalhoCriterio();
        /// <summary>
        /// A short, so the value range is -32768 to 32767.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030005)]
        void set_CaracteresPorLinha([In, Out] ref short p0);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030005)]
        short get_CaracteresPorLinha();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003006c)]
        void BotaoImprimir();
        /// <summary>
        /// The enum is passed by reference as its underlying integer.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030004)]
        void set_SaidaImpressao([In, Out] ref enumSaidaImpressao p0);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030004)]
        enumSaidaImpressao get_SaidaImpressao();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003006f)]
        void PosicionaListaNoItem([In] int iIndex);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030070)]
        void PosicionaListaNoItemSelecionado();
        [DispId(0x68030003)]
        bool Enabled
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030003)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030003)]
            [param: In]
            set;
        }
        /// <summary>
        /// Both the row and the column are required here, unlike ListItem, whose column defaults to
        /// 1; the color uses the OLE_COLOR layout described above.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030002)]
        [return: ComAliasName("stdole.OLE_COLOR")]
        uint get_ListItemForeColor([In] int iLinha, [In] short iColuna);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030002)]
        void set_ListItemForeColor([In] int iLinha, [In] short iColuna, [In, ComAliasName("stdole.OLE_COLOR")] uint p2);
        /// <summary>
        /// Row-wide color setter taking the same OLE_COLOR uint by value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030071)]
        void SetForeColorLinha([In] int iLinha, [In, ComAliasName("stdole.OLE_COLOR")] uint vColor);
        /// <summary>
        /// Per-cell bold flag keyed by row and column; SetBoldLinha below takes a row only.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030001)]
        bool get_ListItemBold([In] int iLinha, [In] short iColuna);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030001)]
        void set_ListItemBold([In] int iLinha, [In] short iColuna, [In] bool p2);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030072)]
        void SetBoldLinha([In] int iLinha, [In] bool bValor);
        [DispId(0x68030000)]
        enumBotoesMovimentoItens BotoesMovimentoItens
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030000)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030000)]
            [param: In]
            set;
        }
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030075)]
        void EscondeJanelaProcuraLista();
        /// <summary>
        /// The icon key crosses as a VARIANT. SetaIconePreDefinido takes an enum value in its
        /// place, and PegaIcone reports which of the two kinds a cell holds.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030076)]
        void SetaIcone([In] int iLinha, [In] short iColuna, [In, MarshalAs(UnmanagedType.Struct)] object vKey);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030077)]
        void SetaIconePreDefinido([In] int iLinha, [In] short iColuna, [In] enumIconesPreDefinidosPRList iIcone);
        /// <summary>
        /// Omitted arguments default to column 0, both flags false and start item 0; the column
        /// default here is 0, not the 1 used by ListItem.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030078)]
        int SelecionarItem([In, MarshalAs(UnmanagedType.Struct)] object vProcurarConteudo, [In] short iColuna = 0, [In] bool bDiferenciarMaiuscMinusc = false, [In] bool bProcurarConteudoInteiro = false, [In] int iApartirItem = 0);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030079)]
        void ListaItensMenuImmediate();
        /// <summary>
        /// Read-only IDispatch reference; no setter is declared.
        /// </summary>
        [DispId(0x6803007a)]
        object pMenuLista
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803007a)]
            [return: MarshalAs(UnmanagedType.IDispatch)]
            get;
        }
        /// <summary>
        /// The column index is an int here, whereas the other column parameters are shorts.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x6803007d)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_ColunaHistorico([In] int iIndex);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x6803007d)]
        void set_ColunaHistorico([In] int iIndex, [In, MarshalAs(UnmanagedType.BStr)] string p1);
        /// <summary>
        /// Read-only VARIANT returned as object, so the caller must convert it to a numeric handle
        /// type before use.
        /// </summary>
        [DispId(0x68030081)]
        object hWnd
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030081)]
            [return: MarshalAs(UnmanagedType.Struct)]
            get;
        }
        /// <summary>
        /// The pointer value is a short. The setter takes it by reference, so pass a variable.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030080)]
        short get_MousePointer();
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030080)]
        void set_MousePointer([In, Out] ref short p0);
        /// <summary>
        /// Another string-keyed menu pair; the value follows the tool name, both by value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030084)]
        bool get_ItemMenuChecked([In, MarshalAs(UnmanagedType.BStr)] string sToolName);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030084)]
        void set_ItemMenuChecked([In, MarshalAs(UnmanagedType.BStr)] string sToolName, [In] bool p1);
        /// <summary>
        /// Coordinates are passed as floats and the result comes back as an int.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300ab)]
        int HitTest([In] float x, [In] float Y);
        /// <summary>
        /// The print object is an IDispatch reference passed by reference, so it may be replaced;
        /// bSomenteSelecionados defaults to false.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300d1)]
        bool ObterImpressao([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oObjImpressao, [In] bool bSomenteSelecionados = false);
        /// <summary>
        /// Omitted arguments default to column 0 and both flags false; the text crosses as a BSTR.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030100)]
        int SelecionarAgrupando([MarshalAs(UnmanagedType.BStr), In] string sTexto, [In] short iColuna = 0, [In] bool bDifMaiuscMinusc = false, [In] bool bPalavraInteira = false);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003010e)]
        void SelecionarByKey([In, MarshalAs(UnmanagedType.Struct)] object Index);
        /// <summary>
        /// A keyed getter with no setter. The index is a VARIANT and the column defaults to 1;
        /// since this is a special-name method, C# calls it as `get_Item(x)`.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030109)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_Item([In, MarshalAs(UnmanagedType.Struct)] object Index, [In] short iColuna = 1);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003010f)]
        void ListRemoveSelecionados();
        /// <summary>
        /// Unlike AdicionaItens, iIndice is passed by value here with a default of 0. The optional
        /// keys VARIANT is sent as Missing when omitted.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030110)]
        void AdicionaItens2([In, Out] ref Array aElementos, [In, Out, Optional, MarshalAs(UnmanagedType.Struct)] ref object aChaves, [In] short iIndice = 0);
        /// <summary>
        /// A special-name getter, so it is called as a method; the name crosses as a BSTR and the
        /// result is a short.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030108)]
        short get_GetColumnIndex([MarshalAs(UnmanagedType.BStr), In] string sColuna);
        /// <summary>
        /// Like SetaMenuPersonalizado, but the SAFEARRAY records must be of PrItemMenuListaEx.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003011a)]
        void SetaMenuPersonalizadoEx([In, Out, MarshalAs(UnmanagedType.SafeArray, SafeArraySubType=VarEnum.VT_RECORD, SafeArrayUserDefinedSubType=typeof(PrItemMenuListaEx))] ref Array vMenu);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030145)]
        void AjustaTamanhoColunas();
        [DispId(0x6803014d)]
        bool ShowInfoMouse
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803014d)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803014d)]
            [param: In]
            set;
        }
        /// <summary>
        /// Same defaults as SelecionarAgrupando, plus bConsideraAcentos, which also defaults to
        /// false.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003017e)]
        int SelecionarAgrupando2([MarshalAs(UnmanagedType.BStr), In] string sTexto, [In] short iColuna = 0, [In] bool bDifMaiuscMinusc = false, [In] bool bPalavraInteira = false, [In] bool bConsideraAcentos = false);
        /// <summary>
        /// Returns a VARIANT rather than the int of SelecionarItem, so the caller must inspect or
        /// convert the object; the argument defaults match SelecionarItem, with bConsideraAcentos
        /// added as false.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003017f)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object SelecionarItem2([In, MarshalAs(UnmanagedType.Struct)] object vProcurarConteudo, [In] short iColuna = 0, [In] bool bDiferenciarMaiuscMinusc = false, [In] bool bProcurarConteudoInteiro = false, [In] bool bConsideraAcentos = false, [In] int iApartirItem = 0);
        [DispId(0x6803018c)]
        bool BarraCriteriosAtiva
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803018c)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803018c)]
            [param: In]
            set;
        }
        [DispId(0x6803018b)]
        bool BarraCriteriosAutoOcultar
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803018b)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803018b)]
            [param: In]
            set;
        }
        /// <summary>
        /// Height is a single-precision float.
        /// </summary>
        [DispId(0x6803018a)]
        float BarraCriteriosAltura
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803018a)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803018a)]
            [param: In]
            set;
        }
        /// <summary>
        /// A string property whose get and set accessors are both flagged FNonBrowsable, crossing
        /// as a BSTR.
        /// </summary>
        [DispId(0x68030189)]
        string BarraCriteriosInfoMsg
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030189), TypeLibFunc((short) 0x400)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), TypeLibFunc((short) 0x400), DispId(0x68030189)]
            [param: In, MarshalAs(UnmanagedType.BStr)]
            set;
        }
        [DispId(0x68030188)]
        bool AncorarAoForm
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030188)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030188)]
            [param: In]
            set;
        }
        /// <summary>
        /// Both outputs come back through the by-reference arguments: the key as a VARIANT and
        /// whether it is predefined as a bool.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301c4)]
        void PegaIcone([In] int iLinha, [In] short iColuna, [In, Out, MarshalAs(UnmanagedType.Struct)] ref object vKey, [In, Out] ref bool bPreDefinido);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030209)]
        void ExecutaBotaoLocalizar();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003020a)]
        void EscondeBarraCriterios();
        /// <summary>
        /// Items are passed as one VARIANT by value, unlike the SAFEARRAY forms above.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030215)]
        void SetaMenuPersonalizadoEx2([In, MarshalAs(UnmanagedType.Struct)] object oItens);
        /// <summary>
        /// The control is an IDispatch reference passed by reference; the flag goes by value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030254)]
        void SubstituiListView([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oControle, [In] bool bEscondeListView);
        [DispId(0x6803025e)]
        bool BarraCriteriosSemLocalizar
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803025e)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803025e)]
            [param: In]
            set;
        }
        [DispId(0x6803025d)]
        bool BotoesLaterais
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803025d)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803025d)]
            [param: In]
            set;
        }
        /// <summary>
        /// The item is returned as a CItemMenuLista interface pointer, keyed by tool name.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030268)]
        [return: MarshalAs(UnmanagedType.Interface)]
        CItemMenuLista get_pItemMenu([In, MarshalAs(UnmanagedType.BStr)] string sToolName);
        [DispId(0x68030267)]
        PrCtrlBorderStyle BarraCriteriosBorderStyle
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030267)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030267)]
            [param: In]
            set;
        }
        [DispId(0x68030271)]
        bool ColumnHeadersVisible
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030271)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030271)]
            [param: In]
            set;
        }
        [DispId(0x6803027a)]
        bool BotoesFecharAjuda
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803027a)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803027a)]
            [param: In]
            set;
        }
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600302c4)]
        void AlteraTituloBotaoFechar([MarshalAs(UnmanagedType.BStr), In] string sTitulo);
        /// <summary>
        /// The getter returns an IDispatch object, while the setter takes one by reference.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x680302cd)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        object get_BarraCriteriosSSTab();
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x680302cd)]
        void set_BarraCriteriosSSTab([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object p0);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600302f2)]
        void HabilitaFmTabs();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003033e)]
        bool OrdenacaoAtualCrescente();
        /// <summary>
        /// Like AdicionaItens2, with an extra optional VARIANT for icons; omitted VARIANTs are sent
        /// as Missing and iIndice defaults to 0.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003034f)]
        void AdicionaItens3([In, Out] ref Array aElementos, [In, Out, Optional, MarshalAs(UnmanagedType.Struct)] ref object aChaves, [In, Out, Optional, MarshalAs(UnmanagedType.Struct)] ref object aIcones, [In] short iIndice = 0);
        /// <summary>
        /// The optional by-reference flag defaults to false.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030375)]
        void MenuCopiarPlanilha([In, Out, Optional, DefaultParameterValue(false)] ref bool bAcionaExcel);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600303c8)]
        void Finaliza();
        /// <summary>
        /// Returns a short row index keyed by value text; the column defaults to 1.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x680303d1)]
        short get_GetRowIndex([MarshalAs(UnmanagedType.BStr), In] string sValor, [In] short iColuna = 1);
        /// <summary>
        /// Here the getter slot precedes the setter, the reverse of several pairs above; keep the
        /// order as declared.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x680303da)]
        bool get_ForcarBotoesItensMenu();
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x680303da)]
        void set_ForcarBotoesItensMenu([In, Out] ref bool p0);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030435)]
        void AtualizaResize();
        [DispId(0x68030436)]
        bool TotalizacaoAtiva
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030436)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030436)]
            [param: In]
            set;
        }
        /// <summary>
        /// The last declared slot; everything above it keeps its position only as long as the order
        /// in this interface is unchanged.
        /// </summary>
        [DispId(0x68030437)]
        bool Dialogo
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030437)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030437)]
            [param: In]
            set;
        }
    }
}
