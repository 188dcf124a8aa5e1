/*
 * Declares, for .NET callers, the COM interface of an external list control. Each member is marked
 * InternalCall and has no body: the runtime forwards every call to the COM object behind the
 * wrapper. Early-bound calls go through the interface's vtable in declaration order, while
 * late-bound callers find members by DispId, and the getter and setter of one property share a
 * DispId. Strings cross as BSTRs, object parameters marked Struct cross as VARIANTs, and objects
 * marked IDispatch cross as dispatch pointers. Many properties that take arguments, or that take
 * their value by reference, appear as separate get_ and set_ methods, so C# code calls them as
 * methods.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace EvraRia
{
    /// <summary>
    /// The Guid must be the interface ID the COM object answers to, or casting a COM wrapper to
    /// this interface throws InvalidCastException. No InterfaceType attribute is given, so the
    /// runtime treats the interface as dual. Inserting, removing or reordering any member shifts
    /// the vtable slot of every member after it, and early-bound calls would then reach the wrong
    /// entry. FHidden only hides the interface from type browsers.
    /// </summary>
    [ComImport, Guid("1D258ABC-B3C4-4F64-84DE-F69CB9C0F85B"), TypeLibType(TypeLibTypeFlags.FHidden)]
    public interface prList___v19
    {
        /// <summary>
        /// A plain property, so C# reads and writes it with property syntax. The DispId on the
        /// property and on both accessors is the same, which lets a late-bound caller address both
        /// get and put with one ID.
        /// </summary>
        [DispId(0x40030000)]
        bool CancelaImpressao { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030000)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030000)] [param: In] set; }
        /// <summary>
        /// The negative DispId lies in the range OLE reserves for standard members, unlike the
        /// positive IDs on every other member here.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(-552)]
        void About();
        [DispId(0x60030033), MethodImpl(MethodImplOptions.InternalCall)]
        void Refresh();
        /// <summary>
        /// A C# property setter cannot take its value by reference, so this pair is written as two
        /// methods. Callers write get_PodeCopiar() and set_PodeCopiar(ref flag), and both methods
        /// carry the same DispId.
        /// </summary>
        [DispId(0x68030031), MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        bool get_PodeCopiar();
        /// <summary>
        /// The value is In, Out by reference, so the caller must pass a variable, and the COM side
        /// may write back into it before the call returns.
        /// </summary>
        [DispId(0x68030031), MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        void set_PodeCopiar([In, Out] ref bool p0);
        [DispId(0x68030030)]
        bool MultiSelect { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030030)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030030)] [param: In] set; }
        /// <summary>
        /// Both accessors exchange the same PrTipoMenuLista enum type as TipoMenuComPersonalizado
        /// below, each under its own DispId.
        /// </summary>
        [DispId(0x6803002F)]
        PrTipoMenuLista TipoMenu { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803002F)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803002F)] [param: In] set; }
        [DispId(0x6803002E)]
        PrTipoMenuLista TipoMenuComPersonalizado { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803002E)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803002E)] [param: In] set; }
        /// <summary>
        /// IndexerName makes this indexer appear as a property named ItemMenuCaption to reflection
        /// and to other languages. In C# it is read and written as list[sToolName], with both the
        /// key and the value passed as BSTRs.
        /// </summary>
        [IndexerName("ItemMenuCaption"), DispId(0x6803002C)]
        string this[[In, MarshalAs(UnmanagedType.BStr)] string sToolName] { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803002C)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803002C)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }
        /// <summary>
        /// An interface can hold only one indexer with a single string parameter, and
        /// ItemMenuCaption already uses it. This string-keyed property, and the
        /// ItemMenuSemPermissao, ItemMenuVisible and ItemMenuChecked pairs, are therefore methods:
        /// get_ItemMenuEnabled(name) reads and set_ItemMenuEnabled(name, flag) writes.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x6803002B), TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
        bool get_ItemMenuEnabled([In, MarshalAs(UnmanagedType.BStr)] string sToolName);
        /// <summary>
        /// Unlike the ref setters elsewhere in this interface, the new value p1 is passed by value,
        /// so a literal true or false is accepted.
        /// </summary>
        [DispId(0x6803002B), MethodImpl(MethodImplOptions.InternalCall), TypeLibFunc(TypeLibFuncFlags.FNonBrowsable), SpecialName]
        void set_ItemMenuEnabled([In, MarshalAs(UnmanagedType.BStr)] string sToolName, [In] bool p1);
        [DispId(0x6803002A), MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        bool get_ItemMenuSemPermissao([In, MarshalAs(UnmanagedType.BStr)] string sToolName);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x6803002A)]
        void set_ItemMenuSemPermissao([In, MarshalAs(UnmanagedType.BStr)] string sToolName, [In] bool p1);
        [MethodImpl(MethodImplOptions.InternalCall), TypeLibFunc(TypeLibFuncFlags.FNonBrowsable), SpecialName, DispId(0x68030029)]
        bool get_ItemMenuVisible([In, MarshalAs(UnmanagedType.BStr)] string sToolName);
        [DispId(0x68030029), MethodImpl(MethodImplOptions.InternalCall), TypeLibFunc(TypeLibFuncFlags.FNonBrowsable), SpecialName]
        void set_ItemMenuVisible([In, MarshalAs(UnmanagedType.BStr)] string sToolName, [In] bool p1);
        /// <summary>
        /// Both accessors pass an IDispatch pointer, so any object assigned must expose IDispatch.
        /// The getter returns a runtime-callable wrapper typed only as object.
        /// </summary>
        [DispId(0x68030028)]
        object SmallIcons { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030028)] [return: MarshalAs(UnmanagedType.IDispatch)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030028)] [param: In, MarshalAs(UnmanagedType.IDispatch)] set; }
        /// <summary>
        /// The band object goes in by reference as IDispatch and is marked In, Out, so the variable
        /// passed may hold a different object after the call.
        /// </summary>
        [DispId(0x60030034), MethodImpl(MethodImplOptions.InternalCall)]
        void SetaMenuPersonalizadoPorBand([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oBand);
        [DispId(0x60030035), MethodImpl(MethodImplOptions.InternalCall)]
        void SetaMenuPersonalizadoPorArray([In, Out] ref Array vMenu);
        /// <summary>
        /// Unlike SetaMenuPersonalizadoPorArray, the MarshalAs here fixes the SAFEARRAY element
        /// type to VT_RECORD entries of the PrItemMenuLista structure. The .NET array passed in
        /// must therefore hold that structure type.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030036)]
        void SetaMenuPersonalizado([In, Out, MarshalAs(UnmanagedType.SafeArray, SafeArraySubType = VarEnum.VT_RECORD, SafeArrayUserDefinedSubType = typeof(PrItemMenuLista))] ref Array vMenu);
        /// <summary>
        /// The menu object goes by reference as IDispatch and may be replaced on return. The
        /// caption is a by-value BSTR.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030039)]
        void AdicionaMenuNaAplicacao([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oMenuAplicacao, [In, MarshalAs(UnmanagedType.BStr)] string sCaption);
        [DispId(0x6003003A), MethodImpl(MethodImplOptions.InternalCall)]
        void EscondeMenuNaAplicacao();
        [DispId(0x6003003B), MethodImpl(MethodImplOptions.InternalCall)]
        void MostraMenuNaAplicacao();
        /// <summary>
        /// Both counting methods take no arguments and return a 32-bit int produced by the COM
        /// object.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003003C)]
        int ContaItensChecados();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003003D)]
        int ContaItensSelecionados();
        /// <summary>
        /// The call reports through two channels: the bool return value, and the array variable
        /// passed by reference, which the call may replace.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003003E)]
        bool RetornaIndicesSelecionados([In, Out] ref Array iIndices);
        [DispId(0x68030027)]
        bool NaoSelecionar { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030027)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030027)] [param: In] set; }
        /// <summary>
        /// In this pair the setter is declared before the getter, the reverse of most pairs above.
        /// Because that order fixes their vtable slots, it must stay as it is.
        /// </summary>
        [TypeLibFunc(TypeLibFuncFlags.FNonBrowsable), MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030026)]
        void set_EnabledAtualizaStatus([In, Out] ref bool p0);
        [SpecialName, DispId(0x68030026), TypeLibFunc(TypeLibFuncFlags.FNonBrowsable), MethodImpl(MethodImplOptions.InternalCall)]
        bool get_EnabledAtualizaStatus();
        /// <summary>
        /// The caption goes in as a BSTR by reference, so even a constant string must first be
        /// placed in a local variable.
        /// </summary>
        [SpecialName, MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030025)]
        void set_BotaoCaption([In, Out, MarshalAs(UnmanagedType.BStr)] ref string p0);
        [SpecialName, DispId(0x68030025), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_BotaoCaption();
        [DispId(0x68030024), SpecialName, MethodImpl(MethodImplOptions.InternalCall)]
        void set_BotaoVisivel([In, Out] ref bool p0);
        [DispId(0x68030024), MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        bool get_BotaoVisivel();
        [DispId(0x68030023), MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        void set_BotaoEnabled([In, Out] ref bool p0);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030023)]
        bool get_BotaoEnabled();
        [DispId(0x68030022), MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        void set_BotaoEliminar([In, Out] ref bool p0);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030022), SpecialName]
        bool get_BotaoEliminar();
        [SpecialName, MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030021)]
        void set_ContadorSingular([In, Out, MarshalAs(UnmanagedType.BStr)] ref string p0);
        [DispId(0x68030021), MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_ContadorSingular();
        [SpecialName, MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030020)]
        void set_ContadorPlural([In, Out, MarshalAs(UnmanagedType.BStr)] ref string p0);
        [DispId(0x68030020), MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_ContadorPlural();
        /// <summary>
        /// Read-only: only a getter exists, and FNonBrowsable keeps it out of property browsers.
        /// ListCount below follows the same shape.
        /// </summary>
        [DispId(0x6803001F)]
        int ColunaCount { [MethodImpl(MethodImplOptions.InternalCall), TypeLibFunc(TypeLibFuncFlags.FNonBrowsable), DispId(0x6803001F)] get; }
        [DispId(0x6803001E)]
        int ListCount { [MethodImpl(MethodImplOptions.InternalCall), TypeLibFunc(TypeLibFuncFlags.FNonBrowsable), DispId(0x6803001E)] get; }
        /// <summary>
        /// OrdenaPorColuna, SelecaoPorLinha, GridLines and CheckBox all use the same shape: a
        /// by-reference bool setter declared first, then a bool getter.
        /// </summary>
        [DispId(0x6803001D), SpecialName, MethodImpl(MethodImplOptions.InternalCall)]
        void set_OrdenaPorColuna([In, Out] ref bool p0);
        [SpecialName, MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803001D)]
        bool get_OrdenaPorColuna();
        [DispId(0x6803001C), SpecialName, MethodImpl(MethodImplOptions.InternalCall)]
        void set_SelecaoPorLinha([In, Out] ref bool p0);
        [SpecialName, MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803001C)]
        bool get_SelecaoPorLinha();
        [DispId(0x6803001B)]
        bool QuebraColunasImpressao { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803001B)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803001B)] [param: In] set; }
        [DispId(0x6803001A), MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        void set_GridLines([In, Out] ref bool p0);
        [DispId(0x6803001A), SpecialName, MethodImpl(MethodImplOptions.InternalCall)]
        bool get_GridLines();
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030019)]
        void set_CheckBox([In, Out] ref bool p0);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030019)]
        bool get_CheckBox();
        /// <summary>
        /// Indexed by an int, with the flag passed by value, so set_Check(3, true) needs no local
        /// variable. set_ColunaVisivel and set_ColunaPodeOrdenar take their arguments the same way.
        /// </summary>
        [TypeLibFunc(TypeLibFuncFlags.FNonBrowsable), SpecialName, MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030018)]
        void set_Check([In] int iIndex, [In] bool p1);
        [DispId(0x68030018), MethodImpl(MethodImplOptions.InternalCall), TypeLibFunc(TypeLibFuncFlags.FNonBrowsable), SpecialName]
        bool get_Check([In] int iIndex);
        [MethodImpl(MethodImplOptions.InternalCall), TypeLibFunc(TypeLibFuncFlags.FNonBrowsable), DispId(0x68030017), SpecialName]
        void set_ColunaVisivel([In] int iIndex, [In] bool p1);
        [SpecialName, MethodImpl(MethodImplOptions.InternalCall), TypeLibFunc(TypeLibFuncFlags.FNonBrowsable), DispId(0x68030017)]
        bool get_ColunaVisivel([In] int iIndex);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030016)]
        void set_ColunaPodeOrdenar([In] int iIndex, [In] bool p1);
        [DispId(0x68030016), MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        bool get_ColunaPodeOrdenar([In] int iIndex);
        /// <summary>
        /// The array goes in and out by reference with no MarshalAs, so its element layout is left
        /// to default array marshaling.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003003F)]
        void CheckList([In, Out] ref Array sLista);
        [DispId(0x68030015), SpecialName, MethodImpl(MethodImplOptions.InternalCall)]
        void set_InfoStatus([In, Out, MarshalAs(UnmanagedType.BStr)] ref string p0);
        [SpecialName, DispId(0x68030015), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_InfoStatus();
        [DispId(0x68030014), SpecialName, MethodImpl(MethodImplOptions.InternalCall)]
        void set_StatusBarVisible([In, Out] ref bool p0);
        [DispId(0x68030014), SpecialName, MethodImpl(MethodImplOptions.InternalCall)]
        bool get_StatusBarVisible();
        /// <summary>
        /// Row selection uses a 32-bit int by reference for set_ItemSelecionado and a plain int
        /// return for get_ItemSelecionado.
        /// </summary>
        [TypeLibFunc(TypeLibFuncFlags.FNonBrowsable), DispId(0x68030013), SpecialName, MethodImpl(MethodImplOptions.InternalCall)]
        void set_ItemSelecionado([In, Out] ref int p0);
        [DispId(0x68030013), SpecialName, TypeLibFunc(TypeLibFuncFlags.FNonBrowsable), MethodImpl(MethodImplOptions.InternalCall)]
        int get_ItemSelecionado();
        /// <summary>
        /// iColuna is optional with a default of (short)1, but the value p2 follows it. A C# caller
        /// that skips the column must therefore name the value, as in set_ListItemTag(5, p2: tag),
        /// which sends iColuna 1. The value crosses as a VARIANT.
        /// </summary>
        [DispId(0x68030012), SpecialName, MethodImpl(MethodImplOptions.InternalCall)]
        void set_ListItemTag([In] int iLinha, [In, Optional, DefaultParameterValue((short)1)] short iColuna, [In, MarshalAs(UnmanagedType.Struct)] object p2);
        /// <summary>
        /// The getter states the same default with C# syntax, so get_ListItemTag(5) reads iLinha 5
        /// at iColuna 1, matching what the setter sends when its column is omitted.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030012), SpecialName]
        [return: MarshalAs(UnmanagedType.Struct)]
        object get_ListItemTag([In] int iLinha, [In] short iColuna = 1);
        /// <summary>
        /// The same optional-column layout as set_ListItemTag, but the value is a BSTR rather than
        /// a VARIANT: set_ListItem(2, p2: "x") writes to iColuna 1.
        /// </summary>
        [SpecialName, TypeLibFunc(TypeLibFuncFlags.FNonBrowsable), DispId(0x68030011), MethodImpl(MethodImplOptions.InternalCall)]
        void set_ListItem([In] int iLinha, [In, Optional, DefaultParameterValue((short)1)] short iColuna, [In, MarshalAs(UnmanagedType.BStr)] string p2);
        [MethodImpl(MethodImplOptions.InternalCall), TypeLibFunc(TypeLibFuncFlags.FNonBrowsable), DispId(0x68030011), SpecialName]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_ListItem([In] int iLinha, [In] short iColuna = 1);
        /// <summary>
        /// Only a column and a value are taken, with no row. Omitting the column, as in
        /// set_ListSelected(p1: text), sends iColuna 1.
        /// </summary>
        [DispId(0x68030010), SpecialName, TypeLibFunc(TypeLibFuncFlags.FNonBrowsable), MethodImpl(MethodImplOptions.InternalCall)]
        void set_ListSelected([In, Optional, DefaultParameterValue((short)1)] short iColuna, [In, MarshalAs(UnmanagedType.BStr)] string p1);
        [DispId(0x68030010), TypeLibFunc(TypeLibFuncFlags.FNonBrowsable), SpecialName, MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_ListSelected([In] short iColuna = 1);
        /// <summary>
        /// Both index and column are typed object and travel as VARIANTs, so the .NET type passed
        /// chooses the VARIANT type. An int becomes VT_I4 and a string becomes VT_BSTR, so
        /// get_ItemPorColuna(4, "Nome") and get_ItemPorColuna(4, 2) send different kinds of column
        /// argument.
        /// </summary>
        [SpecialName, MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803000F)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_ItemPorColuna([In, MarshalAs(UnmanagedType.Struct)] object vIndex, [In, MarshalAs(UnmanagedType.Struct)] object vColuna);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803000F), SpecialName]
        void set_ItemPorColuna([In, MarshalAs(UnmanagedType.Struct)] object vIndex, [In, MarshalAs(UnmanagedType.Struct)] object vColuna, [In, MarshalAs(UnmanagedType.BStr)] string p2);
        /// <summary>
        /// Like get_ItemPorColuna but keyed only by a VARIANT column, with the text passed as a
        /// BSTR.
        /// </summary>
        [DispId(0x6803000E), SpecialName, MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_SelectedByColumn([In, MarshalAs(UnmanagedType.Struct)] object vColuna);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803000E), SpecialName]
        void set_SelectedByColumn([In, MarshalAs(UnmanagedType.Struct)] object vColuna, [In, MarshalAs(UnmanagedType.BStr)] string p1);
        /// <summary>
        /// The color travels as a 32-bit unsigned value. ComAliasName only records the
        /// stdole.OLE_COLOR alias for type-library tools and does not change how the value is
        /// marshaled.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x6803000D)]
        [return: ComAliasName("stdole.OLE_COLOR")]
        uint get_BackColor();
        /// <summary>
        /// Unlike set_ListItemForeColor, this setter takes the color by reference, so it must be
        /// stored in a uint variable first.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803000D), SpecialName]
        void set_BackColor([In, Out, ComAliasName("stdole.OLE_COLOR")] ref uint p0);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803000C), SpecialName]
        [return: ComAliasName("stdole.OLE_COLOR")]
        uint get_ForeColor();
        [DispId(0x6803000C), MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        void set_ForeColor([In, Out, ComAliasName("stdole.OLE_COLOR")] ref uint p0);
        /// <summary>
        /// Crosses as a COM interface pointer typed as stdole.StdFont, so any object assigned must
        /// implement that interface.
        /// </summary>
        [DispId(0x6803000B)]
        stdole.StdFont Font { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803000B)] [return: MarshalAs(UnmanagedType.Interface)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803000B)] [param: In, MarshalAs(UnmanagedType.Interface)] set; }
        /// <summary>
        /// The index is a 16-bit short, narrower than the int row indexes used elsewhere, so no
        /// value above 32767 can be passed.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030040)]
        void ListRemove([In] short iIndex);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030041)]
        void AtualizaStatus();
        [DispId(0x60030042), MethodImpl(MethodImplOptions.InternalCall)]
        void AtualizaColunas();
        /// <summary>
        /// Both arguments are In, Out by reference. iIndice is an optional short whose default is
        /// 0, and either variable may hold a new value after the call.
        /// </summary>
        [DispId(0x60030043), MethodImpl(MethodImplOptions.InternalCall)]
        void AdicionaItens([In, Out] ref Array sElementos, [In, Out, Optional, DefaultParameterValue((short)0)] ref short iIndice);
        /// <summary>
        /// Takes the row as a by-value int and the new elements by reference, and returns a bool.
        /// </summary>
        [DispId(0x60030044), MethodImpl(MethodImplOptions.InternalCall)]
        bool AlteraItens([In] int iIndex, [In, Out] ref Array sElementos);
        /// <summary>
        /// Every descriptive argument is an optional VARIANT. Only iInd has a default, -1, so
        /// omitting it sends -1. Omitting any of sKey through sTAG makes C# pass Type.Missing,
        /// which reaches COM as a missing-argument VARIANT rather than as a value. bVisivel and
        /// bPodeOrdenar default to true and go by reference.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030045)]
        void ColunaAdiciona([In, Optional, DefaultParameterValue((short)(-1)), MarshalAs(UnmanagedType.Struct)] object iInd, [In, Optional, MarshalAs(UnmanagedType.Struct)] object sKey, [In, Optional, MarshalAs(UnmanagedType.Struct)] object sText, [In, Optional, MarshalAs(UnmanagedType.Struct)] object iWidth, [In, Optional, MarshalAs(UnmanagedType.Struct)] object iAlign, [In, Optional, MarshalAs(UnmanagedType.Struct)] object sTAG, [In, Out, Optional, DefaultParameterValue(true)] ref bool bVisivel, [In, Out, Optional, DefaultParameterValue(true)] ref bool bPodeOrdenar);
        /// <summary>
        /// Unlike ColunaAdiciona, iInd has no default and must be given. bVisivel is passed by
        /// value here, while bPodeOrdenar stays by reference.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030046)]
        void ColunaAltera([In, MarshalAs(UnmanagedType.Struct)] object iInd, [In, Optional, MarshalAs(UnmanagedType.Struct)] object sKey, [In, Optional, MarshalAs(UnmanagedType.Struct)] object sText, [In, Optional, MarshalAs(UnmanagedType.Struct)] object iWidth, [In, Optional, MarshalAs(UnmanagedType.Struct)] object iAlign, [In, Optional, MarshalAs(UnmanagedType.Struct)] object sTAG, [In, Optional, DefaultParameterValue(true)] bool bVisivel, [In, Out, Optional, DefaultParameterValue(true)] ref bool bPodeOrdenar);
        /// <summary>
        /// Reverses the flow: after iInd, every argument is passed by reference. The descriptive
        /// values therefore come back through the caller's own variables, as VARIANTs and bools.
        /// bPodeOrdenar declares a default of true and bVisivel declares none.
        /// </summary>
        [DispId(0x60030047), MethodImpl(MethodImplOptions.InternalCall)]
        void ColunaInfo([In, MarshalAs(UnmanagedType.Struct)] object iInd, [In, Out, Optional, MarshalAs(UnmanagedType.Struct)] ref object sKey, [In, Out, Optional, MarshalAs(UnmanagedType.Struct)] ref object sText, [In, Out, Optional, MarshalAs(UnmanagedType.Struct)] ref object iWidth, [In, Out, Optional, MarshalAs(UnmanagedType.Struct)] ref object iAlign, [In, Out, Optional, MarshalAs(UnmanagedType.Struct)] ref object sTAG, [In, Out, Optional] ref bool bVisivel, [In, Out, Optional, DefaultParameterValue(true)] ref bool bPodeOrdenar);
        /// <summary>
        /// bAscendente is an optional VARIANT passed by reference rather than a bool, so its .NET
        /// type decides the VARIANT type sent.
        /// </summary>
        [DispId(0x60030048), MethodImpl(MethodImplOptions.InternalCall)]
        void OrdenarColuna([In] short iIndex, [In, Out, Optional, MarshalAs(UnmanagedType.Struct)] ref object bAscendente);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030049)]
        void ColunaOrdena([In] short iIndex);
        /// <summary>
        /// The column is identified by a VARIANT here, while ColunaOrdena just above takes a short
        /// index.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003004A)]
        void ColunaRemove([In, MarshalAs(UnmanagedType.Struct)] object iInd);
        /// <summary>
        /// The only argument is an optional ref bool with no explicit default value.
        /// </summary>
        [DispId(0x6003004B), MethodImpl(MethodImplOptions.InternalCall)]
        void ListClear([In, Out, Optional] ref bool bBotaoEnabled);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030059)]
        void CopiarComotexto();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003005A)]
        void CopiarComoPlanilha();
        [SpecialName, MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803000A)]
        void set_BotaoImprimirVisivel([In, Out] ref bool p0);
        [SpecialName, DispId(0x6803000A), MethodImpl(MethodImplOptions.InternalCall)]
        bool get_BotaoImprimirVisivel();
        [SpecialName, MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030009)]
        void set_BotaoImprimirEnabled([In, Out] ref bool p0);
        [DispId(0x68030009), SpecialName, MethodImpl(MethodImplOptions.InternalCall)]
        bool get_BotaoImprimirEnabled();
        /// <summary>
        /// The limit travels as a 32-bit int by reference, so it can range up to 2147483647.
        /// </summary>
        [SpecialName, DispId(0x68030008), MethodImpl(MethodImplOptions.InternalCall)]
        void set_NumeroMaximoLinhas([In, Out] ref int p0);
        [SpecialName, MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030008)]
        int get_NumeroMaximoLinhas();
        /// <summary>
        /// Takes the object by reference as IDispatch, so the caller's variable may be replaced.
        /// </summary>
        [DispId(0x6003006A), MethodImpl(MethodImplOptions.InternalCall)]
        void SetaClasseGeral([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object Geral);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003006B)]
        void SetaFimDeConsulta();
        [DispId(0x68030007), SpecialName, MethodImpl(MethodImplOptions.InternalCall)]
        void set_CabecalhoImpressao([In, Out, MarshalAs(UnmanagedType.BStr)] ref string p0);
        [DispId(0x68030007), MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_CabecalhoImpressao();
        [SpecialName, MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030006)]
        void set_CabecalhoCriterio([In, Out, MarshalAs(UnmanagedType.BStr)] ref string p0);
        [SpecialName, MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030006)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_CabecalhoCriterio();
        /// <summary>
        /// Both accessors use a 16-bit short, so the value is limited to the range -32768 to 32767.
        /// </summary>
        [DispId(0x68030005), SpecialName, MethodImpl(MethodImplOptions.InternalCall)]
        void set_CaracteresPorLinha([In, Out] ref short p0);
        [DispId(0x68030005), SpecialName, MethodImpl(MethodImplOptions.InternalCall)]
        short get_CaracteresPorLinha();
        [DispId(0x6003006C), MethodImpl(MethodImplOptions.InternalCall)]
        void BotaoImprimir();
        /// <summary>
        /// The setter takes the enumSaidaImpressao value by reference, so it must be held in a
        /// variable of that enum type.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030004)]
        void set_SaidaImpressao([In, Out] ref enumSaidaImpressao p0);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030004), SpecialName]
        enumSaidaImpressao get_SaidaImpressao();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003006F)]
        void PosicionaListaNoItem([In] int iIndex);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030070)]
        void PosicionaListaNoItemSelecionado();
        [DispId(0x68030003)]
        bool Enabled { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030003)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030003)] [param: In] set; }
        /// <summary>
        /// Row and column are both required here, with no default column, unlike get_ListItem.
        /// </summary>
        [DispId(0x68030002), SpecialName, MethodImpl(MethodImplOptions.InternalCall)]
        [return: ComAliasName("stdole.OLE_COLOR")]
        uint get_ListItemForeColor([In] int iLinha, [In] short iColuna);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030002)]
        void set_ListItemForeColor([In] int iLinha, [In] short iColuna, [In, ComAliasName("stdole.OLE_COLOR")] uint p2);
        /// <summary>
        /// Takes one OLE_COLOR for a whole iLinha, where set_ListItemForeColor takes an iLinha and
        /// an iColuna. Both pass the color by value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030071)]
        void SetForeColorLinha([In] int iLinha, [In, ComAliasName("stdole.OLE_COLOR")] uint vColor);
        [DispId(0x68030001), SpecialName, MethodImpl(MethodImplOptions.InternalCall)]
        bool get_ListItemBold([In] int iLinha, [In] short iColuna);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030001), SpecialName]
        void set_ListItemBold([In] int iLinha, [In] short iColuna, [In] bool p2);
        /// <summary>
        /// The row-wide counterpart of set_ListItemBold, which also needs an iColuna.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030072)]
        void SetBoldLinha([In] int iLinha, [In] bool bValor);
        /// <summary>
        /// Both accessors exchange enumBotoesMovimentoItens values under one DispId.
        /// </summary>
        [DispId(0x68030000)]
        enumBotoesMovimentoItens BotoesMovimentoItens { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030000)] get; [DispId(0x68030000), MethodImpl(MethodImplOptions.InternalCall)] [param: In] set; }
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030075)]
        void EscondeJanelaProcuraLista();
        /// <summary>
        /// The icon key is a VARIANT, while SetaIconePreDefinido below takes an
        /// enumIconesPreDefinidosPRList value in the same position.
        /// </summary>
        [DispId(0x60030076), MethodImpl(MethodImplOptions.InternalCall)]
        void SetaIcone([In] int iLinha, [In] short iColuna, [In, MarshalAs(UnmanagedType.Struct)] object vKey);
        [DispId(0x60030077), MethodImpl(MethodImplOptions.InternalCall)]
        void SetaIconePreDefinido([In] int iLinha, [In] short iColuna, [In] enumIconesPreDefinidosPRList iIcone);
        /// <summary>
        /// The defaults let a caller pass only the value to look for. SelecionarItem(x) sends
        /// iColuna 0, both flags false and iApartirItem 0. The column default here is 0, while
        /// get_ListItem defaults its column to 1.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030078)]
        int SelecionarItem([In, MarshalAs(UnmanagedType.Struct)] object vProcurarConteudo, [In] short iColuna = 0, [In] bool bDiferenciarMaiuscMinusc = false, [In] bool bProcurarConteudoInteiro = false, [In] int iApartirItem = 0);
        [DispId(0x60030079), MethodImpl(MethodImplOptions.InternalCall)]
        void ListaItensMenuImmediate();
        /// <summary>
        /// Read-only, returned as an IDispatch wrapper typed as object.
        /// </summary>
        [DispId(0x6803007A)]
        object pMenuLista { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803007A)] [return: MarshalAs(UnmanagedType.IDispatch)] get; }
        [DispId(0x6803007D), MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_ColunaHistorico([In] int iIndex);
        [DispId(0x6803007D), SpecialName, MethodImpl(MethodImplOptions.InternalCall)]
        void set_ColunaHistorico([In] int iIndex, [In, MarshalAs(UnmanagedType.BStr)] string p1);
        /// <summary>
        /// Returned as a VARIANT mapped to object, so its .NET type depends on the VARIANT type the
        /// COM side returns. Convert it before any numeric use.
        /// </summary>
        [DispId(0x68030081)]
        object hWnd { [DispId(0x68030081), MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.Struct)] get; }
        /// <summary>
        /// The pointer value is a 16-bit short, and the setter takes it by reference.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030080), SpecialName]
        short get_MousePointer();
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030080)]
        void set_MousePointer([In, Out] ref short p0);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030084), SpecialName]
        bool get_ItemMenuChecked([In, MarshalAs(UnmanagedType.BStr)] string sToolName);
        [SpecialName, MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030084)]
        void set_ItemMenuChecked([In, MarshalAs(UnmanagedType.BStr)] string sToolName, [In] bool p1);
        /// <summary>
        /// Takes two float coordinates by value and returns an int.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300AB)]
        int HitTest([In] float x, [In] float Y);
        /// <summary>
        /// oObjImpressao is In, Out by reference, so the variable may hold a different object after
        /// the call. bSomenteSelecionados defaults to false.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300D1)]
        bool ObterImpressao([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oObjImpressao, [In] bool bSomenteSelecionados = false);
        /// <summary>
        /// SelecionarAgrupando2 below takes these four parameters plus bConsideraAcentos. Each
        /// method keeps its own DispId and slot, so callers of either keep working.
        /// </summary>
        [DispId(0x60030100), MethodImpl(MethodImplOptions.InternalCall)]
        int SelecionarAgrupando([In, MarshalAs(UnmanagedType.BStr)] string sTexto, [In] short iColuna = 0, [In] bool bDifMaiuscMinusc = false, [In] bool bPalavraInteira = false);
        [DispId(0x6003010E), MethodImpl(MethodImplOptions.InternalCall)]
        void SelecionarByKey([In, MarshalAs(UnmanagedType.Struct)] object Index);
        /// <summary>
        /// The Index VARIANT can carry any .NET type, and the column defaults to 1, so get_Item(k)
        /// reads iColuna 1.
        /// </summary>
        [SpecialName, DispId(0x68030109), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_Item([In, MarshalAs(UnmanagedType.Struct)] object Index, [In] short iColuna = 1);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003010F)]
        void ListRemoveSelecionados();
        /// <summary>
        /// Unlike AdicionaItens, iIndice here is passed by value with a default of 0. The optional
        /// aChaves VARIANT goes by reference and receives Type.Missing when omitted.
        /// </summary>
        [DispId(0x60030110), MethodImpl(MethodImplOptions.InternalCall)]
        void AdicionaItens2([In, Out] ref Array aElementos, [In, Out, Optional, MarshalAs(UnmanagedType.Struct)] ref object aChaves, [In] short iIndice = 0);
        /// <summary>
        /// Looks up by a BSTR name and returns a 16-bit short.
        /// </summary>
        [SpecialName, DispId(0x68030108), MethodImpl(MethodImplOptions.InternalCall)]
        short get_GetColumnIndex([In, MarshalAs(UnmanagedType.BStr)] string sColuna);
        /// <summary>
        /// Same shape as SetaMenuPersonalizado, but the VT_RECORD elements must be
        /// PrItemMenuListaEx structures.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003011A)]
        void SetaMenuPersonalizadoEx([In, Out, MarshalAs(UnmanagedType.SafeArray, SafeArraySubType = VarEnum.VT_RECORD, SafeArrayUserDefinedSubType = typeof(PrItemMenuListaEx))] ref Array vMenu);
        [DispId(0x60030145), MethodImpl(MethodImplOptions.InternalCall)]
        void AjustaTamanhoColunas();
        [DispId(0x6803014D)]
        bool ShowInfoMouse { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803014D)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803014D)] [param: In] set; }
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003017E)]
        int SelecionarAgrupando2([In, MarshalAs(UnmanagedType.BStr)] string sTexto, [In] short iColuna = 0, [In] bool bDifMaiuscMinusc = false, [In] bool bPalavraInteira = false, [In] bool bConsideraAcentos = false);
        /// <summary>
        /// Positional calls written for SelecionarItem do not carry over: the fifth parameter here
        /// is bConsideraAcentos and iApartirItem moves to sixth, so named arguments are the
        /// simplest way to set it. The result is a VARIANT typed object rather than an int.
        /// </summary>
        [DispId(0x6003017F), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object SelecionarItem2([In, MarshalAs(UnmanagedType.Struct)] object vProcurarConteudo, [In] short iColuna = 0, [In] bool bDiferenciarMaiuscMinusc = false, [In] bool bProcurarConteudoInteiro = false, [In] bool bConsideraAcentos = false, [In] int iApartirItem = 0);
        [DispId(0x6803018C)]
        bool BarraCriteriosAtiva { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803018C)] get; [DispId(0x6803018C), MethodImpl(MethodImplOptions.InternalCall)] [param: In] set; }
        [DispId(0x6803018B)]
        bool BarraCriteriosAutoOcultar { [DispId(0x6803018B), MethodImpl(MethodImplOptions.InternalCall)] get; [DispId(0x6803018B), MethodImpl(MethodImplOptions.InternalCall)] [param: In] set; }
        /// <summary>
        /// A 32-bit float, unlike the integer sizes used elsewhere.
        /// </summary>
        [DispId(0x6803018A)]
        float BarraCriteriosAltura { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803018A)] get; [DispId(0x6803018A), MethodImpl(MethodImplOptions.InternalCall)] [param: In] set; }
        /// <summary>
        /// A BSTR property whose accessors are both marked FNonBrowsable.
        /// </summary>
        [DispId(0x68030189)]
        string BarraCriteriosInfoMsg { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030189), TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)] [return: MarshalAs(UnmanagedType.BStr)] get; [DispId(0x68030189), MethodImpl(MethodImplOptions.InternalCall), TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }
        [DispId(0x68030188)]
        bool AncorarAoForm { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030188)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030188)] [param: In] set; }
        /// <summary>
        /// Returns through two ref parameters: vKey as a VARIANT, the same type SetaIcone takes,
        /// and bPreDefinido as a bool. The caller must pass variables for both.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301C4)]
        void PegaIcone([In] int iLinha, [In] short iColuna, [In, Out, MarshalAs(UnmanagedType.Struct)] ref object vKey, [In, Out] ref bool bPreDefinido);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030209)]
        void ExecutaBotaoLocalizar();
        [DispId(0x6003020A), MethodImpl(MethodImplOptions.InternalCall)]
        void EscondeBarraCriterios();
        /// <summary>
        /// Takes a single by-value VARIANT, unlike the SAFEARRAY-of-record forms
        /// SetaMenuPersonalizado and SetaMenuPersonalizadoEx.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030215)]
        void SetaMenuPersonalizadoEx2([In, MarshalAs(UnmanagedType.Struct)] object oItens);
        /// <summary>
        /// The control goes by reference as IDispatch and may be replaced, while the flag is passed
        /// by value.
        /// </summary>
        [DispId(0x60030254), MethodImpl(MethodImplOptions.InternalCall)]
        void SubstituiListView([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oControle, [In] bool bEscondeListView);
        [DispId(0x6803025E)]
        bool BarraCriteriosSemLocalizar { [DispId(0x6803025E), MethodImpl(MethodImplOptions.InternalCall)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803025E)] [param: In] set; }
        [DispId(0x6803025D)]
        bool BotoesLaterais { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803025D)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803025D)] [param: In] set; }
        /// <summary>
        /// MarshalAs Interface returns the pointer already typed as CItemMenuLista, so no cast is
        /// needed before calling its members.
        /// </summary>
        [SpecialName, MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030268)]
        [return: MarshalAs(UnmanagedType.Interface)]
        CItemMenuLista get_pItemMenu([In, MarshalAs(UnmanagedType.BStr)] string sToolName);
        [DispId(0x68030267)]
        PrCtrlBorderStyle BarraCriteriosBorderStyle { [DispId(0x68030267), MethodImpl(MethodImplOptions.InternalCall)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030267)] [param: In] set; }
        [DispId(0x68030271)]
        bool ColumnHeadersVisible { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030271)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030271)] [param: In] set; }
        [DispId(0x6803027A)]
        bool BotoesFecharAjuda { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803027A)] get; [DispId(0x6803027A), MethodImpl(MethodImplOptions.InternalCall)] [param: In] set; }
        [DispId(0x600302C4), MethodImpl(MethodImplOptions.InternalCall)]
        void AlteraTituloBotaoFechar([In, MarshalAs(UnmanagedType.BStr)] string sTitulo);
        /// <summary>
        /// The getter returns an IDispatch wrapper, and the setter below takes the object by
        /// reference.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x680302CD), SpecialName]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        object get_BarraCriteriosSSTab();
        [DispId(0x680302CD), SpecialName, MethodImpl(MethodImplOptions.InternalCall)]
        void set_BarraCriteriosSSTab([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object p0);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600302F2)]
        void HabilitaFmTabs();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003033E)]
        bool OrdenacaoAtualCrescente();
        /// <summary>
        /// Extends AdicionaItens2 with an optional aIcones VARIANT passed by reference. iIndice is
        /// still a by-value short that defaults to 0.
        /// </summary>
        [DispId(0x6003034F), MethodImpl(MethodImplOptions.InternalCall)]
        void AdicionaItens3([In, Out] ref Array aElementos, [In, Out, Optional, MarshalAs(UnmanagedType.Struct)] ref object aChaves, [In, Out, Optional, MarshalAs(UnmanagedType.Struct)] ref object aIcones, [In] short iIndice = 0);
        /// <summary>
        /// The single argument is an optional ref bool whose default is false.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030375)]
        void MenuCopiarPlanilha([In, Out, Optional, DefaultParameterValue(false)] ref bool bAcionaExcel);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600303C8)]
        void Finaliza();
        /// <summary>
        /// Searches by a BSTR value, with the column defaulting to 1, and returns a 16-bit short.
        /// </summary>
        [DispId(0x680303D1), SpecialName, MethodImpl(MethodImplOptions.InternalCall)]
        short get_GetRowIndex([In, MarshalAs(UnmanagedType.BStr)] string sValor, [In] short iColuna = 1);
        /// <summary>
        /// Here the getter comes before the setter, the reverse of most pairs, and that order fixes
        /// their slots.
        /// </summary>
        [SpecialName, MethodImpl(MethodImplOptions.InternalCall), DispId(0x680303DA)]
        bool get_ForcarBotoesItensMenu();
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x680303DA)]
        void set_ForcarBotoesItensMenu([In, Out] ref bool p0);
        [DispId(0x60030435), MethodImpl(MethodImplOptions.InternalCall)]
        void AtualizaResize();
        /// <summary>
        /// These two properties are declared last, so they occupy the final vtable slots. Any
        /// member added after them would need a matching slot in the COM object.
        /// </summary>
        [DispId(0x68030436)]
        bool TotalizacaoAtiva { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030436)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030436)] [param: In] set; }
        [DispId(0x68030437)]
        bool Dialogo { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030437)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030437)] [param: In] set; }
    }
}
