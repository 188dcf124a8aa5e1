/*
 * Declares the managed view of a COM interface so .NET code can drive a COM component through its
 * runtime callable wrapper. No logic runs in C#: every member is an InternalCall that the runtime
 * forwards to the COM object, and all state lives in that object. Casting the wrapper to this type
 * makes the runtime query the object for the IID in the Guid attribute. No InterfaceType attribute
 * is given, so the interface is treated as dual: calls made through it use vtable slots in
 * declaration order, while the DispId values serve late-bound IDispatch callers. Many COM
 * properties appear as get_/set_ method pairs sharing one DispId, and MarshalAs attributes choose
 * the wire form of each argument (BSTR, VARIANT, IDispatch or SAFEARRAY).
 */
namespace EvraRia
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// The Guid must equal the interface IID in the component's type library. TypeLibType 0x10 is
    /// TypeLibTypeFlags.FHidden, which only changes how tools list the interface. Because calls
    /// bind by vtable slot, member order here must match the COM interface exactly: inserting,
    /// removing or reordering a member shifts every later slot, and calls then reach a different
    /// COM method.
    /// </summary>
    [ComImport, TypeLibType((short) 0x10), Guid("1C9F8C58-614B-472F-A9EE-35C49547E7DC")]
    public interface prList___v14
    {
        /// <summary>
        /// Declared as a real C# property, so callers read and assign it directly, unlike the
        /// get_/set_ pairs below that share a DispId but are called as methods.
        /// </summary>
        [DispId(0x40030000)]
        bool CancelaImpressao { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030000)] get; [param: In] [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030000)] set; }
        /// <summary>
        /// DispId -552 is the standard DISPID_ABOUTBOX, the id that containers invoke to show a
        /// control's about box.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(-552)]
        void About();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030033)]
        void Refresh();
        /// <summary>
        /// SpecialName plus the shared DispId mark this method and the next as the two accessors of
        /// one COM property; C# still exposes them only as methods.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030031)]
        bool get_PodeCopiar();
        /// <summary>
        /// The value goes by [In, Out] ref, so the caller passes a variable and sees anything the
        /// COM side writes back. Because the interface is ComImport, C# also lets callers drop ref
        /// and pass a value, in which case a hidden temporary receives the write-back.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030031)]
        void set_PodeCopiar([In, Out] ref bool p0);
        [DispId(0x68030030)]
        bool MultiSelect { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030030)] get; [param: In] [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030030)] set; }
        [DispId(0x6803002F)]
        PrTipoMenuLista TipoMenu { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803002F)] get; [param: In] [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803002F)] set; }
        [DispId(0x6803002E)]
        PrTipoMenuLista TipoMenuComPersonalizado { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803002E)] get; [param: In] [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803002E)] set; }
        /// <summary>
        /// IndexerName gives this C# indexer the metadata name ItemMenuCaption, so C# callers write
        /// list[toolName] while other languages see an ItemMenuCaption property taking the tool
        /// name.
        /// </summary>
        [IndexerName("ItemMenuCaption"), DispId(0x6803002C)]
        string this[[In, MarshalAs(UnmanagedType.BStr)] string sToolName] { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803002C)] [return: MarshalAs(UnmanagedType.BStr)] get; [param: In, MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803002C)] set; }
        /// <summary>
        /// TypeLibFunc 0x400 is TypeLibFuncFlags.FNonBrowsable; it hides the member from property
        /// browsers and has no effect on how calls are made.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x6803002B), TypeLibFunc((short) 0x400)]
        bool get_ItemMenuEnabled([In, MarshalAs(UnmanagedType.BStr)] string sToolName);
        /// <summary>
        /// Unlike set_PodeCopiar, the per-tool setters take the new value by plain [In], so a
        /// literal such as true can be passed and nothing comes back.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x6803002B), TypeLibFunc((short) 0x400)]
        void set_ItemMenuEnabled([In, MarshalAs(UnmanagedType.BStr)] string sToolName, [In] bool p1);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x6803002A)]
        bool get_ItemMenuSemPermissao([In, MarshalAs(UnmanagedType.BStr)] string sToolName);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x6803002A)]
        void set_ItemMenuSemPermissao([In, MarshalAs(UnmanagedType.BStr)] string sToolName, [In] bool p1);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030029), TypeLibFunc((short) 0x400)]
        bool get_ItemMenuVisible([In, MarshalAs(UnmanagedType.BStr)] string sToolName);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030029), TypeLibFunc((short) 0x400)]
        void set_ItemMenuVisible([In, MarshalAs(UnmanagedType.BStr)] string sToolName, [In] bool p1);
        /// <summary>
        /// Marshaled as IDispatch, so any object assigned must expose IDispatch to COM; a managed
        /// object without COM visibility cannot be marshaled this way.
        /// </summary>
        [DispId(0x68030028)]
        object SmallIcons { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030028)] [return: MarshalAs(UnmanagedType.IDispatch)] get; [param: In, MarshalAs(UnmanagedType.IDispatch)] [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030028)] set; }
        /// <summary>
        /// The band object travels as an IDispatch pointer by reference; the caller's variable can
        /// refer to a different object after the call if the COM side replaces it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030034)]
        void SetaMenuPersonalizadoPorBand([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oBand);
        /// <summary>
        /// This overload takes a plain Array with default marshaling, while the next one pins the
        /// SAFEARRAY element type to PrItemMenuLista records.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030035)]
        void SetaMenuPersonalizadoPorArray([In, Out] ref Array vMenu);
        /// <summary>
        /// SafeArraySubType VT_RECORD with SafeArrayUserDefinedSubType means the array must hold
        /// PrItemMenuLista values; the runtime marshals each element as that user-defined record.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030036)]
        void SetaMenuPersonalizado([In, Out, MarshalAs(UnmanagedType.SafeArray, SafeArraySubType=VarEnum.VT_RECORD, SafeArrayUserDefinedSubType=typeof(PrItemMenuLista))] ref Array vMenu);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030039)]
        void AdicionaMenuNaAplicacao([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oMenuAplicacao, [In, MarshalAs(UnmanagedType.BStr)] string sCaption);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003003A)]
        void EscondeMenuNaAplicacao();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003003B)]
        void MostraMenuNaAplicacao();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003003C)]
        int ContaItensChecados();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003003D)]
        int ContaItensSelecionados();
        /// <summary>
        /// The array comes back through [In, Out] ref, so after the call the caller's variable
        /// holds whatever array the COM side wrote; the bool result is returned separately.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003003E)]
        bool RetornaIndicesSelecionados([In, Out] ref Array iIndices);
        [DispId(0x68030027)]
        bool NaoSelecionar { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030027)] get; [param: In] [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030027)] set; }
        /// <summary>
        /// For this property the setter is declared before the getter, unlike PodeCopiar. That
        /// order fixes their vtable slots, so the two methods must not be swapped to match the
        /// other pairs.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, TypeLibFunc((short) 0x400), DispId(0x68030026)]
        void set_EnabledAtualizaStatus([In, Out] ref bool p0);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030026), TypeLibFunc((short) 0x400)]
        bool get_EnabledAtualizaStatus();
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
        /// Read-only from .NET: only a getter is declared, so the count cannot be assigned here.
        /// </summary>
        [DispId(0x6803001F)]
        int ColunaCount { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803001F), TypeLibFunc((short) 0x400)] get; }
        /// <summary>
        /// ListCount is an int, while methods such as ListRemove and OrdenarColuna take a short
        /// index; see the range note on ListRemove.
        /// </summary>
        [DispId(0x6803001E)]
        int ListCount { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803001E), TypeLibFunc((short) 0x400)] get; }
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x6803001D)]
        void set_OrdenaPorColuna([In, Out] ref bool p0);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x6803001D)]
        bool get_OrdenaPorColuna();
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x6803001C)]
        void set_SelecaoPorLinha([In, Out] ref bool p0);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x6803001C)]
        bool get_SelecaoPorLinha();
        [DispId(0x6803001B)]
        bool QuebraColunasImpressao { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803001B)] get; [param: In] [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803001B)] set; }
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x6803001A)]
        void set_GridLines([In, Out] ref bool p0);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x6803001A)]
        bool get_GridLines();
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030019)]
        void set_CheckBox([In, Out] ref bool p0);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030019)]
        bool get_CheckBox();
        /// <summary>
        /// Indexed setter with the row index first and the new value second, both by value;
        /// get_Check takes just the index.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, TypeLibFunc((short) 0x400), DispId(0x68030018)]
        void set_Check([In] int iIndex, [In] bool p1);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030018), TypeLibFunc((short) 0x400)]
        bool get_Check([In] int iIndex);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030017), TypeLibFunc((short) 0x400)]
        void set_ColunaVisivel([In] int iIndex, [In] bool p1);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030017), TypeLibFunc((short) 0x400)]
        bool get_ColunaVisivel([In] int iIndex);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030016)]
        void set_ColunaPodeOrdenar([In] int iIndex, [In] bool p1);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030016)]
        bool get_ColunaPodeOrdenar([In] int iIndex);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003003F)]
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
        /// Both accessors are FNonBrowsable; the setter takes the index by ref int, so a variable
        /// (or a dropped ref) is needed.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, TypeLibFunc((short) 0x400), DispId(0x68030013)]
        void set_ItemSelecionado([In, Out] ref int p0);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, TypeLibFunc((short) 0x400), DispId(0x68030013)]
        int get_ItemSelecionado();
        /// <summary>
        /// iColuna is optional with default 1 but sits before the required value p2, so to omit it
        /// a caller must name p2, for example set_ListItemTag(5, p2: tag), which sends column 1.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030012)]
        void set_ListItemTag([In] int iLinha, [In, Optional, DefaultParameterValue((short) 1)] short iColuna, [In, MarshalAs(UnmanagedType.Struct)] object p2);
        /// <summary>
        /// The C# default "= 1" compiles to the same Optional and DefaultParameterValue metadata
        /// used on the setter, so get_ListItemTag(5) reads row 5, column 1.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030012)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object get_ListItemTag([In] int iLinha, [In] short iColuna = 1);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, TypeLibFunc((short) 0x400), DispId(0x68030011)]
        void set_ListItem([In] int iLinha, [In, Optional, DefaultParameterValue((short) 1)] short iColuna, [In, MarshalAs(UnmanagedType.BStr)] string p2);
        /// <summary>
        /// Same column default as the setter: get_ListItem(3) sends iLinha 3 and iColuna 1.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030011), TypeLibFunc((short) 0x400)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_ListItem([In] int iLinha, [In] short iColuna = 1);
        /// <summary>
        /// This setter has no row argument; only the column (default 1) and the new string are
        /// passed.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, TypeLibFunc((short) 0x400), DispId(0x68030010)]
        void set_ListSelected([In, Optional, DefaultParameterValue((short) 1)] short iColuna, [In, MarshalAs(UnmanagedType.BStr)] string p1);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030010), TypeLibFunc((short) 0x400)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_ListSelected([In] short iColuna = 1);
        /// <summary>
        /// Index and column both travel as VARIANTs, so the marshaler accepts any boxed value it
        /// can turn into a VARIANT; which kinds the COM side accepts is decided there. Here the
        /// getter is declared before the setter.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x6803000F)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_ItemPorColuna([In, MarshalAs(UnmanagedType.Struct)] object vIndex, [In, MarshalAs(UnmanagedType.Struct)] object vColuna);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x6803000F)]
        void set_ItemPorColuna([In, MarshalAs(UnmanagedType.Struct)] object vIndex, [In, MarshalAs(UnmanagedType.Struct)] object vColuna, [In, MarshalAs(UnmanagedType.BStr)] string p2);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x6803000E)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_SelectedByColumn([In, MarshalAs(UnmanagedType.Struct)] object vColuna);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x6803000E)]
        void set_SelectedByColumn([In, MarshalAs(UnmanagedType.Struct)] object vColuna, [In, MarshalAs(UnmanagedType.BStr)] string p1);
        /// <summary>
        /// OLE_COLOR is carried as a 32-bit uint; ComAliasName only records the type-library alias
        /// and does not change marshaling.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x6803000D)]
        [return: ComAliasName("stdole.OLE_COLOR")]
        uint get_BackColor();
        /// <summary>
        /// The new colour is passed by ref uint, so a variable or a dropped ref is needed, while
        /// set_ListItemForeColor below takes its colour by value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x6803000D)]
        void set_BackColor([In, Out, ComAliasName("stdole.OLE_COLOR")] ref uint p0);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x6803000C)]
        [return: ComAliasName("stdole.OLE_COLOR")]
        uint get_ForeColor();
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x6803000C)]
        void set_ForeColor([In, Out, ComAliasName("stdole.OLE_COLOR")] ref uint p0);
        /// <summary>
        /// Marshaled as a COM interface pointer of type stdole.StdFont, so the assigned value must
        /// be a StdFont wrapper or implement that interface.
        /// </summary>
        [DispId(0x6803000B)]
        stdole.StdFont Font { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803000B)] [return: MarshalAs(UnmanagedType.Interface)] get; [param: In, MarshalAs(UnmanagedType.Interface)] [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803000B)] set; }
        /// <summary>
        /// The index is a 16-bit short even though ListCount is an int: only values up to 32767
        /// fit. An int of 32768 needs an explicit cast and, unchecked, becomes -32768.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030040)]
        void ListRemove([In] short iIndex);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030041)]
        void AtualizaStatus();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030042)]
        void AtualizaColunas();
        /// <summary>
        /// iIndice is an optional ref short with default 0; when a caller omits it, C# passes a
        /// temporary holding 0.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030043)]
        void AdicionaItens([In, Out] ref Array sElementos, [In, Out, Optional, DefaultParameterValue((short) 0)] ref short iIndice);
        /// <summary>
        /// Unlike AdicionaItens, the target index here is an int passed by value, and the elements
        /// array goes by ref.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030044)]
        bool AlteraItens([In] int iIndex, [In, Out] ref Array sElementos);
        /// <summary>
        /// iInd defaults to a boxed short -1. The other object parameters are optional with no
        /// default, so when omitted C# passes Type.Missing, which reaches COM as an omitted
        /// VARIANT. Both bools are optional by ref with default true.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030045)]
        void ColunaAdiciona([In, Optional, DefaultParameterValue((short) -1), MarshalAs(UnmanagedType.Struct)] object iInd, [In, Optional, MarshalAs(UnmanagedType.Struct)] object sKey, [In, Optional, MarshalAs(UnmanagedType.Struct)] object sText, [In, Optional, MarshalAs(UnmanagedType.Struct)] object iWidth, [In, Optional, MarshalAs(UnmanagedType.Struct)] object iAlign, [In, Optional, MarshalAs(UnmanagedType.Struct)] object sTAG, [In, Out, Optional, DefaultParameterValue(true)] ref bool bVisivel, [In, Out, Optional, DefaultParameterValue(true)] ref bool bPodeOrdenar);
        /// <summary>
        /// Unlike ColunaAdiciona, iInd is required, and bVisivel is passed by value while
        /// bPodeOrdenar stays by ref, so only bPodeOrdenar can come back changed.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030046)]
        void ColunaAltera([In, MarshalAs(UnmanagedType.Struct)] object iInd, [In, Optional, MarshalAs(UnmanagedType.Struct)] object sKey, [In, Optional, MarshalAs(UnmanagedType.Struct)] object sText, [In, Optional, MarshalAs(UnmanagedType.Struct)] object iWidth, [In, Optional, MarshalAs(UnmanagedType.Struct)] object iAlign, [In, Optional, MarshalAs(UnmanagedType.Struct)] object sTAG, [In, Optional, DefaultParameterValue(true)] bool bVisivel, [In, Out, Optional, DefaultParameterValue(true)] ref bool bPodeOrdenar);
        /// <summary>
        /// All descriptive parameters are [In, Out] ref, so values come back to the caller's
        /// variables. bVisivel is optional without a default, so omitting it sends false, while
        /// bPodeOrdenar defaults to true.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030047)]
        void ColunaInfo([In, MarshalAs(UnmanagedType.Struct)] object iInd, [In, Out, Optional, MarshalAs(UnmanagedType.Struct)] ref object sKey, [In, Out, Optional, MarshalAs(UnmanagedType.Struct)] ref object sText, [In, Out, Optional, MarshalAs(UnmanagedType.Struct)] ref object iWidth, [In, Out, Optional, MarshalAs(UnmanagedType.Struct)] ref object iAlign, [In, Out, Optional, MarshalAs(UnmanagedType.Struct)] ref object sTAG, [In, Out, Optional] ref bool bVisivel, [In, Out, Optional, DefaultParameterValue(true)] ref bool bPodeOrdenar);
        /// <summary>
        /// bAscendente is an optional VARIANT by ref; when omitted, Type.Missing is sent, which is
        /// distinct from passing false.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030048)]
        void OrdenarColuna([In] short iIndex, [In, Out, Optional, MarshalAs(UnmanagedType.Struct)] ref object bAscendente);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030049)]
        void ColunaOrdena([In] short iIndex);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003004A)]
        void ColunaRemove([In, MarshalAs(UnmanagedType.Struct)] object iInd);
        /// <summary>
        /// The bool is optional with no default value, so omitting it sends false.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003004B)]
        void ListClear([In, Out, Optional] ref bool bBotaoEnabled);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030059)]
        void CopiarComotexto();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003005A)]
        void CopiarComoPlanilha();
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x6803000A)]
        void set_BotaoImprimirVisivel([In, Out] ref bool p0);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x6803000A)]
        bool get_BotaoImprimirVisivel();
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030009)]
        void set_BotaoImprimirEnabled([In, Out] ref bool p0);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030009)]
        bool get_BotaoImprimirEnabled();
        /// <summary>
        /// The limit is an int by ref; the interface declares no bounds for it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030008)]
        void set_NumeroMaximoLinhas([In, Out] ref int p0);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030008)]
        int get_NumeroMaximoLinhas();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003006A)]
        void SetaClasseGeral([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object Geral);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003006B)]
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
        /// Stored as a short, so only values from -32768 to 32767 can be passed.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030005)]
        void set_CaracteresPorLinha([In, Out] ref short p0);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030005)]
        short get_CaracteresPorLinha();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003006C)]
        void BotaoImprimir();
        /// <summary>
        /// The enum value goes by ref and is marshaled as its underlying integer.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030004)]
        void set_SaidaImpressao([In, Out] ref enumSaidaImpressao p0);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030004)]
        enumSaidaImpressao get_SaidaImpressao();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003006F)]
        void PosicionaListaNoItem([In] int iIndex);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030070)]
        void PosicionaListaNoItemSelecionado();
        [DispId(0x68030003)]
        bool Enabled { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030003)] get; [param: In] [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030003)] set; }
        /// <summary>
        /// Unlike get_ListItem, both row and column are required here; there is no default column.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030002)]
        [return: ComAliasName("stdole.OLE_COLOR")]
        uint get_ListItemForeColor([In] int iLinha, [In] short iColuna);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030002)]
        void set_ListItemForeColor([In] int iLinha, [In] short iColuna, [In, ComAliasName("stdole.OLE_COLOR")] uint p2);
        /// <summary>
        /// Takes the colour by value and only a row index, with no column.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030071)]
        void SetForeColorLinha([In] int iLinha, [In, ComAliasName("stdole.OLE_COLOR")] uint vColor);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030001)]
        bool get_ListItemBold([In] int iLinha, [In] short iColuna);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030001)]
        void set_ListItemBold([In] int iLinha, [In] short iColuna, [In] bool p2);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030072)]
        void SetBoldLinha([In] int iLinha, [In] bool bValor);
        /// <summary>
        /// The enum property is marshaled as its underlying integer in both directions.
        /// </summary>
        [DispId(0x68030000)]
        enumBotoesMovimentoItens BotoesMovimentoItens { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030000)] get; [param: In] [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030000)] set; }
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030075)]
        void EscondeJanelaProcuraLista();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030076)]
        void SetaIcone([In] int iLinha, [In] short iColuna, [In, MarshalAs(UnmanagedType.Struct)] object vKey);
        /// <summary>
        /// Takes a value of the predefined icon enum instead of the VARIANT key used by SetaIcone.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030077)]
        void SetaIconePreDefinido([In] int iLinha, [In] short iColuna, [In] enumIconesPreDefinidosPRList iIcone);
        /// <summary>
        /// In the search methods iColuna defaults to 0, while cell accessors such as get_ListItem
        /// default it to 1, so omitting the column does not send the same number in both groups.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030078)]
        int SelecionarItem([In, MarshalAs(UnmanagedType.Struct)] object vProcurarConteudo, [In] short iColuna = 0, [In] bool bDiferenciarMaiuscMinusc = false, [In] bool bProcurarConteudoInteiro = false, [In] int iApartirItem = 0);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030079)]
        void ListaItensMenuImmediate();
        /// <summary>
        /// Read-only IDispatch object; the wrapper the caller gets is owned by the runtime, and the
        /// interface gives no way to assign it.
        /// </summary>
        [DispId(0x6803007A)]
        object pMenuLista { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803007A)] [return: MarshalAs(UnmanagedType.IDispatch)] get; }
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x6803007D)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_ColunaHistorico([In] int iIndex);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x6803007D)]
        void set_ColunaHistorico([In] int iIndex, [In, MarshalAs(UnmanagedType.BStr)] string p1);
        /// <summary>
        /// Returned as a VARIANT, so callers receive a boxed object whose concrete numeric type is
        /// set by the COM side and must be converted before use as a handle.
        /// </summary>
        [DispId(0x68030081)]
        object hWnd { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030081)] [return: MarshalAs(UnmanagedType.Struct)] get; }
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030080)]
        short get_MousePointer();
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030080)]
        void set_MousePointer([In, Out] ref short p0);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030084)]
        bool get_ItemMenuChecked([In, MarshalAs(UnmanagedType.BStr)] string sToolName);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030084)]
        void set_ItemMenuChecked([In, MarshalAs(UnmanagedType.BStr)] string sToolName, [In] bool p1);
        /// <summary>
        /// Coordinates are single-precision floats; the result is an int.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300AB)]
        int HitTest([In] float x, [In] float Y);
        /// <summary>
        /// The print object goes by ref IDispatch so the COM side can hand back an object in the
        /// caller's variable; bSomenteSelecionados defaults to false.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300D1)]
        bool ObterImpressao([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oObjImpressao, [In] bool bSomenteSelecionados = false);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030100)]
        int SelecionarAgrupando([In, MarshalAs(UnmanagedType.BStr)] string sTexto, [In] short iColuna = 0, [In] bool bDifMaiuscMinusc = false, [In] bool bPalavraInteira = false);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003010E)]
        void SelecionarByKey([In, MarshalAs(UnmanagedType.Struct)] object Index);
        /// <summary>
        /// Only a getter is declared for this DispId; Index is a VARIANT and iColuna defaults to 1.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030109)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_Item([In, MarshalAs(UnmanagedType.Struct)] object Index, [In] short iColuna = 1);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003010F)]
        void ListRemoveSelecionados();
        /// <summary>
        /// Unlike AdicionaItens, iIndice is passed by value here. The optional aChaves VARIANT
        /// becomes Type.Missing when omitted.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030110)]
        void AdicionaItens2([In, Out] ref Array aElementos, [In, Out, Optional, MarshalAs(UnmanagedType.Struct)] ref object aChaves, [In] short iIndice = 0);
        /// <summary>
        /// Getter-only lookup from a BSTR column name to a short index.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030108)]
        short get_GetColumnIndex([In, MarshalAs(UnmanagedType.BStr)] string sColuna);
        /// <summary>
        /// Same record marshaling as SetaMenuPersonalizado, but the elements must be
        /// PrItemMenuListaEx values.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003011A)]
        void SetaMenuPersonalizadoEx([In, Out, MarshalAs(UnmanagedType.SafeArray, SafeArraySubType=VarEnum.VT_RECORD, SafeArrayUserDefinedSubType=typeof(PrItemMenuListaEx))] ref Array vMenu);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030145)]
        void AjustaTamanhoColunas();
        [DispId(0x6803014D)]
        bool ShowInfoMouse { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803014D)] get; [param: In] [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803014D)] set; }
        /// <summary>
        /// Same parameters as SelecionarAgrupando with bConsideraAcentos added last, so positional
        /// calls written for the older method still compile here.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003017E)]
        int SelecionarAgrupando2([In, MarshalAs(UnmanagedType.BStr)] string sTexto, [In] short iColuna = 0, [In] bool bDifMaiuscMinusc = false, [In] bool bPalavraInteira = false, [In] bool bConsideraAcentos = false);
        /// <summary>
        /// In SelecionarItem the fifth argument is iApartirItem, but here the fifth is
        /// bConsideraAcentos and iApartirItem moves to sixth, so SelecionarItem(x, 0, false, false,
        /// 10) cannot be moved here unchanged; use named arguments. The result is a VARIANT, not an
        /// int.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003017F)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object SelecionarItem2([In, MarshalAs(UnmanagedType.Struct)] object vProcurarConteudo, [In] short iColuna = 0, [In] bool bDiferenciarMaiuscMinusc = false, [In] bool bProcurarConteudoInteiro = false, [In] bool bConsideraAcentos = false, [In] int iApartirItem = 0);
        [DispId(0x6803018C)]
        bool BarraCriteriosAtiva { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803018C)] get; [param: In] [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803018C)] set; }
        [DispId(0x6803018B)]
        bool BarraCriteriosAutoOcultar { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803018B)] get; [param: In] [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803018B)] set; }
        [DispId(0x6803018A)]
        float BarraCriteriosAltura { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803018A)] get; [param: In] [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803018A)] set; }
        /// <summary>
        /// BSTR property whose getter and setter are both FNonBrowsable.
        /// </summary>
        [DispId(0x68030189)]
        string BarraCriteriosInfoMsg { [MethodImpl(MethodImplOptions.InternalCall), TypeLibFunc((short) 0x400), DispId(0x68030189)] [return: MarshalAs(UnmanagedType.BStr)] get; [param: In, MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030189), TypeLibFunc((short) 0x400)] set; }
        [DispId(0x68030188)]
        bool AncorarAoForm { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030188)] get; [param: In] [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030188)] set; }
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301C4)]
        void PegaIcone([In] int iLinha, [In] short iColuna, [In, Out, MarshalAs(UnmanagedType.Struct)] ref object vKey, [In, Out] ref bool bPreDefinido);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030209)]
        void ExecutaBotaoLocalizar();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003020A)]
        void EscondeBarraCriterios();
        /// <summary>
        /// The items arrive as a VARIANT by value, so unlike the Ex overload any boxed value is
        /// marshaled without a fixed record type.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030215)]
        void SetaMenuPersonalizadoEx2([In, MarshalAs(UnmanagedType.Struct)] object oItens);
        /// <summary>
        /// The control goes by ref IDispatch; bEscondeListView is a plain bool by value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030254)]
        void SubstituiListView([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oControle, [In] bool bEscondeListView);
        [DispId(0x6803025E)]
        bool BarraCriteriosSemLocalizar { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803025E)] get; [param: In] [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803025E)] set; }
        [DispId(0x6803025D)]
        bool BotoesLaterais { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803025D)] get; [param: In] [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803025D)] set; }
        /// <summary>
        /// Returns a CItemMenuLista interface wrapper for the tool name; only a getter is declared.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030268)]
        [return: MarshalAs(UnmanagedType.Interface)]
        CItemMenuLista get_pItemMenu([In, MarshalAs(UnmanagedType.BStr)] string sToolName);
        [DispId(0x68030267)]
        PrCtrlBorderStyle BarraCriteriosBorderStyle { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030267)] get; [param: In] [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030267)] set; }
        [DispId(0x68030271)]
        bool ColumnHeadersVisible { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030271)] get; [param: In] [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030271)] set; }
        [DispId(0x6803027A)]
        bool BotoesFecharAjuda { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803027A)] get; [param: In] [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803027A)] set; }
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600302C4)]
        void AlteraTituloBotaoFechar([In, MarshalAs(UnmanagedType.BStr)] string sTitulo);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x680302CD)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        object get_BarraCriteriosSSTab();
        /// <summary>
        /// The setter takes the object by ref IDispatch, while the getter returns it as IDispatch.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x680302CD)]
        void set_BarraCriteriosSSTab([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object p0);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600302F2)]
        void HabilitaFmTabs();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003033E)]
        bool OrdenacaoAtualCrescente();
        /// <summary>
        /// Both optional VARIANT refs, aChaves and aIcones, become Type.Missing when omitted;
        /// iIndice is by value with default 0.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003034F)]
        void AdicionaItens3([In, Out] ref Array aElementos, [In, Out, Optional, MarshalAs(UnmanagedType.Struct)] ref object aChaves, [In, Out, Optional, MarshalAs(UnmanagedType.Struct)] ref object aIcones, [In] short iIndice = 0);
        /// <summary>
        /// Optional ref bool with explicit default false, unlike ListClear whose optional bool has
        /// no declared default.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030375)]
        void MenuCopiarPlanilha([In, Out, Optional, DefaultParameterValue(false)] ref bool bAcionaExcel);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600303C8)]
        void Finaliza();
        /// <summary>
        /// Returns a short, so only rows up to 32767 can be reported; iColuna defaults to 1 like
        /// the cell accessors.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x680303D1)]
        short get_GetRowIndex([In, MarshalAs(UnmanagedType.BStr)] string sValor, [In] short iColuna = 1);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x680303DA)]
        bool get_ForcarBotoesItensMenu();
        /// <summary>
        /// The setter comes after the getter for this pair; as with the others, its vtable position
        /// must stay as declared.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x680303DA)]
        void set_ForcarBotoesItensMenu([In, Out] ref bool p0);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030435)]
        void AtualizaResize();
        [DispId(0x68030436)]
        bool TotalizacaoAtiva { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030436)] get; [param: In] [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030436)] set; }
        /// <summary>
        /// Plain bool property with getter and setter; like every member it is the last slot in
        /// declaration order, so new members can only be added after it if the COM interface adds
        /// them in the same place.
        /// </summary>
        [DispId(0x68030437)]
        bool Dialogo { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030437)] get; [param: In] [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030437)] set; }
    }
}
