/*
 * Declares a managed view of an unmanaged COM object, so .NET code can read and write its
 * settings, fill and query its rows and columns, and invoke its actions through a runtime-callable
 * wrapper. No member has a body. Each member carries MethodImplOptions.InternalCall and a DispId,
 * so every call is forwarded to the COM object. Strings cross as BSTR, colors as OLE_COLOR values
 * held in uint, and loosely typed arguments as VARIANT (UnmanagedType.Struct) or IDispatch
 * references. Many values are exposed as separate get_/set_ method pairs sharing one DispId
 * instead of C# properties. Many of those setters take their value by ref, so callers must pass a
 * variable rather than a literal.
 */
namespace EvraRia {
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// The Guid is the interface identifier the runtime requests from the COM object when a wrapper
    /// is cast to this type, so changing it makes that cast fail. With ComImport and no
    /// InterfaceType attribute, the interface is treated as dual, so calls go through the vtable.
    /// That means the member order here must match the object's type library: inserting, removing
    /// or reordering members shifts every later slot. TypeLibType 16 marks the interface hidden.
    /// Optional parameters with declared defaults, such as column 1 in get_ListItem, let callers
    /// leave them out.
    /// </summary>
    [Guid("6F0953E3-8E4A-4417-9E32-69423B1AAD15")]
    [TypeLibType((System.Int16)16)] // FHidden
    [ComImport]
    public interface prList___v18
    {
        #region Properties, Indexers and Methods
        
        /// <summary>
        /// CancelaImpressao
        /// </summary>
        [DispId(1073938432)]
        bool CancelaImpressao { [DispId(1073938432)] [MethodImpl(MethodImplOptions.InternalCall)] get; [DispId(1073938432)] [MethodImpl(MethodImplOptions.InternalCall)] [param: In] set; }
        
