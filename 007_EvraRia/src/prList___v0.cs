/*
 * Declares _prList, a COM-imported interface through which managed code drives an external list
 * component that exposes rows, columns, per-item menu entries, status text and print settings. No
 * member has a managed body. The runtime forwards each call to the underlying COM object and
 * marshals every argument as a BSTR, VARIANT, IDispatch pointer, SAFEARRAY or plain value, as the
 * attributes direct. Properties appear either as C# properties or as get_/set_ method pairs that
 * share one DispId. The pairs are used wherever the setter takes its value by reference or the
 * property needs extra index arguments. The interface holds no state of its own, so calls see each
 * other's effects only through the component behind it.
 */
namespace EvraRia
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// ComImport with this Guid binds the interface to the COM interface with that IID, so casting
    /// a COM object to _prList succeeds only if the object answers QueryInterface for it; otherwise
    /// the cast throws InvalidCastException. No InterfaceType attribute is given, so the runtime
    /// treats the interface as dual and makes early-bound calls through vtable slots in declaration
    /// order. Members must therefore not be reordered, inserted or removed, while the DispIds serve
    /// late-bound IDispatch callers. TypeLibType 0x10 is TypeLibTypeFlags.FHidden, which only hides
    /// the type in browsers.
    /// </summary>
    [ComImport, Guid("4FD213A9-3472-11D7-ADFC-0040A70482AC"), TypeLibType((short) 0x10)]
    public interface _prList
    {
        /// <summary>
        /// A plain C# property. Its setter receives the value by value ([In]), unlike the get_/set_
        /// pairs below whose setters take a ref argument.
        /// </summary>
        [DispId(0x40030000)]
        bool CancelaImpressao { [DispId(0x40030000), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; [DispId(0x40030000), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [param: In] set; }
        /// <summary>
        /// DispId -552 is the standard DISPID_ABOUTBOX, the id that containers look up to offer an
        /// About command.
        /// </summary>
        [DispId(-552), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void About();
        /// <summary>
        /// None of the members uses PreserveSig. A failing HRESULT from the component therefore
        /// surfaces as a managed exception, usually COMException, and each declared return value is
        /// the COM [out, retval] parameter rather than the HRESULT.
        /// </summary>
        [DispId(0x60030033), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void Refresh();
        /// <summary>
        /// The getter and setter share DispId 0x68030031, so late-bound callers see a single
        /// PodeCopiar property, while early-bound C# code has to call the two methods.
        /// </summary>
        [DispId(0x68030031), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName]
        bool get_PodeCopiar();
        /// <summary>
        /// The setter takes the bool by reference, which a C# property setter cannot do, and this
        /// is why the pair is written as methods. Because the interface is ComImport, C# lets
        /// callers drop the ref keyword and pass a value; the compiler then passes a temporary, and
        /// anything the component writes back into it is lost.
        /// </summary>
        [DispId(0x68030031), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName]
        void set_PodeCopiar([In, Out] ref bool p0);
        [DispId(0x68030030)]
        bool MultiSelect { [DispId(0x68030030), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; [DispId(0x68030030), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [param: In] set; }
        [DispId(0x6803002F)]
        PrTipoMenuLista TipoMenu { [DispId(0x6803002F), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; [DispId(0x6803002F), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [param: In] set; }
        [DispId(0x6803002E)]
        PrTipoMenuLista TipoMenuComPersonalizado { [DispId(0x6803002E), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; [DispId(0x6803002E), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [param: In] set; }
        /// <summary>
        /// IndexerName turns this string-keyed indexer into the property ItemMenuCaption seen by
        /// COM. C# code uses it as list[sToolName] to read or write the caption as a BSTR. The same
        /// sToolName key is taken by the ItemMenuEnabled, ItemMenuSemPermissao, ItemMenuVisible and
        /// ItemMenuChecked pairs and by get_pItemMenu.
        /// </summary>
        [IndexerName("ItemMenuCaption"), DispId(0x6803002C)]
        string this[[In, MarshalAs(UnmanagedType.BStr)] string sToolName] { [DispId(0x6803002C), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [return: MarshalAs(UnmanagedType.BStr)] get; [DispId(0x6803002C), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }
        /// <summary>
        /// C# allows only one named indexer per type, so this second string-indexed property is
        /// declared as a method pair. TypeLibFunc 0x400 is TypeLibFuncFlags.FNonBrowsable, which
        /// hides the member from property browsers and does not change how it is called.
        /// </summary>
        [DispId(0x6803002B), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, TypeLibFunc((short) 0x400)]
        bool get_ItemMenuEnabled([In, MarshalAs(UnmanagedType.BStr)] string sToolName);
        /// <summary>
        /// The new value comes last and is passed by value, after the sToolName key; this is the
        /// layout used by every indexed setter in the interface.
        /// </summary>
        [DispId(0x6803002B), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, TypeLibFunc((short) 0x400)]
        void set_ItemMenuEnabled([In, MarshalAs(UnmanagedType.BStr)] string sToolName, [In] bool p1);
        [DispId(0x6803002A), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName]
        bool get_ItemMenuSemPermissao([In, MarshalAs(UnmanagedType.BStr)] string sToolName);
        [DispId(0x6803002A), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName]
        void set_ItemMenuSemPermissao([In, MarshalAs(UnmanagedType.BStr)] string sToolName, [In] bool p1);
        [DispId(0x68030029), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, TypeLibFunc((short) 0x400)]
        bool get_ItemMenuVisible([In, MarshalAs(UnmanagedType.BStr)] string sToolName);
        [DispId(0x68030029), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, TypeLibFunc((short) 0x400)]
        void set_ItemMenuVisible([In, MarshalAs(UnmanagedType.BStr)] string sToolName, [In] bool p1);
        /// <summary>
        /// The value crosses as an IDispatch pointer, so any managed object assigned here must be
        /// exposed to COM with IDispatch support.
        /// </summary>
        [DispId(0x68030028)]
        object SmallIcons { [DispId(0x68030028), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [return: MarshalAs(UnmanagedType.IDispatch)] get; [DispId(0x68030028), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [param: In, MarshalAs(UnmanagedType.IDispatch)] set; }
        /// <summary>
        /// oBand is an [In, Out] IDispatch reference, so the component may hand back a different
        /// object, and the caller's variable then receives it.
        /// </summary>
        [DispId(0x60030034), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SetaMenuPersonalizadoPorBand([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oBand);
        /// <summary>
        /// The array is marshaled with default System.Array rules, unlike SetaMenuPersonalizado
        /// below, which fixes the element type of the SAFEARRAY.
        /// </summary>
        [DispId(0x60030035), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SetaMenuPersonalizadoPorArray([In, Out] ref Array vMenu);
        /// <summary>
        /// The SAFEARRAY is declared as VT_RECORD with PrItemMenuLista as the record type, so the
        /// managed array must hold PrItemMenuLista values, which are marshaled field by field as
        /// records. SetaMenuPersonalizadoEx does the same with PrItemMenuListaEx, and
        /// SetaMenuPersonalizadoEx2 takes a single VARIANT instead.
        /// </summary>
        [DispId(0x60030036), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SetaMenuPersonalizado([In, Out, MarshalAs(UnmanagedType.SafeArray, SafeArraySubType=VarEnum.VT_RECORD, SafeArrayUserDefinedSubType=typeof(PrItemMenuLista))] ref Array vMenu);
        /// <summary>
        /// The menu object goes in and out as an IDispatch reference, while the caption is an
        /// input-only BSTR.
        /// </summary>
        [DispId(0x60030039), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void AdicionaMenuNaAplicacao([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oMenuAplicacao, [In, MarshalAs(UnmanagedType.BStr)] string sCaption);
        [DispId(0x6003003A), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void EscondeMenuNaAplicacao();
        [DispId(0x6003003B), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void MostraMenuNaAplicacao();
        /// <summary>
        /// Both counts come back as 32-bit ints, the return value being the COM retval.
        /// </summary>
        [DispId(0x6003003C), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        int ContaItensChecados();
        [DispId(0x6003003D), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        int ContaItensSelecionados();
        /// <summary>
        /// The bool result is returned separately from the indices. Because iIndices is passed by
        /// reference, the component can replace the SAFEARRAY entirely, and the marshaler then
        /// stores a new managed Array in the caller's variable.
        /// </summary>
        [DispId(0x6003003E), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool RetornaIndicesSelecionados([In, Out] ref Array iIndices);
        [DispId(0x68030027)]
        bool NaoSelecionar { [DispId(0x68030027), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; [DispId(0x68030027), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [param: In] set; }
        /// <summary>
        /// Here set_ precedes get_, the reverse of PodeCopiar. Since calls bind by vtable slot,
        /// each pair must keep the order written, whichever it is.
        /// </summary>
        [DispId(0x68030026), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, TypeLibFunc((short) 0x400)]
        void set_EnabledAtualizaStatus([In, Out] ref bool p0);
        [DispId(0x68030026), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, TypeLibFunc((short) 0x400)]
        bool get_EnabledAtualizaStatus();
        /// <summary>
        /// The caption is passed as a ref string and marshaled as a BSTR in both directions;
        /// get_BotaoCaption returns a newly marshaled managed string.
        /// </summary>
        [DispId(0x68030025), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName]
        void set_BotaoCaption([In, Out, MarshalAs(UnmanagedType.BStr)] ref string p0);
        [DispId(0x68030025), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_BotaoCaption();
        [DispId(0x68030024), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName]
        void set_BotaoVisivel([In, Out] ref bool p0);
        [DispId(0x68030024), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName]
        bool get_BotaoVisivel();
        [DispId(0x68030023), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName]
        void set_BotaoEnabled([In, Out] ref bool p0);
        [DispId(0x68030023), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName]
        bool get_BotaoEnabled();
        [DispId(0x68030022), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName]
        void set_BotaoEliminar([In, Out] ref bool p0);
        [DispId(0x68030022), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName]
        bool get_BotaoEliminar();
        [DispId(0x68030021), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName]
        void set_ContadorSingular([In, Out, MarshalAs(UnmanagedType.BStr)] ref string p0);
        [DispId(0x68030021), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_ContadorSingular();
        [DispId(0x68030020), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName]
        void set_ContadorPlural([In, Out, MarshalAs(UnmanagedType.BStr)] ref string p0);
        [DispId(0x68030020), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_ContadorPlural();
        /// <summary>
        /// Only a getter is declared, so C# code cannot assign ColunaCount or ListCount; both are
        /// non-browsable ints.
        /// </summary>
        [DispId(0x6803001F)]
        int ColunaCount { [DispId(0x6803001F), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc((short) 0x400)] get; }
        [DispId(0x6803001E)]
        int ListCount { [DispId(0x6803001E), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc((short) 0x400)] get; }
        [DispId(0x6803001D), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName]
        void set_OrdenaPorColuna([In, Out] ref bool p0);
        [DispId(0x6803001D), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName]
        bool get_OrdenaPorColuna();
        [DispId(0x6803001C), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName]
        void set_SelecaoPorLinha([In, Out] ref bool p0);
        [DispId(0x6803001C), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName]
        bool get_SelecaoPorLinha();
        [DispId(0x6803001B)]
        bool QuebraColunasImpressao { [DispId(0x6803001B), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; [DispId(0x6803001B), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [param: In] set; }
        [DispId(0x6803001A), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName]
        void set_GridLines([In, Out] ref bool p0);
        [DispId(0x6803001A), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName]
        bool get_GridLines();
        [DispId(0x68030019), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName]
        void set_CheckBox([In, Out] ref bool p0);
        [DispId(0x68030019), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName]
        bool get_CheckBox();
        /// <summary>
        /// Indexed by an int row number, this bool pair needs extra arguments, so it cannot be a C#
        /// property. The value is passed by value as the last argument.
        /// </summary>
        [DispId(0x68030018), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, TypeLibFunc((short) 0x400)]
        void set_Check([In] int iIndex, [In] bool p1);
        [DispId(0x68030018), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, TypeLibFunc((short) 0x400)]
        bool get_Check([In] int iIndex);
        /// <summary>
        /// Column flags are indexed by int here, while several other members address columns with a
        /// short.
        /// </summary>
        [DispId(0x68030017), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, TypeLibFunc((short) 0x400)]
        void set_ColunaVisivel([In] int iIndex, [In] bool p1);
        [DispId(0x68030017), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, TypeLibFunc((short) 0x400)]
        bool get_ColunaVisivel([In] int iIndex);
        [DispId(0x68030016), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName]
        void set_ColunaPodeOrdenar([In] int iIndex, [In] bool p1);
        [DispId(0x68030016), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName]
        bool get_ColunaPodeOrdenar([In] int iIndex);
        /// <summary>
        /// The list is passed by reference as a SAFEARRAY, so the component can both read it and
        /// replace it.
        /// </summary>
        [DispId(0x6003003F), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void CheckList([In, Out] ref Array sLista);
        [DispId(0x68030015), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName]
        void set_InfoStatus([In, Out, MarshalAs(UnmanagedType.BStr)] ref string p0);
        [DispId(0x68030015), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_InfoStatus();
        [DispId(0x68030014), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName]
        void set_StatusBarVisible([In, Out] ref bool p0);
        [DispId(0x68030014), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName]
        bool get_StatusBarVisible();
        /// <summary>
        /// The setter takes the int by reference, and the same omit-ref rule as the other ref
        /// setters applies.
        /// </summary>
        [DispId(0x68030013), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, TypeLibFunc((short) 0x400)]
        void set_ItemSelecionado([In, Out] ref int p0);
        [DispId(0x68030013), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, TypeLibFunc((short) 0x400)]
        int get_ItemSelecionado();
        /// <summary>
        /// iColuna is optional with a default of short 1, but it sits between the row and the
        /// required value. C# callers can skip it only with a named argument: set_ListItemTag(5,
        /// p2: tag) writes column 1 of row 5. The tag travels as a VARIANT, so it must be a value
        /// the marshaler can convert to one, or the call fails.
        /// </summary>
        [DispId(0x68030012), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName]
        void set_ListItemTag([In] int iLinha, [In, Optional, DefaultParameterValue((short) 1)] short iColuna, [In, MarshalAs(UnmanagedType.Struct)] object p2);
        /// <summary>
        /// get_ListItemTag(r) behaves exactly like get_ListItemTag(r, 1). The VARIANT result comes
        /// back as an object, which may be a boxed primitive, a string, a COM object, or null for
        /// VT_EMPTY.
        /// </summary>
        [DispId(0x68030012), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName]
        [return: MarshalAs(UnmanagedType.Struct)]
        object get_ListItemTag([In] int iLinha, [In] short iColuna = 1);
        /// <summary>
        /// Same layout as ListItemTag, but the value is a BSTR. Rows are int and columns short, so
        /// a column index must lie within -32768..32767.
        /// </summary>
        [DispId(0x68030011), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, TypeLibFunc((short) 0x400)]
        void set_ListItem([In] int iLinha, [In, Optional, DefaultParameterValue((short) 1)] short iColuna, [In, MarshalAs(UnmanagedType.BStr)] string p2);
        [DispId(0x68030011), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, TypeLibFunc((short) 0x400)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_ListItem([In] int iLinha, [In] short iColuna = 1);
        /// <summary>
        /// Only the column is given, defaulting to 1, and the value comes last;
        /// set_ListSelected(p1: "x") writes column 1.
        /// </summary>
        [DispId(0x68030010), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, TypeLibFunc((short) 0x400)]
        void set_ListSelected([In, Optional, DefaultParameterValue((short) 1)] short iColuna, [In, MarshalAs(UnmanagedType.BStr)] string p1);
        [DispId(0x68030010), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, TypeLibFunc((short) 0x400)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_ListSelected([In] short iColuna = 1);
        /// <summary>
        /// The row and the column both travel as VARIANTs, so the caller may pass any
        /// Automation-compatible value and the component decides how to read it. This differs from
        /// get_ListItem, whose typed int and short parameters accept numbers only.
        /// </summary>
        [DispId(0x6803000F), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_ItemPorColuna([In, MarshalAs(UnmanagedType.Struct)] object vIndex, [In, MarshalAs(UnmanagedType.Struct)] object vColuna);
        [DispId(0x6803000F), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName]
        void set_ItemPorColuna([In, MarshalAs(UnmanagedType.Struct)] object vIndex, [In, MarshalAs(UnmanagedType.Struct)] object vColuna, [In, MarshalAs(UnmanagedType.BStr)] string p2);
        /// <summary>
        /// The column is a VARIANT, so the caller may pass any value the marshaler can convert, and
        /// the component decides how to interpret it.
        /// </summary>
        [DispId(0x6803000E), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_SelectedByColumn([In, MarshalAs(UnmanagedType.Struct)] object vColuna);
        [DispId(0x6803000E), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName]
        void set_SelectedByColumn([In, MarshalAs(UnmanagedType.Struct)] object vColuna, [In, MarshalAs(UnmanagedType.BStr)] string p1);
        /// <summary>
        /// ComAliasName only records the OLE_COLOR type in metadata; at run time the value is a
        /// plain uint in 0x00BBGGRR layout. Pure red is therefore 0x000000FF and pure blue
        /// 0x00FF0000. A value with the high bit 0x80000000 set names a system color by index
        /// instead of giving RGB.
        /// </summary>
        [DispId(0x6803000D), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName]
        [return: ComAliasName("stdole.OLE_COLOR")]
        uint get_BackColor();
        /// <summary>
        /// The color setter takes a ref uint, unlike set_ListItemForeColor, which takes the color
        /// by value.
        /// </summary>
        [DispId(0x6803000D), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName]
        void set_BackColor([In, Out, ComAliasName("stdole.OLE_COLOR")] ref uint p0);
        [DispId(0x6803000C), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName]
        [return: ComAliasName("stdole.OLE_COLOR")]
        uint get_ForeColor();
        [DispId(0x6803000C), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName]
        void set_ForeColor([In, Out, ComAliasName("stdole.OLE_COLOR")] ref uint p0);
        /// <summary>
        /// The font is exchanged as a stdole.StdFont interface pointer, marshaled as Interface in
        /// both directions.
        /// </summary>
        [DispId(0x6803000B)]
        stdole.StdFont Font { [DispId(0x6803000B), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [return: MarshalAs(UnmanagedType.Interface)] get; [DispId(0x6803000B), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [param: In, MarshalAs(UnmanagedType.Interface)] set; }
        /// <summary>
        /// The index is a short, so only values up to 32767 can be passed here, although rows are
        /// int in get_ListItem, PosicionaListaNoItem and SetBoldLinha.
        /// </summary>
        [DispId(0x60030040), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void ListRemove([In] short iIndex);
        [DispId(0x60030041), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void AtualizaStatus();
        [DispId(0x60030042), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void AtualizaColunas();
        /// <summary>
        /// iIndice is an optional ref short defaulting to 0. When a caller omits it, the compiler
        /// passes a temporary holding 0, and any value the component writes back is discarded.
        /// </summary>
        [DispId(0x60030043), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void AdicionaItens([In, Out] ref Array sElementos, [In, Out, Optional, DefaultParameterValue((short) 0)] ref short iIndice);
        /// <summary>
        /// A row index and an array of values go in; the bool result is the retval, and the array
        /// can be replaced by the component.
        /// </summary>
        [DispId(0x60030044), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool AlteraItens([In] int iIndex, [In, Out] ref Array sElementos);
        /// <summary>
        /// Every parameter is optional. If iInd is left out, it is sent as a boxed short -1. The
        /// object parameters without a default are sent as Type.Missing, which reaches COM as a
        /// missing-argument VARIANT. The two ref bools default to true. For example,
        /// ColunaAdiciona(sText: "Nome", iWidth: 1200) sends iInd -1, the text and the width,
        /// leaves the key, alignment and tag missing, and sets both flags to true.
        /// </summary>
        [DispId(0x60030045), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void ColunaAdiciona([In, Optional, DefaultParameterValue((short) (-1)), MarshalAs(UnmanagedType.Struct)] object iInd, [In, Optional, MarshalAs(UnmanagedType.Struct)] object sKey, [In, Optional, MarshalAs(UnmanagedType.Struct)] object sText, [In, Optional, MarshalAs(UnmanagedType.Struct)] object iWidth, [In, Optional, MarshalAs(UnmanagedType.Struct)] object iAlign, [In, Optional, MarshalAs(UnmanagedType.Struct)] object sTAG, [In, Out, Optional, DefaultParameterValue(true)] ref bool bVisivel, [In, Out, Optional, DefaultParameterValue(true)] ref bool bPodeOrdenar);
        /// <summary>
        /// iInd is required here. bVisivel is passed by value, whereas in ColunaAdiciona it is a
        /// ref; code moving between the two calls must respect each signature.
        /// </summary>
        [DispId(0x60030046), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void ColunaAltera([In, MarshalAs(UnmanagedType.Struct)] object iInd, [In, Optional, MarshalAs(UnmanagedType.Struct)] object sKey, [In, Optional, MarshalAs(UnmanagedType.Struct)] object sText, [In, Optional, MarshalAs(UnmanagedType.Struct)] object iWidth, [In, Optional, MarshalAs(UnmanagedType.Struct)] object iAlign, [In, Optional, MarshalAs(UnmanagedType.Struct)] object sTAG, [In, Optional, DefaultParameterValue(true)] bool bVisivel, [In, Out, Optional, DefaultParameterValue(true)] ref bool bPodeOrdenar);
        /// <summary>
        /// The ref VARIANT parameters let the component write values back into the caller's
        /// variables. To receive a value, pass a variable; an omitted argument becomes a temporary
        /// whose result is lost. bVisivel has no DefaultParameterValue, so if omitted it is sent as
        /// false, while bPodeOrdenar is sent as true.
        /// </summary>
        [DispId(0x60030047), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void ColunaInfo([In, MarshalAs(UnmanagedType.Struct)] object iInd, [In, Out, Optional, MarshalAs(UnmanagedType.Struct)] ref object sKey, [In, Out, Optional, MarshalAs(UnmanagedType.Struct)] ref object sText, [In, Out, Optional, MarshalAs(UnmanagedType.Struct)] ref object iWidth, [In, Out, Optional, MarshalAs(UnmanagedType.Struct)] ref object iAlign, [In, Out, Optional, MarshalAs(UnmanagedType.Struct)] ref object sTAG, [In, Out, Optional] ref bool bVisivel, [In, Out, Optional, DefaultParameterValue(true)] ref bool bPodeOrdenar);
        /// <summary>
        /// bAscendente is an optional ref VARIANT. If omitted, it reaches the component as a
        /// missing argument rather than as true or false.
        /// </summary>
        [DispId(0x60030048), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void OrdenarColuna([In] short iIndex, [In, Out, Optional, MarshalAs(UnmanagedType.Struct)] ref object bAscendente);
        [DispId(0x60030049), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void ColunaOrdena([In] short iIndex);
        [DispId(0x6003004A), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void ColunaRemove([In, MarshalAs(UnmanagedType.Struct)] object iInd);
        /// <summary>
        /// The optional ref bool has no default value, so ListClear() sends false.
        /// </summary>
        [DispId(0x6003004B), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void ListClear([In, Out, Optional] ref bool bBotaoEnabled);
        [DispId(0x60030059), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void CopiarComotexto();
        [DispId(0x6003005A), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void CopiarComoPlanilha();
        [DispId(0x6803000A), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName]
        void set_BotaoImprimirVisivel([In, Out] ref bool p0);
        [DispId(0x6803000A), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName]
        bool get_BotaoImprimirVisivel();
        [DispId(0x68030009), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName]
        void set_BotaoImprimirEnabled([In, Out] ref bool p0);
        [DispId(0x68030009), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName]
        bool get_BotaoImprimirEnabled();
        /// <summary>
        /// The limit is exchanged as a ref int.
        /// </summary>
        [DispId(0x68030008), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName]
        void set_NumeroMaximoLinhas([In, Out] ref int p0);
        [DispId(0x68030008), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName]
        int get_NumeroMaximoLinhas();
        [DispId(0x6003006A), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SetaClasseGeral([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object Geral);
        [DispId(0x6003006B), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SetaFimDeConsulta();
        [DispId(0x68030007), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName]
        void set_CabecalhoImpressao([In, Out, MarshalAs(UnmanagedType.BStr)] ref string p0);
        [DispId(0x68030007), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_CabecalhoImpressao();
        [DispId(0x68030006), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName]
        void set_CabecalhoCriterio([In, Out, MarshalAs(UnmanagedType.BStr)] ref string p0);
        [DispId(0x68030006), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_CabecalhoCriterio();
        /// <summary>
        /// The value is a 16-bit short, both when set by reference and when read back.
        /// </summary>
        [DispId(0x68030005), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName]
        void set_CaracteresPorLinha([In, Out] ref short p0);
        [DispId(0x68030005), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName]
        short get_CaracteresPorLinha();
        [DispId(0x6003006C), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void BotaoImprimir();
        /// <summary>
        /// The enum is marshaled as its underlying integer, and the setter takes it by reference.
        /// </summary>
        [DispId(0x68030004), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName]
        void set_SaidaImpressao([In, Out] ref enumSaidaImpressao p0);
        [DispId(0x68030004), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName]
        enumSaidaImpressao get_SaidaImpressao();
        [DispId(0x6003006F), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void PosicionaListaNoItem([In] int iIndex);
        [DispId(0x60030070), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void PosicionaListaNoItemSelecionado();
        [DispId(0x68030003)]
        bool Enabled { [DispId(0x68030003), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; [DispId(0x68030003), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [param: In] set; }
        /// <summary>
        /// Unlike ListItem, both the row and the column are required here. The color follows the
        /// OLE_COLOR layout described for get_BackColor.
        /// </summary>
        [DispId(0x68030002), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName]
        [return: ComAliasName("stdole.OLE_COLOR")]
        uint get_ListItemForeColor([In] int iLinha, [In] short iColuna);
        [DispId(0x68030002), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName]
        void set_ListItemForeColor([In] int iLinha, [In] short iColuna, [In, ComAliasName("stdole.OLE_COLOR")] uint p2);
        /// <summary>
        /// Only a row and a color are taken, with no column, and the color is passed by value.
        /// </summary>
        [DispId(0x60030071), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SetForeColorLinha([In] int iLinha, [In, ComAliasName("stdole.OLE_COLOR")] uint vColor);
        [DispId(0x68030001), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName]
        bool get_ListItemBold([In] int iLinha, [In] short iColuna);
        [DispId(0x68030001), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName]
        void set_ListItemBold([In] int iLinha, [In] short iColuna, [In] bool p2);
        /// <summary>
        /// Applies a bool to a whole row, given by an int index.
        /// </summary>
        [DispId(0x60030072), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SetBoldLinha([In] int iLinha, [In] bool bValor);
        [DispId(0x68030000)]
        enumBotoesMovimentoItens BotoesMovimentoItens { [DispId(0x68030000), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; [DispId(0x68030000), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [param: In] set; }
        [DispId(0x60030075), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void EscondeJanelaProcuraLista();
        /// <summary>
        /// The icon key is a VARIANT, so any Automation-compatible value can be passed.
        /// SetaIconePreDefinido instead takes a value of the enumIconesPreDefinidosPRList enum.
        /// </summary>
        [DispId(0x60030076), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SetaIcone([In] int iLinha, [In] short iColuna, [In, MarshalAs(UnmanagedType.Struct)] object vKey);
        [DispId(0x60030077), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SetaIconePreDefinido([In] int iLinha, [In] short iColuna, [In] enumIconesPreDefinidosPRList iIcone);
        /// <summary>
        /// The C# default values are compiled into each calling assembly, so changing them here has
        /// no effect until callers are recompiled. SelecionarItem(v) sends column 0, false, false
        /// and starting item 0; note that the column default is 0 here but 1 in get_ListItem.
        /// </summary>
        [DispId(0x60030078), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        int SelecionarItem([In, MarshalAs(UnmanagedType.Struct)] object vProcurarConteudo, [In] short iColuna = 0, [In] bool bDiferenciarMaiuscMinusc = false, [In] bool bProcurarConteudoInteiro = false, [In] int iApartirItem = 0);
        [DispId(0x60030079), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void ListaItensMenuImmediate();
        /// <summary>
        /// A read-only IDispatch reference with no setter declared.
        /// </summary>
        [DispId(0x6803007A)]
        object pMenuLista { [DispId(0x6803007A), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [return: MarshalAs(UnmanagedType.IDispatch)] get; }
        [DispId(0x6803007D), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_ColunaHistorico([In] int iIndex);
        [DispId(0x6803007D), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName]
        void set_ColunaHistorico([In] int iIndex, [In, MarshalAs(UnmanagedType.BStr)] string p1);
        /// <summary>
        /// hWnd is read-only and comes back as a boxed VARIANT; its run-time type depends on what
        /// the component stores in it.
        /// </summary>
        [DispId(0x68030081)]
        object hWnd { [DispId(0x68030081), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [return: MarshalAs(UnmanagedType.Struct)] get; }
        [DispId(0x68030080), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName]
        short get_MousePointer();
        /// <summary>
        /// MousePointer is a 16-bit value, set by reference.
        /// </summary>
        [DispId(0x68030080), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName]
        void set_MousePointer([In, Out] ref short p0);
        [DispId(0x68030084), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName]
        bool get_ItemMenuChecked([In, MarshalAs(UnmanagedType.BStr)] string sToolName);
        [DispId(0x68030084), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName]
        void set_ItemMenuChecked([In, MarshalAs(UnmanagedType.BStr)] string sToolName, [In] bool p1);
        /// <summary>
        /// The coordinates are single-precision floats, and the result is an int.
        /// </summary>
        [DispId(0x600300AB), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        int HitTest([In] float x, [In] float Y);
        /// <summary>
        /// oObjImpressao is an in/out IDispatch reference, so the component can return an object
        /// through it. bSomenteSelecionados defaults to false.
        /// </summary>
        [DispId(0x600300D1), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool ObterImpressao([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oObjImpressao, [In] bool bSomenteSelecionados = false);
        /// <summary>
        /// The search text is a BSTR, with column 0 and both flags false by default. The int result
        /// is the retval.
        /// </summary>
        [DispId(0x60030100), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        int SelecionarAgrupando([In, MarshalAs(UnmanagedType.BStr)] string sTexto, [In] short iColuna = 0, [In] bool bDifMaiuscMinusc = false, [In] bool bPalavraInteira = false);
        [DispId(0x6003010E), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SelecionarByKey([In, MarshalAs(UnmanagedType.Struct)] object Index);
        /// <summary>
        /// Only a getter is declared. Index is a VARIANT and the column defaults to 1, so
        /// get_Item(k) equals get_Item(k, 1).
        /// </summary>
        [DispId(0x68030109), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_Item([In, MarshalAs(UnmanagedType.Struct)] object Index, [In] short iColuna = 1);
        [DispId(0x6003010F), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void ListRemoveSelecionados();
        /// <summary>
        /// aChaves is an optional ref VARIANT, sent as missing when left out. iIndice here is a
        /// by-value short defaulting to 0, unlike the ref short in AdicionaItens.
        /// </summary>
        [DispId(0x60030110), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void AdicionaItens2([In, Out] ref Array aElementos, [In, Out, Optional, MarshalAs(UnmanagedType.Struct)] ref object aChaves, [In] short iIndice = 0);
        /// <summary>
        /// Maps a column name, passed as a BSTR, to a short index.
        /// </summary>
        [DispId(0x68030108), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName]
        short get_GetColumnIndex([In, MarshalAs(UnmanagedType.BStr)] string sColuna);
        /// <summary>
        /// The SAFEARRAY is typed as VT_RECORD of PrItemMenuListaEx, so the managed array must hold
        /// that struct type rather than PrItemMenuLista.
        /// </summary>
        [DispId(0x6003011A), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SetaMenuPersonalizadoEx([In, Out, MarshalAs(UnmanagedType.SafeArray, SafeArraySubType=VarEnum.VT_RECORD, SafeArrayUserDefinedSubType=typeof(PrItemMenuListaEx))] ref Array vMenu);
        [DispId(0x60030145), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void AjustaTamanhoColunas();
        [DispId(0x6803014D)]
        bool ShowInfoMouse { [DispId(0x6803014D), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; [DispId(0x6803014D), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [param: In] set; }
        /// <summary>
        /// The first four parameters match SelecionarAgrupando, and bConsideraAcentos is added
        /// last. A positional call such as ("a", 2, true) therefore behaves the same under either
        /// name, with the new flag false.
        /// </summary>
        [DispId(0x6003017E), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        int SelecionarAgrupando2([In, MarshalAs(UnmanagedType.BStr)] string sTexto, [In] short iColuna = 0, [In] bool bDifMaiuscMinusc = false, [In] bool bPalavraInteira = false, [In] bool bConsideraAcentos = false);
        /// <summary>
        /// bConsideraAcentos comes before iApartirItem, unlike in SelecionarItem. A positional call
        /// SelecionarItem(v, 1, false, false, 10) renamed to SelecionarItem2 would pass 10 to a
        /// bool and fail to compile, so callers need iApartirItem: 10 as a named argument. The
        /// result is also a VARIANT instead of an int.
        /// </summary>
        [DispId(0x6003017F), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object SelecionarItem2([In, MarshalAs(UnmanagedType.Struct)] object vProcurarConteudo, [In] short iColuna = 0, [In] bool bDiferenciarMaiuscMinusc = false, [In] bool bProcurarConteudoInteiro = false, [In] bool bConsideraAcentos = false, [In] int iApartirItem = 0);
        [DispId(0x6803018C)]
        bool BarraCriteriosAtiva { [DispId(0x6803018C), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; [DispId(0x6803018C), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [param: In] set; }
        [DispId(0x6803018B)]
        bool BarraCriteriosAutoOcultar { [DispId(0x6803018B), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; [DispId(0x6803018B), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [param: In] set; }
        /// <summary>
        /// The height is a single-precision float property.
        /// </summary>
        [DispId(0x6803018A)]
        float BarraCriteriosAltura { [DispId(0x6803018A), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; [DispId(0x6803018A), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [param: In] set; }
        /// <summary>
        /// A non-browsable string property, marshaled as a BSTR in both directions.
        /// </summary>
        [DispId(0x68030189)]
        string BarraCriteriosInfoMsg { [DispId(0x68030189), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc((short) 0x400)] [return: MarshalAs(UnmanagedType.BStr)] get; [DispId(0x68030189), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc((short) 0x400)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }
        [DispId(0x68030188)]
        bool AncorarAoForm { [DispId(0x68030188), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; [DispId(0x68030188), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [param: In] set; }
        /// <summary>
        /// vKey and bPreDefinido are both [In, Out] refs. The caller must pass variables to receive
        /// what the component writes for the given row and column.
        /// </summary>
        [DispId(0x600301C4), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void PegaIcone([In] int iLinha, [In] short iColuna, [In, Out, MarshalAs(UnmanagedType.Struct)] ref object vKey, [In, Out] ref bool bPreDefinido);
        [DispId(0x60030209), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void ExecutaBotaoLocalizar();
        [DispId(0x6003020A), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void EscondeBarraCriterios();
        [DispId(0x60030215), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SetaMenuPersonalizadoEx2([In, MarshalAs(UnmanagedType.Struct)] object oItens);
        /// <summary>
        /// The control goes in and out as an IDispatch reference, and the bool is passed by value.
        /// </summary>
        [DispId(0x60030254), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SubstituiListView([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oControle, [In] bool bEscondeListView);
        [DispId(0x6803025E)]
        bool BarraCriteriosSemLocalizar { [DispId(0x6803025E), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; [DispId(0x6803025E), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [param: In] set; }
        [DispId(0x6803025D)]
        bool BotoesLaterais { [DispId(0x6803025D), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; [DispId(0x6803025D), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [param: In] set; }
        /// <summary>
        /// The result is marshaled as an interface, so C# receives a CItemMenuLista
        /// runtime-callable wrapper keyed by the same sToolName as the other ItemMenu members.
        /// </summary>
        [DispId(0x68030268), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName]
        [return: MarshalAs(UnmanagedType.Interface)]
        CItemMenuLista get_pItemMenu([In, MarshalAs(UnmanagedType.BStr)] string sToolName);
        [DispId(0x68030267)]
        PrCtrlBorderStyle BarraCriteriosBorderStyle { [DispId(0x68030267), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; [DispId(0x68030267), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [param: In] set; }
        [DispId(0x68030271)]
        bool ColumnHeadersVisible { [DispId(0x68030271), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; [DispId(0x68030271), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [param: In] set; }
        [DispId(0x6803027A)]
        bool BotoesFecharAjuda { [DispId(0x6803027A), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; [DispId(0x6803027A), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [param: In] set; }
        [DispId(0x600302C4), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void AlteraTituloBotaoFechar([In, MarshalAs(UnmanagedType.BStr)] string sTitulo);
        /// <summary>
        /// The getter precedes the setter for this pair, and the setter takes an in/out IDispatch
        /// reference.
        /// </summary>
        [DispId(0x680302CD), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        object get_BarraCriteriosSSTab();
        [DispId(0x680302CD), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName]
        void set_BarraCriteriosSSTab([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object p0);
        [DispId(0x600302F2), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void HabilitaFmTabs();
        [DispId(0x6003033E), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool OrdenacaoAtualCrescente();
        /// <summary>
        /// Same as AdicionaItens2, with an extra optional ref VARIANT aIcones inserted before
        /// iIndice. Positional calls that pass iIndice must move it to the fourth place or name it.
        /// </summary>
        [DispId(0x6003034F), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void AdicionaItens3([In, Out] ref Array aElementos, [In, Out, Optional, MarshalAs(UnmanagedType.Struct)] ref object aChaves, [In, Out, Optional, MarshalAs(UnmanagedType.Struct)] ref object aIcones, [In] short iIndice = 0);
        /// <summary>
        /// The optional ref bool defaults to false, so MenuCopiarPlanilha() sends false.
        /// </summary>
        [DispId(0x60030375), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void MenuCopiarPlanilha([In, Out, Optional, DefaultParameterValue(false)] ref bool bAcionaExcel);
        [DispId(0x600303C8), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void Finaliza();
        /// <summary>
        /// The row index comes back as a short, while the column defaults to 1.
        /// </summary>
        [DispId(0x680303D1), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName]
        short get_GetRowIndex([In, MarshalAs(UnmanagedType.BStr)] string sValor, [In] short iColuna = 1);
        /// <summary>
        /// Here the getter again precedes the setter, and the setter takes the value by reference.
        /// </summary>
        [DispId(0x680303DA), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName]
        bool get_ForcarBotoesItensMenu();
        [DispId(0x680303DA), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName]
        void set_ForcarBotoesItensMenu([In, Out] ref bool p0);
        [DispId(0x60030435), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void AtualizaResize();
        /// <summary>
        /// TotalizacaoAtiva and Dialogo occupy the last two vtable slots, so they must remain after
        /// every other member.
        /// </summary>
        [DispId(0x68030436)]
        bool TotalizacaoAtiva { [DispId(0x68030436), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; [DispId(0x68030436), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [param: In] set; }
        [DispId(0x68030437)]
        bool Dialogo { [DispId(0x68030437), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; [DispId(0x68030437), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [param: In] set; }
    }
}
