/*
 * Declares a managed view of a COM interface, identified by the GUID on the interface, through
 * which .NET code calls a list-style component whose members deal with rows, columns, menu items,
 * printing, colors and icons. Code gets an instance by casting an existing COM object to this
 * interface. The runtime callable wrapper then forwards each call across the COM boundary. Strings
 * cross as BSTRs, objects as IDispatch pointers or VARIANTs, and arrays as SAFEARRAYs. Several COM
 * properties appear as separate get_/set_ methods that share one DispId rather than as C#
 * properties. The managed side holds no state: every value lives in the COM object.
 */
namespace EvraRia
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// No InterfaceType attribute is given, so the runtime treats the interface as dual and binds
    /// early-bound calls by vtable slot. Members must therefore keep their declared order and
    /// count. Inserting, removing or reordering a member shifts every later slot and sends calls to
    /// the wrong COM method. The DispIds matter to callers that bind by name through IDispatch.
    /// </summary>
    [ComImport, Guid("940B2E6A-DAB5-4AE6-AD9B-3DA1E89C096F"), TypeLibType((short) 0x10)]
    public interface prList___v26
    {
        [DispId(1073938432)]
        bool CancelaImpressao { get; set; }
        [DispId(-552)]
        void About();
        [DispId(1610809395)]
        void Refresh();
        /// <summary>
        /// get_PodeCopiar and set_PodeCopiar share DispId 1745027121, so they are the get and put
        /// accessors of one COM property. They are declared as methods because the setter takes its
        /// value by ref, which a C# property setter cannot do. Here the getter comes before the
        /// setter, unlike most pairs below, and that order is part of the vtable layout.
        /// </summary>
        [DispId(1745027121)]
        bool get_PodeCopiar();
        [DispId(1745027121)]
        void set_PodeCopiar(ref bool p0);
        [DispId(1745027120)]
        bool MultiSelect { get; set; }
        [DispId(1745027119)]
        PrTipoMenuLista TipoMenu { get; set; }
        [DispId(1745027118)]
        PrTipoMenuLista TipoMenuComPersonalizado { get; set; }
        /// <summary>
        /// The indexer is keyed by a tool name and is published under the name ItemMenuCaption. C#
        /// code writes list["name"] to read or write the caption, with both the key and the value
        /// marshaled as BSTRs.
        /// </summary>
        [IndexerName("ItemMenuCaption"), DispId(1745027116)]
        string this[[MarshalAs(UnmanagedType.BStr)] string sToolName] { [return: MarshalAs(UnmanagedType.BStr)] get; [param: MarshalAs(UnmanagedType.BStr)] set; }
        /// <summary>
        /// An indexed COM property split into two methods. The put accessor takes the key first and
        /// the new value p1 last, following the COM rule that the assigned value is the final
        /// parameter. p1 is passed by value here, whereas the non-indexed setters below take theirs
        /// by ref.
        /// </summary>
        [DispId(1745027115), TypeLibFunc(0x400)]
        bool get_ItemMenuEnabled([MarshalAs(UnmanagedType.BStr)] string sToolName);
        [DispId(1745027115), TypeLibFunc(0x400)]
        void set_ItemMenuEnabled([MarshalAs(UnmanagedType.BStr)] string sToolName, bool p1);
        [DispId(1745027114)]
        bool get_ItemMenuSemPermissao([MarshalAs(UnmanagedType.BStr)] string sToolName);
        [DispId(1745027114)]
        void set_ItemMenuSemPermissao([MarshalAs(UnmanagedType.BStr)] string sToolName, bool p1);
        [DispId(1745027113), TypeLibFunc(0x400)]
        bool get_ItemMenuVisible([MarshalAs(UnmanagedType.BStr)] string sToolName);
        [DispId(1745027113), TypeLibFunc(0x400)]
        void set_ItemMenuVisible([MarshalAs(UnmanagedType.BStr)] string sToolName, bool p1);
        /// <summary>
        /// Both accessors marshal the value as an IDispatch pointer. A managed object assigned here
        /// must be exposable through IDispatch, or marshaling fails before the call is made.
        /// </summary>
        [DispId(1745027112)]
        object SmallIcons { [return: MarshalAs(UnmanagedType.IDispatch)] get; [param: In, MarshalAs(UnmanagedType.IDispatch)] set; }
        /// <summary>
        /// oBand is passed by ref as IDispatch, so the callee may hand back a different object in
        /// the caller's variable.
        /// </summary>
        [DispId(1610809396)]
        void SetaMenuPersonalizadoPorBand([MarshalAs(UnmanagedType.IDispatch)] ref object oBand);
        [DispId(1610809397)]
        void SetaMenuPersonalizadoPorArray(ref Array vMenu);
        /// <summary>
        /// The array must hold PrItemMenuLista structs. It is marshaled as a SAFEARRAY of VT_RECORD
        /// elements described by that struct, so an array of any other element type fails to
        /// marshal. SetaMenuPersonalizadoPorArray above declares no such element type.
        /// </summary>
        [DispId(1610809398)]
        void SetaMenuPersonalizado([MarshalAs(UnmanagedType.SafeArray, SafeArraySubType = VarEnum.VT_RECORD, SafeArrayUserDefinedSubType = typeof(PrItemMenuLista))] ref Array vMenu);
        [DispId(1610809401)]
        void AdicionaMenuNaAplicacao([MarshalAs(UnmanagedType.IDispatch)] ref object oMenuAplicacao, [MarshalAs(UnmanagedType.BStr)] string sCaption);
        [DispId(1610809402)]
        void EscondeMenuNaAplicacao();
        [DispId(1610809403)]
        void MostraMenuNaAplicacao();
        [DispId(1610809404)]
        int ContaItensChecados();
        [DispId(1610809405)]
        int ContaItensSelecionados();
        /// <summary>
        /// Besides the boolean result, a second output comes back through the ref array, so the
        /// caller's array variable may be replaced.
        /// </summary>
        [DispId(1610809406)]
        bool RetornaIndicesSelecionados(ref Array iIndices);
        [DispId(1745027111)]
        bool NaoSelecionar { get; set; }
        /// <summary>
        /// Here the put accessor is declared before the get accessor, the reverse of PodeCopiar,
        /// and this order must be kept for the vtable.
        /// </summary>
        [DispId(1745027110), TypeLibFunc(0x400)]
        void set_EnabledAtualizaStatus(ref bool p0);
        [DispId(1745027110), TypeLibFunc(0x400)]
        bool get_EnabledAtualizaStatus();
        [DispId(1745027109)]
        void set_BotaoCaption([MarshalAs(UnmanagedType.BStr)] ref string p0);
        [DispId(1745027109)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_BotaoCaption();
        [DispId(1745027108)]
        void set_BotaoVisivel(ref bool p0);
        [DispId(1745027108)]
        bool get_BotaoVisivel();
        [DispId(1745027107)]
        void set_BotaoEnabled(ref bool p0);
        [DispId(1745027107)]
        bool get_BotaoEnabled();
        [DispId(1745027106)]
        void set_BotaoEliminar(ref bool p0);
        [DispId(1745027106)]
        bool get_BotaoEliminar();
        [DispId(1745027105)]
        void set_ContadorSingular([MarshalAs(UnmanagedType.BStr)] ref string p0);
        [DispId(1745027105)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_ContadorSingular();
        [DispId(1745027104)]
        void set_ContadorPlural([MarshalAs(UnmanagedType.BStr)] ref string p0);
        [DispId(1745027104)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_ContadorPlural();
        /// <summary>
        /// Read-only: no put accessor is declared, so assigning ColunaCount does not compile.
        /// </summary>
        [DispId(1745027103)]
        int ColunaCount { [TypeLibFunc(0x400)] get; }
        [DispId(1745027102)]
        int ListCount { [TypeLibFunc(0x400)] get; }
        [DispId(1745027101)]
        void set_OrdenaPorColuna(ref bool p0);
        [DispId(1745027101)]
        bool get_OrdenaPorColuna();
        [DispId(1745027100)]
        void set_SelecaoPorLinha(ref bool p0);
        [DispId(1745027100)]
        bool get_SelecaoPorLinha();
        [DispId(1745027099)]
        bool QuebraColunasImpressao { get; set; }
        [DispId(1745027098)]
        void set_GridLines(ref bool p0);
        [DispId(1745027098)]
        bool get_GridLines();
        [DispId(1745027097)]
        void set_CheckBox(ref bool p0);
        [DispId(1745027097)]
        bool get_CheckBox();
        /// <summary>
        /// An indexed pair keyed by an int. The value is passed by value after the index.
        /// </summary>
        [DispId(1745027096), TypeLibFunc(0x400)]
        void set_Check(int iIndex, bool p1);
        [DispId(1745027096), TypeLibFunc(0x400)]
        bool get_Check(int iIndex);
        [DispId(1745027095), TypeLibFunc(0x400)]
        void set_ColunaVisivel(int iIndex, bool p1);
        [DispId(1745027095), TypeLibFunc(0x400)]
        bool get_ColunaVisivel(int iIndex);
        [DispId(1745027094)]
        void set_ColunaPodeOrdenar(int iIndex, bool p1);
        [DispId(1745027094)]
        bool get_ColunaPodeOrdenar(int iIndex);
        [DispId(1610809407)]
        void CheckList(ref Array sLista);
        [DispId(1745027093)]
        void set_InfoStatus([MarshalAs(UnmanagedType.BStr)] ref string p0);
        [DispId(1745027093)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_InfoStatus();
        [DispId(1745027092)]
        void set_StatusBarVisible(ref bool p0);
        [DispId(1745027092)]
        bool get_StatusBarVisible();
        [DispId(1745027091), TypeLibFunc(0x400)]
        void set_ItemSelecionado(ref int p0);
        [DispId(1745027091), TypeLibFunc(0x400)]
        int get_ItemSelecionado();
        /// <summary>
        /// The column is optional with a default of 1, but it comes before the required value p2. A
        /// positional call therefore has to pass the column. The default applies only when the
        /// column is left out, for example when p2 is given as a named argument.
        /// </summary>
        [DispId(1745027090)]
        void set_ListItemTag(int iLinha, [Optional, DefaultParameterValue((short) 1)] short iColuna, [MarshalAs(UnmanagedType.Struct)] object p2);
        /// <summary>
        /// When the column is omitted, the call reads column 1, so get_ListItemTag(5) is the same
        /// as get_ListItemTag(5, 1). The result comes back as a VARIANT converted to a boxed
        /// object.
        /// </summary>
        [DispId(1745027090)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object get_ListItemTag(int iLinha, [Optional, DefaultParameterValue((short) 1)] short iColuna);
        [DispId(1745027089), TypeLibFunc(0x400)]
        void set_ListItem(int iLinha, [Optional, DefaultParameterValue((short) 1)] short iColuna, [MarshalAs(UnmanagedType.BStr)] string p2);
        [DispId(1745027089), TypeLibFunc(0x400)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_ListItem(int iLinha, [Optional, DefaultParameterValue((short) 1)] short iColuna);
        /// <summary>
        /// These accessors take only a column and no row index, with the column defaulting to 1.
        /// </summary>
        [DispId(1745027088), TypeLibFunc(0x400)]
        void set_ListSelected([Optional, DefaultParameterValue((short) 1)] short iColuna, [MarshalAs(UnmanagedType.BStr)] string p1);
        [DispId(1745027088), TypeLibFunc(0x400)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_ListSelected([Optional, DefaultParameterValue((short) 1)] short iColuna);
        /// <summary>
        /// The index and the column both travel as VARIANTs, so the caller may pass any boxed value
        /// the marshaler can convert. The string result is a BSTR.
        /// </summary>
        [DispId(1745027087)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_ItemPorColuna([MarshalAs(UnmanagedType.Struct)] object vIndex, [MarshalAs(UnmanagedType.Struct)] object vColuna);
        [DispId(1745027087)]
        void set_ItemPorColuna([MarshalAs(UnmanagedType.Struct)] object vIndex, [MarshalAs(UnmanagedType.Struct)] object vColuna, [MarshalAs(UnmanagedType.BStr)] string p2);
        [DispId(1745027086)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_SelectedByColumn([MarshalAs(UnmanagedType.Struct)] object vColuna);
        [DispId(1745027086)]
        void set_SelectedByColumn([MarshalAs(UnmanagedType.Struct)] object vColuna, [MarshalAs(UnmanagedType.BStr)] string p1);
        /// <summary>
        /// The uint is tagged with the stdole OLE_COLOR alias, so it carries an OLE color value
        /// rather than a .NET Color.
        /// </summary>
        [DispId(1745027085)]
        [return: ComAliasName("stdole.OLE_COLOR")]
        uint get_BackColor();
        [DispId(1745027085)]
        void set_BackColor([ComAliasName("stdole.OLE_COLOR")] ref uint p0);
        [DispId(1745027084)]
        [return: ComAliasName("stdole.OLE_COLOR")]
        uint get_ForeColor();
        [DispId(1745027084)]
        void set_ForeColor([ComAliasName("stdole.OLE_COLOR")] ref uint p0);
        /// <summary>
        /// The font crosses as an stdole.StdFont interface pointer in both directions.
        /// </summary>
        [DispId(1745027083)]
        stdole.StdFont Font { [return: MarshalAs(UnmanagedType.Interface)] get; [param: In, MarshalAs(UnmanagedType.Interface)] set; }
        /// <summary>
        /// The index is a short, so the largest row it can address is 32767, while methods such as
        /// AlteraItens take an int.
        /// </summary>
        [DispId(1610809408)]
        void ListRemove(short iIndex);
        [DispId(1610809409)]
        void AtualizaStatus();
        [DispId(1610809410)]
        void AtualizaColunas();
        /// <summary>
        /// iIndice is optional with a default of 0 and is passed by ref, so the callee can write
        /// back into the caller's variable.
        /// </summary>
        [DispId(1610809411)]
        void AdicionaItens(ref Array sElementos, [Optional, DefaultParameterValue((short) 0)] ref short iIndice);
        [DispId(1610809412)]
        bool AlteraItens(int iIndex, ref Array sElementos);
        /// <summary>
        /// iInd defaults to -1. The other VARIANT parameters have no default, so when one is
        /// omitted C# passes Type.Missing, which COM receives as a "parameter not found" VARIANT.
        /// bVisivel and bPodeOrdenar default to true and are passed by ref.
        /// </summary>
        [DispId(1610809413)]
        void ColunaAdiciona([Optional, DefaultParameterValue((short) -1), MarshalAs(UnmanagedType.Struct)] object iInd, [Optional, MarshalAs(UnmanagedType.Struct)] object sKey, [Optional, MarshalAs(UnmanagedType.Struct)] object sText, [Optional, MarshalAs(UnmanagedType.Struct)] object iWidth, [Optional, MarshalAs(UnmanagedType.Struct)] object iAlign, [Optional, MarshalAs(UnmanagedType.Struct)] object sTAG, [Optional, DefaultParameterValue(true)] ref bool bVisivel, [Optional, DefaultParameterValue(true)] ref bool bPodeOrdenar);
        /// <summary>
        /// The parameters match ColunaAdiciona, except that iInd is required and bVisivel is passed
        /// by value rather than by ref.
        /// </summary>
        [DispId(1610809414)]
        void ColunaAltera([MarshalAs(UnmanagedType.Struct)] object iInd, [Optional, MarshalAs(UnmanagedType.Struct)] object sKey, [Optional, MarshalAs(UnmanagedType.Struct)] object sText, [Optional, MarshalAs(UnmanagedType.Struct)] object iWidth, [Optional, MarshalAs(UnmanagedType.Struct)] object iAlign, [Optional, MarshalAs(UnmanagedType.Struct)] object sTAG, [Optional, DefaultParameterValue(true)] bool bVisivel, [Optional, DefaultParameterValue(true)] ref bool bPodeOrdenar);
        /// <summary>
        /// Every parameter after iInd is by ref, so values come back through the caller's
        /// variables. bVisivel is optional with no default value, so when it is omitted it starts
        /// as false.
        /// </summary>
        [DispId(1610809415)]
        void ColunaInfo([MarshalAs(UnmanagedType.Struct)] object iInd, [Optional, MarshalAs(UnmanagedType.Struct)] ref object sKey, [Optional, MarshalAs(UnmanagedType.Struct)] ref object sText, [Optional, MarshalAs(UnmanagedType.Struct)] ref object iWidth, [Optional, MarshalAs(UnmanagedType.Struct)] ref object iAlign, [Optional, MarshalAs(UnmanagedType.Struct)] ref object sTAG, [Optional] ref bool bVisivel, [Optional, DefaultParameterValue(true)] ref bool bPodeOrdenar);
        /// <summary>
        /// bAscendente is an optional ref VARIANT with no default, so omitting it sends
        /// Type.Missing.
        /// </summary>
        [DispId(1610809416)]
        void OrdenarColuna(short iIndex, [Optional, MarshalAs(UnmanagedType.Struct)] ref object bAscendente);
        [DispId(1610809417)]
        void ColunaOrdena(short iIndex);
        [DispId(1610809418)]
        void ColunaRemove([MarshalAs(UnmanagedType.Struct)] object iInd);
        /// <summary>
        /// The optional ref bool has no DefaultParameterValue, so an omitted argument is passed as
        /// false.
        /// </summary>
        [DispId(1610809419)]
        void ListClear([Optional] ref bool bBotaoEnabled);
        [DispId(1610809433)]
        void CopiarComotexto();
        [DispId(1610809434)]
        void CopiarComoPlanilha();
        [DispId(1745027082)]
        void set_BotaoImprimirVisivel(ref bool p0);
        [DispId(1745027082)]
        bool get_BotaoImprimirVisivel();
        [DispId(1745027081)]
        void set_BotaoImprimirEnabled(ref bool p0);
        [DispId(1745027081)]
        bool get_BotaoImprimirEnabled();
        /// <summary>
        /// The setter takes the int by ref, like the other non-indexed setters.
        /// </summary>
        [DispId(1745027080)]
        void set_NumeroMaximoLinhas(ref int p0);
        [DispId(1745027080)]
        int get_NumeroMaximoLinhas();
        /// <summary>
        /// Passed by ref as IDispatch, so the callee may replace the caller's reference.
        /// </summary>
        [DispId(1610809450)]
        void SetaClasseGeral([MarshalAs(UnmanagedType.IDispatch)] ref object Geral);
        [DispId(1610809451)]
        void SetaFimDeConsulta();
        [DispId(1745027079)]
        void set_CabecalhoImpressao([MarshalAs(UnmanagedType.BStr)] ref string p0);
        [DispId(1745027079)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_CabecalhoImpressao();
        [DispId(1745027078)]
        void set_CabecalhoCriterio([MarshalAs(UnmanagedType.BStr)] ref string p0);
        [DispId(1745027078)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_CabecalhoCriterio();
        /// <summary>
        /// Stored as a short, so values above 32767 cannot be passed.
        /// </summary>
        [DispId(1745027077)]
        void set_CaracteresPorLinha(ref short p0);
        [DispId(1745027077)]
        short get_CaracteresPorLinha();
        [DispId(1610809452)]
        void BotaoImprimir();
        /// <summary>
        /// The enum crosses as its underlying integer, by ref in the setter.
        /// </summary>
        [DispId(1745027076)]
        void set_SaidaImpressao(ref enumSaidaImpressao p0);
        [DispId(1745027076)]
        enumSaidaImpressao get_SaidaImpressao();
        [DispId(1610809455)]
        void PosicionaListaNoItem(int iIndex);
        [DispId(1610809456)]
        void PosicionaListaNoItemSelecionado();
        [DispId(1745027075)]
        bool Enabled { get; set; }
        /// <summary>
        /// Both row and column are required here, unlike get_ListItem, where the column defaults to
        /// 1.
        /// </summary>
        [DispId(1745027074)]
        [return: ComAliasName("stdole.OLE_COLOR")]
        uint get_ListItemForeColor(int iLinha, short iColuna);
        [DispId(1745027074)]
        void set_ListItemForeColor(int iLinha, short iColuna, [ComAliasName("stdole.OLE_COLOR")] uint p2);
        [DispId(1610809457)]
        void SetForeColorLinha(int iLinha, [ComAliasName("stdole.OLE_COLOR")] uint vColor);
        [DispId(1745027073)]
        bool get_ListItemBold(int iLinha, short iColuna);
        [DispId(1745027073)]
        void set_ListItemBold(int iLinha, short iColuna, bool p2);
        [DispId(1610809458)]
        void SetBoldLinha(int iLinha, bool bValor);
        [DispId(1745027072)]
        enumBotoesMovimentoItens BotoesMovimentoItens { get; set; }
        [DispId(1610809461)]
        void EscondeJanelaProcuraLista();
        /// <summary>
        /// The icon key is a VARIANT, so the caller chooses the boxed type.
        /// </summary>
        [DispId(1610809462)]
        void SetaIcone(int iLinha, short iColuna, [MarshalAs(UnmanagedType.Struct)] object vKey);
        [DispId(1610809463)]
        void SetaIconePreDefinido(int iLinha, short iColuna, enumIconesPreDefinidosPRList iIcone);
        /// <summary>
        /// The column defaults to 0 and the starting item to 0, unlike the accessors above, whose
        /// column defaults to 1. SelecionarItem2 below inserts bConsideraAcentos before
        /// iApartirItem, so a positional call moved from this method must shift its last argument.
        /// </summary>
        [DispId(1610809464)]
        int SelecionarItem([MarshalAs(UnmanagedType.Struct)] object vProcurarConteudo, [Optional, DefaultParameterValue((short) 0)] short iColuna, [Optional, DefaultParameterValue(false)] bool bDiferenciarMaiuscMinusc, [Optional, DefaultParameterValue(false)] bool bProcurarConteudoInteiro, [Optional, DefaultParameterValue(0)] int iApartirItem);
        [DispId(1610809465)]
        void ListaItensMenuImmediate();
        /// <summary>
        /// Read-only. The result is an IDispatch pointer returned as object.
        /// </summary>
        [DispId(1745027194)]
        object pMenuLista { [return: MarshalAs(UnmanagedType.IDispatch)] get; }
        [DispId(1745027197)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_ColunaHistorico(int iIndex);
        [DispId(1745027197)]
        void set_ColunaHistorico(int iIndex, [MarshalAs(UnmanagedType.BStr)] string p1);
        /// <summary>
        /// The window handle comes back as a VARIANT, not an IntPtr, so its boxed type depends on
        /// what the component stores in it.
        /// </summary>
        [DispId(1745027201)]
        object hWnd { [return: MarshalAs(UnmanagedType.Struct)] get; }
        [DispId(1745027200)]
        short get_MousePointer();
        [DispId(1745027200)]
        void set_MousePointer(ref short p0);
        [DispId(1745027204)]
        bool get_ItemMenuChecked([MarshalAs(UnmanagedType.BStr)] string sToolName);
        [DispId(1745027204)]
        void set_ItemMenuChecked([MarshalAs(UnmanagedType.BStr)] string sToolName, bool p1);
        /// <summary>
        /// The coordinates are passed as single-precision floats.
        /// </summary>
        [DispId(1610809515)]
        int HitTest(float x, float Y);
        /// <summary>
        /// oObjImpressao is a ref IDispatch, so the caller's variable may receive a different
        /// object. bSomenteSelecionados defaults to false.
        /// </summary>
        [DispId(1610809553)]
        bool ObterImpressao([MarshalAs(UnmanagedType.IDispatch)] ref object oObjImpressao, [Optional, DefaultParameterValue(false)] bool bSomenteSelecionados);
        [DispId(1610809600)]
        int SelecionarAgrupando([MarshalAs(UnmanagedType.BStr)] string sTexto, [Optional, DefaultParameterValue((short) 0)] short iColuna, [Optional, DefaultParameterValue(false)] bool bDifMaiuscMinusc, [Optional, DefaultParameterValue(false)] bool bPalavraInteira);
        [DispId(1610809614)]
        void SelecionarByKey([MarshalAs(UnmanagedType.Struct)] object Index);
        /// <summary>
        /// Only a get accessor is declared. The index is a VARIANT and the column defaults to 1.
        /// </summary>
        [DispId(1745027337)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_Item([MarshalAs(UnmanagedType.Struct)] object Index, [Optional, DefaultParameterValue((short) 1)] short iColuna);
        [DispId(1610809615)]
        void ListRemoveSelecionados();
        /// <summary>
        /// aChaves is an optional ref VARIANT that becomes Type.Missing when omitted. iIndice is
        /// passed by value here, whereas AdicionaItens takes it by ref.
        /// </summary>
        [DispId(1610809616)]
        void AdicionaItens2(ref Array aElementos, [Optional, MarshalAs(UnmanagedType.Struct)] ref object aChaves, [Optional, DefaultParameterValue((short) 0)] short iIndice);
        /// <summary>
        /// The result is a short, so column indexes are limited to 32767.
        /// </summary>
        [DispId(1745027336)]
        short get_GetColumnIndex([MarshalAs(UnmanagedType.BStr)] string sColuna);
        /// <summary>
        /// Like SetaMenuPersonalizado, but the SAFEARRAY elements must be PrItemMenuListaEx
        /// structs.
        /// </summary>
        [DispId(1610809626)]
        void SetaMenuPersonalizadoEx([MarshalAs(UnmanagedType.SafeArray, SafeArraySubType = VarEnum.VT_RECORD, SafeArrayUserDefinedSubType = typeof(PrItemMenuListaEx))] ref Array vMenu);
        [DispId(1610809669)]
        void AjustaTamanhoColunas();
        [DispId(1745027405)]
        bool ShowInfoMouse { get; set; }
        /// <summary>
        /// Same leading parameters as SelecionarAgrupando, with bConsideraAcentos appended last, so
        /// positional calls written for the earlier method keep their meaning.
        /// </summary>
        [DispId(1610809726)]
        int SelecionarAgrupando2([MarshalAs(UnmanagedType.BStr)] string sTexto, [Optional, DefaultParameterValue((short) 0)] short iColuna, [Optional, DefaultParameterValue(false)] bool bDifMaiuscMinusc, [Optional, DefaultParameterValue(false)] bool bPalavraInteira, [Optional, DefaultParameterValue(false)] bool bConsideraAcentos);
        [DispId(1610809727)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object SelecionarItem2([MarshalAs(UnmanagedType.Struct)] object vProcurarConteudo, [Optional, DefaultParameterValue((short) 0)] short iColuna, [Optional, DefaultParameterValue(false)] bool bDiferenciarMaiuscMinusc, [Optional, DefaultParameterValue(false)] bool bProcurarConteudoInteiro, [Optional, DefaultParameterValue(false)] bool bConsideraAcentos, [Optional, DefaultParameterValue(0)] int iApartirItem);
        [DispId(1745027468)]
        bool BarraCriteriosAtiva { get; set; }
        [DispId(1745027467)]
        bool BarraCriteriosAutoOcultar { get; set; }
        [DispId(1745027466)]
        float BarraCriteriosAltura { get; set; }
        /// <summary>
        /// Both accessors marshal the text as a BSTR. The setter's value is In-only.
        /// </summary>
        [DispId(1745027465)]
        string BarraCriteriosInfoMsg { [TypeLibFunc(0x400)] [return: MarshalAs(UnmanagedType.BStr)] get; [TypeLibFunc(0x400)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }
        [DispId(1745027464)]
        bool AncorarAoForm { get; set; }
        /// <summary>
        /// vKey and bPreDefinido are ref outputs that the callee fills for the given cell.
        /// </summary>
        [DispId(1610809796)]
        void PegaIcone(int iLinha, short iColuna, [MarshalAs(UnmanagedType.Struct)] ref object vKey, ref bool bPreDefinido);
        [DispId(1610809865)]
        void ExecutaBotaoLocalizar();
        [DispId(1610809866)]
        void EscondeBarraCriterios();
        /// <summary>
        /// The item set arrives as a single VARIANT rather than as a typed record array.
        /// </summary>
        [DispId(1610809877)]
        void SetaMenuPersonalizadoEx2([MarshalAs(UnmanagedType.Struct)] object oItens);
        /// <summary>
        /// oControle is passed by ref as IDispatch, and the flag is passed by value.
        /// </summary>
        [DispId(1610809940)]
        void SubstituiListView([MarshalAs(UnmanagedType.IDispatch)] ref object oControle, bool bEscondeListView);
        [DispId(1745027678)]
        bool BarraCriteriosSemLocalizar { get; set; }
        [DispId(1745027677)]
        bool BotoesLaterais { get; set; }
        /// <summary>
        /// Returns a typed CItemMenuLista interface rather than IDispatch. No put accessor is
        /// declared.
        /// </summary>
        [DispId(1745027688)]
        [return: MarshalAs(UnmanagedType.Interface)]
        CItemMenuLista get_pItemMenu([MarshalAs(UnmanagedType.BStr)] string sToolName);
        [DispId(1745027687)]
        PrCtrlBorderStyle BarraCriteriosBorderStyle { get; set; }
        [DispId(1745027697)]
        bool ColumnHeadersVisible { get; set; }
        [DispId(1745027706)]
        bool BotoesFecharAjuda { get; set; }
        [DispId(1610810052)]
        void AlteraTituloBotaoFechar([MarshalAs(UnmanagedType.BStr)] string sTitulo);
        /// <summary>
        /// The getter returns IDispatch directly, and the setter takes it by ref.
        /// </summary>
        [DispId(1745027789)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        object get_BarraCriteriosSSTab();
        [DispId(1745027789)]
        void set_BarraCriteriosSSTab([MarshalAs(UnmanagedType.IDispatch)] ref object p0);
        [DispId(1610810098)]
        void HabilitaFmTabs();
        [DispId(1610810174)]
        bool OrdenacaoAtualCrescente();
        /// <summary>
        /// Extends AdicionaItens2 with an optional aIcones VARIANT placed before iIndice.
        /// Positional calls that passed iIndice third must move it to fourth.
        /// </summary>
        [DispId(1610810191)]
        void AdicionaItens3(ref Array aElementos, [Optional, MarshalAs(UnmanagedType.Struct)] ref object aChaves, [Optional, MarshalAs(UnmanagedType.Struct)] ref object aIcones, [Optional, DefaultParameterValue((short) 0)] short iIndice);
        /// <summary>
        /// The optional ref bool defaults to false.
        /// </summary>
        [DispId(1610810229)]
        void MenuCopiarPlanilha([Optional, DefaultParameterValue(false)] ref bool bAcionaExcel);
        [DispId(1610810312)]
        void Finaliza();
        /// <summary>
        /// The column defaults to 1. The row index comes back as a short.
        /// </summary>
        [DispId(1745028049)]
        short get_GetRowIndex([MarshalAs(UnmanagedType.BStr)] string sValor, [Optional, DefaultParameterValue((short) 1)] short iColuna);
        /// <summary>
        /// The getter is declared before the setter here, and this order is fixed by the vtable.
        /// </summary>
        [DispId(1745028058)]
        bool get_ForcarBotoesItensMenu();
        [DispId(1745028058)]
        void set_ForcarBotoesItensMenu(ref bool p0);
        [DispId(1610810421)]
        void AtualizaResize();
        [DispId(1745028150)]
        bool TotalizacaoAtiva { get; set; }
        /// <summary>
        /// Because calls bind by slot, any further member must be added after this one.
        /// </summary>
        [DispId(1745028151)]
        bool Dialogo { get; set; }
    }
}
