/*
 * Declares a .NET view of a COM list object's interface so managed code can drive it: rows,
 * columns, selection, menus, printing and a criteria bar. Every member is a runtime-implemented
 * stub with no managed body, and the interop layer forwards each call to the COM object. Arguments
 * are converted according to their MarshalAs attributes: string to BSTR, object to VARIANT or
 * IDispatch, and Array to SAFEARRAY. Values passed as ref are converted back after the call.
 * Several properties are exposed as separate get_/set_ methods sharing one DispId instead of as C#
 * properties, because their setter takes a by-ref value or an extra index. All state lives in the
 * COM object, and nothing is cached on the managed side.
 */
namespace EvraRia
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// ComImport plus Guid makes the runtime use this GUID in QueryInterface when a COM object is
    /// cast to this type; if the object does not answer for that GUID the cast throws
    /// InvalidCastException. With no InterfaceType attribute the interface is treated as dual, so
    /// early-bound calls go through vtable slots in declaration order. Reordering, inserting or
    /// deleting any member below shifts every later slot and sends calls to the wrong COM method.
    /// FHidden only hides the interface from type library browsers and has no effect on calls.
    /// </summary>
    [ComImport, TypeLibType(TypeLibTypeFlags.FHidden), Guid("CE2C8A89-93F9-4B2D-81BE-EB364DF5D180")]
    public interface prList___v16
    {
        /// <summary>
        /// The setter takes its value by value, so ordinary C# property syntax works here. The
        /// DispId appears on both the property and its accessors so that late-bound IDispatch
        /// callers reach the same member as vtable callers.
        /// </summary>
        [DispId(1073938432)]
        bool CancelaImpressao { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1073938432)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1073938432)] [param: In] set; }
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(-552)]
        void About();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809395)]
        void Refresh();
        /// <summary>
        /// The setter below takes its value as ref bool, which a C# property setter cannot express,
        /// so the pair stays as two SpecialName methods. A caller writes bool v = true;
        /// list.set_PodeCopiar(ref v); and because the parameter is [In, Out], the COM side can
        /// also write back into v.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, DispId(1745027121)]
        bool get_PodeCopiar();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, DispId(1745027121)]
        void set_PodeCopiar([In, Out] ref bool p0);
        /// <summary>
        /// Unlike the PodeCopiar pair, the value goes in by value, so list.MultiSelect = true is
        /// enough and no local variable is needed.
        /// </summary>
        [DispId(1745027120)]
        bool MultiSelect { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027120)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027120)] [param: In] set; }
        [DispId(1745027119)]
        PrTipoMenuLista TipoMenu { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027119)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027119)] [param: In] set; }
        /// <summary>
        /// This shares the PrTipoMenuLista enum type with TipoMenu but has its own DispId, so
        /// setting one does not set the other through this interface.
        /// </summary>
        [DispId(1745027118)]
        PrTipoMenuLista TipoMenuComPersonalizado { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027118)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027118)] [param: In] set; }
        /// <summary>
        /// IndexerName turns this C# indexer into get_ItemMenuCaption/set_ItemMenuCaption, so C#
        /// code writes list["toolName"] = "text". An interface can hold only one indexer with a
        /// single string parameter. For that reason the other per-tool values below (enabled,
        /// permission, visible, checked) are plain get_/set_ methods keyed by the same sToolName
        /// string.
        /// </summary>
        [IndexerName("ItemMenuCaption"), DispId(1745027116)]
        string this[[In, MarshalAs(UnmanagedType.BStr)] string sToolName] { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027116)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027116)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }
        /// <summary>
        /// FNonBrowsable only hides this member from property browsers; calls are unaffected. In
        /// the setter the new value p1 comes after the key, following the COM property-put rule
        /// that the assigned value is always the last parameter.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, TypeLibFunc(TypeLibFuncFlags.FNonBrowsable), DispId(1745027115)]
        bool get_ItemMenuEnabled([In, MarshalAs(UnmanagedType.BStr)] string sToolName);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, TypeLibFunc(TypeLibFuncFlags.FNonBrowsable), DispId(1745027115)]
        void set_ItemMenuEnabled([In, MarshalAs(UnmanagedType.BStr)] string sToolName, [In] bool p1);
        /// <summary>
        /// Unlike the Enabled and Visible pairs around it, this pair has no FNonBrowsable flag, so
        /// it stays listed in browsers. The calling pattern is identical: key first, value last.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, DispId(1745027114)]
        bool get_ItemMenuSemPermissao([In, MarshalAs(UnmanagedType.BStr)] string sToolName);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, DispId(1745027114)]
        void set_ItemMenuSemPermissao([In, MarshalAs(UnmanagedType.BStr)] string sToolName, [In] bool p1);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, TypeLibFunc(TypeLibFuncFlags.FNonBrowsable), DispId(1745027113)]
        bool get_ItemMenuVisible([In, MarshalAs(UnmanagedType.BStr)] string sToolName);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, DispId(1745027113), TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
        void set_ItemMenuVisible([In, MarshalAs(UnmanagedType.BStr)] string sToolName, [In] bool p1);
        /// <summary>
        /// Both accessors marshal as IDispatch. The getter hands back a runtime callable wrapper,
        /// whose members are reached only through late binding (for example dynamic) unless it is
        /// cast to a known COM interface.
        /// </summary>
        [DispId(1745027112)]
        object SmallIcons { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027112)] [return: MarshalAs(UnmanagedType.IDispatch)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027112)] [param: In, MarshalAs(UnmanagedType.IDispatch)] set; }
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809396)]
        void SetaMenuPersonalizadoPorBand([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oBand);
        /// <summary>
        /// An Array without MarshalAs is sent as a SAFEARRAY whose element type follows the runtime
        /// type of the array passed. Because it is ref, the COM side may replace the array, and the
        /// caller's variable can refer to a different array after the call.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809397)]
        void SetaMenuPersonalizadoPorArray([In, Out] ref Array vMenu);
        /// <summary>
        /// Here the SAFEARRAY is declared as VT_RECORD of PrItemMenuLista, so the caller must pass
        /// a PrItemMenuLista[]. Each element is copied as a record, and the ref lets the COM side
        /// replace the array. SetaMenuPersonalizadoEx uses the same pattern with PrItemMenuListaEx,
        /// while SetaMenuPersonalizadoEx2 takes a single VARIANT instead.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809398)]
        void SetaMenuPersonalizado([In, Out, MarshalAs(UnmanagedType.SafeArray, SafeArraySubType=VarEnum.VT_RECORD, SafeArrayUserDefinedSubType=typeof(PrItemMenuLista))] ref Array vMenu);
        /// <summary>
        /// The first argument travels as a by-ref IDispatch, so the COM side may swap the object
        /// the caller's variable points to. The caption is a plain by-value BSTR.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809401)]
        void AdicionaMenuNaAplicacao([MarshalAs(UnmanagedType.IDispatch), In, Out] ref object oMenuAplicacao, [MarshalAs(UnmanagedType.BStr), In] string sCaption);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809402)]
        void EscondeMenuNaAplicacao();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809403)]
        void MostraMenuNaAplicacao();
        /// <summary>
        /// The two counting methods return a 32-bit int each, matching ListCount, so row totals
        /// above 32767 fit here even though some index parameters below are short.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809404)]
        int ContaItensChecados();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809405)]
        int ContaItensSelecionados();
        /// <summary>
        /// The result arrives in two places: the bool return value and the ref Array. Since the
        /// array is marshaled both in and out, read the caller's variable only after the call,
        /// because it may now hold a new array with a different length.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809406)]
        bool RetornaIndicesSelecionados([In, Out] ref Array iIndices);
        [DispId(1745027111)]
        bool NaoSelecionar { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027111)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027111)] [param: In] set; }
        /// <summary>
        /// In this pair the setter is declared before the getter, which is the reverse of most
        /// pairs. That order fixes their vtable slots, so swapping them to match the others would
        /// misroute both calls.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, TypeLibFunc(TypeLibFuncFlags.FNonBrowsable), DispId(1745027110)]
        void set_EnabledAtualizaStatus([In, Out] ref bool p0);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, DispId(1745027110), TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
        bool get_EnabledAtualizaStatus();
        /// <summary>
        /// The caption setter takes ref string, so the BSTR is marshaled both ways. Any string the
        /// COM side writes back replaces the reference in the caller's variable, and the original
        /// string object is not modified.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, DispId(1745027109)]
        void set_BotaoCaption([In, Out, MarshalAs(UnmanagedType.BStr)] ref string p0);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, DispId(1745027109)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_BotaoCaption();
        /// <summary>
        /// The BotaoVisivel, BotaoEnabled and BotaoEliminar pairs all use the same shape: set_
        /// takes ref bool and comes first, get_ returns bool and comes second. A literal cannot be
        /// passed to set_ directly unless the C# compiler's COM omit-ref allowance creates a
        /// temporary for it, in which case any written-back value is discarded.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, DispId(1745027108)]
        void set_BotaoVisivel([In, Out] ref bool p0);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, DispId(1745027108)]
        bool get_BotaoVisivel();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, DispId(1745027107)]
        void set_BotaoEnabled([In, Out] ref bool p0);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, DispId(1745027107)]
        bool get_BotaoEnabled();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, DispId(1745027106)]
        void set_BotaoEliminar([In, Out] ref bool p0);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, DispId(1745027106)]
        bool get_BotaoEliminar();
        /// <summary>
        /// The singular and plural counter texts are separate BSTR properties with the same
        /// ref-setter shape as BotaoCaption.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, DispId(1745027105)]
        void set_ContadorSingular([In, Out, MarshalAs(UnmanagedType.BStr)] ref string p0);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, DispId(1745027105)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_ContadorSingular();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, DispId(1745027104)]
        void set_ContadorPlural([In, Out, MarshalAs(UnmanagedType.BStr)] ref string p0);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, DispId(1745027104)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_ContadorPlural();
        /// <summary>
        /// ColunaCount and ListCount have getters only, so through this interface they can be read
        /// but not assigned. They return int even where related index parameters are short.
        /// </summary>
        [DispId(1745027103)]
        int ColunaCount { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc(TypeLibFuncFlags.FNonBrowsable), DispId(1745027103)] get; }
        [DispId(1745027102)]
        int ListCount { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc(TypeLibFuncFlags.FNonBrowsable), DispId(1745027102)] get; }
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, DispId(1745027101)]
        void set_OrdenaPorColuna([In, Out] ref bool p0);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, DispId(1745027101)]
        bool get_OrdenaPorColuna();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, DispId(1745027100)]
        void set_SelecaoPorLinha([In, Out] ref bool p0);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, DispId(1745027100)]
        bool get_SelecaoPorLinha();
        /// <summary>
        /// QuebraColunasImpressao uses a by-value setter, unlike the neighbouring printing-related
        /// values CabecalhoImpressao and CaracteresPorLinha, which need ref arguments.
        /// </summary>
        [DispId(1745027099)]
        bool QuebraColunasImpressao { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027099)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027099)] [param: In] set; }
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, DispId(1745027098)]
        void set_GridLines([In, Out] ref bool p0);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, DispId(1745027098)]
        bool get_GridLines();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, DispId(1745027097)]
        void set_CheckBox([In, Out] ref bool p0);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, DispId(1745027097)]
        bool get_CheckBox();
        /// <summary>
        /// The row is a 32-bit int index and the new value p1 comes last, per the property-put
        /// rule. get_Check reads the same slot, so set_Check(4, true) followed by get_Check(4)
        /// queries the row the caller just set.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, TypeLibFunc(TypeLibFuncFlags.FNonBrowsable), DispId(1745027096)]
        void set_Check([In] int iIndex, [In] bool p1);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, DispId(1745027096), TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
        bool get_Check([In] int iIndex);
        /// <summary>
        /// The column index here is an int, while ColunaAdiciona, ColunaAltera and ColunaRemove
        /// take their column as a VARIANT. This call therefore needs a numeric position rather than
        /// whatever those VARIANT forms accept.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, TypeLibFunc(TypeLibFuncFlags.FNonBrowsable), DispId(1745027095)]
        void set_ColunaVisivel([In] int iIndex, [In] bool p1);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, TypeLibFunc(TypeLibFuncFlags.FNonBrowsable), DispId(1745027095)]
        bool get_ColunaVisivel([In] int iIndex);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, DispId(1745027094)]
        void set_ColunaPodeOrdenar([In] int iIndex, [In] bool p1);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, DispId(1745027094)]
        bool get_ColunaPodeOrdenar([In] int iIndex);
        /// <summary>
        /// The list goes as a SAFEARRAY by ref, so as with other ref arrays the caller's variable
        /// may refer to a replacement array afterwards.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809407)]
        void CheckList([In, Out] ref Array sLista);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, DispId(1745027093)]
        void set_InfoStatus([In, Out, MarshalAs(UnmanagedType.BStr)] ref string p0);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, DispId(1745027093)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_InfoStatus();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, DispId(1745027092)]
        void set_StatusBarVisible([In, Out] ref bool p0);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, DispId(1745027092)]
        bool get_StatusBarVisible();
        /// <summary>
        /// The selected-item setter takes ref int and its getter returns int. A caller must
        /// therefore pass a variable holding the index, and the COM side may write a different
        /// index back into it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, DispId(1745027091), TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
        void set_ItemSelecionado([In, Out] ref int p0);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, TypeLibFunc(TypeLibFuncFlags.FNonBrowsable), DispId(1745027091)]
        int get_ItemSelecionado();
        /// <summary>
        /// The column parameter carries a default of 1 but sits before the required value p2. A
        /// positional C# call must therefore still pass the column, and only named arguments such
        /// as set_ListItemTag(3, p2: x) can skip it. The value is a VARIANT, so any boxed value can
        /// be stored.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, DispId(1745027090)]
        void set_ListItemTag([In] int iLinha, [In, Optional, DefaultParameterValue((short) 1)] short iColuna, [In, MarshalAs(UnmanagedType.Struct)] object p2);
        /// <summary>
        /// Omitting the column reads column 1: get_ListItemTag(3) is the same call as
        /// get_ListItemTag(3, 1).
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, DispId(1745027090)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object get_ListItemTag([In] int iLinha, [In] short iColuna = 1);
        /// <summary>
        /// The layout matches set_ListItemTag, with row, optional column 1 and value last, but the
        /// value is a BSTR string rather than a VARIANT.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, TypeLibFunc(TypeLibFuncFlags.FNonBrowsable), DispId(1745027089)]
        void set_ListItem([In] int iLinha, [In, Optional, DefaultParameterValue((short) 1)] short iColuna, [In, MarshalAs(UnmanagedType.BStr)] string p2);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, TypeLibFunc(TypeLibFuncFlags.FNonBrowsable), DispId(1745027089)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_ListItem([In] int iLinha, [In] short iColuna = 1);
        /// <summary>
        /// There is no row parameter: the text applies to the current selection in the given
        /// column. The column defaults to 1, and because the value follows it, skipping the column
        /// needs a named argument.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, DispId(1745027088), TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
        void set_ListSelected([In, Optional, DefaultParameterValue((short) 1)] short iColuna, [In, MarshalAs(UnmanagedType.BStr)] string p1);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, DispId(1745027088), TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_ListSelected([In] short iColuna = 1);
        /// <summary>
        /// Row and column both go as VARIANTs, so numbers and strings both marshal. Which forms the
        /// COM side accepts is decided there, not here. Unlike most pairs, the getter precedes the
        /// setter in slot order.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, DispId(1745027087)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_ItemPorColuna([In, MarshalAs(UnmanagedType.Struct)] object vIndex, [In, MarshalAs(UnmanagedType.Struct)] object vColuna);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, DispId(1745027087)]
        void set_ItemPorColuna([In, MarshalAs(UnmanagedType.Struct)] object vIndex, [In, MarshalAs(UnmanagedType.Struct)] object vColuna, [In, MarshalAs(UnmanagedType.BStr)] string p2);
        /// <summary>
        /// Only the column is given, as a VARIANT, so this reads the selected row's text by column
        /// without naming a row index.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, DispId(1745027086)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_SelectedByColumn([In, MarshalAs(UnmanagedType.Struct)] object vColuna);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, DispId(1745027086)]
        void set_SelectedByColumn([In, MarshalAs(UnmanagedType.Struct)] object vColuna, [In, MarshalAs(UnmanagedType.BStr)] string p1);
        /// <summary>
        /// Colors are OLE_COLOR values carried as uint. ColorTranslator.ToOle returns int, so cast
        /// its result: (uint)ColorTranslator.ToOle(Color.Red) gives 255, that is 0x000000FF, with
        /// red in the low byte.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, DispId(1745027085)]
        [return: ComAliasName("stdole.OLE_COLOR")]
        uint get_BackColor();
        /// <summary>
        /// The color setter takes ref uint, so the value must sit in a local variable.
        /// set_ForeColor below has the same shape, while set_ListItemForeColor takes its color by
        /// value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, DispId(1745027085)]
        void set_BackColor([In, Out, ComAliasName("stdole.OLE_COLOR")] ref uint p0);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, DispId(1745027084)]
        [return: ComAliasName("stdole.OLE_COLOR")]
        uint get_ForeColor();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, DispId(1745027084)]
        void set_ForeColor([In, Out, ComAliasName("stdole.OLE_COLOR")] ref uint p0);
        /// <summary>
        /// The font marshals as the StdFont COM interface, so a System.Drawing.Font has to be
        /// converted to a stdole.StdFont before assignment.
        /// </summary>
        [DispId(1745027083)]
        stdole.StdFont Font { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027083)] [return: MarshalAs(UnmanagedType.Interface)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027083)] [param: In, MarshalAs(UnmanagedType.Interface)] set; }
        /// <summary>
        /// The index is a 16-bit short, so it cannot address rows above 32767 even though ListCount
        /// is an int. An unchecked cast of row 40000 to short becomes -25536.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809408)]
        void ListRemove([In] short iIndex);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809409)]
        void AtualizaStatus();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809410)]
        void AtualizaColunas();
        /// <summary>
        /// iIndice is an optional ref short defaulting to 0. Because this is a COM import, C# lets
        /// a caller omit it or pass a literal, in which case any value written back is lost.
        /// AdicionaItens2 and AdicionaItens3 take their index by value instead.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809411)]
        void AdicionaItens([In, Out] ref Array sElementos, [Optional, In, Out, DefaultParameterValue((short) 0)] ref short iIndice);
        /// <summary>
        /// AlteraItens addresses the row with an int, unlike ListRemove's short, and returns a bool
        /// alongside the ref array of new elements.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809412)]
        bool AlteraItens([In] int iIndex, [In, Out] ref Array sElementos);
        /// <summary>
        /// Every column attribute is an optional VARIANT. iInd defaults to a boxed short -1, so
        /// ColunaAdiciona(sText: "Total") sends iInd as -1. bVisivel and bPodeOrdenar are ref bools
        /// that both default to true.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809413)]
        void ColunaAdiciona([Optional, DefaultParameterValue((short) (-1)), MarshalAs(UnmanagedType.Struct), In] object iInd, [MarshalAs(UnmanagedType.Struct), Optional, In] object sKey, [MarshalAs(UnmanagedType.Struct), Optional, In] object sText, [MarshalAs(UnmanagedType.Struct), Optional, In] object iWidth, [MarshalAs(UnmanagedType.Struct), Optional, In] object iAlign, [MarshalAs(UnmanagedType.Struct), Optional, In] object sTAG, [Optional, In, Out, DefaultParameterValue(true)] ref bool bVisivel, [Optional, In, Out, DefaultParameterValue(true)] ref bool bPodeOrdenar);
        /// <summary>
        /// Unlike ColunaAdiciona, iInd is required here. bVisivel goes by value while bPodeOrdenar
        /// is still ref, so calls copied from ColunaAdiciona need their argument forms adjusted.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809414)]
        void ColunaAltera([In, MarshalAs(UnmanagedType.Struct)] object iInd, [MarshalAs(UnmanagedType.Struct), In, Optional] object sKey, [In, Optional, MarshalAs(UnmanagedType.Struct)] object sText, [Optional, In, MarshalAs(UnmanagedType.Struct)] object iWidth, [Optional, MarshalAs(UnmanagedType.Struct), In] object iAlign, [MarshalAs(UnmanagedType.Struct), Optional, In] object sTAG, [In, Optional, DefaultParameterValue(true)] bool bVisivel, [Optional, In, Out, DefaultParameterValue(true)] ref bool bPodeOrdenar);
        /// <summary>
        /// Each attribute after iInd is marshaled in and back out, so values written by the COM
        /// side land in the caller's variables. Pass variables rather than rely on defaults when
        /// the returned values are wanted. bVisivel has no default, while bPodeOrdenar defaults to
        /// true.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809415)]
        void ColunaInfo([In, MarshalAs(UnmanagedType.Struct)] object iInd, [Out, Optional, MarshalAs(UnmanagedType.Struct), In] ref object sKey, [MarshalAs(UnmanagedType.Struct), Out, Optional, In] ref object sText, [In, Out, Optional, MarshalAs(UnmanagedType.Struct)] ref object iWidth, [In, Out, Optional, MarshalAs(UnmanagedType.Struct)] ref object iAlign, [In, Out, Optional, MarshalAs(UnmanagedType.Struct)] ref object sTAG, [Optional, In, Out] ref bool bVisivel, [In, Optional, Out, DefaultParameterValue(true)] ref bool bPodeOrdenar);
        /// <summary>
        /// bAscendente is an optional by-ref VARIANT, so the COM side can both read a direction
        /// from it and report one back. ColunaOrdena below takes only the short column index.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809416)]
        void OrdenarColuna([In] short iIndex, [MarshalAs(UnmanagedType.Struct), Out, Optional, In] ref object bAscendente);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809417)]
        void ColunaOrdena([In] short iIndex);
        /// <summary>
        /// The column is a VARIANT, matching ColunaAdiciona and ColunaAltera rather than the
        /// int-indexed column getters.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809418)]
        void ColunaRemove([In, MarshalAs(UnmanagedType.Struct)] object iInd);
        /// <summary>
        /// The single argument is an optional ref bool with no declared default value, unlike the
        /// ref bools of ColunaAdiciona, which default to true.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809419)]
        void ListClear([Out, In, Optional] ref bool bBotaoEnabled);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809433)]
        void CopiarComotexto();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809434)]
        void CopiarComoPlanilha();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, DispId(1745027082)]
        void set_BotaoImprimirVisivel([In, Out] ref bool p0);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, DispId(1745027082)]
        bool get_BotaoImprimirVisivel();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, DispId(1745027081)]
        void set_BotaoImprimirEnabled([In, Out] ref bool p0);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, DispId(1745027081)]
        bool get_BotaoImprimirEnabled();
        /// <summary>
        /// The row limit is an int passed by ref, so it must come from a variable and may be
        /// rewritten by the COM side.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, DispId(1745027080)]
        void set_NumeroMaximoLinhas([In, Out] ref int p0);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, DispId(1745027080)]
        int get_NumeroMaximoLinhas();
        /// <summary>
        /// The object goes as a by-ref IDispatch. Only its IDispatch is passed, so managed members
        /// not exposed to COM are invisible to the callee.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809450)]
        void SetaClasseGeral([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object Geral);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809451)]
        void SetaFimDeConsulta();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, DispId(1745027079)]
        void set_CabecalhoImpressao([In, Out, MarshalAs(UnmanagedType.BStr)] ref string p0);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, DispId(1745027079)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_CabecalhoImpressao();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, DispId(1745027078)]
        void set_CabecalhoCriterio([In, Out, MarshalAs(UnmanagedType.BStr)] ref string p0);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, DispId(1745027078)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_CabecalhoCriterio();
        /// <summary>
        /// The characters-per-line value is a short by ref, which limits it to at most 32767.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, DispId(1745027077)]
        void set_CaracteresPorLinha([In, Out] ref short p0);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, DispId(1745027077)]
        short get_CaracteresPorLinha();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809452)]
        void BotaoImprimir();
        /// <summary>
        /// The output choice is an enumSaidaImpressao passed by ref. It crosses as the enum's
        /// underlying integer, so a value outside the enum's defined members still marshals without
        /// error.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, DispId(1745027076)]
        void set_SaidaImpressao([In, Out] ref enumSaidaImpressao p0);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, DispId(1745027076)]
        enumSaidaImpressao get_SaidaImpressao();
        /// <summary>
        /// The int row index here is wider than ListRemove's short index, so rows above 32767 can
        /// be positioned but not removed by index.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809455)]
        void PosicionaListaNoItem([In] int iIndex);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809456)]
        void PosicionaListaNoItemSelecionado();
        [DispId(1745027075)]
        bool Enabled { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027075)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027075)] [param: In] set; }
        /// <summary>
        /// Here both row and column are required, unlike get_ListItem, where the column defaults to
        /// 1.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, DispId(1745027074)]
        [return: ComAliasName("stdole.OLE_COLOR")]
        uint get_ListItemForeColor([In] int iLinha, [In] short iColuna);
        /// <summary>
        /// The per-cell color is a uint passed by value, so a literal such as 0x000000FFu can be
        /// passed directly without a local.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, DispId(1745027074)]
        void set_ListItemForeColor([In] int iLinha, [In] short iColuna, [In, ComAliasName("stdole.OLE_COLOR")] uint p2);
        /// <summary>
        /// This takes a row and one color with no column, as a row-wide counterpart to
        /// set_ListItemForeColor.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809457)]
        void SetForeColorLinha([In] int iLinha, [In, ComAliasName("stdole.OLE_COLOR")] uint vColor);
        /// <summary>
        /// The bold flag follows the same shape as the per-cell color: row and column both
        /// required, with the value last in the setter. SetBoldLinha gives the row-wide form.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, DispId(1745027073)]
        bool get_ListItemBold([In] int iLinha, [In] short iColuna);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, DispId(1745027073)]
        void set_ListItemBold([In] int iLinha, [In] short iColuna, [In] bool p2);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809458)]
        void SetBoldLinha([In] int iLinha, [In] bool bValor);
        [DispId(1745027072)]
        enumBotoesMovimentoItens BotoesMovimentoItens { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027072)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027072)] [param: In] set; }
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809461)]
        void EscondeJanelaProcuraLista();
        /// <summary>
        /// The icon key is a VARIANT, while SetaIconePreDefinido takes an
        /// enumIconesPreDefinidosPRList value. PegaIcone reports both forms back through its ref
        /// arguments.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809462)]
        void SetaIcone([In] int iLinha, [In] short iColuna, [In, MarshalAs(UnmanagedType.Struct)] object vKey);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809463)]
        void SetaIconePreDefinido([In] int iLinha, [In] short iColuna, [In] enumIconesPreDefinidosPRList iIcone);
        /// <summary>
        /// Only vProcurarConteudo is required. Omitted arguments default to column 0, flags false
        /// and starting item 0, so SelecionarItem("x") is the same call as SelecionarItem("x", 0,
        /// false, false, 0). The result is an int.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809464)]
        int SelecionarItem([In, MarshalAs(UnmanagedType.Struct)] object vProcurarConteudo, [In] short iColuna = 0, [In] bool bDiferenciarMaiuscMinusc = false, [In] bool bProcurarConteudoInteiro = false, [In] int iApartirItem = 0);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809465)]
        void ListaItensMenuImmediate();
        /// <summary>
        /// pMenuLista is get-only and returns an IDispatch wrapper, so its members are reached
        /// through late binding.
        /// </summary>
        [DispId(1745027194)]
        object pMenuLista { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027194)] [return: MarshalAs(UnmanagedType.IDispatch)] get; }
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, DispId(1745027197)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_ColunaHistorico([In] int iIndex);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, DispId(1745027197)]
        void set_ColunaHistorico([In] int iIndex, [In, MarshalAs(UnmanagedType.BStr)] string p1);
        /// <summary>
        /// hWnd comes back as a boxed VARIANT, not an IntPtr. Convert it with Convert.ToInt32 or
        /// Convert.ToInt64 rather than a direct unboxing cast, which throws unless the boxed type
        /// matches exactly.
        /// </summary>
        [DispId(1745027201)]
        object hWnd { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027201)] [return: MarshalAs(UnmanagedType.Struct)] get; }
        /// <summary>
        /// The getter precedes the ref-short setter here, and the pointer value is limited to the
        /// short range.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, DispId(1745027200)]
        short get_MousePointer();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, DispId(1745027200)]
        void set_MousePointer([In, Out] ref short p0);
        /// <summary>
        /// The checked state is keyed by sToolName like the other per-tool pairs, with the value
        /// last in the setter.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, DispId(1745027204)]
        bool get_ItemMenuChecked([In, MarshalAs(UnmanagedType.BStr)] string sToolName);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, DispId(1745027204)]
        void set_ItemMenuChecked([In, MarshalAs(UnmanagedType.BStr)] string sToolName, [In] bool p1);
        /// <summary>
        /// Coordinates go in as single-precision floats and the result is an int.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809515)]
        int HitTest([In] float x, [In] float Y);
        /// <summary>
        /// The output object is a by-ref IDispatch that the COM side can replace. Pass a variable
        /// and read it after the call, together with the bool result. bSomenteSelecionados defaults
        /// to false.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809553)]
        bool ObterImpressao([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oObjImpressao, [In] bool bSomenteSelecionados = false);
        /// <summary>
        /// The text is a by-value BSTR, column defaults to 0 and both flags default to false.
        /// SelecionarAgrupando2 appends one more flag at the end, so positional calls written for
        /// this method also compile against that one.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809600)]
        int SelecionarAgrupando([In, MarshalAs(UnmanagedType.BStr)] string sTexto, [In] short iColuna = 0, [In] bool bDifMaiuscMinusc = false, [In] bool bPalavraInteira = false);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809614)]
        void SelecionarByKey([In, MarshalAs(UnmanagedType.Struct)] object Index);
        /// <summary>
        /// Declared as a SpecialName get_ method rather than an indexer, it is called as a method.
        /// The row goes as a VARIANT and the column defaults to 1, matching get_ListItem's column
        /// default.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, DispId(1745027337)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_Item([In, MarshalAs(UnmanagedType.Struct)] object Index, [In] short iColuna = 1);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809615)]
        void ListRemoveSelecionados();
        /// <summary>
        /// aChaves is an optional ref VARIANT, and iIndice is a by-value short defaulting to 0,
        /// unlike AdicionaItens, whose index is ref.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809616)]
        void AdicionaItens2([In, Out] ref Array aElementos, [Optional, MarshalAs(UnmanagedType.Struct), In, Out] ref object aChaves, [In] short iIndice = 0);
        /// <summary>
        /// The column index found by name comes back as a short.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, DispId(1745027336)]
        short get_GetColumnIndex([In, MarshalAs(UnmanagedType.BStr)] string sColuna);
        /// <summary>
        /// The array must be PrItemMenuListaEx[] marshaled as VT_RECORD, so passing the
        /// PrItemMenuLista[] used by SetaMenuPersonalizado fails to marshal.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809626)]
        void SetaMenuPersonalizadoEx([In, Out, MarshalAs(UnmanagedType.SafeArray, SafeArraySubType=VarEnum.VT_RECORD, SafeArrayUserDefinedSubType=typeof(PrItemMenuListaEx))] ref Array vMenu);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809669)]
        void AjustaTamanhoColunas();
        [DispId(1745027405)]
        bool ShowInfoMouse { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027405)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027405)] [param: In] set; }
        /// <summary>
        /// bConsideraAcentos is added after the last parameter of SelecionarAgrupando, so existing
        /// positional arguments keep their positions and the new flag defaults to false.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809726)]
        int SelecionarAgrupando2([In, MarshalAs(UnmanagedType.BStr)] string sTexto, [In] short iColuna = 0, [In] bool bDifMaiuscMinusc = false, [In] bool bPalavraInteira = false, [In] bool bConsideraAcentos = false);
        /// <summary>
        /// bConsideraAcentos is inserted before iApartirItem, so positions shift compared with
        /// SelecionarItem. SelecionarItem("x", 0, false, false, 10) does not compile here because
        /// 10 lands on a bool. The result is also a VARIANT rather than an int.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809727)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object SelecionarItem2([In, MarshalAs(UnmanagedType.Struct)] object vProcurarConteudo, [In] short iColuna = 0, [In] bool bDiferenciarMaiuscMinusc = false, [In] bool bProcurarConteudoInteiro = false, [In] bool bConsideraAcentos = false, [In] int iApartirItem = 0);
        [DispId(1745027468)]
        bool BarraCriteriosAtiva { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027468)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027468)] [param: In] set; }
        [DispId(1745027467)]
        bool BarraCriteriosAutoOcultar { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027467)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027467)] [param: In] set; }
        /// <summary>
        /// The criteria-bar height is a float, unlike the integer sizes used elsewhere in the
        /// interface.
        /// </summary>
        [DispId(1745027466)]
        float BarraCriteriosAltura { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027466)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027466)] [param: In] set; }
        /// <summary>
        /// This string property has a by-value setter, so normal assignment works even though other
        /// string values here need ref setters. Both accessors are FNonBrowsable.
        /// </summary>
        [DispId(1745027465)]
        string BarraCriteriosInfoMsg { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc(TypeLibFuncFlags.FNonBrowsable), DispId(1745027465)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027465), TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }
        [DispId(1745027464)]
        bool AncorarAoForm { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027464)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027464)] [param: In] set; }
        /// <summary>
        /// vKey and bPreDefinido are both in/out, so the caller passes variables and reads them
        /// after the call to learn the cell's icon and which form it uses.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809796)]
        void PegaIcone([In] int iLinha, [In] short iColuna, [In, Out, MarshalAs(UnmanagedType.Struct)] ref object vKey, [In, Out] ref bool bPreDefinido);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809865)]
        void ExecutaBotaoLocalizar();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809866)]
        void EscondeBarraCriterios();
        /// <summary>
        /// Unlike the array-taking menu setters, this one takes a single VARIANT, so the shape of
        /// oItens is checked on the COM side rather than by marshaling.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809877)]
        void SetaMenuPersonalizadoEx2([In, MarshalAs(UnmanagedType.Struct)] object oItens);
        /// <summary>
        /// The replacement control is passed as a by-ref IDispatch, so the caller's variable may be
        /// reassigned, while bEscondeListView goes by value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809940)]
        void SubstituiListView([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oControle, [In] bool bEscondeListView);
        [DispId(1745027678)]
        bool BarraCriteriosSemLocalizar { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027678)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027678)] [param: In] set; }
        [DispId(1745027677)]
        bool BotoesLaterais { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027677)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027677)] [param: In] set; }
        /// <summary>
        /// The per-tool lookup returns a typed CItemMenuLista interface rather than a bare
        /// IDispatch, so its members can be called early-bound.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, DispId(1745027688)]
        [return: MarshalAs(UnmanagedType.Interface)]
        CItemMenuLista get_pItemMenu([In, MarshalAs(UnmanagedType.BStr)] string sToolName);
        [DispId(1745027687)]
        PrCtrlBorderStyle BarraCriteriosBorderStyle { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027687)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027687)] [param: In] set; }
        [DispId(1745027697)]
        bool ColumnHeadersVisible { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027697)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027697)] [param: In] set; }
        [DispId(1745027706)]
        bool BotoesFecharAjuda { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027706)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027706)] [param: In] set; }
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610810052)]
        void AlteraTituloBotaoFechar([MarshalAs(UnmanagedType.BStr), In] string sTitulo);
        /// <summary>
        /// The getter returns an IDispatch, while the setter takes it by ref, so assignment needs a
        /// variable the COM side may overwrite.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, DispId(1745027789)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        object get_BarraCriteriosSSTab();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, DispId(1745027789)]
        void set_BarraCriteriosSSTab([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object p0);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610810098)]
        void HabilitaFmTabs();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610810174)]
        bool OrdenacaoAtualCrescente();
        /// <summary>
        /// This extends AdicionaItens2 with an optional ref VARIANT aIcones placed before iIndice.
        /// A positional call with three arguments from AdicionaItens2 therefore puts the index
        /// where the icons go.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610810191)]
        void AdicionaItens3([In, Out] ref Array aElementos, [Optional, MarshalAs(UnmanagedType.Struct), In, Out] ref object aChaves, [Optional, MarshalAs(UnmanagedType.Struct), Out, In] ref object aIcones, [In] short iIndice = 0);
        /// <summary>
        /// The flag is an optional ref bool defaulting to false, so omitting it sends false.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610810229)]
        void MenuCopiarPlanilha([Optional, In, Out, DefaultParameterValue(false)] ref bool bAcionaExcel);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610810312)]
        void Finaliza();
        /// <summary>
        /// Column defaults to 1 and the found row comes back as a short, limiting results to row
        /// 32767.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, DispId(1745028049)]
        short get_GetRowIndex([In, MarshalAs(UnmanagedType.BStr)] string sValor, [In] short iColuna = 1);
        /// <summary>
        /// In this pair the getter comes first and the setter takes ref bool. The slot order must
        /// stay as declared.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, DispId(1745028058)]
        bool get_ForcarBotoesItensMenu();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, DispId(1745028058)]
        void set_ForcarBotoesItensMenu([In, Out] ref bool p0);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610810421)]
        void AtualizaResize();
        [DispId(1745028150)]
        bool TotalizacaoAtiva { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745028150)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745028150)] [param: In] set; }
        [DispId(1745028151)]
        bool Dialogo { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745028151)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745028151)] [param: In] set; }
    }
}
