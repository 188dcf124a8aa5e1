/*
 * Declares a COM-imported interface through which managed code calls an unmanaged object. Its
 * members address cells by row and column numbers, menu entries by a tool-name string, and a set
 * of display, status and print settings. Every member is an InternalCall stub whose body the
 * runtime supplies: it forwards the call to the COM object through the vtable slot, or by DispId
 * for late-bound callers. Properties appear either as C# properties or as explicit get_/set_
 * method pairs that share one DispId. Strings cross as BSTR, object parameters as VARIANT or
 * IDispatch, and colors as OLE_COLOR unsigned integers. No InterfaceType attribute is given, so
 * the runtime treats the interface as dual, and the declaration order of the members fixes the
 * vtable layout that the unmanaged type library must match.
 */
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace EvraRia
{
    /// <summary>
    /// The Guid is the interface identifier that the runtime passes to QueryInterface when a COM
    /// object is cast to this interface; if the object does not answer for it, the cast throws
    /// InvalidCastException. TypeLibType(16) carries the FHidden type-library flag, and ComImport
    /// tells the runtime that the layout comes from the unmanaged side, so member order here is the
    /// binary contract rather than a style choice.
    /// </summary>
    [global::System.Runtime.InteropServices.Guid("F4B929C5-12A5-44D9-A22C-5A6BDE139354")]
    [global::System.Runtime.InteropServices.TypeLibType(16)]
    [global::System.Runtime.InteropServices.ComImport]
    public interface prList___v8
    {
        /// <summary>
        /// The getter and setter share one DispId, so a late-bound caller sees a single property.
        /// This setter takes its value by value, unlike the many ref-taking set_ methods further
        /// down.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1073938432)]
        bool CancelaImpressao
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispId(1073938432)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispId(1073938432)]
            [param: In]
            set;
        }

        /// <summary>
        /// DispId -552 is the reserved standard DISPID_ABOUTBOX value that containers look for when
        /// they offer an About entry for a control; keep this number unchanged or that lookup will
        /// not find the method.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(-552)]
        void About();

        /// <summary>
        /// The method takes no arguments and returns nothing to managed code, so any failure comes
        /// back only as an HRESULT that the runtime turns into a COMException.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1610809395)]
        void Refresh();

        /// <summary>
        /// The property is split into a method pair because its setter takes the value by
        /// reference, and a C# property setter cannot declare a ref value parameter; read it with
        /// this getter and write it with the matching set_ method.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1745027121)]
        bool get_PodeCopiar();

        /// <summary>
        /// The value goes in by reference, so the caller must pass an assignable variable, not a
        /// literal. For example, with var b = true; list.set_PodeCopiar(ref b); the callee receives
        /// true, and afterwards b holds whatever the callee left in it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1745027121)]
        void set_PodeCopiar([In][Out] ref bool p0);

        /// <summary>
        /// The getter and setter share DispId 1745027120, and the setter passes the bool by value
        /// through [param: In], so plain assignment syntax works from C#.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1745027120)]
        bool MultiSelect
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispId(1745027120)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispId(1745027120)]
            [param: In]
            set;
        }

        /// <summary>
        /// The property is typed by the PrTipoMenuLista enum, which crosses the boundary as its
        /// underlying integer, so the enum values must match the unmanaged definition number for
        /// number.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1745027119)]
        PrTipoMenuLista TipoMenu
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispId(1745027119)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispId(1745027119)]
            [param: In]
            set;
        }

        /// <summary>
        /// The property uses the same enum type as TipoMenu but its own DispId, so the two are
        /// stored and changed independently on the COM side.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1745027118)]
        PrTipoMenuLista TipoMenuComPersonalizado
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispId(1745027118)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispId(1745027118)]
            [param: In]
            set;
        }

        /// <summary>
        /// IndexerName makes this C# indexer compile to get_ItemMenuCaption and
        /// set_ItemMenuCaption, which matches the COM parameterized property. A C# caller writes
        /// list["name"] to read or assign a caption, with both the key and the value marshaled as
        /// BSTR.
        /// </summary>
        [global::System.Runtime.CompilerServices.IndexerName("ItemMenuCaption")]
        [global::System.Runtime.InteropServices.DispId(1745027116)]
        string this[
            [In][MarshalAs(UnmanagedType.BStr)] string sToolName] { [return: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispId(1745027116)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispId(1745027116)]
            [param: In]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }

        /// <summary>
        /// TypeLibFunc(1024) is the FNonBrowsable flag, which hides the member from property
        /// browsers without stopping code from calling it. The key string crosses as a BSTR.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1745027115)]
        [global::System.Runtime.InteropServices.TypeLibFunc(1024)]
        bool get_ItemMenuEnabled([In][MarshalAs(UnmanagedType.BStr)] string sToolName);

        /// <summary>
        /// The key comes first and the new value last, following the COM convention that the value
        /// of a parameterized property put is its final argument; the bool is passed by value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1745027115)]
        [global::System.Runtime.InteropServices.TypeLibFunc(1024)]
        void set_ItemMenuEnabled([In][MarshalAs(UnmanagedType.BStr)] string sToolName, [In] bool p1);

        /// <summary>
        /// This has the same key-then-value shape as ItemMenuEnabled but carries no FNonBrowsable
        /// flag, so browsers may list it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1745027114)]
        bool get_ItemMenuSemPermissao([In][MarshalAs(UnmanagedType.BStr)] string sToolName);

        /// <summary>
        /// The bool is passed by value, so a literal can be supplied directly, unlike the ref-style
        /// setters such as set_PodeCopiar.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1745027114)]
        void set_ItemMenuSemPermissao([In][MarshalAs(UnmanagedType.BStr)] string sToolName, [In] bool p1);

        /// <summary>
        /// This follows the same key-indexed pattern as the other ItemMenu pairs; the getter and
        /// setter share DispId 1745027113 and both carry FNonBrowsable.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1745027113)]
        [global::System.Runtime.InteropServices.TypeLibFunc(1024)]
        bool get_ItemMenuVisible([In][MarshalAs(UnmanagedType.BStr)] string sToolName);

        /// <summary>
        /// The sToolName key must be spelled exactly as the unmanaged side expects, because only a
        /// BSTR is passed and no managed-side check is made.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1745027113)]
        [global::System.Runtime.InteropServices.TypeLibFunc(1024)]
        void set_ItemMenuVisible([In][MarshalAs(UnmanagedType.BStr)] string sToolName, [In] bool p1);

        /// <summary>
        /// The object is marshaled as an IDispatch pointer in both directions, so whatever is
        /// assigned must be exposable to COM through IDispatch, and what is read back is a
        /// runtime-callable wrapper rather than a typed managed object.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1745027112)]
        object SmallIcons
        {
            // This return attribute is what makes the getter hand back an IDispatch-based wrapper
            // instead of a VARIANT.
            [return: MarshalAs(UnmanagedType.IDispatch)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispId(1745027112)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispId(1745027112)]
            [param: In]
            [param: MarshalAs(UnmanagedType.IDispatch)]
            set;
        }

        /// <summary>
        /// The IDispatch argument is passed by reference, so after the call the caller's variable
        /// may refer to a different object if the callee replaced it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1610809396)]
        void SetaMenuPersonalizadoPorBand([In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object oBand);

        /// <summary>
        /// The array is passed by reference with no MarshalAs element type pinned, unlike
        /// SetaMenuPersonalizado below, so it follows the default marshaling rules for System.Array
        /// and may come back replaced.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1610809397)]
        void SetaMenuPersonalizadoPorArray([In][Out] ref global::System.Array vMenu);

        /// <summary>
        /// The array crosses as a SAFEARRAY of VT_RECORD whose record layout is taken from
        /// PrItemMenuLista. The managed struct's fields must therefore match the unmanaged record
        /// in order and type, and the array must actually hold PrItemMenuLista elements.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1610809398)]
        void SetaMenuPersonalizado(
            [In][Out][MarshalAs(UnmanagedType.SafeArray, SafeArraySubType = VarEnum.VT_RECORD, SafeArrayUserDefinedSubType = typeof(PrItemMenuLista))] ref global::System.Array vMenu);

        /// <summary>
        /// The first argument is an IDispatch reference that the callee may overwrite, and the
        /// caption travels separately as a BSTR.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1610809401)]
        void AdicionaMenuNaAplicacao(
            [In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object oMenuAplicacao, 
            [In][MarshalAs(UnmanagedType.BStr)] string sCaption);

        /// <summary>
        /// This method and MostraMenuNaAplicacao take no arguments, so which menu they act on is
        /// decided entirely by state held inside the COM object.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1610809402)]
        void EscondeMenuNaAplicacao();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1610809403)]
        void MostraMenuNaAplicacao();

        /// <summary>
        /// The count is returned as a 32-bit int, unlike several index parameters elsewhere that
        /// are limited to short.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1610809404)]
        int ContaItensChecados();

        /// <summary>
        /// The count is returned directly as an int, with no ref parameters.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1610809405)]
        int ContaItensSelecionados();

        /// <summary>
        /// Because the array is passed by reference, the callee can hand back a different array
        /// than the one passed in; read the indices from the variable after the call, together with
        /// the bool result.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1610809406)]
        bool RetornaIndicesSelecionados([In][Out] ref global::System.Array iIndices);

        /// <summary>
        /// The getter and setter share DispId 1745027111, and the setter passes by value.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1745027111)]
        bool NaoSelecionar
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispId(1745027111)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispId(1745027111)]
            [param: In]
            set;
        }

        /// <summary>
        /// Here the setter is declared before its getter, the reverse of most pairs in this
        /// interface; since vtable slots follow declaration order, this order has to stay exactly
        /// as written. Both are FNonBrowsable.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1745027110)]
        [global::System.Runtime.InteropServices.TypeLibFunc(1024)]
        void set_EnabledAtualizaStatus([In][Out] ref bool p0);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1745027110)]
        [global::System.Runtime.InteropServices.TypeLibFunc(1024)]
        bool get_EnabledAtualizaStatus();

        /// <summary>
        /// .NET strings are immutable, so the ref BSTR lets the callee place a new string into the
        /// caller's variable rather than change the one passed.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1745027109)]
        void set_BotaoCaption([In][Out][MarshalAs(UnmanagedType.BStr)] ref string p0);

        /// <summary>
        /// The return attribute marshals the result as a BSTR, which the runtime frees after
        /// copying it into a managed string.
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1745027109)]
        string get_BotaoCaption();

        /// <summary>
        /// This and the Botao pairs that follow all use a ref bool setter, so each needs a local
        /// variable to be passed rather than a constant.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1745027108)]
        void set_BotaoVisivel([In][Out] ref bool p0);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1745027108)]
        bool get_BotaoVisivel();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1745027107)]
        void set_BotaoEnabled([In][Out] ref bool p0);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1745027107)]
        bool get_BotaoEnabled();

        /// <summary>
        /// This pair has the same ref-setter shape as the Botao pairs above it; the getter and
        /// setter share DispId 1745027106.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1745027106)]
        void set_BotaoEliminar([In][Out] ref bool p0);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1745027106)]
        bool get_BotaoEliminar();

        /// <summary>
        /// The string is passed by reference as a BSTR, following the same pattern as
        /// set_BotaoCaption.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1745027105)]
        void set_ContadorSingular([In][Out][MarshalAs(UnmanagedType.BStr)] ref string p0);

        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1745027105)]
        string get_ContadorSingular();

        /// <summary>
        /// This pairs with set_ContadorSingular in shape; the two use separate DispIds and are
        /// separate settings on the COM side.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1745027104)]
        void set_ContadorPlural([In][Out][MarshalAs(UnmanagedType.BStr)] ref string p0);

        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1745027104)]
        string get_ContadorPlural();

        /// <summary>
        /// The property has only a getter, so the interface reserves no vtable slot for a put, and
        /// assigning to it from C# does not compile. It is flagged FNonBrowsable.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1745027103)]
        int ColunaCount
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispId(1745027103)]
            [global::System.Runtime.InteropServices.TypeLibFunc(1024)]
            get;
        }

        /// <summary>
        /// This is read-only like ColunaCount and returns a 32-bit int.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1745027102)]
        int ListCount
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispId(1745027102)]
            [global::System.Runtime.InteropServices.TypeLibFunc(1024)]
            get;
        }

        /// <summary>
        /// The setter precedes the getter, as with EnabledAtualizaStatus, and that order fixes
        /// their two slots.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1745027101)]
        void set_OrdenaPorColuna([In][Out] ref bool p0);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1745027101)]
        bool get_OrdenaPorColuna();

        /// <summary>
        /// This is another setter-first pair; moving either method would shift every later slot.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1745027100)]
        void set_SelecaoPorLinha([In][Out] ref bool p0);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1745027100)]
        bool get_SelecaoPorLinha();

        /// <summary>
        /// The bool setter is by value, and both accessors share one DispId.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1745027099)]
        bool QuebraColunasImpressao
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispId(1745027099)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispId(1745027099)]
            [param: In]
            set;
        }

        /// <summary>
        /// The setter takes a ref bool and is declared before its getter.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1745027098)]
        void set_GridLines([In][Out] ref bool p0);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1745027098)]
        bool get_GridLines();

        /// <summary>
        /// This follows the same setter-first, ref bool pattern as GridLines.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1745027097)]
        void set_CheckBox([In][Out] ref bool p0);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1745027097)]
        bool get_CheckBox();

        /// <summary>
        /// The row index is an int and the bool is passed by value as the final argument, following
        /// the parameterized put convention; the method is FNonBrowsable.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1745027096)]
        [global::System.Runtime.InteropServices.TypeLibFunc(1024)]
        void set_Check([In] int iIndex, [In] bool p1);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1745027096)]
        [global::System.Runtime.InteropServices.TypeLibFunc(1024)]
        bool get_Check([In] int iIndex);

        /// <summary>
        /// The column index here is an int, while other column parameters in this interface are
        /// short, so check each signature before passing the same variable to both.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1745027095)]
        [global::System.Runtime.InteropServices.TypeLibFunc(1024)]
        void set_ColunaVisivel([In] int iIndex, [In] bool p1);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1745027095)]
        [global::System.Runtime.InteropServices.TypeLibFunc(1024)]
        bool get_ColunaVisivel([In] int iIndex);

        /// <summary>
        /// Unlike the ColunaVisivel pair, this pair carries no FNonBrowsable flag.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1745027094)]
        void set_ColunaPodeOrdenar([In] int iIndex, [In] bool p1);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1745027094)]
        bool get_ColunaPodeOrdenar([In] int iIndex);

        /// <summary>
        /// The array is passed by reference, so the callee may replace or refill it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1610809407)]
        void CheckList([In][Out] ref global::System.Array sLista);

        /// <summary>
        /// This is a ref BSTR setter; the caller's string variable may be changed by the call.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1745027093)]
        void set_InfoStatus([In][Out][MarshalAs(UnmanagedType.BStr)] ref string p0);

        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1745027093)]
        string get_InfoStatus();

        /// <summary>
        /// The setter takes a ref bool and precedes its getter.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1745027092)]
        void set_StatusBarVisible([In][Out] ref bool p0);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1745027092)]
        bool get_StatusBarVisible();

        /// <summary>
        /// The int is passed by reference, so the caller must supply a variable, and the
        /// FNonBrowsable flag keeps the pair out of property browsers.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1745027091)]
        [global::System.Runtime.InteropServices.TypeLibFunc(1024)]
        void set_ItemSelecionado([In][Out] ref int p0);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1745027091)]
        [global::System.Runtime.InteropServices.TypeLibFunc(1024)]
        int get_ItemSelecionado();

        /// <summary>
        /// The column is marked optional with a default of short 1, yet the required value p2
        /// follows it. A C# caller can still skip the column by using named arguments, for example
        /// set_ListItemTag(iLinha: 3, p2: tag), which sends column 1. The tag crosses as a VARIANT.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1745027090)]
        void set_ListItemTag(
            [In] int iLinha, 
            [Optional][DefaultParameterValue((short)1)][In] short iColuna, 
            [In][MarshalAs(UnmanagedType.Struct)] object p2);

        /// <summary>
        /// This uses the C# default syntax with the same value of 1 that the setter's
        /// DefaultParameterValue gives; keep the two equal so that omitted columns address the same
        /// cell when reading and writing.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1745027090)]
        object get_ListItemTag([In] int iLinha, [In] short iColuna = 1);

        /// <summary>
        /// The layout matches set_ListItemTag, except that the value is a BSTR and the method is
        /// FNonBrowsable.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1745027089)]
        [global::System.Runtime.InteropServices.TypeLibFunc(1024)]
        void set_ListItem(
            [In] int iLinha, 
            [Optional][DefaultParameterValue((short)1)][In] short iColuna, 
            [In][MarshalAs(UnmanagedType.BStr)] string p2);

        /// <summary>
        /// The omitted column again defaults to 1, so get_ListItem(5) reads row 5, column 1.
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1745027089)]
        [global::System.Runtime.InteropServices.TypeLibFunc(1024)]
        string get_ListItem([In] int iLinha, [In] short iColuna = 1);

        /// <summary>
        /// Only the column and the value are passed, with no row, and the column defaults to 1 when
        /// omitted through a named argument.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1745027088)]
        [global::System.Runtime.InteropServices.TypeLibFunc(1024)]
        void set_ListSelected(
            [Optional][DefaultParameterValue((short)1)][In] short iColuna, 
            [In][MarshalAs(UnmanagedType.BStr)] string p1);

        /// <summary>
        /// The single column parameter defaults to 1, and the result is marshaled back as a BSTR.
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1745027088)]
        [global::System.Runtime.InteropServices.TypeLibFunc(1024)]
        string get_ListSelected([In] short iColuna = 1);

        /// <summary>
        /// Both the index and the column travel as VARIANTs, so the callee receives whatever
        /// variant type the managed value maps to. For example, an int becomes VT_I4 and a string
        /// becomes VT_BSTR, so the caller's choice of type decides what the unmanaged side sees.
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1745027087)]
        string get_ItemPorColuna(
            [In][MarshalAs(UnmanagedType.Struct)] object vIndex, 
            [In][MarshalAs(UnmanagedType.Struct)] object vColuna);

        /// <summary>
        /// The value comes last after the two VARIANT keys, and the getter and setter share DispId
        /// 1745027087.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1745027087)]
        void set_ItemPorColuna(
            [In][MarshalAs(UnmanagedType.Struct)] object vIndex, 
            [In][MarshalAs(UnmanagedType.Struct)] object vColuna,
            [In][MarshalAs(UnmanagedType.BStr)] string p2);

        /// <summary>
        /// The column is passed as a VARIANT, unlike get_ListSelected, which takes it as a short.
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1745027086)]
        string get_SelectedByColumn(
            [In][MarshalAs(UnmanagedType.Struct)] object vColuna);

        /// <summary>
        /// The key goes first and the BSTR value last, in the same put convention as the other
        /// keyed setters.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1745027086)]
        void set_SelectedByColumn(
            [In][MarshalAs(UnmanagedType.Struct)] object vColuna, 
            [In][MarshalAs(UnmanagedType.BStr)] string p1);

        /// <summary>
        /// ComAliasName only records the stdole.OLE_COLOR type-library alias and does not change
        /// marshaling; the value is a plain 32-bit unsigned integer. For an ordinary RGB color the
        /// low byte is red, so pure red is 0x000000FF and pure blue is 0x00FF0000.
        /// System.Drawing.ColorTranslator.ToOle produces this form.
        /// </summary>
        [return: ComAliasName("stdole.OLE_COLOR")]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1745027085)]
        uint get_BackColor();

        /// <summary>
        /// The color is passed by reference, so a uint variable is needed, and its value may have
        /// changed after the call.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1745027085)]
        void set_BackColor([In][Out][ComAliasName("stdole.OLE_COLOR")] ref uint p0);

        /// <summary>
        /// This has the same OLE_COLOR encoding as get_BackColor.
        /// </summary>
        [return: ComAliasName("stdole.OLE_COLOR")]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1745027084)]
        uint get_ForeColor();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1745027084)]
        void set_ForeColor([In][Out][ComAliasName("stdole.OLE_COLOR")] ref uint p0);

        /// <summary>
        /// The font crosses as a stdole.StdFont interface pointer, so a managed System.Drawing.Font
        /// cannot be assigned directly.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1745027083)]
        stdole.StdFont Font
        {
            [return: MarshalAs(UnmanagedType.Interface)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispId(1745027083)]
            get;

            [MethodImpl(MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispId(1745027083)]
            [param: In]
            [param: MarshalAs(UnmanagedType.Interface)]
            set;
        }

        /// <summary>
        /// The index is a short, so only positions from -32768 to 32767 can be expressed here,
        /// while the row parameters of other methods are int.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1610809408)]
        void ListRemove([In] short iIndex);

        /// <summary>
        /// This method and AtualizaColunas take no arguments and act only on state held by the COM
        /// object.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1610809409)]
        void AtualizaStatus();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1610809410)]
        void AtualizaColunas();

        /// <summary>
        /// Both arguments are ref. Because this is a COM-imported interface, C# lets callers leave
        /// out the ref keyword and omit iIndice, in which case the compiler passes a temporary
        /// holding 0.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1610809411)]
        void AdicionaItens(
            [In][Out] ref global::System.Array sElementos, 
            [Optional][DefaultParameterValue((short)0)][In][Out] ref short iIndice);

        /// <summary>
        /// The row index is an int, and the element array is passed by reference and may come back
        /// replaced; the result is a bool.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1610809412)]
        bool AlteraItens([In] int iIndex, [In][Out] ref global::System.Array sElementos);

        /// <summary>
        /// Every argument is optional. An omitted object argument that has no DefaultParameterValue
        /// reaches COM as a missing-parameter VARIANT, while iInd, if omitted, arrives as the boxed
        /// short -1. The two trailing bools are ref and default to true, so leaving them out sends
        /// true through compiler-created temporaries.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1610809413)]
        void ColunaAdiciona(
            [Optional][DefaultParameterValue((short)(-1))][In][MarshalAs(UnmanagedType.Struct)] object iInd, 
            [Optional][In][MarshalAs(UnmanagedType.Struct)] object sKey, 
            [Optional][In][MarshalAs(UnmanagedType.Struct)] object sText, 
            [Optional][In][MarshalAs(UnmanagedType.Struct)] object iWidth, 
            [Optional][In][MarshalAs(UnmanagedType.Struct)] object iAlign,
            [Optional][In][MarshalAs(UnmanagedType.Struct)] object sTAG,
            [Optional][DefaultParameterValue(true)][In][Out] ref bool bVisivel, 
            [Optional][DefaultParameterValue(true)][In][Out] ref bool bPodeOrdenar);

        /// <summary>
        /// Unlike ColunaAdiciona, iInd is required here and bVisivel is passed by value, although
        /// bPodeOrdenar stays ref; a call copied from ColunaAdiciona therefore needs its arguments
        /// reviewed.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1610809414)]
        void ColunaAltera(
            [In][MarshalAs(UnmanagedType.Struct)] object iInd,
            [Optional][In][MarshalAs(UnmanagedType.Struct)] object sKey,
            [Optional][In][MarshalAs(UnmanagedType.Struct)] object sText,
            [Optional][In][MarshalAs(UnmanagedType.Struct)] object iWidth,
            [Optional][In][MarshalAs(UnmanagedType.Struct)] object iAlign,
            [Optional][In][MarshalAs(UnmanagedType.Struct)] object sTAG,
            [Optional][DefaultParameterValue(true)][In] bool bVisivel,
            [Optional][DefaultParameterValue(true)][In][Out] ref bool bPodeOrdenar);

        /// <summary>
        /// Every descriptive argument is a ref VARIANT or a ref bool, so the caller passes
        /// variables and reads the values back after the call; any argument left out is sent as
        /// missing and its result is discarded.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1610809415)]
        void ColunaInfo(
            [In][MarshalAs(UnmanagedType.Struct)] object iInd,
            [Optional][In][Out][MarshalAs(UnmanagedType.Struct)] ref object sKey,
            [Optional][In][Out][MarshalAs(UnmanagedType.Struct)] ref object sText,
            [Optional][In][Out][MarshalAs(UnmanagedType.Struct)] ref object iWidth,
            [Optional][In][Out][MarshalAs(UnmanagedType.Struct)] ref object iAlign,
            [Optional][In][Out][MarshalAs(UnmanagedType.Struct)] ref object sTAG,
            [Optional][In][Out] ref bool bVisivel,
            [Optional][DefaultParameterValue(true)][In][Out] ref bool bPodeOrdenar);

        /// <summary>
        /// The direction flag is an optional ref VARIANT rather than a bool, so when it is omitted
        /// the callee receives a missing-parameter VARIANT.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1610809416)]
        void OrdenarColuna(
            [In] short iIndex, 
            [Optional][In][Out][MarshalAs(UnmanagedType.Struct)] ref object bAscendente);

        /// <summary>
        /// This takes only a short column index; compare OrdenarColuna, which also accepts a ref
        /// direction argument.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1610809417)]
        void ColunaOrdena([In] short iIndex);

        /// <summary>
        /// The column to remove is identified by a VARIANT, so the variant type of the managed
        /// argument travels with it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1610809418)]
        void ColunaRemove([In][MarshalAs(UnmanagedType.Struct)] object iInd);

        /// <summary>
        /// This optional ref bool has no DefaultParameterValue, so when C# omits it the compiler
        /// sends default(bool), which is false.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1610809419)]
        void ListClear(
            [Optional][In][Out] ref bool bBotaoEnabled);

        /// <summary>
        /// Neither this method nor CopiarComoPlanilha takes arguments.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1610809433)]
        void CopiarComotexto();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1610809434)]
        void CopiarComoPlanilha();

        /// <summary>
        /// This follows the ref-bool setter-first pattern of the other Botao pairs.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1745027082)]
        void set_BotaoImprimirVisivel([In][Out] ref bool p0);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1745027082)]
        bool get_BotaoImprimirVisivel();

        /// <summary>
        /// The setter takes a ref bool and shares DispId 1745027081 with its getter.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1745027081)]
        void set_BotaoImprimirEnabled([In][Out] ref bool p0);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1745027081)]
        bool get_BotaoImprimirEnabled();

        /// <summary>
        /// The int goes in by reference, so the callee may overwrite the caller's variable.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1745027080)]
        void set_NumeroMaximoLinhas([In][Out] ref int p0);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1745027080)]
        int get_NumeroMaximoLinhas();

        /// <summary>
        /// The IDispatch argument is passed by reference and may be replaced by the callee.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1610809450)]
        void SetaClasseGeral([In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object Geral);

        /// <summary>
        /// No arguments are passed; the call acts on state already held by the COM object.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1610809451)]
        void SetaFimDeConsulta();

        /// <summary>
        /// The BSTR is passed by reference, as with the other string setters.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1745027079)]
        void set_CabecalhoImpressao([In][Out][MarshalAs(UnmanagedType.BStr)] ref string p0);

        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1745027079)]
        string get_CabecalhoImpressao();

        /// <summary>
        /// This has the same ref BSTR shape as CabecalhoImpressao, under its own DispId.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1745027078)]
        void set_CabecalhoCriterio([In][Out][MarshalAs(UnmanagedType.BStr)] ref string p0);

        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1745027078)]
        string get_CabecalhoCriterio();

        /// <summary>
        /// The value is a short passed by reference, limiting it to the 16-bit signed range.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1745027077)]
        void set_CaracteresPorLinha([In][Out] ref short p0);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1745027077)]
        short get_CaracteresPorLinha();

        /// <summary>
        /// This method shares only a name prefix with the Botao property pairs; it is a separate
        /// method with its own DispId.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1610809452)]
        void BotaoImprimir();

        /// <summary>
        /// The enumSaidaImpressao value crosses by reference as its underlying integer.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1745027076)]
        void set_SaidaImpressao([In][Out] ref enumSaidaImpressao p0);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1745027076)]
        enumSaidaImpressao get_SaidaImpressao();

        /// <summary>
        /// The row index is a 32-bit int.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1610809455)]
        void PosicionaListaNoItem([In] int iIndex);

        /// <summary>
        /// No arguments are passed, unlike PosicionaListaNoItem.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1610809456)]
        void PosicionaListaNoItemSelecionado();

        /// <summary>
        /// The property's getter and setter share DispId 1745027075, and the setter is by value.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1745027075)]
        bool Enabled
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispId(1745027075)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispId(1745027075)]
            [param: In]
            set;
        }

        /// <summary>
        /// Unlike the ListItem pair, both the row and the column are required here, with no default
        /// column.
        /// </summary>
        [return: ComAliasName("stdole.OLE_COLOR")]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1745027074)]
        uint get_ListItemForeColor([In] int iLinha, [In] short iColuna);

        /// <summary>
        /// The color is the last argument and is passed by value as an OLE_COLOR uint.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1745027074)]
        void set_ListItemForeColor(
            [In] int iLinha, 
            [In] short iColuna, 
            [In][ComAliasName("stdole.OLE_COLOR")] uint p2);

        /// <summary>
        /// This takes a row and a color, with no column, passed by value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1610809457)]
        void SetForeColorLinha(
            [In] int iLinha, 
            [In][ComAliasName("stdole.OLE_COLOR")] uint vColor);

        /// <summary>
        /// Both indexes are required, and the row is an int while the column is a short.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1745027073)]
        bool get_ListItemBold([In] int iLinha, [In] short iColuna);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1745027073)]
        void set_ListItemBold([In] int iLinha, [In] short iColuna, [In] bool p2);

        /// <summary>
        /// This takes a row and a bool passed by value, with no column.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1610809458)]
        void SetBoldLinha([In] int iLinha, [In] bool bValor);

        /// <summary>
        /// The enumBotoesMovimentoItens value crosses as its underlying integer, so it must match
        /// the unmanaged numbering.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1745027072)]
        enumBotoesMovimentoItens BotoesMovimentoItens
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispId(1745027072)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispId(1745027072)]
            [param: In]
            set;
        }

        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1610809461)]
        void EscondeJanelaProcuraLista();

        /// <summary>
        /// The icon key travels as a VARIANT, so its variant type comes from the managed value
        /// passed.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1610809462)]
        void SetaIcone([In] int iLinha, [In] short iColuna, [In][MarshalAs(UnmanagedType.Struct)] object vKey);

        /// <summary>
        /// This is the enum-typed counterpart of SetaIcone; its enumIconesPreDefinidosPRList value
        /// crosses as an integer.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1610809463)]
        void SetaIconePreDefinido([In] int iLinha, [In] short iColuna, [In] enumIconesPreDefinidosPRList iIcone);

        /// <summary>
        /// The search value is a VARIANT. When the column is omitted it defaults to 0, whereas the
        /// ListItem members default their column to 1, so a bare call does not target the same
        /// column they do. The start item defaults to 0, and the result is an int.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1610809464)]
        int SelecionarItem(
            [In][MarshalAs(UnmanagedType.Struct)] object vProcurarConteudo, 
            [Optional][DefaultParameterValue((short)0)][In] short iColuna, 
            [Optional][DefaultParameterValue(false)][In] bool bDiferenciarMaiuscMinusc, 
            [Optional][DefaultParameterValue(false)][In] bool bProcurarConteudoInteiro, 
            [Optional][DefaultParameterValue(0)][In] int iApartirItem);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1610809465)]
        void ListaItensMenuImmediate();

        /// <summary>
        /// This read-only property returns an IDispatch wrapper typed as object; members are
        /// reached through dynamic or late binding.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1745027194)]
        object pMenuLista
        {
            [return: MarshalAs(UnmanagedType.IDispatch)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispId(1745027194)]
            get;
        }

        /// <summary>
        /// The column index is an int, and the text is marshaled back as a BSTR.
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1745027197)]
        string get_ColunaHistorico([In] int iIndex);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1745027197)]
        void set_ColunaHistorico([In] int iIndex, [In][MarshalAs(UnmanagedType.BStr)] string p1);

        /// <summary>
        /// The value comes back as a VARIANT inside an object, not as an IntPtr, so the caller
        /// converts it from whatever integer type the variant carries. For example, new
        /// IntPtr(Convert.ToInt64(list.hWnd)) works whether it holds a 32-bit or a 64-bit value.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1745027201)]
        object hWnd
        {
            [return: MarshalAs(UnmanagedType.Struct)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispId(1745027201)]
            get;
        }

        /// <summary>
        /// The value is a short, and the setter below takes it by reference.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1745027200)]
        short get_MousePointer();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1745027200)]
        void set_MousePointer([In][Out] ref short p0);

        /// <summary>
        /// This follows the same string-keyed, by-value pattern as the other ItemMenu pairs.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1745027204)]
        bool get_ItemMenuChecked([In][MarshalAs(UnmanagedType.BStr)] string sToolName);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1745027204)]
        void set_ItemMenuChecked([In][MarshalAs(UnmanagedType.BStr)] string sToolName, [In] bool p1);

        /// <summary>
        /// The coordinates are floats and the result is an int.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1610809515)]
        int HitTest([In] float x, [In] float Y);

        /// <summary>
        /// The IDispatch argument is ref, so the callee can hand an object back through it; the
        /// result is a bool, and bSomenteSelecionados defaults to false.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1610809553)]
        bool ObterImpressao(
            [In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object oObjImpressao, 
            [Optional][DefaultParameterValue(false)][In] bool bSomenteSelecionados);

        /// <summary>
        /// The text is a BSTR, and the omitted options default to column 0 and false flags.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1610809600)]
        int SelecionarAgrupando(
            [In][MarshalAs(UnmanagedType.BStr)] string sTexto, 
            [Optional][DefaultParameterValue((short)0)][In] short iColuna, 
            [Optional][DefaultParameterValue(false)][In] bool bDifMaiuscMinusc, 
            [Optional][DefaultParameterValue(false)][In] bool bPalavraInteira);

        /// <summary>
        /// The key is passed as a VARIANT.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1610809614)]
        void SelecionarByKey([In][MarshalAs(UnmanagedType.Struct)] object Index);

        /// <summary>
        /// The Index is a VARIANT and the column defaults to 1, and the text is marshaled back as a
        /// BSTR.
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1745027337)]
        string get_Item([In][MarshalAs(UnmanagedType.Struct)] object Index, [Optional][DefaultParameterValue((short)1)][In] short iColuna);

        /// <summary>
        /// No arguments are passed.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1610809615)]
        void ListRemoveSelecionados();

        /// <summary>
        /// Unlike AdicionaItens, iIndice is passed by value here, while aChaves is an optional ref
        /// VARIANT that is sent as missing when omitted.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1610809616)]
        void AdicionaItens2(
            [In][Out] ref global::System.Array aElementos, 
            [Optional][In][Out][MarshalAs(UnmanagedType.Struct)] ref object aChaves,
            [Optional][DefaultParameterValue((short)0)][In] short iIndice);

        /// <summary>
        /// The result is a short, and the column name is passed as a BSTR.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1745027336)]
        short get_GetColumnIndex([In][MarshalAs(UnmanagedType.BStr)] string sColuna);

        /// <summary>
        /// The array crosses as a SAFEARRAY of VT_RECORD laid out from PrItemMenuListaEx rather
        /// than PrItemMenuLista, so it needs that struct type.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1610809626)]
        void SetaMenuPersonalizadoEx(
            [In][Out][MarshalAs(UnmanagedType.SafeArray, SafeArraySubType = VarEnum.VT_RECORD, SafeArrayUserDefinedSubType = typeof(PrItemMenuListaEx))] ref global::System.Array vMenu);

        /// <summary>
        /// No arguments are passed.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1610809669)]
        void AjustaTamanhoColunas();

        /// <summary>
        /// The getter and setter share DispId 1745027405, and the setter is by value.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1745027405)]
        bool ShowInfoMouse
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispId(1745027405)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispId(1745027405)]
            [param: In]
            set;
        }

        /// <summary>
        /// The bConsideraAcentos flag is added as a fifth argument under its own DispId, so
        /// SelecionarAgrupando keeps its four-argument signature.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1610809726)]
        int SelecionarAgrupando2(
            [In][MarshalAs(UnmanagedType.BStr)] string sTexto, 
            [Optional][DefaultParameterValue((short)0)][In] short iColuna, 
            [Optional][DefaultParameterValue(false)][In] bool bDifMaiuscMinusc, 
            [Optional][DefaultParameterValue(false)][In] bool bPalavraInteira, 
            [Optional][DefaultParameterValue(false)][In] bool bConsideraAcentos);

        /// <summary>
        /// The result is a VARIANT rather than SelecionarItem's int, and iApartirItem moves to last
        /// place after bConsideraAcentos. A positional call copied from SelecionarItem such as (v,
        /// 0, false, false, 5) would therefore put 5 into a bool slot and fail to compile; named
        /// arguments avoid this.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1610809727)]
        object SelecionarItem2(
            [In][MarshalAs(UnmanagedType.Struct)] object vProcurarConteudo, 
            [Optional][DefaultParameterValue((short)0)][In] short iColuna, 
            [Optional][DefaultParameterValue(false)][In] bool bDiferenciarMaiuscMinusc, 
            [Optional][DefaultParameterValue(false)][In] bool bProcurarConteudoInteiro, 
            [Optional][DefaultParameterValue(false)][In] bool bConsideraAcentos, 
            [Optional][DefaultParameterValue((int)0)][In] int iApartirItem);

        /// <summary>
        /// The getter and setter share DispId 1745027468, and the setter is by value.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1745027468)]
        bool BarraCriteriosAtiva
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispId(1745027468)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispId(1745027468)]
            [param: In]
            set;
        }

        [global::System.Runtime.InteropServices.DispId(1745027467)]
        bool BarraCriteriosAutoOcultar
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispId(1745027467)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispId(1745027467)]
            [param: In]
            set;
        }

        /// <summary>
        /// The value is a float, not an int.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1745027466)]
        float BarraCriteriosAltura
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispId(1745027466)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispId(1745027466)]
            [param: In]
            set;
        }

        /// <summary>
        /// The string is marshaled as a BSTR, and both accessors carry FNonBrowsable.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1745027465)]
        string BarraCriteriosInfoMsg
        {
            [return: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispId(1745027465)]
            [global::System.Runtime.InteropServices.TypeLibFunc(1024)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispId(1745027465)]
            [global::System.Runtime.InteropServices.TypeLibFunc(1024)]
            [param: In]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }

        /// <summary>
        /// The setter takes the bool by value.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1745027464)]
        bool AncorarAoForm
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispId(1745027464)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispId(1745027464)]
            [param: In]
            set;
        }

        /// <summary>
        /// Both vKey and bPreDefinido are ref, so the caller passes variables and reads the icon
        /// key and flag from them after the call.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1610809796)]
        void PegaIcone([In] int iLinha, [In] short iColuna, [In][Out][MarshalAs(UnmanagedType.Struct)] ref object vKey, [In][Out] ref bool bPreDefinido);

        /// <summary>
        /// This method and EscondeBarraCriterios take no arguments.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1610809865)]
        void ExecutaBotaoLocalizar();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1610809866)]
        void EscondeBarraCriterios();

        /// <summary>
        /// The argument here is a by-value VARIANT, unlike the ref SAFEARRAY arguments of the other
        /// SetaMenuPersonalizado methods.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1610809877)]
        void SetaMenuPersonalizadoEx2([In][MarshalAs(UnmanagedType.Struct)] object oItens);

        /// <summary>
        /// The control is passed as a ref IDispatch, which the callee may replace, and the bool is
        /// passed by value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1610809940)]
        void SubstituiListView([In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object oControle, [In] bool bEscondeListView);

        [global::System.Runtime.InteropServices.DispId(1745027678)]
        bool BarraCriteriosSemLocalizar
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispId(1745027678)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispId(1745027678)]
            [param: In]
            set;
        }

        /// <summary>
        /// This property is by value, with the getter declared before the setter.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1745027677)]
        bool BotoesLaterais
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispId(1745027677)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispId(1745027677)]
            [param: In]
            set;
        }

        /// <summary>
        /// The result comes back as a CItemMenuLista interface pointer, so it can be used as a
        /// typed wrapper without late binding.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1745027688)]
        [return: MarshalAs(UnmanagedType.Interface)]
        CItemMenuLista get_pItemMenu([In][MarshalAs(UnmanagedType.BStr)] string sToolName);

        /// <summary>
        /// The PrCtrlBorderStyle value crosses as its underlying integer.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1745027687)]
        PrCtrlBorderStyle BarraCriteriosBorderStyle
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispId(1745027687)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispId(1745027687)]
            [param: In]
            set;
        }

        /// <summary>
        /// The getter and setter share DispId 1745027697.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1745027697)]
        bool ColumnHeadersVisible
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispId(1745027697)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispId(1745027697)]
            [param: In]
            set;
        }

        [global::System.Runtime.InteropServices.DispId(1745027706)]
        bool BotoesFecharAjuda
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispId(1745027706)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispId(1745027706)]
            [param: In]
            set;
        }

        /// <summary>
        /// The title is passed by value as a BSTR.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1610810052)]
        void AlteraTituloBotaoFechar([In][MarshalAs(UnmanagedType.BStr)] string sTitulo);

        /// <summary>
        /// The getter returns an IDispatch wrapper typed as object.
        /// </summary>
        [return: MarshalAs(UnmanagedType.IDispatch)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1745027789)]
        object get_BarraCriteriosSSTab();

        /// <summary>
        /// The setter takes the IDispatch by reference, so it may be replaced by the callee.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1745027789)]
        void set_BarraCriteriosSSTab([In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object p0);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1610810098)]
        void HabilitaFmTabs();

        /// <summary>
        /// The result is returned directly as a bool.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1610810174)]
        bool OrdenacaoAtualCrescente();

        /// <summary>
        /// This extends AdicionaItens2 with an optional ref aIcones VARIANT placed before iIndice;
        /// an omitted optional reference argument is sent as missing.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1610810191)]
        void AdicionaItens3(
            [In][Out] ref global::System.Array aElementos, 
            [Optional][In][Out][MarshalAs(UnmanagedType.Struct)] ref object aChaves, 
            [Optional][In][Out][MarshalAs(UnmanagedType.Struct)] ref object aIcones, 
            [Optional][DefaultParameterValue((short)0)][In] short iIndice);

        /// <summary>
        /// The flag is an optional ref bool defaulting to false; when it is omitted the compiler
        /// passes a temporary holding false.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1610810229)]
        void MenuCopiarPlanilha(
            [Optional][DefaultParameterValue(false)][In][Out] ref bool bAcionaExcel);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1610810312)]
        void Finaliza();

        /// <summary>
        /// The match value is a BSTR, the column defaults to 1, and the row is returned as a short.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1745028049)]
        short get_GetRowIndex(
            [In][MarshalAs(UnmanagedType.BStr)] string sValor, 
            [Optional][DefaultParameterValue((short)1)][In] short iColuna);

        /// <summary>
        /// Here the getter comes before the setter, and that order fixes their slots.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1745028058)]
        bool get_ForcarBotoesItensMenu();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1745028058)]
        void set_ForcarBotoesItensMenu([In][Out] ref bool p0);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1610810421)]
        void AtualizaResize();

        /// <summary>
        /// The getter and setter share DispId 1745028150.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1745028150)]
        bool TotalizacaoAtiva
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispId(1745028150)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispId(1745028150)]
            [param: In]
            set;
        }

        /// <summary>
        /// This is the last slot in the vtable. A member added to the interface must sit at the
        /// same position it has in the unmanaged definition, because inserting one earlier shifts
        /// every slot after it.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1745028151)]
        bool Dialogo
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispId(1745028151)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispId(1745028151)]
            [param: In]
            set;
        }
    }
}
