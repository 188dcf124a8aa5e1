/*
 * Declares the managed view of a COM list control so .NET code can drive it through
 * runtime-callable wrappers, bound by the interface GUID and by member order, with DispIds used
 * for late-bound dispatch. Simple properties appear as C# properties. Properties whose put
 * accessor takes its value by reference, or which need row, column or tool-name arguments, appear
 * as separate get_/set_ methods that share one DispId. Strings cross as BSTRs, object-typed
 * parameters as VARIANTs or IDispatch pointers, and colors as OLE_COLOR values held in uint.
 * Columns are defined through the Coluna* methods, rows arrive as arrays through the AdicionaItens
 * family, and cells, selection, check marks and menu items are then read or changed by row, column
 * or tool name.
 */
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace EvraRia
{

    /// <summary>
    /// With no InterfaceType attribute, the runtime treats this ComImport interface as dual, so
    /// early-bound calls go through vtable slots in declaration order. Inserting, removing or
    /// reordering any member shifts every later slot and calls the wrong native function. The same
    /// holds for swapping the two halves of a get_/set_ pair. The GUID must stay equal to the
    /// native interface ID, or the cast to this interface fails. FHidden only hides the type from
    /// object browsers.
    /// </summary>
    [global::System.Runtime.InteropServices.ComImportAttribute]
    [global::System.Runtime.InteropServices.TypeLibTypeAttribute(global::System.Runtime.InteropServices.TypeLibTypeFlags.FHidden)]
    [global::System.Runtime.InteropServices.GuidAttribute("D878E36F-7646-4833-884E-37EF8E6FAECA")]
    public interface prList___v25
    {
        /// <summary>
        /// The [param: In] setter receives its value by value. This differs from the many get_/set_
        /// pairs below, whose setters take a ref argument.
        /// </summary>
        [DispId(1073938432)]
        bool CancelaImpressao { get; [param: In] set; }

        /// <summary>
        /// Negative DispIds are reserved for standard members, so this value must be kept exactly
        /// as it is for late-bound callers.
        /// </summary>
        [DispId(-552)]
        void About();

        [DispId(1610809395)]
        void Refresh();

        /// <summary>
        /// Written as two methods because the put accessor takes its value by reference, which C#
        /// property syntax cannot declare. Both methods carry the same DispId, so late-bound
        /// clients see a single property.
        /// </summary>
        [DispId(1745027121)]
        bool get_PodeCopiar();

        /// <summary>
        /// Because this is a COM import, C# lets callers omit ref here and passes a temporary. Any
        /// value the control writes back is then discarded.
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
        /// IndexerName makes the compiler emit get_ItemMenuCaption and set_ItemMenuCaption, so C#
        /// code reads and writes a menu caption as list[toolName]. It uses the same tool-name key
        /// as the ItemMenu* pairs that follow.
        /// </summary>
        [IndexerName("ItemMenuCaption")]
        [DispId(1745027116)]
        string this[[In, MarshalAs(UnmanagedType.BStr)] string sToolName]
        {
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [param: In, MarshalAs(UnmanagedType.BStr)]
            set;
        }

        /// <summary>
        /// A parameterized property keyed by tool name, so it is declared as explicit accessor
        /// methods. FNonBrowsable hides it from property browsers but leaves it callable.
        /// </summary>
        [DispId(1745027115)]
        [TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
        bool get_ItemMenuEnabled([In, MarshalAs(UnmanagedType.BStr)] string sToolName);

        [DispId(1745027115)]
        [TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
        void set_ItemMenuEnabled([In, MarshalAs(UnmanagedType.BStr)] string sToolName, [In] bool p1);

        [DispId(1745027114)]
        bool get_ItemMenuSemPermissao([In, MarshalAs(UnmanagedType.BStr)] string sToolName);

        [DispId(1745027114)]
        void set_ItemMenuSemPermissao([In, MarshalAs(UnmanagedType.BStr)] string sToolName, [In] bool p1);

        [DispId(1745027113)]
        [TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
        bool get_ItemMenuVisible([In, MarshalAs(UnmanagedType.BStr)] string sToolName);

        [DispId(1745027113)]
        [TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
        void set_ItemMenuVisible([In, MarshalAs(UnmanagedType.BStr)] string sToolName, [In] bool p1);

        /// <summary>
        /// The icon source crosses as a raw IDispatch pointer. Any COM object can be passed, with
        /// no type check on the managed side.
        /// </summary>
        [DispId(1745027112)]
        object SmallIcons
        {
            [return: MarshalAs(UnmanagedType.IDispatch)]
            get;
            [param: In, MarshalAs(UnmanagedType.IDispatch)]
            set;
        }

        [DispId(1610809396)]
        void SetaMenuPersonalizadoPorBand([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oBand);

        /// <summary>
        /// No MarshalAs is given here, unlike SetaMenuPersonalizado below, so the array uses the
        /// default System.Array marshaling. It is not declared as a record array.
        /// </summary>
        [DispId(1610809397)]
        void SetaMenuPersonalizadoPorArray([In, Out] ref System.Array vMenu);

        /// <summary>
        /// The SAFEARRAY is declared as VT_RECORD with PrItemMenuLista as the element layout. The
        /// array passed in must hold that struct type. Because it is ref, the control may hand back
        /// a different array.
        /// </summary>
        [DispId(1610809398)]
        void SetaMenuPersonalizado([In, Out, MarshalAs(UnmanagedType.SafeArray, SafeArraySubType = VarEnum.VT_RECORD, SafeArrayUserDefinedSubType = typeof(PrItemMenuLista))] ref System.Array vMenu);

        /// <summary>
        /// Takes the host application's menu as IDispatch plus a caption string.
        /// EscondeMenuNaAplicacao and MostraMenuNaAplicacao follow it as separate calls with no
        /// arguments.
        /// </summary>
        [DispId(1610809401)]
        void AdicionaMenuNaAplicacao([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oMenuAplicacao, [In, MarshalAs(UnmanagedType.BStr)] string sCaption);

        [DispId(1610809402)]
        void EscondeMenuNaAplicacao();

        [DispId(1610809403)]
        void MostraMenuNaAplicacao();

        [DispId(1610809404)]
        int ContaItensChecados();

        [DispId(1610809405)]
        int ContaItensSelecionados();

        /// <summary>
        /// Passed by reference so the control can replace the array. Callers should pass a variable
        /// and read it after the call, independently of the bool result.
        /// </summary>
        [DispId(1610809406)]
        bool RetornaIndicesSelecionados([In, Out] ref System.Array iIndices);

        [DispId(1745027111)]
        bool NaoSelecionar { get; [param: In] set; }

        /// <summary>
        /// Here the setter is declared before the getter, unlike most pairs. That order is part of
        /// the slot layout and must not be normalized.
        /// </summary>
        [DispId(1745027110)]
        [TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
        void set_EnabledAtualizaStatus([In, Out] ref bool p0);

        [DispId(1745027110)]
        [TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
        bool get_EnabledAtualizaStatus();

        /// <summary>
        /// The caption setter takes a ref BSTR. A string literal works only because C# may omit ref
        /// on COM imports.
        /// </summary>
        [DispId(1745027109)]
        void set_BotaoCaption([In, Out, MarshalAs(UnmanagedType.BStr)] ref string p0);

        [DispId(1745027109)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_BotaoCaption();

        [DispId(1745027108)]
        void set_BotaoVisivel([In, Out] ref bool p0);

        [DispId(1745027108)]
        bool get_BotaoVisivel();

        [DispId(1745027107)]
        void set_BotaoEnabled([In, Out] ref bool p0);

        [DispId(1745027107)]
        bool get_BotaoEnabled();

        [DispId(1745027106)]
        void set_BotaoEliminar([In, Out] ref bool p0);

        [DispId(1745027106)]
        bool get_BotaoEliminar();

        [DispId(1745027105)]
        void set_ContadorSingular([In, Out, MarshalAs(UnmanagedType.BStr)] ref string p0);

        [DispId(1745027105)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_ContadorSingular();

        [DispId(1745027104)]
        void set_ContadorPlural([In, Out, MarshalAs(UnmanagedType.BStr)] ref string p0);

        [DispId(1745027104)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_ContadorPlural();

        /// <summary>
        /// Read-only and hidden from browsers. Together with ListCount, it gives the column and row
        /// counts callers use to bound the indexed accessors.
        /// </summary>
        [DispId(1745027103)]
        int ColunaCount
        {
            [TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
            get;
        }

        [DispId(1745027102)]
        int ListCount
        {
            [TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
            get;
        }

        [DispId(1745027101)]
        void set_OrdenaPorColuna([In, Out] ref bool p0);

        [DispId(1745027101)]
        bool get_OrdenaPorColuna();

        [DispId(1745027100)]
        void set_SelecaoPorLinha([In, Out] ref bool p0);

        [DispId(1745027100)]
        bool get_SelecaoPorLinha();

        [DispId(1745027099)]
        bool QuebraColunasImpressao { get; [param: In] set; }

        [DispId(1745027098)]
        void set_GridLines([In, Out] ref bool p0);

        [DispId(1745027098)]
        bool get_GridLines();

        [DispId(1745027097)]
        void set_CheckBox([In, Out] ref bool p0);

        [DispId(1745027097)]
        bool get_CheckBox();

        /// <summary>
        /// Indexed by row, with the value passed last and by value. Because of this shape, check
        /// state can only be set through this method, not through a C# property.
        /// </summary>
        [DispId(1745027096)]
        [TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
        void set_Check([In] int iIndex, [In] bool p1);

        [DispId(1745027096)]
        [TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
        bool get_Check([In] int iIndex);

        /// <summary>
        /// Column visibility and sortability are per-column flags indexed by an int. ColunaAdiciona
        /// and ColunaAltera also set them.
        /// </summary>
        [DispId(1745027095)]
        [TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
        void set_ColunaVisivel([In] int iIndex, [In] bool p1);

        [DispId(1745027095)]
        [TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
        bool get_ColunaVisivel([In] int iIndex);

        [DispId(1745027094)]
        void set_ColunaPodeOrdenar([In] int iIndex, [In] bool p1);

        [DispId(1745027094)]
        bool get_ColunaPodeOrdenar([In] int iIndex);

        [DispId(1610809407)]
        void CheckList([In, Out] ref System.Array sLista);

        [DispId(1745027093)]
        void set_InfoStatus([In, Out, MarshalAs(UnmanagedType.BStr)] ref string p0);

        [DispId(1745027093)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_InfoStatus();

        [DispId(1745027092)]
        void set_StatusBarVisible([In, Out] ref bool p0);

        [DispId(1745027092)]
        bool get_StatusBarVisible();

        [DispId(1745027091)]
        [TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
        void set_ItemSelecionado([In, Out] ref int p0);

        [DispId(1745027091)]
        [TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
        int get_ItemSelecionado();

        /// <summary>
        /// The column parameter is optional with default 1 but sits before the value. Omitting it
        /// from C# therefore needs a named argument for p2. The tag crosses as a VARIANT, so any
        /// boxable value can be stored.
        /// </summary>
        [DispId(1745027090)]
        void set_ListItemTag([In] int iLinha, [In, Optional, DefaultParameterValue((short)1)] short iColuna, [In, MarshalAs(UnmanagedType.Struct)] object p2);

        [DispId(1745027090)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object get_ListItemTag([In] int iLinha, [In] short iColuna = 1);

        /// <summary>
        /// ListItem and ListItemTag default to column 1, whereas SelecionarItem and
        /// SelecionarAgrupando default to column 0. Callers relying on defaults get different
        /// columns depending on the family they use.
        /// </summary>
        [DispId(1745027089)]
        [TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
        void set_ListItem([In] int iLinha, [In, Optional, DefaultParameterValue((short)1)] short iColuna, [In, MarshalAs(UnmanagedType.BStr)] string p2);

        [DispId(1745027089)]
        [TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_ListItem([In] int iLinha, [In] short iColuna = 1);

        /// <summary>
        /// With no column argument, the selected item's text in column 1 is read or written.
        /// </summary>
        [DispId(1745027088)]
        [TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
        void set_ListSelected([In, Optional, DefaultParameterValue((short)1)] short iColuna, [In, MarshalAs(UnmanagedType.BStr)] string p1);

        [DispId(1745027088)]
        [TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_ListSelected([In] short iColuna = 1);

        /// <summary>
        /// The row and column both cross as VARIANTs, unlike ListItem's int and short. This lets
        /// callers pass whatever value types the control accepts for them.
        /// </summary>
        [DispId(1745027087)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_ItemPorColuna([In, MarshalAs(UnmanagedType.Struct)] object vIndex, [In, MarshalAs(UnmanagedType.Struct)] object vColuna);

        [DispId(1745027087)]
        void set_ItemPorColuna([In, MarshalAs(UnmanagedType.Struct)] object vIndex, [In, MarshalAs(UnmanagedType.Struct)] object vColuna, [In, MarshalAs(UnmanagedType.BStr)] string p2);

        [DispId(1745027086)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_SelectedByColumn([In, MarshalAs(UnmanagedType.Struct)] object vColuna);

        [DispId(1745027086)]
        void set_SelectedByColumn([In, MarshalAs(UnmanagedType.Struct)] object vColuna, [In, MarshalAs(UnmanagedType.BStr)] string p1);

        /// <summary>
        /// ComAliasName only records the stdole.OLE_COLOR alias. The value itself marshals as a
        /// plain 32-bit unsigned integer, so a color built as an int must be converted to uint.
        /// </summary>
        [DispId(1745027085)]
        [return: ComAliasName("stdole.OLE_COLOR")]
        uint get_BackColor();

        [DispId(1745027085)]
        void set_BackColor([In, Out, ComAliasName("stdole.OLE_COLOR")] ref uint p0);

        [DispId(1745027084)]
        [return: ComAliasName("stdole.OLE_COLOR")]
        uint get_ForeColor();

        /// <summary>
        /// The setter takes the color by ref, whereas set_ListItemForeColor and SetForeColorLinha
        /// take theirs by value.
        /// </summary>
        [DispId(1745027084)]
        void set_ForeColor([In, Out, ComAliasName("stdole.OLE_COLOR")] ref uint p0);

        /// <summary>
        /// The font crosses as a stdole.StdFont interface pointer, so a managed font must be
        /// converted to that type before assignment.
        /// </summary>
        [DispId(1745027083)]
        stdole.StdFont Font
        {
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
            [param: In, MarshalAs(UnmanagedType.Interface)]
            set;
        }

        /// <summary>
        /// The index is a short, so this method can address rows only up to 32767, while the cell
        /// accessors take an int row.
        /// </summary>
        [DispId(1610809408)]
        void ListRemove([In] short iIndex);

        [DispId(1610809409)]
        void AtualizaStatus();

        [DispId(1610809410)]
        void AtualizaColunas();

        /// <summary>
        /// The elements array and the optional short index are both ref. The index defaults to 0
        /// when omitted.
        /// </summary>
        [DispId(1610809411)]
        void AdicionaItens([In, Out] ref System.Array sElementos, [In, Out, Optional, DefaultParameterValue((short)0)] ref short iIndice);

        [DispId(1610809412)]
        bool AlteraItens([In] int iIndex, [In, Out] ref System.Array sElementos);

        /// <summary>
        /// Optional object parameters without a default are passed as missing VARIANTs when
        /// omitted, so the control receives "parameter not found" for them. iInd defaults to -1
        /// boxed as a short, and both flags default to true.
        /// </summary>
        [DispId(1610809413)]
        void ColunaAdiciona(
            [In, Optional, DefaultParameterValue((short)(-1)), MarshalAs(UnmanagedType.Struct)] object iInd,
            [In, Optional, MarshalAs(UnmanagedType.Struct)] object sKey,
            [In, Optional, MarshalAs(UnmanagedType.Struct)] object sText,
            [In, Optional, MarshalAs(UnmanagedType.Struct)] object iWidth,
            [In, Optional, MarshalAs(UnmanagedType.Struct)] object iAlign,
            [In, Optional, MarshalAs(UnmanagedType.Struct)] object sTAG,
            [In, Out, Optional, DefaultParameterValue(true)] ref bool bVisivel,
            [In, Out, Optional, DefaultParameterValue(true)] ref bool bPodeOrdenar);

        /// <summary>
        /// Unlike ColunaAdiciona, iInd is required and bVisivel is passed by value while
        /// bPodeOrdenar stays ref. These signatures must match the native ones exactly.
        /// </summary>
        [DispId(1610809414)]
        void ColunaAltera(
            [In, MarshalAs(UnmanagedType.Struct)] object iInd,
            [In, Optional, MarshalAs(UnmanagedType.Struct)] object sKey,
            [In, Optional, MarshalAs(UnmanagedType.Struct)] object sText,
            [In, Optional, MarshalAs(UnmanagedType.Struct)] object iWidth,
            [In, Optional, MarshalAs(UnmanagedType.Struct)] object iAlign,
            [In, Optional, MarshalAs(UnmanagedType.Struct)] object sTAG,
            [In, Optional, DefaultParameterValue(true)] bool bVisivel,
            [In, Out, Optional, DefaultParameterValue(true)] ref bool bPodeOrdenar);

        /// <summary>
        /// Every attribute parameter is ref, so the control writes the column's key, text, width,
        /// alignment, tag and flags back into the caller's variables. Pass variables for the values
        /// needed; omitted ones are discarded.
        /// </summary>
        [DispId(1610809415)]
        void ColunaInfo(
            [In, MarshalAs(UnmanagedType.Struct)] object iInd,
            [In, Out, Optional, MarshalAs(UnmanagedType.Struct)] ref object sKey,
            [In, Out, Optional, MarshalAs(UnmanagedType.Struct)] ref object sText,
            [In, Out, Optional, MarshalAs(UnmanagedType.Struct)] ref object iWidth,
            [In, Out, Optional, MarshalAs(UnmanagedType.Struct)] ref object iAlign,
            [In, Out, Optional, MarshalAs(UnmanagedType.Struct)] ref object sTAG,
            [In, Out, Optional] ref bool bVisivel,
            [In, Out, Optional, DefaultParameterValue(true)] ref bool bPodeOrdenar);

        /// <summary>
        /// The direction is an optional ref VARIANT. When omitted, a missing VARIANT is sent and
        /// the control chooses the direction.
        /// </summary>
        [DispId(1610809416)]
        void OrdenarColuna([In] short iIndex, [In, Out, Optional, MarshalAs(UnmanagedType.Struct)] ref object bAscendente);

        [DispId(1610809417)]
        void ColunaOrdena([In] short iIndex);

        [DispId(1610809418)]
        void ColunaRemove([In, MarshalAs(UnmanagedType.Struct)] object iInd);

        /// <summary>
        /// The flag is optional with no DefaultParameterValue. An omitted ref bool is therefore
        /// sent as false, the default of bool.
        /// </summary>
        [DispId(1610809419)]
        void ListClear([In, Out, Optional] ref bool bBotaoEnabled);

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
        /// The row limit is an int passed by ref on set.
        /// </summary>
        [DispId(1745027080)]
        void set_NumeroMaximoLinhas([In, Out] ref int p0);

        [DispId(1745027080)]
        int get_NumeroMaximoLinhas();

        /// <summary>
        /// Accepts an arbitrary IDispatch object. SetaFimDeConsulta takes no arguments and follows
        /// it as a separate call.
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
        /// Characters per line is a short, so values above 32767 cannot be passed.
        /// </summary>
        [DispId(1745027077)]
        void set_CaracteresPorLinha([In, Out] ref short p0);

        [DispId(1745027077)]
        short get_CaracteresPorLinha();

        [DispId(1610809452)]
        void BotaoImprimir();

        /// <summary>
        /// The output kind is an enumSaidaImpressao value passed by ref.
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
        /// Per-cell color needs both row and column. SetForeColorLinha sets a color for a whole row
        /// with one call.
        /// </summary>
        [DispId(1745027074)]
        [return: ComAliasName("stdole.OLE_COLOR")]
        uint get_ListItemForeColor([In] int iLinha, [In] short iColuna);

        [DispId(1745027074)]
        void set_ListItemForeColor([In] int iLinha, [In] short iColuna, [In, ComAliasName("stdole.OLE_COLOR")] uint p2);

        [DispId(1610809457)]
        void SetForeColorLinha([In] int iLinha, [In, ComAliasName("stdole.OLE_COLOR")] uint vColor);

        /// <summary>
        /// Per-cell bold flag. SetBoldLinha sets it for a whole row.
        /// </summary>
        [DispId(1745027073)]
        bool get_ListItemBold([In] int iLinha, [In] short iColuna);

        [DispId(1745027073)]
        void set_ListItemBold([In] int iLinha, [In] short iColuna, [In] bool p2);

        [DispId(1610809458)]
        void SetBoldLinha([In] int iLinha, [In] bool bValor);

        [DispId(1745027072)]
        enumBotoesMovimentoItens BotoesMovimentoItens { get; [param: In] set; }

        [DispId(1610809461)]
        void EscondeJanelaProcuraLista();

        /// <summary>
        /// The icon key is a VARIANT, whereas SetaIconePreDefinido takes an
        /// enumIconesPreDefinidosPRList value. PegaIcone reads back the key together with a flag
        /// marking predefined icons.
        /// </summary>
        [DispId(1610809462)]
        void SetaIcone([In] int iLinha, [In] short iColuna, [In, MarshalAs(UnmanagedType.Struct)] object vKey);

        [DispId(1610809463)]
        void SetaIconePreDefinido([In] int iLinha, [In] short iColuna, [In] enumIconesPreDefinidosPRList iIcone);

        /// <summary>
        /// Every parameter after the search value has a C# default, so a call may pass only the
        /// value. That searches column 0 case-insensitively, on partial content, from item 0.
        /// </summary>
        [DispId(1610809464)]
        int SelecionarItem([In, MarshalAs(UnmanagedType.Struct)] object vProcurarConteudo, [In] short iColuna = 0, [In] bool bDiferenciarMaiuscMinusc = false, [In] bool bProcurarConteudoInteiro = false, [In] int iApartirItem = 0);

        [DispId(1610809465)]
        void ListaItensMenuImmediate();

        /// <summary>
        /// Read-only IDispatch handle. Callers get an untyped object and must use late binding or
        /// cast it to a known interface.
        /// </summary>
        [DispId(1745027194)]
        object pMenuLista
        {
            [return: MarshalAs(UnmanagedType.IDispatch)]
            get;
        }

        [DispId(1745027197)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_ColunaHistorico([In] int iIndex);

        [DispId(1745027197)]
        void set_ColunaHistorico([In] int iIndex, [In, MarshalAs(UnmanagedType.BStr)] string p1);

        /// <summary>
        /// The window handle arrives as a VARIANT boxed in object and must be unboxed to the
        /// numeric type the control stored.
        /// </summary>
        [DispId(1745027201)]
        object hWnd
        {
            [return: MarshalAs(UnmanagedType.Struct)]
            get;
        }

        [DispId(1745027200)]
        short get_MousePointer();

        [DispId(1745027200)]
        void set_MousePointer([In, Out] ref short p0);

        /// <summary>
        /// Menu check state is keyed by tool name like the other ItemMenu* accessors. It has its
        /// own DispId, outside the earlier range of menu members.
        /// </summary>
        [DispId(1745027204)]
        bool get_ItemMenuChecked([In, MarshalAs(UnmanagedType.BStr)] string sToolName);

        [DispId(1745027204)]
        void set_ItemMenuChecked([In, MarshalAs(UnmanagedType.BStr)] string sToolName, [In] bool p1);

        /// <summary>
        /// Takes x and y as floats in the control's own coordinate units and returns an int.
        /// </summary>
        [DispId(1610809515)]
        int HitTest([In] float x, [In] float Y);

        /// <summary>
        /// The print object is a ref IDispatch, so the control can return a new object in the
        /// caller's variable. bSomenteSelecionados defaults to false.
        /// </summary>
        [DispId(1610809553)]
        bool ObterImpressao([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oObjImpressao, [In] bool bSomenteSelecionados = false);

        [DispId(1610809600)]
        int SelecionarAgrupando([In, MarshalAs(UnmanagedType.BStr)] string sTexto, [In] short iColuna = 0, [In] bool bDifMaiuscMinusc = false, [In] bool bPalavraInteira = false);

        [DispId(1610809614)]
        void SelecionarByKey([In, MarshalAs(UnmanagedType.Struct)] object Index);

        /// <summary>
        /// The index is a VARIANT, and the column defaults to 1 as in ListItem.
        /// </summary>
        [DispId(1745027337)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_Item([In, MarshalAs(UnmanagedType.Struct)] object Index, [In] short iColuna = 1);

        [DispId(1610809615)]
        void ListRemoveSelecionados();

        /// <summary>
        /// Keys are an optional ref VARIANT. When omitted, a missing VARIANT is sent, and the
        /// insertion index defaults to 0.
        /// </summary>
        [DispId(1610809616)]
        void AdicionaItens2([In, Out] ref System.Array aElementos, [In, Out, Optional, MarshalAs(UnmanagedType.Struct)] ref object aChaves, [In] short iIndice = 0);

        [DispId(1745027336)]
        short get_GetColumnIndex([In, MarshalAs(UnmanagedType.BStr)] string sColuna);

        /// <summary>
        /// Same shape as SetaMenuPersonalizado but with PrItemMenuListaEx records. Arrays built for
        /// one method are not valid for the other.
        /// </summary>
        [DispId(1610809626)]
        void SetaMenuPersonalizadoEx([In, Out, MarshalAs(UnmanagedType.SafeArray, SafeArraySubType = VarEnum.VT_RECORD, SafeArrayUserDefinedSubType = typeof(PrItemMenuListaEx))] ref System.Array vMenu);

        [DispId(1610809669)]
        void AjustaTamanhoColunas();

        [DispId(1745027405)]
        bool ShowInfoMouse { get; [param: In] set; }

        /// <summary>
        /// Adds bConsideraAcentos to SelecionarAgrupando's parameters, with the others unchanged.
        /// Both defaults are false.
        /// </summary>
        [DispId(1610809726)]
        int SelecionarAgrupando2([In, MarshalAs(UnmanagedType.BStr)] string sTexto, [In] short iColuna = 0, [In] bool bDifMaiuscMinusc = false, [In] bool bPalavraInteira = false, [In] bool bConsideraAcentos = false);

        /// <summary>
        /// Returns a VARIANT rather than the int of SelecionarItem, so callers must unbox the
        /// result.
        /// </summary>
        [DispId(1610809727)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object SelecionarItem2([In, MarshalAs(UnmanagedType.Struct)] object vProcurarConteudo, [In] short iColuna = 0, [In] bool bDiferenciarMaiuscMinusc = false, [In] bool bProcurarConteudoInteiro = false, [In] bool bConsideraAcentos = false, [In] int iApartirItem = 0);

        [DispId(1745027468)]
        bool BarraCriteriosAtiva { get; [param: In] set; }

        [DispId(1745027467)]
        bool BarraCriteriosAutoOcultar { get; [param: In] set; }

        /// <summary>
        /// The criteria bar height is a float, unlike the short and int sizes elsewhere.
        /// </summary>
        [DispId(1745027466)]
        float BarraCriteriosAltura { get; [param: In] set; }

        [DispId(1745027465)]
        string BarraCriteriosInfoMsg
        {
            [TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
            [param: In, MarshalAs(UnmanagedType.BStr)]
            set;
        }

        [DispId(1745027464)]
        bool AncorarAoForm { get; [param: In] set; }

        /// <summary>
        /// Both the icon key and the predefined flag are ref outputs filled for the given cell.
        /// </summary>
        [DispId(1610809796)]
        void PegaIcone([In] int iLinha, [In] short iColuna, [In, Out, MarshalAs(UnmanagedType.Struct)] ref object vKey, [In, Out] ref bool bPreDefinido);

        [DispId(1610809865)]
        void ExecutaBotaoLocalizar();

        [DispId(1610809866)]
        void EscondeBarraCriterios();

        [DispId(1610809877)]
        void SetaMenuPersonalizadoEx2([In, MarshalAs(UnmanagedType.Struct)] object oItens);

        /// <summary>
        /// Takes another control as IDispatch plus a flag passed by value.
        /// </summary>
        [DispId(1610809940)]
        void SubstituiListView([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oControle, [In] bool bEscondeListView);

        [DispId(1745027678)]
        bool BarraCriteriosSemLocalizar { get; [param: In] set; }

        [DispId(1745027677)]
        bool BotoesLaterais { get; [param: In] set; }

        /// <summary>
        /// Returns a typed CItemMenuLista interface pointer for a tool name, rather than the
        /// untyped object of pMenuLista.
        /// </summary>
        [DispId(1745027688)]
        [return: MarshalAs(UnmanagedType.Interface)]
        CItemMenuLista get_pItemMenu([In, MarshalAs(UnmanagedType.BStr)] string sToolName);

        [DispId(1745027687)]
        PrCtrlBorderStyle BarraCriteriosBorderStyle { get; [param: In] set; }

        [DispId(1745027697)]
        bool ColumnHeadersVisible { get; [param: In] set; }

        [DispId(1745027706)]
        bool BotoesFecharAjuda { get; [param: In] set; }

        [DispId(1610810052)]
        void AlteraTituloBotaoFechar([In, MarshalAs(UnmanagedType.BStr)] string sTitulo);

        /// <summary>
        /// Another get/set pair whose setter takes an IDispatch by ref.
        /// </summary>
        [DispId(1745027789)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        object get_BarraCriteriosSSTab();

        [DispId(1745027789)]
        void set_BarraCriteriosSSTab([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object p0);

        [DispId(1610810098)]
        void HabilitaFmTabs();

        [DispId(1610810174)]
        bool OrdenacaoAtualCrescente();

        /// <summary>
        /// Extends AdicionaItens2 with an optional ref VARIANT of icons. Omitted keys or icons are
        /// sent as missing VARIANTs.
        /// </summary>
        [DispId(1610810191)]
        void AdicionaItens3([In, Out] ref System.Array aElementos, [In, Out, Optional, MarshalAs(UnmanagedType.Struct)] ref object aChaves, [In, Out, Optional, MarshalAs(UnmanagedType.Struct)] ref object aIcones, [In] short iIndice = 0);

        /// <summary>
        /// The flag is optional ref with default false, so a bare call passes false.
        /// </summary>
        [DispId(1610810229)]
        void MenuCopiarPlanilha([In, Out, Optional, DefaultParameterValue(false)] ref bool bAcionaExcel);

        [DispId(1610810312)]
        void Finaliza();

        /// <summary>
        /// Returns a short row index for a text value, searching column 1 by default.
        /// </summary>
        [DispId(1745028049)]
        short get_GetRowIndex([In, MarshalAs(UnmanagedType.BStr)] string sValor, [In] short iColuna = 1);

        [DispId(1745028058)]
        bool get_ForcarBotoesItensMenu();

        /// <summary>
        /// The setter takes its bool by ref and is declared after the getter, matching the pairs
        /// before it.
        /// </summary>
        [DispId(1745028058)]
        void set_ForcarBotoesItensMenu([In, Out] ref bool p0);

        [DispId(1610810421)]
        void AtualizaResize();

        [DispId(1745028150)]
        bool TotalizacaoAtiva { get; [param: In] set; }

        /// <summary>
        /// Each entry here is a slot in the vtable order. New members can only be added after this
        /// one, and only if the native interface also adds them at its end.
        /// </summary>
        [DispId(1745028151)]
        bool Dialogo { get; [param: In] set; }
    }
}