        /// <summary>
        /// About
        /// </summary>
        [DispId(-552)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void About();
        
        /// <summary>
        /// Refresh
        /// </summary>
        [DispId(1610809395)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Refresh();
        
        /// <summary>
        /// PodeCopiar
        /// </summary>
        [DispId(1745027121)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool get_PodeCopiar();
        
        /// <summary>
        /// PodeCopiar
        /// </summary>
        [DispId(1745027121)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void set_PodeCopiar([In] [Out] ref bool p0);
        
        /// <summary>
        /// MultiSelect
        /// </summary>
        [DispId(1745027120)]
        bool MultiSelect { [DispId(1745027120)] [MethodImpl(MethodImplOptions.InternalCall)] get; [DispId(1745027120)] [MethodImpl(MethodImplOptions.InternalCall)] [param: In] set; }
        
        /// <summary>
        /// TipoMenu
        /// </summary>
        [DispId(1745027119)]
        PrTipoMenuLista TipoMenu { [DispId(1745027119)] [MethodImpl(MethodImplOptions.InternalCall)] get; [DispId(1745027119)] [MethodImpl(MethodImplOptions.InternalCall)] [param: In] set; }
        
        /// <summary>
        /// TipoMenuComPersonalizado
        /// </summary>
        [DispId(1745027118)]
        PrTipoMenuLista TipoMenuComPersonalizado { [DispId(1745027118)] [MethodImpl(MethodImplOptions.InternalCall)] get; [DispId(1745027118)] [MethodImpl(MethodImplOptions.InternalCall)] [param: In] set; }
        
        /// <summary>
        /// ItemMenuCaption
        /// </summary>
        [IndexerName("ItemMenuCaption")]
        [DispId(1745027116)]
        string this[[MarshalAs(UnmanagedType.BStr)] [In] string sToolName]  { [MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.BStr)] [DispId(1745027116)] get; [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1745027116)] [param: In] [param: MarshalAs(UnmanagedType.BStr)] set; }
        
        /// <summary>
        /// ItemMenuEnabled
        /// </summary>
        [DispId(1745027115)]
        [TypeLibFunc((System.Int16)1024)] // FNonBrowsable
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool get_ItemMenuEnabled([MarshalAs(UnmanagedType.BStr)] [In] string sToolName);
        
        /// <summary>
        /// ItemMenuEnabled
        /// </summary>
        [DispId(1745027115)]
        [TypeLibFunc((System.Int16)1024)] // FNonBrowsable
        [MethodImpl(MethodImplOptions.InternalCall)]
        void set_ItemMenuEnabled([MarshalAs(UnmanagedType.BStr)] [In] string sToolName, [In] bool p1);
        
        /// <summary>
        /// ItemMenuSemPermissao
        /// </summary>
        [DispId(1745027114)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool get_ItemMenuSemPermissao([MarshalAs(UnmanagedType.BStr)] [In] string sToolName);
        
        /// <summary>
        /// ItemMenuSemPermissao
        /// </summary>
        [DispId(1745027114)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void set_ItemMenuSemPermissao([MarshalAs(UnmanagedType.BStr)] [In] string sToolName, [In] bool p1);
        
        /// <summary>
        /// ItemMenuVisible
        /// </summary>
        [DispId(1745027113)]
        [TypeLibFunc((System.Int16)1024)] // FNonBrowsable
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool get_ItemMenuVisible([MarshalAs(UnmanagedType.BStr)] [In] string sToolName);
        
        /// <summary>
        /// ItemMenuVisible
        /// </summary>
        [DispId(1745027113)]
        [TypeLibFunc((System.Int16)1024)] // FNonBrowsable
        [MethodImpl(MethodImplOptions.InternalCall)]
        void set_ItemMenuVisible([MarshalAs(UnmanagedType.BStr)] [In] string sToolName, [In] bool p1);
        
        /// <summary>
        /// SmallIcons
        /// </summary>
        [DispId(1745027112)]
        object SmallIcons { [DispId(1745027112)] [MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.IDispatch)] get; [DispId(1745027112)] [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [param: MarshalAs(UnmanagedType.IDispatch)] set; }
        
        /// <summary>
        /// SetaMenuPersonalizadoPorBand
        /// </summary>
        [DispId(1610809396)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SetaMenuPersonalizadoPorBand([In] [Out] [MarshalAs(UnmanagedType.IDispatch)] ref object oBand);
        
        /// <summary>
        /// SetaMenuPersonalizadoPorArray
        /// </summary>
        [DispId(1610809397)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SetaMenuPersonalizadoPorArray([In] [Out] ref System.Array vMenu);
        
        /// <summary>
        /// SetaMenuPersonalizado
        /// </summary>
        [DispId(1610809398)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SetaMenuPersonalizado([In] [Out] [MarshalAs(UnmanagedType.SafeArray, SafeArraySubType=System.Runtime.InteropServices.VarEnum.VT_RECORD, SafeArrayUserDefinedSubType=typeof(PrItemMenuLista))] ref System.Array vMenu);
        
        /// <summary>
        /// AdicionaMenuNaAplicacao
        /// </summary>
        [DispId(1610809401)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void AdicionaMenuNaAplicacao([In] [Out] [MarshalAs(UnmanagedType.IDispatch)] ref object oMenuAplicacao, [MarshalAs(UnmanagedType.BStr)] [In] string sCaption);
        
        /// <summary>
        /// EscondeMenuNaAplicacao
        /// </summary>
        [DispId(1610809402)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void EscondeMenuNaAplicacao();
        
        /// <summary>
        /// MostraMenuNaAplicacao
        /// </summary>
        [DispId(1610809403)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void MostraMenuNaAplicacao();
        
        /// <summary>
        /// ContaItensChecados
        /// </summary>
        [DispId(1610809404)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int ContaItensChecados();
        
        /// <summary>
        /// ContaItensSelecionados
        /// </summary>
        [DispId(1610809405)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int ContaItensSelecionados();
        
        /// <summary>
        /// RetornaIndicesSelecionados
        /// </summary>
        [DispId(1610809406)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool RetornaIndicesSelecionados([In] [Out] ref System.Array iIndices);
        
        /// <summary>
        /// NaoSelecionar
        /// </summary>
        [DispId(1745027111)]
        bool NaoSelecionar { [DispId(1745027111)] [MethodImpl(MethodImplOptions.InternalCall)] get; [DispId(1745027111)] [MethodImpl(MethodImplOptions.InternalCall)] [param: In] set; }
        
        /// <summary>
        /// EnabledAtualizaStatus
        /// </summary>
        [DispId(1745027110)]
        [TypeLibFunc((System.Int16)1024)] // FNonBrowsable
        [MethodImpl(MethodImplOptions.InternalCall)]
        void set_EnabledAtualizaStatus([In] [Out] ref bool p0);
        
        /// <summary>
        /// EnabledAtualizaStatus
        /// </summary>
        [DispId(1745027110)]
        [TypeLibFunc((System.Int16)1024)] // FNonBrowsable
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool get_EnabledAtualizaStatus();
        
        /// <summary>
        /// BotaoCaption
        /// </summary>
        [DispId(1745027109)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void set_BotaoCaption([In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string p0);
        
        /// <summary>
        /// BotaoCaption
        /// </summary>
        [DispId(1745027109)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_BotaoCaption();
        
        /// <summary>
        /// BotaoVisivel
        /// </summary>
        [DispId(1745027108)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void set_BotaoVisivel([In] [Out] ref bool p0);
        
        /// <summary>
        /// BotaoVisivel
        /// </summary>
        [DispId(1745027108)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool get_BotaoVisivel();
        
        /// <summary>
        /// BotaoEnabled
        /// </summary>
        [DispId(1745027107)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void set_BotaoEnabled([In] [Out] ref bool p0);
        
        /// <summary>
        /// BotaoEnabled
        /// </summary>
        [DispId(1745027107)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool get_BotaoEnabled();
        
        /// <summary>
        /// BotaoEliminar
        /// </summary>
        [DispId(1745027106)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void set_BotaoEliminar([In] [Out] ref bool p0);
        
        /// <summary>
        /// BotaoEliminar
        /// </summary>
        [DispId(1745027106)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool get_BotaoEliminar();
        
        /// <summary>
        /// ContadorSingular
        /// </summary>
        [DispId(1745027105)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void set_ContadorSingular([In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string p0);
        
        /// <summary>
        /// ContadorSingular
        /// </summary>
        [DispId(1745027105)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_ContadorSingular();
        
        /// <summary>
        /// ContadorPlural
        /// </summary>
        [DispId(1745027104)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void set_ContadorPlural([In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string p0);
        
        /// <summary>
        /// ContadorPlural
        /// </summary>
        [DispId(1745027104)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_ContadorPlural();
        
        /// <summary>
        /// ColunaCount
        /// </summary>
        [DispId(1745027103)]
        int ColunaCount { [DispId(1745027103)] [TypeLibFunc((System.Int16)1024)] [MethodImpl(MethodImplOptions.InternalCall)] get; }
        
        /// <summary>
        /// ListCount
        /// </summary>
        [DispId(1745027102)]
        int ListCount { [DispId(1745027102)] [TypeLibFunc((System.Int16)1024)] [MethodImpl(MethodImplOptions.InternalCall)] get; }
        
        /// <summary>
        /// OrdenaPorColuna
        /// </summary>
        [DispId(1745027101)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void set_OrdenaPorColuna([In] [Out] ref bool p0);
        
        /// <summary>
        /// OrdenaPorColuna
        /// </summary>
        [DispId(1745027101)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool get_OrdenaPorColuna();
        
        /// <summary>
        /// SelecaoPorLinha
        /// </summary>
        [DispId(1745027100)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void set_SelecaoPorLinha([In] [Out] ref bool p0);
        
        /// <summary>
        /// SelecaoPorLinha
        /// </summary>
        [DispId(1745027100)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool get_SelecaoPorLinha();
        
        /// <summary>
        /// QuebraColunasImpressao
        /// </summary>
        [DispId(1745027099)]
        bool QuebraColunasImpressao { [DispId(1745027099)] [MethodImpl(MethodImplOptions.InternalCall)] get; [DispId(1745027099)] [MethodImpl(MethodImplOptions.InternalCall)] [param: In] set; }
        
        /// <summary>
        /// GridLines
        /// </summary>
        [DispId(1745027098)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void set_GridLines([In] [Out] ref bool p0);
        
        /// <summary>
        /// GridLines
        /// </summary>
        [DispId(1745027098)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool get_GridLines();
        
        /// <summary>
        /// CheckBox
        /// </summary>
        [DispId(1745027097)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void set_CheckBox([In] [Out] ref bool p0);
        
        /// <summary>
        /// CheckBox
        /// </summary>
        [DispId(1745027097)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool get_CheckBox();
        
        /// <summary>
        /// Check
        /// </summary>
        [DispId(1745027096)]
        [TypeLibFunc((System.Int16)1024)] // FNonBrowsable
        [MethodImpl(MethodImplOptions.InternalCall)]
        void set_Check([In] int iIndex, [In] bool p1);
        
        /// <summary>
        /// Check
        /// </summary>
        [DispId(1745027096)]
        [TypeLibFunc((System.Int16)1024)] // FNonBrowsable
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool get_Check([In] int iIndex);
        
        /// <summary>
        /// ColunaVisivel
        /// </summary>
        [DispId(1745027095)]
        [TypeLibFunc((System.Int16)1024)] // FNonBrowsable
        [MethodImpl(MethodImplOptions.InternalCall)]
        void set_ColunaVisivel([In] int iIndex, [In] bool p1);
        
        /// <summary>
        /// ColunaVisivel
        /// </summary>
        [DispId(1745027095)]
        [TypeLibFunc((System.Int16)1024)] // FNonBrowsable
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool get_ColunaVisivel([In] int iIndex);
        
        /// <summary>
        /// ColunaPodeOrdenar
        /// </summary>
        [DispId(1745027094)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void set_ColunaPodeOrdenar([In] int iIndex, [In] bool p1);
        
        /// <summary>
        /// ColunaPodeOrdenar
        /// </summary>
        [DispId(1745027094)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool get_ColunaPodeOrdenar([In] int iIndex);
        
        /// <summary>
        /// CheckList
        /// </summary>
        [DispId(1610809407)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void CheckList([In] [Out] ref System.Array sLista);
        
        /// <summary>
        /// InfoStatus
        /// </summary>
        [DispId(1745027093)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void set_InfoStatus([In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string p0);
        
        /// <summary>
        /// InfoStatus
        /// </summary>
        [DispId(1745027093)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_InfoStatus();
        
        /// <summary>
        /// StatusBarVisible
        /// </summary>
        [DispId(1745027092)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void set_StatusBarVisible([In] [Out] ref bool p0);
        
        /// <summary>
        /// StatusBarVisible
        /// </summary>
        [DispId(1745027092)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool get_StatusBarVisible();
        
        /// <summary>
        /// ItemSelecionado
        /// </summary>
        [DispId(1745027091)]
        [TypeLibFunc((System.Int16)1024)] // FNonBrowsable
        [MethodImpl(MethodImplOptions.InternalCall)]
        void set_ItemSelecionado([In] [Out] ref int p0);
        
        /// <summary>
        /// ItemSelecionado
        /// </summary>
        [DispId(1745027091)]
        [TypeLibFunc((System.Int16)1024)] // FNonBrowsable
        [MethodImpl(MethodImplOptions.InternalCall)]
        int get_ItemSelecionado();
        
        /// <summary>
        /// ListItemTag
        /// </summary>
        [DispId(1745027090)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void set_ListItemTag([In] int iLinha, [In] [Optional] [DefaultParameterValue((System.Int16)1)] System.Int16 iColuna, [In] [MarshalAs(UnmanagedType.Struct)] object p2);
        
        /// <summary>
        /// ListItemTag
        /// </summary>
        [DispId(1745027090)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object get_ListItemTag([In] int iLinha, [In] System.Int16 iColuna = (System.Int16)1);
        
        /// <summary>
        /// ListItem
        /// </summary>
        [DispId(1745027089)]
        [TypeLibFunc((System.Int16)1024)] // FNonBrowsable
        [MethodImpl(MethodImplOptions.InternalCall)]
        void set_ListItem([In] int iLinha, [In] [Optional] [DefaultParameterValue((System.Int16)1)] System.Int16 iColuna, [MarshalAs(UnmanagedType.BStr)] [In] string p2);
        
        /// <summary>
        /// ListItem
        /// </summary>
        [DispId(1745027089)]
        [TypeLibFunc((System.Int16)1024)] // FNonBrowsable
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_ListItem([In] int iLinha, [In] System.Int16 iColuna = (System.Int16)1);
        
        /// <summary>
        /// ListSelected
        /// </summary>
        [DispId(1745027088)]
        [TypeLibFunc((System.Int16)1024)] // FNonBrowsable
        [MethodImpl(MethodImplOptions.InternalCall)]
        void set_ListSelected([In] [Optional] [DefaultParameterValue((System.Int16)1)] System.Int16 iColuna, [MarshalAs(UnmanagedType.BStr)] [In] string p1);
        
        /// <summary>
        /// ListSelected
        /// </summary>
        [DispId(1745027088)]
        [TypeLibFunc((System.Int16)1024)] // FNonBrowsable
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        string get_ListSelected([In] System.Int16 iColuna = (System.Int16)1);
        
        /// <summary>
        /// ItemPorColuna
        /// </summary>
        [DispId(1745027087)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        string get_ItemPorColuna([MarshalAs(UnmanagedType.Struct)] [In] object vIndex, [MarshalAs(UnmanagedType.Struct)] [In] object vColuna);
        
        /// <summary>
        /// ItemPorColuna
        /// </summary>
        [DispId(1745027087)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void set_ItemPorColuna([MarshalAs(UnmanagedType.Struct)] [In] object vIndex, [MarshalAs(UnmanagedType.Struct)] [In] object vColuna, [MarshalAs(UnmanagedType.BStr)] [In] string p2);
        
        /// <summary>
        /// SelectedByColumn
        /// </summary>
        [DispId(1745027086)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        string get_SelectedByColumn([MarshalAs(UnmanagedType.Struct)] [In] object vColuna);
        
        /// <summary>
        /// SelectedByColumn
        /// </summary>
        [DispId(1745027086)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void set_SelectedByColumn([MarshalAs(UnmanagedType.Struct)] [In] object vColuna, [MarshalAs(UnmanagedType.BStr)] [In] string p1);
        
        /// <summary>
        /// BackColor
        /// </summary>
        [DispId(1745027085)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: ComAliasName("stdole.OLE_COLOR")]
        uint get_BackColor();
        
        /// <summary>
        /// BackColor
        /// </summary>
        [DispId(1745027085)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void set_BackColor([In] [Out] [ComAliasName("stdole.OLE_COLOR")] ref uint p0);
        
        /// <summary>
        /// ForeColor
        /// </summary>
        [DispId(1745027084)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: ComAliasName("stdole.OLE_COLOR")]
        uint get_ForeColor();
        
        /// <summary>
        /// ForeColor
        /// </summary>
        [DispId(1745027084)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void set_ForeColor([In] [Out] [ComAliasName("stdole.OLE_COLOR")] ref uint p0);
        
        /// <summary>
        /// Font
        /// </summary>
        [DispId(1745027083)]
        stdole.StdFont Font { [DispId(1745027083)] [MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.Interface)] get; [DispId(1745027083)] [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [param: MarshalAs(UnmanagedType.Interface)] set; }
        
        /// <summary>
        /// ListRemove
        /// </summary>
        [DispId(1610809408)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ListRemove([In] short iIndex);
        
        /// <summary>
        /// AtualizaStatus
        /// </summary>
        [DispId(1610809409)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void AtualizaStatus();
        
        /// <summary>
        /// AtualizaColunas
        /// </summary>
        [DispId(1610809410)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void AtualizaColunas();
        
        /// <summary>
        /// AdicionaItens
        /// </summary>
        [DispId(1610809411)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void AdicionaItens([In] [Out] ref System.Array sElementos, [In] [Out] [Optional] [DefaultParameterValue((System.Int16)0)] ref System.Int16 iIndice);
        
        /// <summary>
        /// AlteraItens
        /// </summary>
        [DispId(1610809412)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool AlteraItens([In] int iIndex, [In] [Out] ref System.Array sElementos);
        
        /// <summary>
        /// ColunaAdiciona
        /// </summary>
        [DispId(1610809413)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ColunaAdiciona([MarshalAs(UnmanagedType.Struct)] [In] [Optional] [DefaultParameterValue((System.Int16)(-1))] object iInd, [MarshalAs(UnmanagedType.Struct)] [In] [Optional] object sKey, [In] [Optional] [MarshalAs(UnmanagedType.Struct)] object sText, [In] [Optional] [MarshalAs(UnmanagedType.Struct)] object iWidth, [In] [Optional] [MarshalAs(UnmanagedType.Struct)] object iAlign, [MarshalAs(UnmanagedType.Struct)] [In] [Optional] object sTAG, [In] [Out] [Optional] [DefaultParameterValue(true)] ref bool bVisivel, [Optional] [In] [Out] [DefaultParameterValue(true)] ref bool bPodeOrdenar);
        
        /// <summary>
        /// ColunaAltera
        /// </summary>
        [DispId(1610809414)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ColunaAltera([MarshalAs(UnmanagedType.Struct)] [In] object iInd, [MarshalAs(UnmanagedType.Struct)] [In] [Optional] object sKey, [In] [Optional] [MarshalAs(UnmanagedType.Struct)] object sText, [In] [Optional] [MarshalAs(UnmanagedType.Struct)] object iWidth, [In] [Optional] [MarshalAs(UnmanagedType.Struct)] object iAlign, [In] [Optional] [MarshalAs(UnmanagedType.Struct)] object sTAG, [In] [Optional] [DefaultParameterValue(true)] bool bVisivel, [Optional] [In] [Out] [DefaultParameterValue(true)] ref bool bPodeOrdenar);
        
        /// <summary>
        /// ColunaInfo
        /// </summary>
        [DispId(1610809415)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ColunaInfo([MarshalAs(UnmanagedType.Struct)] [In] object iInd, [MarshalAs(UnmanagedType.Struct)] [In] [Optional] [Out] ref object sKey, [MarshalAs(UnmanagedType.Struct)] [In] [Optional] [Out] ref object sText, [MarshalAs(UnmanagedType.Struct)] [In] [Optional] [Out] ref object iWidth, [MarshalAs(UnmanagedType.Struct)] [In] [Optional] [Out] ref object iAlign, [MarshalAs(UnmanagedType.Struct)] [In] [Optional] [Out] ref object sTAG, [In] [Optional] [Out] ref bool bVisivel, [Optional] [In] [Out] [DefaultParameterValue(true)] ref bool bPodeOrdenar);
        
        /// <summary>
        /// OrdenarColuna
        /// </summary>
        [DispId(1610809416)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void OrdenarColuna([In] short iIndex, [MarshalAs(UnmanagedType.Struct)] [Optional] [In] [Out] ref object bAscendente);
        
        /// <summary>
        /// ColunaOrdena
        /// </summary>
        [DispId(1610809417)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ColunaOrdena([In] short iIndex);
        
        /// <summary>
        /// ColunaRemove
        /// </summary>
        [DispId(1610809418)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ColunaRemove([MarshalAs(UnmanagedType.Struct)] [In] object iInd);
        
        /// <summary>
        /// ListClear
        /// </summary>
        [DispId(1610809419)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ListClear([Optional] [In] [Out] ref bool bBotaoEnabled);
        
        /// <summary>
        /// CopiarComotexto
        /// </summary>
        [DispId(1610809433)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void CopiarComotexto();
        
        /// <summary>
        /// CopiarComoPlanilha
        /// </summary>
        [DispId(1610809434)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void CopiarComoPlanilha();
        
        /// <summary>
        /// BotaoImprimirVisivel
        /// </summary>
        [DispId(1745027082)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void set_BotaoImprimirVisivel([In] [Out] ref bool p0);
        
        /// <summary>
        /// BotaoImprimirVisivel
        /// </summary>
        [DispId(1745027082)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool get_BotaoImprimirVisivel();
        
        /// <summary>
        /// BotaoImprimirEnabled
        /// </summary>
        [DispId(1745027081)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void set_BotaoImprimirEnabled([In] [Out] ref bool p0);
        
        /// <summary>
        /// BotaoImprimirEnabled
        /// </summary>
        [DispId(1745027081)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool get_BotaoImprimirEnabled();
        
        /// <summary>
        /// NumeroMaximoLinhas
        /// </summary>
        [DispId(1745027080)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void set_NumeroMaximoLinhas([In] [Out] ref int p0);
        
        /// <summary>
        /// NumeroMaximoLinhas
        /// </summary>
        [DispId(1745027080)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int get_NumeroMaximoLinhas();
        
        /// <summary>
        /// SetaClasseGeral
        /// </summary>
        [DispId(1610809450)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SetaClasseGeral([In] [Out] [MarshalAs(UnmanagedType.IDispatch)] ref object Geral);
        
        /// <summary>
        /// SetaFimDeConsulta
        /// </summary>
        [DispId(1610809451)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SetaFimDeConsulta();
        
        /// <summary>
        /// CabecalhoImpressao
        /// </summary>
        [DispId(1745027079)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void set_CabecalhoImpressao([In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string p0);
        
        /// <summary>
        /// CabecalhoImpressao
        /// </summary>
        [DispId(1745027079)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_CabecalhoImpressao();
        
        /// <summary>
        /// CabecalhoCriterio
        /// </summary>
        [DispId(1745027078)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void set_CabecalhoCriterio([In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string p0);
        
        /// <summary>
        /// CabecalhoCriterio
        /// </summary>
        [DispId(1745027078)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_CabecalhoCriterio();
        
        /// <summary>
        /// CaracteresPorLinha
        /// </summary>
        [DispId(1745027077)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void set_CaracteresPorLinha([In] [Out] ref short p0);
        
        /// <summary>
        /// CaracteresPorLinha
        /// </summary>
        [DispId(1745027077)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        short get_CaracteresPorLinha();
        
        /// <summary>
        /// BotaoImprimir
        /// </summary>
        [DispId(1610809452)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void BotaoImprimir();
        
        /// <summary>
        /// SaidaImpressao
        /// </summary>
        [DispId(1745027076)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void set_SaidaImpressao([In] [Out] ref enumSaidaImpressao p0);
        
        /// <summary>
        /// SaidaImpressao
        /// </summary>
        [DispId(1745027076)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        enumSaidaImpressao get_SaidaImpressao();
        
        /// <summary>
        /// PosicionaListaNoItem
        /// </summary>
        [DispId(1610809455)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void PosicionaListaNoItem([In] int iIndex);
        
        /// <summary>
        /// PosicionaListaNoItemSelecionado
        /// </summary>
        [DispId(1610809456)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void PosicionaListaNoItemSelecionado();
        
        /// <summary>
        /// Enabled
        /// </summary>
        [DispId(1745027075)]
        bool Enabled { [DispId(1745027075)] [MethodImpl(MethodImplOptions.InternalCall)] get; [DispId(1745027075)] [MethodImpl(MethodImplOptions.InternalCall)] [param: In] set; }
        
        /// <summary>
        /// ListItemForeColor
        /// </summary>
        [DispId(1745027074)]
        [return: ComAliasName("stdole.OLE_COLOR")]
        [MethodImpl(MethodImplOptions.InternalCall)]
        uint get_ListItemForeColor([In] int iLinha, [In] short iColuna);
        
        /// <summary>
        /// ListItemForeColor
        /// </summary>
        [DispId(1745027074)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void set_ListItemForeColor([In] int iLinha, [In] short iColuna, [In] [ComAliasName("stdole.OLE_COLOR")] uint p2);
        
        /// <summary>
        /// SetForeColorLinha
        /// </summary>
        [DispId(1610809457)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SetForeColorLinha([In] int iLinha, [In] [ComAliasName("stdole.OLE_COLOR")] uint vColor);
        
        /// <summary>
        /// ListItemBold
        /// </summary>
        [DispId(1745027073)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool get_ListItemBold([In] int iLinha, [In] short iColuna);
        
        /// <summary>
        /// ListItemBold
        /// </summary>
        [DispId(1745027073)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void set_ListItemBold([In] int iLinha, [In] short iColuna, [In] bool p2);
        
        /// <summary>
        /// SetBoldLinha
        /// </summary>
        [DispId(1610809458)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SetBoldLinha([In] int iLinha, [In] bool bValor);
        
        /// <summary>
        /// BotoesMovimentoItens
        /// </summary>
        [DispId(1745027072)]
        enumBotoesMovimentoItens BotoesMovimentoItens { [DispId(1745027072)] [MethodImpl(MethodImplOptions.InternalCall)] get; [DispId(1745027072)] [MethodImpl(MethodImplOptions.InternalCall)] [param: In] set; }
        
        /// <summary>
        /// EscondeJanelaProcuraLista
        /// </summary>
        [DispId(1610809461)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void EscondeJanelaProcuraLista();
        
        /// <summary>
        /// SetaIcone
        /// </summary>
        [DispId(1610809462)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SetaIcone([In] int iLinha, [In] short iColuna, [MarshalAs(UnmanagedType.Struct)] [In] object vKey);
        
        /// <summary>
        /// SetaIconePreDefinido
        /// </summary>
        [DispId(1610809463)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SetaIconePreDefinido([In] int iLinha, [In] short iColuna, [In] enumIconesPreDefinidosPRList iIcone);
        
        /// <summary>
        /// SelecionarItem
        /// </summary>
        [DispId(1610809464)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int SelecionarItem([MarshalAs(UnmanagedType.Struct)] [In] object vProcurarConteudo, [In] short iColuna = (System.Int16)0, [In] bool bDiferenciarMaiuscMinusc = false, [In] bool bProcurarConteudoInteiro = false, [In] int iApartirItem = (System.Int32)0);
        
        /// <summary>
        /// ListaItensMenuImmediate
        /// </summary>
        [DispId(1610809465)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ListaItensMenuImmediate();
        
        /// <summary>
        /// pMenuLista
        /// </summary>
        [DispId(1745027194)]
        object pMenuLista { [MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.IDispatch)] [DispId(1745027194)] get; }
        
        /// <summary>
        /// ColunaHistorico
        /// </summary>
        [DispId(1745027197)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_ColunaHistorico([In] int iIndex);
        
        /// <summary>
        /// ColunaHistorico
        /// </summary>
        [DispId(1745027197)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void set_ColunaHistorico([In] int iIndex, [In] [MarshalAs(UnmanagedType.BStr)] string p1);
        
        /// <summary>
        /// hWnd
        /// </summary>
        [DispId(1745027201)]
        object hWnd { [DispId(1745027201)] [MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.Struct)] get; }
        
        /// <summary>
        /// MousePointer
        /// </summary>
        [DispId(1745027200)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        System.Int16 get_MousePointer();
        
        /// <summary>
        /// MousePointer
        /// </summary>
        [DispId(1745027200)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void set_MousePointer([In] [Out] ref System.Int16 p0);
        
        /// <summary>
        /// ItemMenuChecked
        /// </summary>
        [DispId(1745027204)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool get_ItemMenuChecked([MarshalAs(UnmanagedType.BStr)] [In] string sToolName);
        
        /// <summary>
        /// ItemMenuChecked
        /// </summary>
        [DispId(1745027204)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void set_ItemMenuChecked([MarshalAs(UnmanagedType.BStr)] [In] string sToolName, [In] bool p1);
        
        /// <summary>
        /// HitTest
        /// </summary>
        [DispId(1610809515)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int HitTest([In] float x, [In] float Y);
        
        /// <summary>
        /// ObterImpressao
        /// </summary>
        [DispId(1610809553)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool ObterImpressao([In] [Out] [MarshalAs(UnmanagedType.IDispatch)] ref object oObjImpressao, [In] bool bSomenteSelecionados = false);
        
        /// <summary>
        /// SelecionarAgrupando
        /// </summary>
        [DispId(1610809600)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int SelecionarAgrupando([MarshalAs(UnmanagedType.BStr)] [In] string sTexto, [In] short iColuna = (System.Int16)0, [In] bool bDifMaiuscMinusc = false, [In] bool bPalavraInteira = false);
        
        /// <summary>
        /// SelecionarByKey
        /// </summary>
        [DispId(1610809614)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SelecionarByKey([MarshalAs(UnmanagedType.Struct)] [In] object Index);
        
        /// <summary>
        /// Item
        /// </summary>
        [DispId(1745027337)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_Item([MarshalAs(UnmanagedType.Struct)] [In] object Index, [In] short iColuna = (System.Int16)1);
        
        /// <summary>
        /// ListRemoveSelecionados
        /// </summary>
        [DispId(1610809615)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ListRemoveSelecionados();
        
        /// <summary>
        /// AdicionaItens2
        /// </summary>
        [DispId(1610809616)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void AdicionaItens2([In] [Out] ref System.Array aElementos, [In] [Out] [Optional] [MarshalAs(UnmanagedType.Struct)] ref object aChaves, [In] short iIndice = (System.Int16)0);
        
        /// <summary>
        /// GetColumnIndex
        /// </summary>
        [DispId(1745027336)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        short get_GetColumnIndex([MarshalAs(UnmanagedType.BStr)] [In] string sColuna);
        
        /// <summary>
        /// SetaMenuPersonalizadoEx
        /// </summary>
        [DispId(1610809626)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SetaMenuPersonalizadoEx([In] [Out] [MarshalAs(UnmanagedType.SafeArray, SafeArraySubType=System.Runtime.InteropServices.VarEnum.VT_RECORD, SafeArrayUserDefinedSubType=typeof(PrItemMenuListaEx))] ref System.Array vMenu);
        
        /// <summary>
        /// AjustaTamanhoColunas
        /// </summary>
        [DispId(1610809669)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void AjustaTamanhoColunas();
        
        /// <summary>
        /// ShowInfoMouse
        /// </summary>
        [DispId(1745027405)]
        bool ShowInfoMouse { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1745027405)] get; [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1745027405)] [param: In] set; }
        
        /// <summary>
        /// SelecionarAgrupando2
        /// </summary>
        [DispId(1610809726)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int SelecionarAgrupando2([MarshalAs(UnmanagedType.BStr)] [In] string sTexto, [In] short iColuna = (System.Int16)0, [In] bool bDifMaiuscMinusc = false, [In] bool bPalavraInteira = false, [In] bool bConsideraAcentos = false);
        
        /// <summary>
        /// SelecionarItem2
        /// </summary>
        [DispId(1610809727)]
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        object SelecionarItem2([MarshalAs(UnmanagedType.Struct)] [In] object vProcurarConteudo, [In] short iColuna = (System.Int16)0, [In] bool bDiferenciarMaiuscMinusc = false, [In] bool bProcurarConteudoInteiro = false, [In] bool bConsideraAcentos = false, [In] int iApartirItem = (System.Int32)0);
        
        /// <summary>
        /// BarraCriteriosAtiva
        /// </summary>
        [DispId(1745027468)]
        bool BarraCriteriosAtiva { [DispId(1745027468)] [MethodImpl(MethodImplOptions.InternalCall)] get; [DispId(1745027468)] [MethodImpl(MethodImplOptions.InternalCall)] [param: In] set; }
        
        /// <summary>
        /// BarraCriteriosAutoOcultar
        /// </summary>
        [DispId(1745027467)]
        bool BarraCriteriosAutoOcultar { [DispId(1745027467)] [MethodImpl(MethodImplOptions.InternalCall)] get; [DispId(1745027467)] [MethodImpl(MethodImplOptions.InternalCall)] [param: In] set; }
        
        /// <summary>
        /// BarraCriteriosAltura
        /// </summary>
        [DispId(1745027466)]
        float BarraCriteriosAltura { [DispId(1745027466)] [MethodImpl(MethodImplOptions.InternalCall)] get; [DispId(1745027466)] [MethodImpl(MethodImplOptions.InternalCall)] [param: In] set; }
        
        /// <summary>
        /// BarraCriteriosInfoMsg
        /// </summary>
        [DispId(1745027465)]
        string BarraCriteriosInfoMsg { [DispId(1745027465)] [TypeLibFunc((System.Int16)1024)] [MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.BStr)] get; [DispId(1745027465)] [TypeLibFunc((System.Int16)1024)] [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [param: MarshalAs(UnmanagedType.BStr)] set; }
        
        /// <summary>
        /// AncorarAoForm
        /// </summary>
        [DispId(1745027464)]
        bool AncorarAoForm { [DispId(1745027464)] [MethodImpl(MethodImplOptions.InternalCall)] get; [DispId(1745027464)] [MethodImpl(MethodImplOptions.InternalCall)] [param: In] set; }
        
        /// <summary>
        /// PegaIcone
        /// </summary>
        [DispId(1610809796)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void PegaIcone([In] int iLinha, [In] short iColuna, [MarshalAs(UnmanagedType.Struct)] [In] [Out] ref object vKey, [In] [Out] ref bool bPreDefinido);
        
        /// <summary>
        /// ExecutaBotaoLocalizar
        /// </summary>
        [DispId(1610809865)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ExecutaBotaoLocalizar();
        
        /// <summary>
        /// EscondeBarraCriterios
        /// </summary>
        [DispId(1610809866)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void EscondeBarraCriterios();
        
        /// <summary>
        /// SetaMenuPersonalizadoEx2
        /// </summary>
        [DispId(1610809877)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SetaMenuPersonalizadoEx2([MarshalAs(UnmanagedType.Struct)] [In] object oItens);
        
        /// <summary>
        /// SubstituiListView
        /// </summary>
        [DispId(1610809940)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SubstituiListView([In] [Out] [MarshalAs(UnmanagedType.IDispatch)] ref object oControle, [In] bool bEscondeListView);
        
        /// <summary>
        /// BarraCriteriosSemLocalizar
        /// </summary>
        [DispId(1745027678)]
        bool BarraCriteriosSemLocalizar { [DispId(1745027678)] [MethodImpl(MethodImplOptions.InternalCall)] get; [DispId(1745027678)] [MethodImpl(MethodImplOptions.InternalCall)] [param: In] set; }
        
        /// <summary>
        /// BotoesLaterais
        /// </summary>
        [DispId(1745027677)]
        bool BotoesLaterais { [DispId(1745027677)] [MethodImpl(MethodImplOptions.InternalCall)] get; [DispId(1745027677)] [MethodImpl(MethodImplOptions.InternalCall)] [param: In] set; }
        
        /// <summary>
        /// pItemMenu
        /// </summary>
        [DispId(1745027688)]
        [return: MarshalAs(UnmanagedType.Interface)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        CItemMenuLista get_pItemMenu([MarshalAs(UnmanagedType.BStr)] [In] string sToolName);
        
        /// <summary>
        /// BarraCriteriosBorderStyle
        /// </summary>
        [DispId(1745027687)]
        PrCtrlBorderStyle BarraCriteriosBorderStyle { [DispId(1745027687)] [MethodImpl(MethodImplOptions.InternalCall)] get; [DispId(1745027687)] [MethodImpl(MethodImplOptions.InternalCall)] [param: In] set; }
        
        /// <summary>
        /// ColumnHeadersVisible
        /// </summary>
        [DispId(1745027697)]
        bool ColumnHeadersVisible { [DispId(1745027697)] [MethodImpl(MethodImplOptions.InternalCall)] get; [DispId(1745027697)] [MethodImpl(MethodImplOptions.InternalCall)] [param: In] set; }
        
        /// <summary>
        /// BotoesFecharAjuda
        /// </summary>
        [DispId(1745027706)]
        bool BotoesFecharAjuda { [DispId(1745027706)] [MethodImpl(MethodImplOptions.InternalCall)] get; [DispId(1745027706)] [MethodImpl(MethodImplOptions.InternalCall)] [param: In] set; }
        
        /// <summary>
        /// AlteraTituloBotaoFechar
        /// </summary>
        [DispId(1610810052)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void AlteraTituloBotaoFechar([MarshalAs(UnmanagedType.BStr)] [In] string sTitulo);
        
        /// <summary>
        /// BarraCriteriosSSTab
        /// </summary>
        [DispId(1745027789)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        object get_BarraCriteriosSSTab();
        
        /// <summary>
        /// BarraCriteriosSSTab
        /// </summary>
        [DispId(1745027789)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void set_BarraCriteriosSSTab([In] [Out] [MarshalAs(UnmanagedType.IDispatch)] ref object p0);
        
        /// <summary>
        /// HabilitaFmTabs
        /// </summary>
        [DispId(1610810098)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void HabilitaFmTabs();
        
        /// <summary>
        /// OrdenacaoAtualCrescente
        /// </summary>
        [DispId(1610810174)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool OrdenacaoAtualCrescente();
        
        /// <summary>
        /// AdicionaItens3
        /// </summary>
        [DispId(1610810191)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void AdicionaItens3([In] [Out] ref System.Array aElementos, [Optional] [In] [Out] [MarshalAs(UnmanagedType.Struct)] ref object aChaves, [Optional] [In] [Out] [MarshalAs(UnmanagedType.Struct)] ref object aIcones, [In] short iIndice = (System.Int16)0);
        
        /// <summary>
        /// MenuCopiarPlanilha
        /// </summary>
        [DispId(1610810229)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void MenuCopiarPlanilha([In] [Out] [Optional] [DefaultParameterValue(false)] ref bool bAcionaExcel);
        
        /// <summary>
        /// Finaliza
        /// </summary>
        [DispId(1610810312)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Finaliza();
        
        /// <summary>
        /// GetRowIndex
        /// </summary>
        [DispId(1745028049)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        short get_GetRowIndex([MarshalAs(UnmanagedType.BStr)] [In] string sValor, [In] short iColuna = 1);
        
        /// <summary>
        /// ForcarBotoesItensMenu
        /// </summary>
        [DispId(1745028058)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool get_ForcarBotoesItensMenu();
        
        /// <summary>
        /// ForcarBotoesItensMenu
        /// </summary>
        [DispId(1745028058)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void set_ForcarBotoesItensMenu([In] [Out] ref bool p0);
        
        /// <summary>
        /// AtualizaResize
        /// </summary>
        [DispId(1610810421)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void AtualizaResize();
        
        /// <summary>
        /// TotalizacaoAtiva
        /// </summary>
        [DispId(1745028150)]
        bool TotalizacaoAtiva { [DispId(1745028150)] [MethodImpl(MethodImplOptions.InternalCall)] get; [DispId(1745028150)] [MethodImpl(MethodImplOptions.InternalCall)] [param: In] set; }
        
        /// <summary>
        /// Dialogo
        /// </summary>
        [DispId(1745028151)]
        bool Dialogo { [DispId(1745028151)] [MethodImpl(MethodImplOptions.InternalCall)] get; [DispId(1745028151)] [MethodImpl(MethodImplOptions.InternalCall)] [param: In] set; }
        #endregion
    }
}
