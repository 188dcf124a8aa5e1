/*
 * Declares a .NET view of a COM interface for a list control with columns, rows, checks,
 * selection, cell styling, menus, buttons, a criteria bar and print output, so managed code can
 * drive the COM object behind it. No member has a managed body: every accessor and method is an
 * InternalCall stub, and the runtime forwards each call to the COM object that answers for the
 * interface Guid. No InterfaceType attribute is applied, so the runtime treats the interface as
 * dual and binds calls through the vtable. That makes the declaration order of members and of each
 * get/set pair part of the contract. Dispatch ids matter only to late-bound callers going through
 * IDispatch. Properties that need extra keys or by-reference values appear as separate get_/set_
 * methods rather than C# properties.
 */
namespace EvraRia
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    using System.Security;
    
    
    /// <summary>
    /// The value 16 is TypeLibTypeFlags.FHidden, which marks the interface hidden for type-library
    /// browsers; it has no effect on how calls are bound or marshaled.
    /// </summary>
    [TypeLibTypeAttribute(((short)(16)))]
    [ComImportAttribute()]
    [GuidAttribute("320D3601-EE1C-4C9C-AB99-E4A9AC2E3441")]
    public interface prList___v21
    {
        /// <summary>
        /// Getter and setter share one dispatch id; IDispatch callers tell them apart by invoke
        /// kind, not by id. The bool crosses as a VARIANT_BOOL, the default for COM interop, so
        /// true arrives on the COM side as -1 and false as 0.
        /// </summary>
        [DispIdAttribute(((int)(0x40030000)))]
        bool CancelaImpressao
        {
            [DispIdAttribute(((int)(0x40030000)))]
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            get;
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(((int)(0x40030000)))]
            [param: In()]
            set;
        }
        
        /// <summary>
        /// Takes and returns nothing, so any visible effect happens inside the COM object. Its
        /// dispatch id is negative, unlike every other member here, and must stay as declared for
        /// late-bound callers that invoke it by id.
        /// </summary>
        [DispIdAttribute(((int)(-552)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void About();
        
        [DispIdAttribute(((int)(0x60030033)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void Refresh();
        
        /// <summary>
        /// Exposed as a method pair rather than a C# property because the setter takes its value by
        /// ref, which a C# property setter cannot express. Callers write set_PodeCopiar(ref flag);
        /// with [In, Out] the marshaler copies the value back after the call, so the callee can
        /// change the caller's variable. The getter comes before the setter here, and that order is
        /// fixed by the vtable.
        /// </summary>
        [DispIdAttribute(((int)(0x68030031)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [SpecialNameAttribute()]
        bool get_PodeCopiar();
        [DispIdAttribute(((int)(0x68030031)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [SpecialNameAttribute()]
        void set_PodeCopiar([In(), Out()] ref bool p0);
        
        /// <summary>
        /// A plain property: the setter's [In] means the value only flows toward the COM object and
        /// nothing is copied back.
        /// </summary>
        [DispIdAttribute(((int)(0x68030030)))]
        bool MultiSelect
        {
            [DispIdAttribute(((int)(0x68030030)))]
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            get;
            [DispIdAttribute(((int)(0x68030030)))]
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [param: In()]
            set;
        }
        
        /// <summary>
        /// Reads and writes the PrTipoMenuLista enum, which travels as its underlying integer; only
        /// values the COM side accepts are meaningful.
        /// </summary>
        [DispIdAttribute(((int)(0x6803002F)))]
        PrTipoMenuLista TipoMenu
        {
            [DispIdAttribute(((int)(0x6803002F)))]
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            get;
            [DispIdAttribute(((int)(0x6803002F)))]
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [param: In()]
            set;
        }
        
        /// <summary>
        /// Has the same enum type and shape as TipoMenu, but a separate dispatch id and vtable
        /// slot, so the two are stored and read independently.
        /// </summary>
        [DispIdAttribute(((int)(0x6803002E)))]
        PrTipoMenuLista TipoMenuComPersonalizado
        {
            [DispIdAttribute(((int)(0x6803002E)))]
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            get;
            [DispIdAttribute(((int)(0x6803002E)))]
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [param: In()]
            set;
        }
        
        /// <summary>
        /// The single C# indexer of this interface; IndexerName gives it the metadata name
        /// ItemMenuCaption, so C# callers write list[toolName] and other .NET languages see
        /// ItemMenuCaption(toolName). Both the key and the returned caption cross as BSTRs. The
        /// other menu-item properties keyed by a tool name are get_/set_ methods instead, because
        /// C# allows only one indexer name per type.
        /// </summary>
        [IndexerNameAttribute("ItemMenuCaption")]
        [DispIdAttribute(((int)(0x6803002C)))]
        string this[[In(), MarshalAs(UnmanagedType.BStr)] string sToolName] {
            [DispIdAttribute(((int)(0x6803002C)))]
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [DispIdAttribute(((int)(0x6803002C)))]
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }
        
        /// <summary>
        /// TypeLibFunc 1024 is TypeLibFuncFlags.FNonBrowsable, which hides the accessor from
        /// property browsers without changing the call. This parameterized property takes the tool
        /// name as its key; the setter passes key then value, and the bool goes by value, unlike
        /// set_PodeCopiar's ref bool.
        /// </summary>
        [TypeLibFuncAttribute(((short)(1024)))]
        [DispIdAttribute(((int)(0x6803002B)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [SpecialNameAttribute()]
        bool get_ItemMenuEnabled([In(), MarshalAs(UnmanagedType.BStr)] string sToolName);
        [TypeLibFuncAttribute(((short)(1024)))]
        [DispIdAttribute(((int)(0x6803002B)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [SpecialNameAttribute()]
        void set_ItemMenuEnabled([In(), MarshalAs(UnmanagedType.BStr)] string sToolName, [In()] bool p1);
        
        /// <summary>
        /// Same key-then-value shape as ItemMenuEnabled, with its own dispatch id, but without the
        /// non-browsable flag, so design tools list it.
        /// </summary>
        [DispIdAttribute(((int)(0x6803002A)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [SpecialNameAttribute()]
        bool get_ItemMenuSemPermissao([In(), MarshalAs(UnmanagedType.BStr)] string sToolName);
        [DispIdAttribute(((int)(0x6803002A)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [SpecialNameAttribute()]
        void set_ItemMenuSemPermissao([In(), MarshalAs(UnmanagedType.BStr)] string sToolName, [In()] bool p1);
        
        /// <summary>
        /// Takes the same tool-name key as the other item-menu pairs; visibility is read and
        /// written independently of the enabled and permission flags declared above.
        /// </summary>
        [TypeLibFuncAttribute(((short)(1024)))]
        [DispIdAttribute(((int)(0x68030029)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [SpecialNameAttribute()]
        bool get_ItemMenuVisible([In(), MarshalAs(UnmanagedType.BStr)] string sToolName);
        [TypeLibFuncAttribute(((short)(1024)))]
        [DispIdAttribute(((int)(0x68030029)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [SpecialNameAttribute()]
        void set_ItemMenuVisible([In(), MarshalAs(UnmanagedType.BStr)] string sToolName, [In()] bool p1);
        
        /// <summary>
        /// Marshaled as IDispatch, so any object assigned must be a COM-visible object that answers
        /// for IDispatch; the marshaler passes that interface pointer, not a copy of the object.
        /// </summary>
        [DispIdAttribute(((int)(0x68030028)))]
        object SmallIcons
        {
            [DispIdAttribute(((int)(0x68030028)))]
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.IDispatch)]
            get;
            [DispIdAttribute(((int)(0x68030028)))]
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.IDispatch)]
            set;
        }
        
        /// <summary>
        /// oBand is [In, Out] by ref: the COM side receives the caller's IDispatch object and may
        /// replace the reference, and the caller's variable holds whatever came back after the
        /// call.
        /// </summary>
        [DispIdAttribute(((int)(0x60030034)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void SetaMenuPersonalizadoPorBand([In(), Out(), MarshalAs(UnmanagedType.IDispatch)] ref object oBand);
        
        /// <summary>
        /// The array goes by ref in both directions, so the callee may hand back a different array
        /// object than the one passed; callers should re-read their variable after the call.
        /// </summary>
        [DispIdAttribute(((int)(0x60030035)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void SetaMenuPersonalizadoPorArray([In(), Out()] ref System.Array vMenu);
        
        /// <summary>
        /// The SAFEARRAY is declared VT_RECORD with PrItemMenuLista as the record type, so every
        /// element must be a PrItemMenuLista value; the marshaler converts each element by that
        /// struct's layout.
        /// </summary>
        [DispIdAttribute(((int)(0x60030036)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void SetaMenuPersonalizado([In(), Out(), MarshalAs(UnmanagedType.SafeArray, SafeArraySubType=VarEnum.VT_RECORD, SafeArrayUserDefinedSubType=typeof(PrItemMenuLista))] ref System.Array vMenu);
        
        /// <summary>
        /// oMenuAplicacao is by-ref IDispatch and may be replaced by the callee, while sCaption
        /// goes only inward as a BSTR.
        /// </summary>
        [DispIdAttribute(((int)(0x60030039)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void AdicionaMenuNaAplicacao([In(), Out(), MarshalAs(UnmanagedType.IDispatch)] ref object oMenuAplicacao, [In(), MarshalAs(UnmanagedType.BStr)] string sCaption);
        
        /// <summary>
        /// Takes no arguments; pairs with MostraMenuNaAplicacao below, and any state that links the
        /// two calls lives in the COM object.
        /// </summary>
        [DispIdAttribute(((int)(0x6003003A)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void EscondeMenuNaAplicacao();
        
        [DispIdAttribute(((int)(0x6003003B)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void MostraMenuNaAplicacao();
        
        /// <summary>
        /// Returns an int computed on the COM side; no array or selection is passed in, so the
        /// count reflects the object's own current state.
        /// </summary>
        [DispIdAttribute(((int)(0x6003003C)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        int ContaItensChecados();
        
        [DispIdAttribute(((int)(0x6003003D)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        int ContaItensSelecionados();
        
        /// <summary>
        /// Returns a bool and also writes through iIndices: the caller's array variable may be
        /// replaced or refilled, so it must be a variable, not a temporary expression.
        /// </summary>
        [DispIdAttribute(((int)(0x6003003E)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        bool RetornaIndicesSelecionados([In(), Out()] ref System.Array iIndices);
        
        /// <summary>
        /// A plain get/set bool; the [In] setter sends the value only toward the COM object.
        /// </summary>
        [DispIdAttribute(((int)(0x68030027)))]
        bool NaoSelecionar
        {
            [DispIdAttribute(((int)(0x68030027)))]
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            get;
            [DispIdAttribute(((int)(0x68030027)))]
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [param: In()]
            set;
        }
        
        /// <summary>
        /// Unlike most pairs here, the setter is declared before the getter. That reversed order is
        /// what the vtable expects, so swapping the two would route each call to the other's slot.
        /// </summary>
        [TypeLibFuncAttribute(((short)(1024)))]
        [DispIdAttribute(((int)(0x68030026)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [SpecialNameAttribute()]
        void set_EnabledAtualizaStatus([In(), Out()] ref bool p0);
        
        [TypeLibFuncAttribute(((short)(1024)))]
        [DispIdAttribute(((int)(0x68030026)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [SpecialNameAttribute()]
        bool get_EnabledAtualizaStatus();
        
        /// <summary>
        /// The caption goes by ref as a BSTR with [In, Out]: the callee may return a different
        /// string, and the caller's string variable is reassigned to it after the call.
        /// </summary>
        [DispIdAttribute(((int)(0x68030025)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [SpecialNameAttribute()]
        void set_BotaoCaption([In(), Out(), MarshalAs(UnmanagedType.BStr)] ref string p0);
        
        [DispIdAttribute(((int)(0x68030025)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [SpecialNameAttribute()]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_BotaoCaption();
        
        /// <summary>
        /// Another ref-bool setter: pass a variable, since the value may be written back by the
        /// marshaler.
        /// </summary>
        [DispIdAttribute(((int)(0x68030024)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [SpecialNameAttribute()]
        void set_BotaoVisivel([In(), Out()] ref bool p0);
        
        [DispIdAttribute(((int)(0x68030024)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [SpecialNameAttribute()]
        bool get_BotaoVisivel();
        
        [DispIdAttribute(((int)(0x68030023)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [SpecialNameAttribute()]
        void set_BotaoEnabled([In(), Out()] ref bool p0);
        
        [DispIdAttribute(((int)(0x68030023)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [SpecialNameAttribute()]
        bool get_BotaoEnabled();
        
        [DispIdAttribute(((int)(0x68030022)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [SpecialNameAttribute()]
        void set_BotaoEliminar([In(), Out()] ref bool p0);
        
        [DispIdAttribute(((int)(0x68030022)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [SpecialNameAttribute()]
        bool get_BotaoEliminar();
        
        /// <summary>
        /// Paired with ContadorPlural below; both are ref BSTR setters with plain string getters,
        /// and each has its own dispatch id and slots.
        /// </summary>
        [DispIdAttribute(((int)(0x68030021)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [SpecialNameAttribute()]
        void set_ContadorSingular([In(), Out(), MarshalAs(UnmanagedType.BStr)] ref string p0);
        
        [DispIdAttribute(((int)(0x68030021)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [SpecialNameAttribute()]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_ContadorSingular();
        
        [DispIdAttribute(((int)(0x68030020)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [SpecialNameAttribute()]
        void set_ContadorPlural([In(), Out(), MarshalAs(UnmanagedType.BStr)] ref string p0);
        
        [DispIdAttribute(((int)(0x68030020)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [SpecialNameAttribute()]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_ContadorPlural();
        
        /// <summary>
        /// Read-only: only a getter is declared, so C# code cannot assign to it. The getter carries
        /// the non-browsable flag.
        /// </summary>
        [DispIdAttribute(((int)(0x6803001F)))]
        int ColunaCount
        {
            [TypeLibFuncAttribute(((short)(1024)))]
            [DispIdAttribute(((int)(0x6803001F)))]
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Read-only like ColunaCount; the int comes from the COM object on every read, so the
        /// value can change between reads as rows are added or removed.
        /// </summary>
        [DispIdAttribute(((int)(0x6803001E)))]
        int ListCount
        {
            [DispIdAttribute(((int)(0x6803001E)))]
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [TypeLibFuncAttribute(((short)(1024)))]
            get;
        }
        
        /// <summary>
        /// The setter takes a ref bool, and the getter follows it, as in most pairs here.
        /// </summary>
        [DispIdAttribute(((int)(0x6803001D)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [SpecialNameAttribute()]
        void set_OrdenaPorColuna([In(), Out()] ref bool p0);
        
        [DispIdAttribute(((int)(0x6803001D)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [SpecialNameAttribute()]
        bool get_OrdenaPorColuna();
        
        [DispIdAttribute(((int)(0x6803001C)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [SpecialNameAttribute()]
        void set_SelecaoPorLinha([In(), Out()] ref bool p0);
        
        [DispIdAttribute(((int)(0x6803001C)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [SpecialNameAttribute()]
        bool get_SelecaoPorLinha();
        
        /// <summary>
        /// A plain property, unlike the neighboring settings exposed as ref-setter method pairs.
        /// </summary>
        [DispIdAttribute(((int)(0x6803001B)))]
        bool QuebraColunasImpressao
        {
            [DispIdAttribute(((int)(0x6803001B)))]
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            get;
            [DispIdAttribute(((int)(0x6803001B)))]
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [param: In()]
            set;
        }
        
        [DispIdAttribute(((int)(0x6803001A)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [SpecialNameAttribute()]
        void set_GridLines([In(), Out()] ref bool p0);
        
        [DispIdAttribute(((int)(0x6803001A)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [SpecialNameAttribute()]
        bool get_GridLines();
        
        /// <summary>
        /// Controls the check-box setting as a whole; the per-row state is read and written through
        /// get_Check/set_Check below.
        /// </summary>
        [DispIdAttribute(((int)(0x68030019)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [SpecialNameAttribute()]
        void set_CheckBox([In(), Out()] ref bool p0);
        
        [DispIdAttribute(((int)(0x68030019)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [SpecialNameAttribute()]
        bool get_CheckBox();
        
        /// <summary>
        /// Keyed by an int row index with the value passed by value, so no write-back occurs,
        /// unlike set_CheckBox's ref bool.
        /// </summary>
        [TypeLibFuncAttribute(((short)(1024)))]
        [DispIdAttribute(((int)(0x68030018)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [SpecialNameAttribute()]
        void set_Check([In()] int iIndex, [In()] bool p1);
        
        [TypeLibFuncAttribute(((short)(1024)))]
        [DispIdAttribute(((int)(0x68030018)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [SpecialNameAttribute()]
        bool get_Check([In()] int iIndex);
        
        /// <summary>
        /// Keyed by an int column index; the setter passes index then value, and there is no ref
        /// write-back.
        /// </summary>
        [TypeLibFuncAttribute(((short)(1024)))]
        [DispIdAttribute(((int)(0x68030017)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [SpecialNameAttribute()]
        void set_ColunaVisivel([In()] int iIndex, [In()] bool p1);
        
        [TypeLibFuncAttribute(((short)(1024)))]
        [DispIdAttribute(((int)(0x68030017)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [SpecialNameAttribute()]
        bool get_ColunaVisivel([In()] int iIndex);
        
        /// <summary>
        /// Same index-then-value shape as ColunaVisivel, stored under a separate dispatch id.
        /// </summary>
        [DispIdAttribute(((int)(0x68030016)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [SpecialNameAttribute()]
        void set_ColunaPodeOrdenar([In()] int iIndex, [In()] bool p1);
        
        [DispIdAttribute(((int)(0x68030016)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [SpecialNameAttribute()]
        bool get_ColunaPodeOrdenar([In()] int iIndex);
        
        /// <summary>
        /// Passes the array by ref in both directions, so the caller's array variable may be
        /// replaced during the call.
        /// </summary>
        [DispIdAttribute(((int)(0x6003003F)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void CheckList([In(), Out()] ref System.Array sLista);
        
        [DispIdAttribute(((int)(0x68030015)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [SpecialNameAttribute()]
        void set_InfoStatus([In(), Out(), MarshalAs(UnmanagedType.BStr)] ref string p0);
        
        [DispIdAttribute(((int)(0x68030015)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [SpecialNameAttribute()]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_InfoStatus();
        
        [DispIdAttribute(((int)(0x68030014)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [SpecialNameAttribute()]
        void set_StatusBarVisible([In(), Out()] ref bool p0);
        
        [DispIdAttribute(((int)(0x68030014)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [SpecialNameAttribute()]
        bool get_StatusBarVisible();
        
        /// <summary>
        /// The selected index goes by ref int, so pass a variable. The getter returns a plain int
        /// and, like the setter, is marked non-browsable.
        /// </summary>
        [TypeLibFuncAttribute(((short)(1024)))]
        [DispIdAttribute(((int)(0x68030013)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [SpecialNameAttribute()]
        void set_ItemSelecionado([In(), Out()] ref int p0);
        
        [TypeLibFuncAttribute(((short)(1024)))]
        [DispIdAttribute(((int)(0x68030013)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [SpecialNameAttribute()]
        int get_ItemSelecionado();
        
        /// <summary>
        /// iColuna is optional with default 1, but it sits before the value. A C# call
        /// set_ListItemTag(row, value) would bind value to iColuna and fail to compile unless value
        /// is a short, so either pass iColuna explicitly or name the last argument p2. The value
        /// travels as a VARIANT.
        /// </summary>
        [DispIdAttribute(((int)(0x68030012)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [SpecialNameAttribute()]
        void set_ListItemTag([In()] int iLinha, [In(), Optional(), DefaultParameterValue(((short)(1)))] short iColuna, [In(), MarshalAs(UnmanagedType.Struct)] object p2);
        
        /// <summary>
        /// Omitting iColuna makes the compiler pass 1. The result is a VARIANT converted to object,
        /// so callers must check its runtime type before casting.
        /// </summary>
        [DispIdAttribute(((int)(0x68030012)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [SpecialNameAttribute()]
        [return: MarshalAs(UnmanagedType.Struct)]
        object get_ListItemTag([In()] int iLinha, [In(), Optional(), DefaultParameterValue(((short)(1)))] short iColuna);
        
        /// <summary>
        /// Same argument order as set_ListItemTag: row, optional column defaulting to 1, then the
        /// text, so the column must be given or the text passed by name as p2.
        /// </summary>
        [TypeLibFuncAttribute(((short)(1024)))]
        [DispIdAttribute(((int)(0x68030011)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [SpecialNameAttribute()]
        void set_ListItem([In()] int iLinha, [In(), Optional(), DefaultParameterValue(((short)(1)))] short iColuna, [In(), MarshalAs(UnmanagedType.BStr)] string p2);
        
        [DispIdAttribute(((int)(0x68030011)))]
        [TypeLibFuncAttribute(((short)(1024)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [SpecialNameAttribute()]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_ListItem([In()] int iLinha, [In(), Optional(), DefaultParameterValue(((short)(1)))] short iColuna);
        
        /// <summary>
        /// Only the column is optional here; set_ListSelected(value) would bind a string to the
        /// short column and not compile, so name the argument p1 or pass the column.
        /// </summary>
        [TypeLibFuncAttribute(((short)(1024)))]
        [DispIdAttribute(((int)(0x68030010)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [SpecialNameAttribute()]
        void set_ListSelected([In(), Optional(), DefaultParameterValue(((short)(1)))] short iColuna, [In(), MarshalAs(UnmanagedType.BStr)] string p1);
        
        [TypeLibFuncAttribute(((short)(1024)))]
        [DispIdAttribute(((int)(0x68030010)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [SpecialNameAttribute()]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_ListSelected([In(), Optional(), DefaultParameterValue(((short)(1)))] short iColuna);
        
        /// <summary>
        /// Row and column both go as VARIANTs, so the boxed value decides the VARIANT type: an int
        /// argument arrives as VT_I4 and a string as VT_BSTR. How each type is interpreted is up to
        /// the COM object.
        /// </summary>
        [DispIdAttribute(((int)(0x6803000F)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [SpecialNameAttribute()]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_ItemPorColuna([In(), MarshalAs(UnmanagedType.Struct)] object vIndex, [In(), MarshalAs(UnmanagedType.Struct)] object vColuna);
        
        [DispIdAttribute(((int)(0x6803000F)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [SpecialNameAttribute()]
        void set_ItemPorColuna([In(), MarshalAs(UnmanagedType.Struct)] object vIndex, [In(), MarshalAs(UnmanagedType.Struct)] object vColuna, [In(), MarshalAs(UnmanagedType.BStr)] string p2);
        
        /// <summary>
        /// The column key is a VARIANT here too, and the result is the BSTR text returned for that
        /// column.
        /// </summary>
        [DispIdAttribute(((int)(0x6803000E)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [SpecialNameAttribute()]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_SelectedByColumn([In(), MarshalAs(UnmanagedType.Struct)] object vColuna);
        
        [DispIdAttribute(((int)(0x6803000E)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [SpecialNameAttribute()]
        void set_SelectedByColumn([In(), MarshalAs(UnmanagedType.Struct)] object vColuna, [In(), MarshalAs(UnmanagedType.BStr)] string p1);
        
        /// <summary>
        /// OLE_COLOR values cross as uint. For a plain RGB color the layout is 0x00BBGGRR, so pure
        /// red is 0x000000FF and pure blue is 0x00FF0000. The setter takes the value by ref, so
        /// pass a variable.
        /// </summary>
        [DispIdAttribute(((int)(0x6803000D)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [SpecialNameAttribute()]
        [return: ComAliasNameAttribute("stdole.OLE_COLOR")]
        uint get_BackColor();
        [DispIdAttribute(((int)(0x6803000D)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [SpecialNameAttribute()]
        void set_BackColor([In(), Out(), ComAliasName("stdole.OLE_COLOR")] ref uint p0);
        
        /// <summary>
        /// Same OLE_COLOR encoding and ref setter as BackColor.
        /// </summary>
        [DispIdAttribute(((int)(0x6803000C)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [SpecialNameAttribute()]
        [return: ComAliasNameAttribute("stdole.OLE_COLOR")]
        uint get_ForeColor();
        [DispIdAttribute(((int)(0x6803000C)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [SpecialNameAttribute()]
        void set_ForeColor([In(), Out(), ComAliasName("stdole.OLE_COLOR")] ref uint p0);
        
        /// <summary>
        /// Marshaled as an interface pointer to stdole.StdFont; assigning passes the font object's
        /// interface, not a copy, so later changes made through that object may affect the list.
        /// </summary>
        [DispIdAttribute(((int)(0x6803000B)))]
        stdole.StdFont Font
        {
            [DispIdAttribute(((int)(0x6803000B)))]
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
            [DispIdAttribute(((int)(0x6803000B)))]
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.Interface)]
            set;
        }
        
        /// <summary>
        /// The index is a short, so it can only name positions up to 32767, while other row members
        /// take int. Calling with an int variable needs an explicit cast, which silently wraps
        /// values above that limit.
        /// </summary>
        [DispIdAttribute(((int)(0x60030040)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void ListRemove([In()] short iIndex);
        
        /// <summary>
        /// Takes no arguments; it pairs with the status text and counter-label settings above,
        /// whose use happens inside the COM object.
        /// </summary>
        [DispIdAttribute(((int)(0x60030041)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void AtualizaStatus();
        
        [DispIdAttribute(((int)(0x60030042)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void AtualizaColunas();
        
        /// <summary>
        /// Both arguments go by ref. iIndice is optional with default 0, and C# lets a COM-imported
        /// call omit it: the compiler passes a temporary holding 0, so any value written back is
        /// lost.
        /// </summary>
        [DispIdAttribute(((int)(0x60030043)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void AdicionaItens([In(), Out()] ref System.Array sElementos, [Optional(), DefaultParameterValue(((short)(0))), In(), Out()] ref short iIndice);
        
        /// <summary>
        /// Keyed by an int row, unlike ListRemove's short; the element array goes by ref and the
        /// call returns a bool.
        /// </summary>
        [DispIdAttribute(((int)(0x60030044)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        bool AlteraItens([In()] int iIndex, [In(), Out()] ref System.Array sElementos);
        
        /// <summary>
        /// Every column attribute is optional. iInd defaults to a boxed short -1. The object
        /// parameters with no default get Type.Missing when omitted, which the marshaler sends as a
        /// VARIANT meaning "parameter not found". bVisivel and bPodeOrdenar default to true and go
        /// by ref, so omitted ones land in discarded temporaries.
        /// </summary>
        [DispIdAttribute(((int)(0x60030045)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void ColunaAdiciona([In(), Optional(), DefaultParameterValue(((short)(-1))), MarshalAs(UnmanagedType.Struct)] object iInd, [In(), Optional(), MarshalAs(UnmanagedType.Struct)] object sKey, [In(), Optional(), MarshalAs(UnmanagedType.Struct)] object sText, [In(), Optional(), MarshalAs(UnmanagedType.Struct)] object iWidth, [In(), Optional(), MarshalAs(UnmanagedType.Struct)] object iAlign, [In(), Optional(), MarshalAs(UnmanagedType.Struct)] object sTAG, [Optional(), DefaultParameterValue(true), In(), Out()] ref bool bVisivel, [Optional(), DefaultParameterValue(true), In(), Out()] ref bool bPodeOrdenar);
        
        /// <summary>
        /// iInd is required here. bVisivel goes by value, while in ColunaAdiciona it is ref, so the
        /// two calls cannot share argument variables in exactly the same way. Omitted object
        /// attributes again arrive as Type.Missing.
        /// </summary>
        [DispIdAttribute(((int)(0x60030046)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void ColunaAltera([In(), MarshalAs(UnmanagedType.Struct)] object iInd, [In(), Optional(), MarshalAs(UnmanagedType.Struct)] object sKey, [In(), Optional(), MarshalAs(UnmanagedType.Struct)] object sText, [In(), Optional(), MarshalAs(UnmanagedType.Struct)] object iWidth, [In(), Optional(), MarshalAs(UnmanagedType.Struct)] object iAlign, [In(), Optional(), MarshalAs(UnmanagedType.Struct)] object sTAG, [Optional(), DefaultParameterValue(true), In()] bool bVisivel, [Optional(), DefaultParameterValue(true), In(), Out()] ref bool bPodeOrdenar);
        
        /// <summary>
        /// The attribute arguments are ref VARIANTs meant to receive values, so callers must pass
        /// variables to read them. bVisivel is optional with no default value, so an omitted one is
        /// sent as false and its returned value is lost in the compiler's temporary.
        /// </summary>
        [DispIdAttribute(((int)(0x60030047)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void ColunaInfo([In(), MarshalAs(UnmanagedType.Struct)] object iInd, [In(), Out(), Optional(), MarshalAs(UnmanagedType.Struct)] ref object sKey, [In(), Out(), Optional(), MarshalAs(UnmanagedType.Struct)] ref object sText, [In(), Out(), Optional(), MarshalAs(UnmanagedType.Struct)] ref object iWidth, [In(), Out(), Optional(), MarshalAs(UnmanagedType.Struct)] ref object iAlign, [In(), Out(), Optional(), MarshalAs(UnmanagedType.Struct)] ref object sTAG, [In(), Out(), Optional()] ref bool bVisivel, [Optional(), DefaultParameterValue(true), In(), Out()] ref bool bPodeOrdenar);
        
        /// <summary>
        /// bAscendente is an optional ref VARIANT; leaving it out sends Type.Missing, and the COM
        /// object decides the direction in that case.
        /// </summary>
        [DispIdAttribute(((int)(0x60030048)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void OrdenarColuna([In()] short iIndex, [Optional(), In(), Out(), MarshalAs(UnmanagedType.Struct)] ref object bAscendente);
        
        /// <summary>
        /// Takes only a short column index, so it is limited to the same 32767 range as other short
        /// indices.
        /// </summary>
        [DispIdAttribute(((int)(0x60030049)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void ColunaOrdena([In()] short iIndex);
        
        /// <summary>
        /// The column is given as a VARIANT, so the boxed value's type decides how it arrives, as
        /// with ColunaAltera.
        /// </summary>
        [DispIdAttribute(((int)(0x6003004A)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void ColunaRemove([In(), MarshalAs(UnmanagedType.Struct)] object iInd);
        
        /// <summary>
        /// The optional ref bool has no default value, so omitting it sends false and discards
        /// anything written back.
        /// </summary>
        [DispIdAttribute(((int)(0x6003004B)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void ListClear([Optional(), In(), Out()] ref bool bBotaoEnabled);
        
        /// <summary>
        /// No arguments or result cross the boundary; any copied data goes wherever the COM object
        /// sends it, not to the caller.
        /// </summary>
        [DispIdAttribute(((int)(0x60030059)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void CopiarComotexto();
        
        [DispIdAttribute(((int)(0x6003005A)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void CopiarComoPlanilha();
        
        [DispIdAttribute(((int)(0x6803000A)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [SpecialNameAttribute()]
        void set_BotaoImprimirVisivel([In(), Out()] ref bool p0);
        
        [DispIdAttribute(((int)(0x6803000A)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [SpecialNameAttribute()]
        bool get_BotaoImprimirVisivel();
        
        [DispIdAttribute(((int)(0x68030009)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [SpecialNameAttribute()]
        void set_BotaoImprimirEnabled([In(), Out()] ref bool p0);
        
        [DispIdAttribute(((int)(0x68030009)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [SpecialNameAttribute()]
        bool get_BotaoImprimirEnabled();
        
        /// <summary>
        /// The row limit goes by ref int, so pass a variable; the getter returns a plain int.
        /// </summary>
        [DispIdAttribute(((int)(0x68030008)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [SpecialNameAttribute()]
        void set_NumeroMaximoLinhas([In(), Out()] ref int p0);
        
        [DispIdAttribute(((int)(0x68030008)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [SpecialNameAttribute()]
        int get_NumeroMaximoLinhas();
        
        /// <summary>
        /// Passes an IDispatch object by ref, so the caller's reference may be replaced after the
        /// call.
        /// </summary>
        [DispIdAttribute(((int)(0x6003006A)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void SetaClasseGeral([In(), Out(), MarshalAs(UnmanagedType.IDispatch)] ref object Geral);
        
        /// <summary>
        /// No arguments; any effect on list state comes only from the COM object.
        /// </summary>
        [DispIdAttribute(((int)(0x6003006B)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void SetaFimDeConsulta();
        
        /// <summary>
        /// CabecalhoImpressao and CabecalhoCriterio below follow the ref-BSTR setter and
        /// plain-getter pattern, each with its own slots.
        /// </summary>
        [DispIdAttribute(((int)(0x68030007)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [SpecialNameAttribute()]
        void set_CabecalhoImpressao([In(), Out(), MarshalAs(UnmanagedType.BStr)] ref string p0);
        
        [DispIdAttribute(((int)(0x68030007)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [SpecialNameAttribute()]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_CabecalhoImpressao();
        
        [DispIdAttribute(((int)(0x68030006)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [SpecialNameAttribute()]
        void set_CabecalhoCriterio([In(), Out(), MarshalAs(UnmanagedType.BStr)] ref string p0);
        
        [DispIdAttribute(((int)(0x68030006)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [SpecialNameAttribute()]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_CabecalhoCriterio();
        
        /// <summary>
        /// Uses short, so values above 32767 cannot be passed; the setter takes a ref short
        /// variable.
        /// </summary>
        [DispIdAttribute(((int)(0x68030005)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [SpecialNameAttribute()]
        void set_CaracteresPorLinha([In(), Out()] ref short p0);
        
        [DispIdAttribute(((int)(0x68030005)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [SpecialNameAttribute()]
        short get_CaracteresPorLinha();
        
        /// <summary>
        /// A method with the same base name as the BotaoImprimir properties; it occupies its own
        /// slot and dispatch id.
        /// </summary>
        [DispIdAttribute(((int)(0x6003006C)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void BotaoImprimir();
        
        /// <summary>
        /// The enum goes by ref, so pass a variable of type enumSaidaImpressao; its underlying
        /// integer is what crosses.
        /// </summary>
        [DispIdAttribute(((int)(0x68030004)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [SpecialNameAttribute()]
        void set_SaidaImpressao([In(), Out()] ref enumSaidaImpressao p0);
        
        [DispIdAttribute(((int)(0x68030004)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [SpecialNameAttribute()]
        enumSaidaImpressao get_SaidaImpressao();
        
        /// <summary>
        /// Takes an int row, matching most row members, and returns nothing.
        /// </summary>
        [DispIdAttribute(((int)(0x6003006F)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void PosicionaListaNoItem([In()] int iIndex);
        
        [DispIdAttribute(((int)(0x60030070)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void PosicionaListaNoItemSelecionado();
        
        /// <summary>
        /// A plain bool property with an [In] setter and no write-back.
        /// </summary>
        [DispIdAttribute(((int)(0x68030003)))]
        bool Enabled
        {
            [DispIdAttribute(((int)(0x68030003)))]
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            get;
            [DispIdAttribute(((int)(0x68030003)))]
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [param: In()]
            set;
        }
        
        /// <summary>
        /// Unlike ListItem, the column is required here, so every call must give both row and
        /// column. The result uses the OLE_COLOR uint encoding shown at BackColor.
        /// </summary>
        [DispIdAttribute(((int)(0x68030002)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [SpecialNameAttribute()]
        [return: ComAliasNameAttribute("stdole.OLE_COLOR")]
        uint get_ListItemForeColor([In()] int iLinha, [In()] short iColuna);
        [DispIdAttribute(((int)(0x68030002)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [SpecialNameAttribute()]
        void set_ListItemForeColor([In()] int iLinha, [In()] short iColuna, [In(), ComAliasName("stdole.OLE_COLOR")] uint p2);
        
        /// <summary>
        /// Applies one OLE_COLOR uint to a whole row by value, while the per-cell pair above needs
        /// a column.
        /// </summary>
        [DispIdAttribute(((int)(0x60030071)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void SetForeColorLinha([In()] int iLinha, [In(), ComAliasName("stdole.OLE_COLOR")] uint vColor);
        
        /// <summary>
        /// A per-cell bool keyed by int row and short column, both required; the setter passes the
        /// value last and by value.
        /// </summary>
        [DispIdAttribute(((int)(0x68030001)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [SpecialNameAttribute()]
        bool get_ListItemBold([In()] int iLinha, [In()] short iColuna);
        [DispIdAttribute(((int)(0x68030001)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [SpecialNameAttribute()]
        void set_ListItemBold([In()] int iLinha, [In()] short iColuna, [In()] bool p2);
        
        /// <summary>
        /// Takes a row and one bool by value and no column.
        /// </summary>
        [DispIdAttribute(((int)(0x60030072)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void SetBoldLinha([In()] int iLinha, [In()] bool bValor);
        
        /// <summary>
        /// A plain property of enum type enumBotoesMovimentoItens, carried as its underlying
        /// integer.
        /// </summary>
        [DispIdAttribute(((int)(0x68030000)))]
        enumBotoesMovimentoItens BotoesMovimentoItens
        {
            [DispIdAttribute(((int)(0x68030000)))]
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            get;
            [DispIdAttribute(((int)(0x68030000)))]
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [param: In()]
            set;
        }
        
        [DispIdAttribute(((int)(0x60030075)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void EscondeJanelaProcuraLista();
        
        /// <summary>
        /// The icon key is a VARIANT, so a boxed int and a boxed string reach the COM object as
        /// different VARIANT types.
        /// </summary>
        [DispIdAttribute(((int)(0x60030076)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void SetaIcone([In()] int iLinha, [In()] short iColuna, [In(), MarshalAs(UnmanagedType.Struct)] object vKey);
        
        /// <summary>
        /// Takes the icon as enumIconesPreDefinidosPRList rather than a VARIANT key; PegaIcone
        /// further down reads back which kind was set.
        /// </summary>
        [DispIdAttribute(((int)(0x60030077)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void SetaIconePreDefinido([In()] int iLinha, [In()] short iColuna, [In()] enumIconesPreDefinidosPRList iIcone);
        
        /// <summary>
        /// Every search option is optional: column 0, both flags false, start item 0. The column
        /// default is 0 here but 1 in ListItem and get_Item, so the two defaults must not be
        /// treated as the same convention. Returns an int.
        /// </summary>
        [DispIdAttribute(((int)(0x60030078)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        int SelecionarItem([In(), MarshalAs(UnmanagedType.Struct)] object vProcurarConteudo, [Optional(), DefaultParameterValue(((short)(0))), In()] short iColuna, [Optional(), DefaultParameterValue(false), In()] bool bDiferenciarMaiuscMinusc, [Optional(), DefaultParameterValue(false), In()] bool bProcurarConteudoInteiro, [Optional(), DefaultParameterValue(0), In()] int iApartirItem);
        
        /// <summary>
        /// No arguments and no result; whatever it lists stays inside the COM object.
        /// </summary>
        [DispIdAttribute(((int)(0x60030079)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void ListaItensMenuImmediate();
        
        /// <summary>
        /// Read-only: only the getter exists, and it returns the object's IDispatch wrapped as
        /// object.
        /// </summary>
        [DispIdAttribute(((int)(0x6803007A)))]
        object pMenuLista
        {
            [DispIdAttribute(((int)(0x6803007A)))]
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.IDispatch)]
            get;
        }
        
        /// <summary>
        /// A string keyed by an int column index; the setter passes index then text as BSTR by
        /// value.
        /// </summary>
        [DispIdAttribute(((int)(0x6803007D)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [SpecialNameAttribute()]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_ColunaHistorico([In()] int iIndex);
        [DispIdAttribute(((int)(0x6803007D)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [SpecialNameAttribute()]
        void set_ColunaHistorico([In()] int iIndex, [In(), MarshalAs(UnmanagedType.BStr)] string p1);
        
        /// <summary>
        /// Read-only and returned as a VARIANT. The boxed runtime type depends on what the COM
        /// object returns, so check it before converting to a handle type.
        /// </summary>
        [DispIdAttribute(((int)(0x68030081)))]
        object hWnd
        {
            [DispIdAttribute(((int)(0x68030081)))]
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.Struct)]
            get;
        }
        
        /// <summary>
        /// The getter comes first and the setter takes a ref short, the reverse of most pairs
        /// above; this order is fixed by the vtable.
        /// </summary>
        [DispIdAttribute(((int)(0x68030080)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [SpecialNameAttribute()]
        short get_MousePointer();
        [DispIdAttribute(((int)(0x68030080)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [SpecialNameAttribute()]
        void set_MousePointer([In(), Out()] ref short p0);
        
        /// <summary>
        /// Keyed by tool name like the other item-menu pairs, with the bool passed by value.
        /// </summary>
        [DispIdAttribute(((int)(0x68030084)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [SpecialNameAttribute()]
        bool get_ItemMenuChecked([In(), MarshalAs(UnmanagedType.BStr)] string sToolName);
        [DispIdAttribute(((int)(0x68030084)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [SpecialNameAttribute()]
        void set_ItemMenuChecked([In(), MarshalAs(UnmanagedType.BStr)] string sToolName, [In()] bool p1);
        
        /// <summary>
        /// Takes float coordinates and returns an int; the units expected for x and Y are decided
        /// by the COM object.
        /// </summary>
        [DispIdAttribute(((int)(0x600300AB)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        int HitTest([In()] float x, [In()] float Y);
        
        /// <summary>
        /// Returns a bool and writes an IDispatch object into oObjImpressao by ref, so pass a
        /// variable to receive it. bSomenteSelecionados defaults to false.
        /// </summary>
        [DispIdAttribute(((int)(0x600300D1)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        bool ObterImpressao([In(), Out(), MarshalAs(UnmanagedType.IDispatch)] ref object oObjImpressao, [Optional(), DefaultParameterValue(false), In()] bool bSomenteSelecionados);
        
        /// <summary>
        /// Options default to column 0, case-sensitive false and whole-word false; the text goes as
        /// BSTR and the call returns an int.
        /// </summary>
        [DispIdAttribute(((int)(0x60030100)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        int SelecionarAgrupando([In(), MarshalAs(UnmanagedType.BStr)] string sTexto, [Optional(), DefaultParameterValue(((short)(0))), In()] short iColuna, [Optional(), DefaultParameterValue(false), In()] bool bDifMaiuscMinusc, [Optional(), DefaultParameterValue(false), In()] bool bPalavraInteira);
        
        /// <summary>
        /// The key is a VARIANT, so a boxed int and a boxed string reach the COM object as
        /// different VARIANT types.
        /// </summary>
        [DispIdAttribute(((int)(0x6003010E)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void SelecionarByKey([In(), MarshalAs(UnmanagedType.Struct)] object Index);
        
        /// <summary>
        /// Getter only, so it cannot be assigned. Index is a VARIANT and iColuna defaults to 1.
        /// </summary>
        [DispIdAttribute(((int)(0x68030109)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [SpecialNameAttribute()]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_Item([In(), MarshalAs(UnmanagedType.Struct)] object Index, [Optional(), DefaultParameterValue(((short)(1))), In()] short iColuna);
        
        [DispIdAttribute(((int)(0x6003010F)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void ListRemoveSelecionados();
        
        /// <summary>
        /// aChaves is an optional ref VARIANT; omitting it sends Type.Missing. iIndice defaults to
        /// 0 and goes by value here, while AdicionaItens takes it by ref.
        /// </summary>
        [DispIdAttribute(((int)(0x60030110)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void AdicionaItens2([In(), Out()] ref System.Array aElementos, [Optional(), In(), Out(), MarshalAs(UnmanagedType.Struct)] ref object aChaves, [Optional(), DefaultParameterValue(((short)(0))), In()] short iIndice);
        
        /// <summary>
        /// Getter only; the column name goes in as BSTR and the result is a short.
        /// </summary>
        [DispIdAttribute(((int)(0x68030108)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [SpecialNameAttribute()]
        short get_GetColumnIndex([In(), MarshalAs(UnmanagedType.BStr)] string sColuna);
        
        /// <summary>
        /// Like SetaMenuPersonalizado, but the record type is PrItemMenuListaEx, so elements of the
        /// other struct type will not fit this array.
        /// </summary>
        [DispIdAttribute(((int)(0x6003011A)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void SetaMenuPersonalizadoEx([In(), Out(), MarshalAs(UnmanagedType.SafeArray, SafeArraySubType=VarEnum.VT_RECORD, SafeArrayUserDefinedSubType=typeof(PrItemMenuListaEx))] ref System.Array vMenu);
        
        [DispIdAttribute(((int)(0x60030145)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void AjustaTamanhoColunas();
        
        /// <summary>
        /// A plain bool property with an [In] setter.
        /// </summary>
        [DispIdAttribute(((int)(0x6803014D)))]
        bool ShowInfoMouse
        {
            [DispIdAttribute(((int)(0x6803014D)))]
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            get;
            [DispIdAttribute(((int)(0x6803014D)))]
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [param: In()]
            set;
        }
        
        /// <summary>
        /// Adds bConsideraAcentos as a fifth optional parameter after the same four as
        /// SelecionarAgrupando, so positional calls written for the older method still bind the
        /// same way.
        /// </summary>
        [DispIdAttribute(((int)(0x6003017E)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        int SelecionarAgrupando2([In(), MarshalAs(UnmanagedType.BStr)] string sTexto, [Optional(), DefaultParameterValue(((short)(0))), In()] short iColuna, [Optional(), DefaultParameterValue(false), In()] bool bDifMaiuscMinusc, [Optional(), DefaultParameterValue(false), In()] bool bPalavraInteira, [Optional(), DefaultParameterValue(false), In()] bool bConsideraAcentos);
        
        /// <summary>
        /// bConsideraAcentos is inserted before iApartirItem. A call copied from SelecionarItem as
        /// (v, 2, false, true, 10) would try to pass 10 as a bool and not compile, so use a named
        /// iApartirItem argument. The result is an object from a VARIANT, not an int.
        /// </summary>
        [DispIdAttribute(((int)(0x6003017F)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object SelecionarItem2([In(), MarshalAs(UnmanagedType.Struct)] object vProcurarConteudo, [Optional(), DefaultParameterValue(((short)(0))), In()] short iColuna, [Optional(), DefaultParameterValue(false), In()] bool bDiferenciarMaiuscMinusc, [Optional(), DefaultParameterValue(false), In()] bool bProcurarConteudoInteiro, [Optional(), DefaultParameterValue(false), In()] bool bConsideraAcentos, [Optional(), DefaultParameterValue(0), In()] int iApartirItem);
        
        /// <summary>
        /// BarraCriteriosAtiva and the properties after it are plain properties, each with its own
        /// dispatch id.
        /// </summary>
        [DispIdAttribute(((int)(0x6803018C)))]
        bool BarraCriteriosAtiva
        {
            [DispIdAttribute(((int)(0x6803018C)))]
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            get;
            [DispIdAttribute(((int)(0x6803018C)))]
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [param: In()]
            set;
        }
        
        [DispIdAttribute(((int)(0x6803018B)))]
        bool BarraCriteriosAutoOcultar
        {
            [DispIdAttribute(((int)(0x6803018B)))]
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            get;
            [DispIdAttribute(((int)(0x6803018B)))]
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [param: In()]
            set;
        }
        
        /// <summary>
        /// The height is a float; the units are decided by the COM object.
        /// </summary>
        [DispIdAttribute(((int)(0x6803018A)))]
        float BarraCriteriosAltura
        {
            [DispIdAttribute(((int)(0x6803018A)))]
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            get;
            [DispIdAttribute(((int)(0x6803018A)))]
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [param: In()]
            set;
        }
        
        /// <summary>
        /// The string crosses as BSTR in both directions, and both accessors carry the
        /// non-browsable flag.
        /// </summary>
        [DispIdAttribute(((int)(0x68030189)))]
        string BarraCriteriosInfoMsg
        {
            [DispIdAttribute(((int)(0x68030189)))]
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [TypeLibFuncAttribute(((short)(1024)))]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [DispIdAttribute(((int)(0x68030189)))]
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [TypeLibFuncAttribute(((short)(1024)))]
            [param: In()]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }
        
        /// <summary>
        /// A plain bool property with an [In] setter.
        /// </summary>
        [DispIdAttribute(((int)(0x68030188)))]
        bool AncorarAoForm
        {
            [DispIdAttribute(((int)(0x68030188)))]
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            get;
            [DispIdAttribute(((int)(0x68030188)))]
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [param: In()]
            set;
        }
        
        /// <summary>
        /// vKey and bPreDefinido are ref outputs, so pass variables to read what the COM object
        /// writes back for that cell; this mirrors SetaIcone and SetaIconePreDefinido.
        /// </summary>
        [DispIdAttribute(((int)(0x600301C4)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void PegaIcone([In()] int iLinha, [In()] short iColuna, [In(), Out(), MarshalAs(UnmanagedType.Struct)] ref object vKey, [In(), Out()] ref bool bPreDefinido);
        
        [DispIdAttribute(((int)(0x60030209)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void ExecutaBotaoLocalizar();
        
        [DispIdAttribute(((int)(0x6003020A)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void EscondeBarraCriterios();
        
        /// <summary>
        /// Takes the items as one VARIANT by value, so nothing is written back to the caller,
        /// unlike the array-based SetaMenuPersonalizado variants.
        /// </summary>
        [DispIdAttribute(((int)(0x60030215)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void SetaMenuPersonalizadoEx2([In(), MarshalAs(UnmanagedType.Struct)] object oItens);
        
        /// <summary>
        /// oControle goes by ref as IDispatch and may be replaced; bEscondeListView goes by value.
        /// </summary>
        [DispIdAttribute(((int)(0x60030254)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void SubstituiListView([In(), Out(), MarshalAs(UnmanagedType.IDispatch)] ref object oControle, [In()] bool bEscondeListView);
        
        /// <summary>
        /// BarraCriteriosSemLocalizar and BotoesLaterais are plain bool properties.
        /// </summary>
        [DispIdAttribute(((int)(0x6803025E)))]
        bool BarraCriteriosSemLocalizar
        {
            [DispIdAttribute(((int)(0x6803025E)))]
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            get;
            [DispIdAttribute(((int)(0x6803025E)))]
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [param: In()]
            set;
        }
        
        [DispIdAttribute(((int)(0x6803025D)))]
        bool BotoesLaterais
        {
            [DispIdAttribute(((int)(0x6803025D)))]
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            get;
            [DispIdAttribute(((int)(0x6803025D)))]
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [param: In()]
            set;
        }
        
        /// <summary>
        /// Getter only. It returns a CItemMenuLista interface pointer for the tool name, so changes
        /// made through it act on the COM object rather than a copy.
        /// </summary>
        [DispIdAttribute(((int)(0x68030268)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [SpecialNameAttribute()]
        [return: MarshalAs(UnmanagedType.Interface)]
        CItemMenuLista get_pItemMenu([In(), MarshalAs(UnmanagedType.BStr)] string sToolName);
        
        /// <summary>
        /// The enum PrCtrlBorderStyle travels as its underlying integer.
        /// </summary>
        [DispIdAttribute(((int)(0x68030267)))]
        PrCtrlBorderStyle BarraCriteriosBorderStyle
        {
            [DispIdAttribute(((int)(0x68030267)))]
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            get;
            [DispIdAttribute(((int)(0x68030267)))]
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [param: In()]
            set;
        }
        
        /// <summary>
        /// A plain bool property with an [In] setter.
        /// </summary>
        [DispIdAttribute(((int)(0x68030271)))]
        bool ColumnHeadersVisible
        {
            [DispIdAttribute(((int)(0x68030271)))]
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            get;
            [DispIdAttribute(((int)(0x68030271)))]
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [param: In()]
            set;
        }
        
        [DispIdAttribute(((int)(0x6803027A)))]
        bool BotoesFecharAjuda
        {
            [DispIdAttribute(((int)(0x6803027A)))]
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            get;
            [DispIdAttribute(((int)(0x6803027A)))]
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [param: In()]
            set;
        }
        
        /// <summary>
        /// The title goes in as a BSTR by value; nothing is returned.
        /// </summary>
        [DispIdAttribute(((int)(0x600302C4)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void AlteraTituloBotaoFechar([In(), MarshalAs(UnmanagedType.BStr)] string sTitulo);
        
        /// <summary>
        /// The getter returns an IDispatch object; the setter takes it by ref, so the caller's
        /// reference may be replaced.
        /// </summary>
        [DispIdAttribute(((int)(0x680302CD)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [SpecialNameAttribute()]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        object get_BarraCriteriosSSTab();
        [DispIdAttribute(((int)(0x680302CD)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [SpecialNameAttribute()]
        void set_BarraCriteriosSSTab([In(), Out(), MarshalAs(UnmanagedType.IDispatch)] ref object p0);
        
        [DispIdAttribute(((int)(0x600302F2)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void HabilitaFmTabs();
        
        /// <summary>
        /// Returns a bool from the COM object's current sort state, with no arguments.
        /// </summary>
        [DispIdAttribute(((int)(0x6003033E)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        bool OrdenacaoAtualCrescente();
        
        /// <summary>
        /// Extends AdicionaItens2 with an optional ref VARIANT for icons, placed before iIndice, so
        /// positional calls written for AdicionaItens2 with an iIndice must name it instead.
        /// </summary>
        [DispIdAttribute(((int)(0x6003034F)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void AdicionaItens3([In(), Out()] ref System.Array aElementos, [Optional(), In(), Out(), MarshalAs(UnmanagedType.Struct)] ref object aChaves, [Optional(), In(), Out(), MarshalAs(UnmanagedType.Struct)] ref object aIcones, [Optional(), DefaultParameterValue(((short)(0))), In()] short iIndice);
        
        /// <summary>
        /// bAcionaExcel is an optional ref bool defaulting to false; when omitted, the value
        /// written back is discarded.
        /// </summary>
        [DispIdAttribute(((int)(0x60030375)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void MenuCopiarPlanilha([Optional(), DefaultParameterValue(false), In(), Out()] ref bool bAcionaExcel);
        
        /// <summary>
        /// Takes no arguments; any release of resources or state happens inside the COM object.
        /// </summary>
        [DispIdAttribute(((int)(0x600303C8)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void Finaliza();
        
        /// <summary>
        /// Getter only; looks up by a BSTR value in a column that defaults to 1 and returns a
        /// short, limited to 32767.
        /// </summary>
        [DispIdAttribute(((int)(0x680303D1)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [SpecialNameAttribute()]
        short get_GetRowIndex([In(), MarshalAs(UnmanagedType.BStr)] string sValor, [Optional(), DefaultParameterValue(((short)(1))), In()] short iColuna);
        
        /// <summary>
        /// Getter is declared before a ref-bool setter, as with MousePointer.
        /// </summary>
        [DispIdAttribute(((int)(0x680303DA)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [SpecialNameAttribute()]
        bool get_ForcarBotoesItensMenu();
        [DispIdAttribute(((int)(0x680303DA)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [SpecialNameAttribute()]
        void set_ForcarBotoesItensMenu([In(), Out()] ref bool p0);
        
        /// <summary>
        /// No arguments and no result; resizing work happens entirely on the COM side.
        /// </summary>
        [DispIdAttribute(((int)(0x60030435)))]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void AtualizaResize();
        
        /// <summary>
        /// TotalizacaoAtiva and Dialogo are the last two slots; anything new appended to this
        /// interface must follow them.
        /// </summary>
        [DispIdAttribute(((int)(0x68030436)))]
        bool TotalizacaoAtiva
        {
            [DispIdAttribute(((int)(0x68030436)))]
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            get;
            [DispIdAttribute(((int)(0x68030436)))]
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [param: In()]
            set;
        }
        
        [DispIdAttribute(((int)(0x68030437)))]
        bool Dialogo
        {
            [DispIdAttribute(((int)(0x68030437)))]
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            get;
            [DispIdAttribute(((int)(0x68030437)))]
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [param: In()]
            set;
        }
    }
}
