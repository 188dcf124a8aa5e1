/*
 * Declares, for managed code, the COM interface of a list-style object that holds rows and columns
 * of text. Through it a caller fills and edits rows and columns, reads selection and check state,
 * sets colours, fonts and icons, configures menus, buttons, a status bar and a criteria bar, and
 * prints or copies the contents. No logic runs here: every member is an InternalCall stub that the
 * runtime forwards to the COM object behind the interface. A caller gets the interface by casting
 * a COM object that implements it, then calls members in whatever order that object accepts.
 */
namespace EvraRia
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// ComImport with this Guid lets the runtime find the interface on a COM object when code casts
    /// to it. FHidden hides it from type-library browsers. No InterfaceType attribute is given, so
    /// the default dual layout applies and calls bind by vtable slot. Every member must therefore
    /// stay exactly where it is, including the setter-before-getter pairs further down; inserting,
    /// removing or reordering a member sends calls to the wrong slot.
    /// </summary>
    [ComImport, Guid("0468B550-819B-4A9C-9F05-DA8A5442BE68"), TypeLibType(TypeLibTypeFlags.FHidden)]
    public interface prList___v29
    {
        /// <summary>
        /// A plain bool property whose getter and setter share one dispatch id, a pattern used
        /// throughout. Declaring both accessors inside the property keeps them in consecutive
        /// vtable slots, getter first.
        /// </summary>
        [DispId(0x40030000)]
        bool CancelaImpressao { [DispId(0x40030000), MethodImpl(MethodImplOptions.InternalCall)] get; [DispId(0x40030000), MethodImpl(MethodImplOptions.InternalCall)] [param: In] set; }
        /// <summary>
        /// -552 is the standard OLE dispatch id for an about box, so hosts can find this member by
        /// id whatever its name.
        /// </summary>
        [DispId(-552), MethodImpl(MethodImplOptions.InternalCall)]
        void About();
        [DispId(0x60030033), MethodImpl(MethodImplOptions.InternalCall)]
        void Refresh();
        /// <summary>
        /// This pair is written as separate methods, not a C# property, because the setter takes
        /// its value by reference, which a C# property setter cannot do. Both halves carry the same
        /// dispatch id, so COM sees them as one property. Callers must pass a variable, for example
        /// bool b = true; set_PodeCopiar(ref b).
        /// </summary>
        [DispId(0x68030031), MethodImpl(MethodImplOptions.InternalCall)]
        bool get_PodeCopiar();
        [DispId(0x68030031), MethodImpl(MethodImplOptions.InternalCall)]
        void set_PodeCopiar([In, Out] ref bool bValor);
        [DispId(0x68030030)]
        bool MultiSelect { [DispId(0x68030030), MethodImpl(MethodImplOptions.InternalCall)] get; [DispId(0x68030030), MethodImpl(MethodImplOptions.InternalCall)] [param: In] set; }
        [DispId(0x6803002F)]
        PrTipoMenuLista TipoMenu { [DispId(0x6803002F), MethodImpl(MethodImplOptions.InternalCall)] get; [DispId(0x6803002F), MethodImpl(MethodImplOptions.InternalCall)] [param: In] set; }
        [DispId(0x6803002E)]
        PrTipoMenuLista TipoMenuComPersonalizado { [DispId(0x6803002E), MethodImpl(MethodImplOptions.InternalCall)] get; [DispId(0x6803002E), MethodImpl(MethodImplOptions.InternalCall)] [param: In] set; }
        /// <summary>
        /// The indexer is keyed by a tool-name string and returns a string, both marshalled as
        /// BSTR. IndexerName gives the underlying property the name ItemMenuCaption instead of the
        /// default Item, so COM and reflection see that name. C# callers still use list["name"].
        /// </summary>
        [IndexerName("ItemMenuCaption"), DispId(0x6803002C)]
        string this[[In, MarshalAs(UnmanagedType.BStr)] string sToolName] { [DispId(0x6803002C), MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.BStr)] get; [DispId(0x6803002C), MethodImpl(MethodImplOptions.InternalCall)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }
        /// <summary>
        /// The value is keyed by a tool-name string, and C# cannot declare a property with
        /// arguments, so it appears as a get_/set_ pair. The setter takes the key first and the new
        /// value last. FNonBrowsable only hides it from property browsers; it stays callable.
        /// </summary>
        [DispId(0x6803002B), TypeLibFunc(TypeLibFuncFlags.FNonBrowsable), MethodImpl(MethodImplOptions.InternalCall)]
        bool get_ItemMenuEnabled([In, MarshalAs(UnmanagedType.BStr)] string sToolName);
        [DispId(0x6803002B), TypeLibFunc(TypeLibFuncFlags.FNonBrowsable), MethodImpl(MethodImplOptions.InternalCall)]
        void set_ItemMenuEnabled([In, MarshalAs(UnmanagedType.BStr)] string sToolName, [In] bool bValor);
        [DispId(0x6803002A), MethodImpl(MethodImplOptions.InternalCall)]
        bool get_ItemMenuSemPermissao([In, MarshalAs(UnmanagedType.BStr)] string sToolName);
        [DispId(0x6803002A), MethodImpl(MethodImplOptions.InternalCall)]
        void set_ItemMenuSemPermissao([In, MarshalAs(UnmanagedType.BStr)] string sToolName, [In] bool bValor);
        [DispId(0x68030029), TypeLibFunc(TypeLibFuncFlags.FNonBrowsable), MethodImpl(MethodImplOptions.InternalCall)]
        bool get_ItemMenuVisible([In, MarshalAs(UnmanagedType.BStr)] string sToolName);
        [DispId(0x68030029), TypeLibFunc(TypeLibFuncFlags.FNonBrowsable), MethodImpl(MethodImplOptions.InternalCall)]
        void set_ItemMenuVisible([In, MarshalAs(UnmanagedType.BStr)] string sToolName, [In] bool bValor);
        /// <summary>
        /// The value is marshalled as IDispatch. Whatever object is assigned must expose IDispatch;
        /// the compiler cannot check that because the type is object.
        /// </summary>
        [DispId(0x68030028)]
        object SmallIcons { [DispId(0x68030028), MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.IDispatch)] get; [DispId(0x68030028), MethodImpl(MethodImplOptions.InternalCall)] [param: In, MarshalAs(UnmanagedType.IDispatch)] set; }
        /// <summary>
        /// The band object travels as an in/out IDispatch reference. The COM side may hand back a
        /// different reference, and the caller's variable then holds what it returned.
        /// </summary>
        [DispId(0x60030034), MethodImpl(MethodImplOptions.InternalCall)]
        void SetaMenuPersonalizadoPorBand([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oBand);
        [DispId(0x60030035), MethodImpl(MethodImplOptions.InternalCall)]
        void SetaMenuPersonalizadoPorArray([In, Out] ref Array vMenu);
        /// <summary>
        /// The array must be a SAFEARRAY of records whose type is PrItemMenuLista, so every element
        /// has to be a PrItemMenuLista value whose layout matches the record in the type library.
        /// The by-reference form lets the callee replace the array.
        /// </summary>
        [DispId(0x60030036), MethodImpl(MethodImplOptions.InternalCall)]
        void SetaMenuPersonalizado([In, Out, MarshalAs(UnmanagedType.SafeArray, SafeArraySubType=VarEnum.VT_RECORD, SafeArrayUserDefinedSubType=typeof(PrItemMenuLista))] ref Array vMenu);
        [DispId(0x60030039), MethodImpl(MethodImplOptions.InternalCall)]
        void AdicionaMenuNaAplicacao([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oMenuAplicacao, [In, MarshalAs(UnmanagedType.BStr)] string sCaption);
        [DispId(0x6003003A), MethodImpl(MethodImplOptions.InternalCall)]
        void EscondeMenuNaAplicacao();
        [DispId(0x6003003B), MethodImpl(MethodImplOptions.InternalCall)]
        void MostraMenuNaAplicacao();
        /// <summary>
        /// The two counting methods return int, so counts above Int32.MaxValue cannot be reported.
        /// </summary>
        [DispId(0x6003003C), MethodImpl(MethodImplOptions.InternalCall)]
        int ContaItensChecados();
        [DispId(0x6003003D), MethodImpl(MethodImplOptions.InternalCall)]
        int ContaItensSelecionados();
        /// <summary>
        /// The index array is passed by reference, so the COM side can allocate or replace it. Read
        /// the results from the caller's variable after the call, alongside the bool result.
        /// </summary>
        [DispId(0x6003003E), MethodImpl(MethodImplOptions.InternalCall)]
        bool RetornaIndicesSelecionados([In, Out] ref Array iIndices);
        [DispId(0x68030027)]
        bool NaoSelecionar { [DispId(0x68030027), MethodImpl(MethodImplOptions.InternalCall)] get; [DispId(0x68030027), MethodImpl(MethodImplOptions.InternalCall)] [param: In] set; }
        /// <summary>
        /// Here the setter comes before the getter. That order reflects the vtable layout and must
        /// be kept even though it looks reversed.
        /// </summary>
        [DispId(0x68030026), TypeLibFunc(TypeLibFuncFlags.FNonBrowsable), MethodImpl(MethodImplOptions.InternalCall)]
        void set_EnabledAtualizaStatus([In, Out] ref bool bValor);
        [DispId(0x68030026), TypeLibFunc(TypeLibFuncFlags.FNonBrowsable), MethodImpl(MethodImplOptions.InternalCall)]
        bool get_EnabledAtualizaStatus();
        /// <summary>
        /// The string is converted to a BSTR for the call and, being in/out, is rebuilt from
        /// whatever the object leaves there. The caller's variable may therefore hold a different
        /// string afterwards.
        /// </summary>
        [DispId(0x68030025), MethodImpl(MethodImplOptions.InternalCall)]
        void set_BotaoCaption([In, Out, MarshalAs(UnmanagedType.BStr)] ref string sValor);
        [DispId(0x68030025), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_BotaoCaption();
        [DispId(0x68030024), MethodImpl(MethodImplOptions.InternalCall)]
        void set_BotaoVisivel([In, Out] ref bool bValor);
        [DispId(0x68030024), MethodImpl(MethodImplOptions.InternalCall)]
        bool get_BotaoVisivel();
        [DispId(0x68030023), MethodImpl(MethodImplOptions.InternalCall)]
        void set_BotaoEnabled([In, Out] ref bool bValor);
        [DispId(0x68030023), MethodImpl(MethodImplOptions.InternalCall)]
        bool get_BotaoEnabled();
        [DispId(0x68030022), MethodImpl(MethodImplOptions.InternalCall)]
        void set_BotaoEliminar([In, Out] ref bool bValor);
        [DispId(0x68030022), MethodImpl(MethodImplOptions.InternalCall)]
        bool get_BotaoEliminar();
        [DispId(0x68030021), MethodImpl(MethodImplOptions.InternalCall)]
        void set_ContadorSingular([In, Out, MarshalAs(UnmanagedType.BStr)] ref string sValor);
        [DispId(0x68030021), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_ContadorSingular();
        [DispId(0x68030020), MethodImpl(MethodImplOptions.InternalCall)]
        void set_ContadorPlural([In, Out, MarshalAs(UnmanagedType.BStr)] ref string sValor);
        [DispId(0x68030020), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_ContadorPlural();
        /// <summary>
        /// Only a getter is declared, so ColunaCount and ListCount are read-only and have no setter
        /// slot.
        /// </summary>
        [DispId(0x6803001F)]
        int ColunaCount { [DispId(0x6803001F), TypeLibFunc(TypeLibFuncFlags.FNonBrowsable), MethodImpl(MethodImplOptions.InternalCall)] get; }
        [DispId(0x6803001E)]
        int ListCount { [DispId(0x6803001E), TypeLibFunc(TypeLibFuncFlags.FNonBrowsable), MethodImpl(MethodImplOptions.InternalCall)] get; }
        [DispId(0x6803001D), MethodImpl(MethodImplOptions.InternalCall)]
        void set_OrdenaPorColuna([In, Out] ref bool bValor);
        [DispId(0x6803001D), MethodImpl(MethodImplOptions.InternalCall)]
        bool get_OrdenaPorColuna();
        [DispId(0x6803001C), MethodImpl(MethodImplOptions.InternalCall)]
        void set_SelecaoPorLinha([In, Out] ref bool bValor);
        [DispId(0x6803001C), MethodImpl(MethodImplOptions.InternalCall)]
        bool get_SelecaoPorLinha();
        [DispId(0x6803001B)]
        bool QuebraColunasImpressao { [DispId(0x6803001B), MethodImpl(MethodImplOptions.InternalCall)] get; [DispId(0x6803001B), MethodImpl(MethodImplOptions.InternalCall)] [param: In] set; }
        [DispId(0x6803001A), MethodImpl(MethodImplOptions.InternalCall)]
        void set_GridLines([In, Out] ref bool bValor);
        [DispId(0x6803001A), MethodImpl(MethodImplOptions.InternalCall)]
        bool get_GridLines();
        [DispId(0x68030019), MethodImpl(MethodImplOptions.InternalCall)]
        void set_CheckBox([In, Out] ref bool bValor);
        [DispId(0x68030019), MethodImpl(MethodImplOptions.InternalCall)]
        bool get_CheckBox();
        /// <summary>
        /// Unlike the by-reference bool setters above, these indexed setters take the row or column
        /// index and the value by value. Both conventions appear in this interface and must match
        /// the COM signature exactly.
        /// </summary>
        [DispId(0x68030018), TypeLibFunc(TypeLibFuncFlags.FNonBrowsable), MethodImpl(MethodImplOptions.InternalCall)]
        void set_Check([In] int iIndex, [In] bool bValor);
        [DispId(0x68030018), TypeLibFunc(TypeLibFuncFlags.FNonBrowsable), MethodImpl(MethodImplOptions.InternalCall)]
        bool get_Check([In] int iIndex);
        [DispId(0x68030017), TypeLibFunc(TypeLibFuncFlags.FNonBrowsable), MethodImpl(MethodImplOptions.InternalCall)]
        void set_ColunaVisivel([In] int iIndex, [In] bool bValor);
        [DispId(0x68030017), TypeLibFunc(TypeLibFuncFlags.FNonBrowsable), MethodImpl(MethodImplOptions.InternalCall)]
        bool get_ColunaVisivel([In] int iIndex);
        [DispId(0x68030016), MethodImpl(MethodImplOptions.InternalCall)]
        void set_ColunaPodeOrdenar([In] int iIndex, [In] bool bValor);
        [DispId(0x68030016), MethodImpl(MethodImplOptions.InternalCall)]
        bool get_ColunaPodeOrdenar([In] int iIndex);
        [DispId(0x6003003F), MethodImpl(MethodImplOptions.InternalCall)]
        void CheckList([In, Out] ref Array sLista);
        [DispId(0x68030015), MethodImpl(MethodImplOptions.InternalCall)]
        void set_InfoStatus([In, Out, MarshalAs(UnmanagedType.BStr)] ref string sValor);
        [DispId(0x68030015), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_InfoStatus();
        [DispId(0x68030014), MethodImpl(MethodImplOptions.InternalCall)]
        void set_StatusBarVisible([In, Out] ref bool bValor);
        [DispId(0x68030014), MethodImpl(MethodImplOptions.InternalCall)]
        bool get_StatusBarVisible();
        /// <summary>
        /// The selected index is set through an in/out int reference, so a literal cannot be
        /// passed; use a local variable.
        /// </summary>
        [DispId(0x68030013), TypeLibFunc(TypeLibFuncFlags.FNonBrowsable), MethodImpl(MethodImplOptions.InternalCall)]
        void set_ItemSelecionado([In, Out] ref int iValor);
        [DispId(0x68030013), TypeLibFunc(TypeLibFuncFlags.FNonBrowsable), MethodImpl(MethodImplOptions.InternalCall)]
        int get_ItemSelecionado();
        /// <summary>
        /// The column is optional with default 1 but sits before the required value. Omitting it
        /// therefore needs a named argument for vValor. The value travels as a VARIANT, so any
        /// VARIANT-convertible object is accepted.
        /// </summary>
        [DispId(0x68030012), MethodImpl(MethodImplOptions.InternalCall)]
        void set_ListItemTag([In] int iLinha, [In, Optional, DefaultParameterValue((short)1)] short iColuna, [In, MarshalAs(UnmanagedType.Struct)] object vValor);
        [DispId(0x68030012), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object get_ListItemTag([In] int iLinha, [In] short iColuna = 1);
        /// <summary>
        /// The text setter has the same shape as the tag setter, but the value is a BSTR string
        /// rather than a VARIANT.
        /// </summary>
        [DispId(0x68030011), TypeLibFunc(TypeLibFuncFlags.FNonBrowsable), MethodImpl(MethodImplOptions.InternalCall)]
        void set_ListItem([In] int iLinha, [In, Optional, DefaultParameterValue((short)1)] short iColuna, [In, MarshalAs(UnmanagedType.BStr)] string sValor);
        [DispId(0x68030011), TypeLibFunc(TypeLibFuncFlags.FNonBrowsable), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_ListItem([In] int iLinha, [In] short iColuna = 1);
        /// <summary>
        /// There is no row argument; only a column, defaulting to 1, and the value are passed.
        /// </summary>
        [DispId(0x68030010), TypeLibFunc(TypeLibFuncFlags.FNonBrowsable), MethodImpl(MethodImplOptions.InternalCall)]
        void set_ListSelected([In, Optional, DefaultParameterValue((short)1)] short iColuna, [In, MarshalAs(UnmanagedType.BStr)] string sValor);
        [DispId(0x68030010), TypeLibFunc(TypeLibFuncFlags.FNonBrowsable), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_ListSelected([In] short iColuna = 1);
        /// <summary>
        /// Both the row index and the column travel as VARIANTs, so callers may pass a number or a
        /// string. The getter precedes the setter here, and that order must stay.
        /// </summary>
        [DispId(0x6803000F), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_ItemPorColuna([In, MarshalAs(UnmanagedType.Struct)] object vIndex, [In, MarshalAs(UnmanagedType.Struct)] object vColuna);
        [DispId(0x6803000F), MethodImpl(MethodImplOptions.InternalCall)]
        void set_ItemPorColuna([In, MarshalAs(UnmanagedType.Struct)] object vIndex, [In, MarshalAs(UnmanagedType.Struct)] object vColuna, [In, MarshalAs(UnmanagedType.BStr)] string sValor);
        [DispId(0x6803000E), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_SelectedByColumn([In, MarshalAs(UnmanagedType.Struct)] object vColuna);
        [DispId(0x6803000E), MethodImpl(MethodImplOptions.InternalCall)]
        void set_SelectedByColumn([In, MarshalAs(UnmanagedType.Struct)] object vColuna, [In, MarshalAs(UnmanagedType.BStr)] string sValor);
        /// <summary>
        /// OLE_COLOR surfaces as uint. ComAliasName only records the type-library alias and does
        /// not change marshalling. The matching setter takes the colour by reference.
        /// </summary>
        [DispId(0x6803000D), MethodImpl(MethodImplOptions.InternalCall)]
        [return: ComAliasName("stdole.OLE_COLOR")]
        uint get_BackColor();
        [DispId(0x6803000D), MethodImpl(MethodImplOptions.InternalCall)]
        void set_BackColor([In, Out, ComAliasName("stdole.OLE_COLOR")] ref uint iCor);
        [DispId(0x6803000C), MethodImpl(MethodImplOptions.InternalCall)]
        [return: ComAliasName("stdole.OLE_COLOR")]
        uint get_ForeColor();
        [DispId(0x6803000C), MethodImpl(MethodImplOptions.InternalCall)]
        void set_ForeColor([In, Out, ComAliasName("stdole.OLE_COLOR")] ref uint iCor);
        /// <summary>
        /// The font is a stdole.StdFont interface pointer, so callers need the stdole interop types
        /// referenced to read or assign it.
        /// </summary>
        [DispId(0x6803000B)]
        stdole.StdFont Font { [DispId(0x6803000B), MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.Interface)] get; [DispId(0x6803000B), MethodImpl(MethodImplOptions.InternalCall)] [param: In, MarshalAs(UnmanagedType.Interface)] set; }
        /// <summary>
        /// The index is a 16-bit short, so only positions from -32768 to 32767 can be passed, even
        /// though ListCount is an int.
        /// </summary>
        [DispId(0x60030040), MethodImpl(MethodImplOptions.InternalCall)]
        void ListRemove([In] short iIndex);
        [DispId(0x60030041), MethodImpl(MethodImplOptions.InternalCall)]
        void AtualizaStatus();
        [DispId(0x60030042), MethodImpl(MethodImplOptions.InternalCall)]
        void AtualizaColunas();
        /// <summary>
        /// The position argument is an optional in/out short with default 0. Because it is by
        /// reference, the callee may write back to it.
        /// </summary>
        [DispId(0x60030043), MethodImpl(MethodImplOptions.InternalCall)]
        void AdicionaItens([In, Out] ref Array sElementos, [In, Out, Optional, DefaultParameterValue((short)0)] ref short iIndice);
        /// <summary>
        /// Unlike ListRemove, the row index here is a full int, and the bool result is returned
        /// directly.
        /// </summary>
        [DispId(0x60030044), MethodImpl(MethodImplOptions.InternalCall)]
        bool AlteraItens([In] int iIndex, [In, Out] ref Array sElementos);
        /// <summary>
        /// Every argument is optional. iInd defaults to a short -1 boxed in a VARIANT. The next
        /// five VARIANTs have no default, so an omitted one reaches the object as an absent
        /// argument. The two trailing flags are in/out bools defaulting to true.
        /// </summary>
        [DispId(0x60030045), MethodImpl(MethodImplOptions.InternalCall)]
        void ColunaAdiciona([In, Optional, DefaultParameterValue((short)(-1)), MarshalAs(UnmanagedType.Struct)] object iInd, [In, Optional, MarshalAs(UnmanagedType.Struct)] object sKey, [In, Optional, MarshalAs(UnmanagedType.Struct)] object sText, [In, Optional, MarshalAs(UnmanagedType.Struct)] object iWidth, [In, Optional, MarshalAs(UnmanagedType.Struct)] object iAlign, [In, Optional, MarshalAs(UnmanagedType.Struct)] object sTAG, [In, Out, Optional, DefaultParameterValue(true)] ref bool bVisivel, [In, Out, Optional, DefaultParameterValue(true)] ref bool bPodeOrdenar);
        /// <summary>
        /// The shape matches ColunaAdiciona except that iInd is required and bVisivel is passed by
        /// value while bPodeOrdenar stays by reference. The signature must be kept as declared.
        /// </summary>
        [DispId(0x60030046), MethodImpl(MethodImplOptions.InternalCall)]
        void ColunaAltera([In, MarshalAs(UnmanagedType.Struct)] object iInd, [In, Optional, MarshalAs(UnmanagedType.Struct)] object sKey, [In, Optional, MarshalAs(UnmanagedType.Struct)] object sText, [In, Optional, MarshalAs(UnmanagedType.Struct)] object iWidth, [In, Optional, MarshalAs(UnmanagedType.Struct)] object iAlign, [In, Optional, MarshalAs(UnmanagedType.Struct)] object sTAG, [In, Optional, DefaultParameterValue(true)] bool bVisivel, [In, Out, Optional, DefaultParameterValue(true)] ref bool bPodeOrdenar);
        /// <summary>
        /// Column details come back through the in/out VARIANT and bool references. Pass variables
        /// and read them after the call. bVisivel has no default, while bPodeOrdenar defaults to
        /// true.
        /// </summary>
        [DispId(0x60030047), MethodImpl(MethodImplOptions.InternalCall)]
        void ColunaInfo([In, MarshalAs(UnmanagedType.Struct)] object iInd, [In, Out, Optional, MarshalAs(UnmanagedType.Struct)] ref object sKey, [In, Out, Optional, MarshalAs(UnmanagedType.Struct)] ref object sText, [In, Out, Optional, MarshalAs(UnmanagedType.Struct)] ref object iWidth, [In, Out, Optional, MarshalAs(UnmanagedType.Struct)] ref object iAlign, [In, Out, Optional, MarshalAs(UnmanagedType.Struct)] ref object sTAG, [In, Out, Optional] ref bool bVisivel, [In, Out, Optional, DefaultParameterValue(true)] ref bool bPodeOrdenar);
        /// <summary>
        /// Both sorting methods take a short column index. OrdenarColuna also takes an optional
        /// in/out VARIANT, so callers may leave it out or receive a value back in it.
        /// </summary>
        [DispId(0x60030048), MethodImpl(MethodImplOptions.InternalCall)]
        void OrdenarColuna([In] short iIndex, [In, Out, Optional, MarshalAs(UnmanagedType.Struct)] ref object bAscendente);
        [DispId(0x60030049), MethodImpl(MethodImplOptions.InternalCall)]
        void ColunaOrdena([In] short iIndex);
        [DispId(0x6003004A), MethodImpl(MethodImplOptions.InternalCall)]
        void ColunaRemove([In, MarshalAs(UnmanagedType.Struct)] object iInd);
        /// <summary>
        /// The flag is an optional in/out bool with no default value attribute, so C# callers may
        /// omit it entirely.
        /// </summary>
        [DispId(0x6003004B), MethodImpl(MethodImplOptions.InternalCall)]
        void ListClear([In, Out, Optional] ref bool bBotaoEnabled);
        [DispId(0x60030059), MethodImpl(MethodImplOptions.InternalCall)]
        void CopiarComotexto();
        [DispId(0x6003005A), MethodImpl(MethodImplOptions.InternalCall)]
        void CopiarComoPlanilha();
        [DispId(0x6803000A), MethodImpl(MethodImplOptions.InternalCall)]
        void set_BotaoImprimirVisivel([In, Out] ref bool bValor);
        [DispId(0x6803000A), MethodImpl(MethodImplOptions.InternalCall)]
        bool get_BotaoImprimirVisivel();
        [DispId(0x68030009), MethodImpl(MethodImplOptions.InternalCall)]
        void set_BotaoImprimirEnabled([In, Out] ref bool bValor);
        [DispId(0x68030009), MethodImpl(MethodImplOptions.InternalCall)]
        bool get_BotaoImprimirEnabled();
        /// <summary>
        /// The row limit is an int set by reference, while CaracteresPorLinha below is a 16-bit
        /// short.
        /// </summary>
        [DispId(0x68030008), MethodImpl(MethodImplOptions.InternalCall)]
        void set_NumeroMaximoLinhas([In, Out] ref int iValor);
        [DispId(0x68030008), MethodImpl(MethodImplOptions.InternalCall)]
        int get_NumeroMaximoLinhas();
        [DispId(0x6003006A), MethodImpl(MethodImplOptions.InternalCall)]
        void SetaClasseGeral([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object Geral);
        [DispId(0x6003006B), MethodImpl(MethodImplOptions.InternalCall)]
        void SetaFimDeConsulta();
        [DispId(0x68030007), MethodImpl(MethodImplOptions.InternalCall)]
        void set_CabecalhoImpressao([In, Out, MarshalAs(UnmanagedType.BStr)] ref string sValor);
        [DispId(0x68030007), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_CabecalhoImpressao();
        [DispId(0x68030006), MethodImpl(MethodImplOptions.InternalCall)]
        void set_CabecalhoCriterio([In, Out, MarshalAs(UnmanagedType.BStr)] ref string sValor);
        [DispId(0x68030006), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_CabecalhoCriterio();
        [DispId(0x68030005), MethodImpl(MethodImplOptions.InternalCall)]
        void set_CaracteresPorLinha([In, Out] ref short iValor);
        [DispId(0x68030005), MethodImpl(MethodImplOptions.InternalCall)]
        short get_CaracteresPorLinha();
        [DispId(0x6003006C), MethodImpl(MethodImplOptions.InternalCall)]
        void BotaoImprimir();
        /// <summary>
        /// The enum is passed by reference and marshals as its underlying integer, so the callee
        /// may write a different value back.
        /// </summary>
        [DispId(0x68030004), MethodImpl(MethodImplOptions.InternalCall)]
        void set_SaidaImpressao([In, Out] ref enumSaidaImpressao eValor);
        [DispId(0x68030004), MethodImpl(MethodImplOptions.InternalCall)]
        enumSaidaImpressao get_SaidaImpressao();
        [DispId(0x6003006F), MethodImpl(MethodImplOptions.InternalCall)]
        void PosicionaListaNoItem([In] int iIndex);
        [DispId(0x60030070), MethodImpl(MethodImplOptions.InternalCall)]
        void PosicionaListaNoItemSelecionado();
        [DispId(0x68030003)]
        bool Enabled { [DispId(0x68030003), MethodImpl(MethodImplOptions.InternalCall)] get; [DispId(0x68030003), MethodImpl(MethodImplOptions.InternalCall)] [param: In] set; }
        /// <summary>
        /// Here row and column are both required, with no column default as ListItem has. The
        /// setter takes the colour by value, unlike BackColor and ForeColor.
        /// </summary>
        [DispId(0x68030002), MethodImpl(MethodImplOptions.InternalCall)]
        [return: ComAliasName("stdole.OLE_COLOR")]
        uint get_ListItemForeColor([In] int iLinha, [In] short iColuna);
        [DispId(0x68030002), MethodImpl(MethodImplOptions.InternalCall)]
        void set_ListItemForeColor([In] int iLinha, [In] short iColuna, [In, ComAliasName("stdole.OLE_COLOR")] uint iCor);
        /// <summary>
        /// The row-wide colour and bold setters take only a row index and the value, with no
        /// column.
        /// </summary>
        [DispId(0x60030071), MethodImpl(MethodImplOptions.InternalCall)]
        void SetForeColorLinha([In] int iLinha, [In, ComAliasName("stdole.OLE_COLOR")] uint vColor);
        [DispId(0x68030001), MethodImpl(MethodImplOptions.InternalCall)]
        bool get_ListItemBold([In] int iLinha, [In] short iColuna);
        [DispId(0x68030001), MethodImpl(MethodImplOptions.InternalCall)]
        void set_ListItemBold([In] int iLinha, [In] short iColuna, [In] bool bValor);
        [DispId(0x60030072), MethodImpl(MethodImplOptions.InternalCall)]
        void SetBoldLinha([In] int iLinha, [In] bool bValor);
        [DispId(0x68030000)]
        enumBotoesMovimentoItens BotoesMovimentoItens { [DispId(0x68030000), MethodImpl(MethodImplOptions.InternalCall)] get; [DispId(0x68030000), MethodImpl(MethodImplOptions.InternalCall)] [param: In] set; }
        [DispId(0x60030075), MethodImpl(MethodImplOptions.InternalCall)]
        void EscondeJanelaProcuraLista();
        /// <summary>
        /// The icon key travels as a VARIANT, while the predefined variant takes an
        /// enumIconesPreDefinidosPRList value instead.
        /// </summary>
        [DispId(0x60030076), MethodImpl(MethodImplOptions.InternalCall)]
        void SetaIcone([In] int iLinha, [In] short iColuna, [In, MarshalAs(UnmanagedType.Struct)] object vKey);
        [DispId(0x60030077), MethodImpl(MethodImplOptions.InternalCall)]
        void SetaIconePreDefinido([In] int iLinha, [In] short iColuna, [In] enumIconesPreDefinidosPRList iIcone);
        /// <summary>
        /// All arguments after the search value default to 0 or false, so SelecionarItem(x)
        /// searches with column 0 and starts at item 0. It returns an int.
        /// </summary>
        [DispId(0x60030078), MethodImpl(MethodImplOptions.InternalCall)]
        int SelecionarItem([In, MarshalAs(UnmanagedType.Struct)] object vProcurarConteudo, [In] short iColuna = 0, [In] bool bDiferenciarMaiuscMinusc = false, [In] bool bProcurarConteudoInteiro = false, [In] int iApartirItem = 0);
        [DispId(0x60030079), MethodImpl(MethodImplOptions.InternalCall)]
        void ListaItensMenuImmediate();
        /// <summary>
        /// This read-only property returns an IDispatch reference as object; callers use it
        /// late-bound or cast it.
        /// </summary>
        [DispId(0x6803007A)]
        object pMenuLista { [DispId(0x6803007A), MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.IDispatch)] get; }
        [DispId(0x6803007D), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_ColunaHistorico([In] int iIndex);
        [DispId(0x6803007D), MethodImpl(MethodImplOptions.InternalCall)]
        void set_ColunaHistorico([In] int iIndex, [In, MarshalAs(UnmanagedType.BStr)] string sValor);
        /// <summary>
        /// The handle comes back as a VARIANT, so the managed type depends on what the object
        /// returns. Convert it explicitly before using it as a window handle.
        /// </summary>
        [DispId(0x68030081)]
        object hWnd { [DispId(0x68030081), MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.Struct)] get; }
        [DispId(0x68030080), MethodImpl(MethodImplOptions.InternalCall)]
        short get_MousePointer();
        [DispId(0x68030080), MethodImpl(MethodImplOptions.InternalCall)]
        void set_MousePointer([In, Out] ref short iValor);
        [DispId(0x68030084), MethodImpl(MethodImplOptions.InternalCall)]
        bool get_ItemMenuChecked([In, MarshalAs(UnmanagedType.BStr)] string sToolName);
        [DispId(0x68030084), MethodImpl(MethodImplOptions.InternalCall)]
        void set_ItemMenuChecked([In, MarshalAs(UnmanagedType.BStr)] string sToolName, [In] bool bValor);
        /// <summary>
        /// HitTest takes single-precision coordinates and returns an int.
        /// </summary>
        [DispId(0x600300AB), MethodImpl(MethodImplOptions.InternalCall)]
        int HitTest([In] float x, [In] float Y);
        /// <summary>
        /// The print object is exchanged as an in/out IDispatch reference. bSomenteSelecionados
        /// defaults to false, so ObterImpressao(ref o) covers every row.
        /// </summary>
        [DispId(0x600300D1), MethodImpl(MethodImplOptions.InternalCall)]
        bool ObterImpressao([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oObjImpressao, [In] bool bSomenteSelecionados = false);
        [DispId(0x60030100), MethodImpl(MethodImplOptions.InternalCall)]
        int SelecionarAgrupando([In, MarshalAs(UnmanagedType.BStr)] string sTexto, [In] short iColuna = 0, [In] bool bDifMaiuscMinusc = false, [In] bool bPalavraInteira = false);
        [DispId(0x6003010E), MethodImpl(MethodImplOptions.InternalCall)]
        void SelecionarByKey([In, MarshalAs(UnmanagedType.Struct)] object Index);
        /// <summary>
        /// Only a getter exists. The row is looked up by a VARIANT index, and the column defaults
        /// to 1.
        /// </summary>
        [DispId(0x68030109), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_Item([In, MarshalAs(UnmanagedType.Struct)] object Index, [In] short iColuna = 1);
        [DispId(0x6003010F), MethodImpl(MethodImplOptions.InternalCall)]
        void ListRemoveSelecionados();
        /// <summary>
        /// The optional key VARIANT sits between the required array and the defaulted position.
        /// When keys are skipped, the position must be given by name.
        /// </summary>
        [DispId(0x60030110), MethodImpl(MethodImplOptions.InternalCall)]
        void AdicionaItens2([In, Out] ref Array aElementos, [In, Out, Optional, MarshalAs(UnmanagedType.Struct)] ref object aChaves, [In] short iIndice = 0);
        /// <summary>
        /// This is a read-only property keyed by a column-name string; it returns the index as a
        /// short.
        /// </summary>
        [DispId(0x68030108), MethodImpl(MethodImplOptions.InternalCall)]
        short get_GetColumnIndex([In, MarshalAs(UnmanagedType.BStr)] string sColuna);
        /// <summary>
        /// The extended menu setter requires the SAFEARRAY's records to be PrItemMenuListaEx rather
        /// than PrItemMenuLista.
        /// </summary>
        [DispId(0x6003011A), MethodImpl(MethodImplOptions.InternalCall)]
        void SetaMenuPersonalizadoEx([In, Out, MarshalAs(UnmanagedType.SafeArray, SafeArraySubType=VarEnum.VT_RECORD, SafeArrayUserDefinedSubType=typeof(PrItemMenuListaEx))] ref Array vMenu);
        [DispId(0x60030145), MethodImpl(MethodImplOptions.InternalCall)]
        void AjustaTamanhoColunas();
        [DispId(0x6803014D)]
        bool ShowInfoMouse { [DispId(0x6803014D), MethodImpl(MethodImplOptions.InternalCall)] get; [DispId(0x6803014D), MethodImpl(MethodImplOptions.InternalCall)] [param: In] set; }
        /// <summary>
        /// The extra flag is appended after the four arguments shared with SelecionarAgrupando, so
        /// positional calls written for the older method keep the same meaning here.
        /// </summary>
        [DispId(0x6003017E), MethodImpl(MethodImplOptions.InternalCall)]
        int SelecionarAgrupando2([In, MarshalAs(UnmanagedType.BStr)] string sTexto, [In] short iColuna = 0, [In] bool bDifMaiuscMinusc = false, [In] bool bPalavraInteira = false, [In] bool bConsideraAcentos = false);
        /// <summary>
        /// In contrast, bConsideraAcentos is inserted before iApartirItem, and the result is a
        /// VARIANT rather than an int. A call copied from SelecionarItem, such as (v, 0, false,
        /// false, 10), would hand the int 10 to the bool slot instead of the start item.
        /// </summary>
        [DispId(0x6003017F), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object SelecionarItem2([In, MarshalAs(UnmanagedType.Struct)] object vProcurarConteudo, [In] short iColuna = 0, [In] bool bDiferenciarMaiuscMinusc = false, [In] bool bProcurarConteudoInteiro = false, [In] bool bConsideraAcentos = false, [In] int iApartirItem = 0);
        [DispId(0x6803018C)]
        bool BarraCriteriosAtiva { [DispId(0x6803018C), MethodImpl(MethodImplOptions.InternalCall)] get; [DispId(0x6803018C), MethodImpl(MethodImplOptions.InternalCall)] [param: In] set; }
        [DispId(0x6803018B)]
        bool BarraCriteriosAutoOcultar { [DispId(0x6803018B), MethodImpl(MethodImplOptions.InternalCall)] get; [DispId(0x6803018B), MethodImpl(MethodImplOptions.InternalCall)] [param: In] set; }
        /// <summary>
        /// The criteria-bar height is a float, unlike the integer sizes used elsewhere.
        /// </summary>
        [DispId(0x6803018A)]
        float BarraCriteriosAltura { [DispId(0x6803018A), MethodImpl(MethodImplOptions.InternalCall)] get; [DispId(0x6803018A), MethodImpl(MethodImplOptions.InternalCall)] [param: In] set; }
        [DispId(0x68030189)]
        string BarraCriteriosInfoMsg { [DispId(0x68030189), TypeLibFunc(TypeLibFuncFlags.FNonBrowsable), MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.BStr)] get; [DispId(0x68030189), TypeLibFunc(TypeLibFuncFlags.FNonBrowsable), MethodImpl(MethodImplOptions.InternalCall)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }
        [DispId(0x68030188)]
        bool AncorarAoForm { [DispId(0x68030188), MethodImpl(MethodImplOptions.InternalCall)] get; [DispId(0x68030188), MethodImpl(MethodImplOptions.InternalCall)] [param: In] set; }
        /// <summary>
        /// The icon key and the predefined flag both come back through in/out references, so pass
        /// variables and read them after the call.
        /// </summary>
        [DispId(0x600301C4), MethodImpl(MethodImplOptions.InternalCall)]
        void PegaIcone([In] int iLinha, [In] short iColuna, [In, Out, MarshalAs(UnmanagedType.Struct)] ref object vKey, [In, Out] ref bool bPreDefinido);
        [DispId(0x60030209), MethodImpl(MethodImplOptions.InternalCall)]
        void ExecutaBotaoLocalizar();
        [DispId(0x6003020A), MethodImpl(MethodImplOptions.InternalCall)]
        void EscondeBarraCriterios();
        [DispId(0x60030214), MethodImpl(MethodImplOptions.InternalCall)]
        void SetaMenuPersonalizadoEx2([In, MarshalAs(UnmanagedType.Struct)] object oItens);
        /// <summary>
        /// The replacement control is passed as an in/out IDispatch reference, together with a
        /// by-value flag.
        /// </summary>
        [DispId(0x60030253), MethodImpl(MethodImplOptions.InternalCall)]
        void SubstituiListView([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oControle, [In] bool bEscondeListView);
        [DispId(0x6803025E)]
        bool BarraCriteriosSemLocalizar { [DispId(0x6803025E), MethodImpl(MethodImplOptions.InternalCall)] get; [DispId(0x6803025E), MethodImpl(MethodImplOptions.InternalCall)] [param: In] set; }
        [DispId(0x6803025D)]
        bool BotoesLaterais { [DispId(0x6803025D), MethodImpl(MethodImplOptions.InternalCall)] get; [DispId(0x6803025D), MethodImpl(MethodImplOptions.InternalCall)] [param: In] set; }
        /// <summary>
        /// The menu item is returned as a CItemMenuLista interface pointer rather than late-bound
        /// IDispatch, so its members are called early-bound.
        /// </summary>
        [DispId(0x68030268), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        CItemMenuLista get_pItemMenu([In, MarshalAs(UnmanagedType.BStr)] string sToolName);
        [DispId(0x68030267)]
        PrCtrlBorderStyle BarraCriteriosBorderStyle { [DispId(0x68030267), MethodImpl(MethodImplOptions.InternalCall)] get; [DispId(0x68030267), MethodImpl(MethodImplOptions.InternalCall)] [param: In] set; }
        [DispId(0x68030272)]
        bool ColumnHeadersVisible { [DispId(0x68030272), MethodImpl(MethodImplOptions.InternalCall)] get; [DispId(0x68030272), MethodImpl(MethodImplOptions.InternalCall)] [param: In] set; }
        [DispId(0x6803027B)]
        bool BotoesFecharAjuda { [DispId(0x6803027B), MethodImpl(MethodImplOptions.InternalCall)] get; [DispId(0x6803027B), MethodImpl(MethodImplOptions.InternalCall)] [param: In] set; }
        [DispId(0x600302C4), MethodImpl(MethodImplOptions.InternalCall)]
        void AlteraTituloBotaoFechar([In, MarshalAs(UnmanagedType.BStr)] string sTitulo);
        /// <summary>
        /// The tab object is read and written as IDispatch, and the setter takes it by reference.
        /// </summary>
        [DispId(0x680302CD), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        object get_BarraCriteriosSSTab();
        [DispId(0x680302CD), MethodImpl(MethodImplOptions.InternalCall)]
        void set_BarraCriteriosSSTab([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oValor);
        [DispId(0x600302F2), MethodImpl(MethodImplOptions.InternalCall)]
        void HabilitaFmTabs();
        [DispId(0x6003033E), MethodImpl(MethodImplOptions.InternalCall)]
        bool OrdenacaoAtualCrescente();
        /// <summary>
        /// AdicionaItens3 extends AdicionaItens2 with a second optional in/out VARIANT before the
        /// defaulted position, so the position shifts from third to fourth place.
        /// </summary>
        [DispId(0x6003034F), MethodImpl(MethodImplOptions.InternalCall)]
        void AdicionaItens3([In, Out] ref Array aElementos, [In, Out, Optional, MarshalAs(UnmanagedType.Struct)] ref object aChaves, [In, Out, Optional, MarshalAs(UnmanagedType.Struct)] ref object aIcones, [In] short iIndice = 0);
        /// <summary>
        /// bAcionaExcel is an optional in/out bool defaulting to false.
        /// </summary>
        [DispId(0x60030375), MethodImpl(MethodImplOptions.InternalCall)]
        void MenuCopiarPlanilha([In, Out, Optional, DefaultParameterValue(false)] ref bool bAcionaExcel);
        [DispId(0x600303C8), MethodImpl(MethodImplOptions.InternalCall)]
        void Finaliza();
        /// <summary>
        /// The row is looked up by a string in a given column, which defaults to 1. The result is a
        /// short, so row numbers outside -32768 to 32767 cannot be returned.
        /// </summary>
        [DispId(0x680303D1), MethodImpl(MethodImplOptions.InternalCall)]
        short get_GetRowIndex([In, MarshalAs(UnmanagedType.BStr)] string sValor, [In] short iColuna = 1);
        [DispId(0x680303DA), MethodImpl(MethodImplOptions.InternalCall)]
        bool get_ForcarBotoesItensMenu();
        [DispId(0x680303DA), MethodImpl(MethodImplOptions.InternalCall)]
        void set_ForcarBotoesItensMenu([In, Out] ref bool bValor);
        [DispId(0x60030435), MethodImpl(MethodImplOptions.InternalCall)]
        void AtualizaResize();
        /// <summary>
        /// TotalizacaoAtiva and Dialogo occupy the last vtable slots; the layout ends here.
        /// </summary>
        [DispId(0x68030436)]
        bool TotalizacaoAtiva { [DispId(0x68030436), MethodImpl(MethodImplOptions.InternalCall)] get; [DispId(0x68030436), MethodImpl(MethodImplOptions.InternalCall)] [param: In] set; }
        [DispId(0x68030437)]
        bool Dialogo { [DispId(0x68030437), MethodImpl(MethodImplOptions.InternalCall)] get; [DispId(0x68030437), MethodImpl(MethodImplOptions.InternalCall)] [param: In] set; }
    }
}
