/*
 * Declares the managed view of a COM dual interface, identified by the Guid below, so .NET code
 * can call an existing COM object through calls the runtime forwards, since none of the members
 * has a managed body. Each call goes through the interface's vtable in declaration order, and
 * late-bound clients reach the same members through the DispId each one carries. A value that can
 * be both read and written is either a C# property or a get_/set_ method pair, and the two
 * accessors always share one DispId. Data crosses the boundary as BSTR strings, VARIANTs (object
 * with UnmanagedType.Struct), IDispatch references, SAFEARRAYs and OLE_COLOR integers. Members
 * address cells by a row (iLinha, iIndex) and a column (iColuna), and many of them take optional
 * arguments with declared defaults.
 */
namespace EvraRia
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    
    /// <summary>
    /// TypeLibType(16) is TypeLibTypeFlags.FHidden. ComImport and Guid make the runtime bind this
    /// type to the COM interface with that IID instead of building a managed type. With no
    /// InterfaceType attribute the interface is dual by default, so managed calls use vtable slots
    /// in the order the members are declared here. Moving, inserting or removing any member, or
    /// swapping a get_/set_ pair, shifts every later slot and sends calls to the wrong COM method.
    /// </summary>
    [TypeLibType(((short) (16)))]
    [Guid("ADF8B0D1-979E-40AE-B0C7-DBA0151EEBEF")]
    [ComImport()]
    public interface prList___v31
    {
        /// <summary>
        /// Every accessor of a property repeats the property's DispId. An IDispatch caller picks
        /// reading or writing through the invoke kind (property get or property put), not through a
        /// separate id.
        /// </summary>
        [DispId(1073938432)]
        bool CancelaImpressao
        {
            // InternalCall marks an accessor that has no managed body. On a ComImport interface
            // the runtime dispatches the call to the COM object.
            [DispId(1073938432)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            // [param: In()] on a property setter sends the value one way only. By contrast, the
            // set_ methods further down take their value by ref, and that value is marshalled in
            // both directions.
            [param: In()]
            [DispId(1073938432)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            set;
        }
        
        /// <summary>
        /// DispId -552 is the standard DISPID_ABOUTBOX dispatch id, which containers invoke for an
        /// About command.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(-552)]
        void About();
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809395)]
        void Refresh();
        
        /// <summary>
        /// PodeCopiar is written as a get_/set_ method pair rather than a property because its
        /// setter takes the value by ref, which a C# property setter cannot express. SpecialName
        /// flags both methods as accessors. Here the getter comes before the setter, and that order
        /// is part of the vtable layout.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        [DispId(1745027121)]
        bool get_PodeCopiar();
        
        /// <summary>
        /// [In][Out] ref lets the COM side write back into the caller's variable. Because the
        /// interface is ComImport, C# callers may leave out the ref keyword and pass a plain value.
        /// The compiler then passes a temporary, and any write-back is lost.
        /// </summary>
        [SpecialName()]
        [DispId(1745027121)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void set_PodeCopiar([In()] [Out()] ref bool p0);
        
        [DispId(1745027120)]
        bool MultiSelect
        {
            [DispId(1745027120)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [param: In()]
            [DispId(1745027120)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            set;
        }
        
        [DispId(1745027119)]
        PrTipoMenuLista TipoMenu
        {
            [DispId(1745027119)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [param: In()]
            [DispId(1745027119)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            set;
        }
        
        [DispId(1745027118)]
        PrTipoMenuLista TipoMenuComPersonalizado
        {
            [DispId(1745027118)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [param: In()]
            [DispId(1745027118)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            set;
        }
        
        /// <summary>
        /// C# allows only one indexer name per type, so IndexerName gives this string-keyed indexer
        /// the COM name ItemMenuCaption. Every other parameterized property in the interface
        /// therefore has to be written as explicit get_/set_ methods. Callers use it as
        /// obj["name"], and both the key and the caption travel as BSTRs.
        /// </summary>
        [IndexerName("ItemMenuCaption")]
        [DispId(1745027116)]
        string this[[In()] [MarshalAs(UnmanagedType.BStr)] string sToolName]
        {
            [DispId(1745027116)]
            [return: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [param: In()]
            [param: MarshalAs(UnmanagedType.BStr)]
            [DispId(1745027116)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            set;
        }
        
        /// <summary>
        /// TypeLibFunc(1024) is TypeLibFuncFlags.FNonBrowsable. It only hides the member from
        /// property browsers and does not change how calls work. The pair acts as a bool property
        /// indexed by sToolName.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [TypeLibFunc(((short) (1024)))]
        [SpecialName()]
        [DispId(1745027115)]
        bool get_ItemMenuEnabled([In()] [MarshalAs(UnmanagedType.BStr)] string sToolName);
        
        /// <summary>
        /// In keyed setters the new value comes last (p1) and is passed by value. It is not by ref
        /// as in the parameterless set_ methods, so nothing is written back.
        /// </summary>
        [TypeLibFunc(((short) (1024)))]
        [SpecialName()]
        [DispId(1745027115)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void set_ItemMenuEnabled([In()] [MarshalAs(UnmanagedType.BStr)] string sToolName, [In()] bool p1);
        
        /// <summary>
        /// Same shape as the ItemMenuEnabled pair, minus the non-browsable flag. The key string
        /// selects the item, and the bool is the value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        [DispId(1745027114)]
        bool get_ItemMenuSemPermissao([In()] [MarshalAs(UnmanagedType.BStr)] string sToolName);
        
        [SpecialName()]
        [DispId(1745027114)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void set_ItemMenuSemPermissao([In()] [MarshalAs(UnmanagedType.BStr)] string sToolName, [In()] bool p1);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [TypeLibFunc(((short) (1024)))]
        [SpecialName()]
        [DispId(1745027113)]
        bool get_ItemMenuVisible([In()] [MarshalAs(UnmanagedType.BStr)] string sToolName);
        
        [TypeLibFunc(((short) (1024)))]
        [SpecialName()]
        [DispId(1745027113)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void set_ItemMenuVisible([In()] [MarshalAs(UnmanagedType.BStr)] string sToolName, [In()] bool p1);
        
        /// <summary>
        /// SmallIcons holds an IDispatch reference. An object assigned here must expose IDispatch
        /// to COM. Reading it yields a plain object that has to be used late-bound or cast to a
        /// ComImport interface.
        /// </summary>
        [DispId(1745027112)]
        object SmallIcons
        {
            [DispId(1745027112)]
            [return: MarshalAs(UnmanagedType.IDispatch)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [param: In()]
            [param: MarshalAs(UnmanagedType.IDispatch)]
            [DispId(1745027112)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            set;
        }
        
        /// <summary>
        /// The band object is passed as a ref IDispatch, so the COM side may replace the reference
        /// held in the caller's variable.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809396)]
        void SetaMenuPersonalizadoPorBand([In()] [Out()] [MarshalAs(UnmanagedType.IDispatch)] ref object oBand);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809397)]
        void SetaMenuPersonalizadoPorArray([In()] [Out()] ref System.Array vMenu);
        /// <summary>
        /// The array must contain PrItemMenuLista structures, and it crosses as a SAFEARRAY of
        /// VT_RECORD. That structure's field layout must match the record in the COM type library,
        /// or the elements will be misread. Because the parameter is ref, the caller's array
        /// reference may change on return.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809398)]
        void SetaMenuPersonalizado([In()] [Out()] [MarshalAs(UnmanagedType.SafeArray, SafeArraySubType=System.Runtime.InteropServices.VarEnum.VT_RECORD, SafeArrayUserDefinedSubType=typeof(PrItemMenuLista))] ref System.Array vMenu);
        /// <summary>
        /// The caller supplies the target menu object as a ref IDispatch together with the caption
        /// text. The hide and show methods that follow take no arguments, so anything they act on
        /// has to be kept inside the COM object.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809401)]
        void AdicionaMenuNaAplicacao([In()] [Out()] [MarshalAs(UnmanagedType.IDispatch)] ref object oMenuAplicacao, [In()] [MarshalAs(UnmanagedType.BStr)] string sCaption);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809402)]
        void EscondeMenuNaAplicacao();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809403)]
        void MostraMenuNaAplicacao();
        /// <summary>
        /// Both counts come back as 32-bit ints. This differs from ListRemove and AdicionaItens,
        /// whose indices are 16-bit.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809404)]
        int ContaItensChecados();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809405)]
        int ContaItensSelecionados();
        /// <summary>
        /// The bool result and the ref array are separate outputs. The array the caller passes in
        /// can be replaced by the one the COM side returns.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809406)]
        bool RetornaIndicesSelecionados([In()] [Out()] ref System.Array iIndices);
        
        [DispId(1745027111)]
        bool NaoSelecionar
        {
            [DispId(1745027111)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [param: In()]
            [DispId(1745027111)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            set;
        }
        
        /// <summary>
        /// Here the setter is declared before the getter, the reverse of PodeCopiar. Each pair's
        /// order reflects its vtable slots and must be kept exactly as written.
        /// </summary>
        [SpecialName()]
        [DispId(1745027110)]
        [TypeLibFunc(((short) (1024)))]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void set_EnabledAtualizaStatus([In()] [Out()] ref bool p0);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [TypeLibFunc(((short) (1024)))]
        [SpecialName()]
        [DispId(1745027110)]
        bool get_EnabledAtualizaStatus();
        
        /// <summary>
        /// The caption string is passed by ref as a BSTR, so the callee can substitute a different
        /// string in the caller's variable.
        /// </summary>
        [SpecialName()]
        [DispId(1745027109)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void set_BotaoCaption([In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string p0);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [SpecialName()]
        [DispId(1745027109)]
        string get_BotaoCaption();
        
        [SpecialName()]
        [DispId(1745027108)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void set_BotaoVisivel([In()] [Out()] ref bool p0);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        [DispId(1745027108)]
        bool get_BotaoVisivel();
        
        [SpecialName()]
        [DispId(1745027107)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void set_BotaoEnabled([In()] [Out()] ref bool p0);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        [DispId(1745027107)]
        bool get_BotaoEnabled();
        
        [SpecialName()]
        [DispId(1745027106)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void set_BotaoEliminar([In()] [Out()] ref bool p0);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        [DispId(1745027106)]
        bool get_BotaoEliminar();
        
        /// <summary>
        /// ContadorSingular and ContadorPlural follow the same BSTR by-ref setter pattern, each
        /// pair sharing one DispId.
        /// </summary>
        [SpecialName()]
        [DispId(1745027105)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void set_ContadorSingular([In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string p0);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [SpecialName()]
        [DispId(1745027105)]
        string get_ContadorSingular();
        
        [SpecialName()]
        [DispId(1745027104)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void set_ContadorPlural([In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string p0);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [SpecialName()]
        [DispId(1745027104)]
        string get_ContadorPlural();
        
        /// <summary>
        /// ColunaCount and ListCount declare only a getter, so managed code can read them but never
        /// assign them. The non-browsable flag sits on the accessor itself.
        /// </summary>
        [DispId(1745027103)]
        int ColunaCount
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [TypeLibFunc(((short) (1024)))]
            [DispId(1745027103)]
            get;
        }
        
        [DispId(1745027102)]
        int ListCount
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [TypeLibFunc(((short) (1024)))]
            [DispId(1745027102)]
            get;
        }
        
        /// <summary>
        /// OrdenaPorColuna and SelecaoPorLinha are bool get_/set_ pairs whose setter runs first in
        /// vtable order, like EnabledAtualizaStatus.
        /// </summary>
        [SpecialName()]
        [DispId(1745027101)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void set_OrdenaPorColuna([In()] [Out()] ref bool p0);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        [DispId(1745027101)]
        bool get_OrdenaPorColuna();
        
        [SpecialName()]
        [DispId(1745027100)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void set_SelecaoPorLinha([In()] [Out()] ref bool p0);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        [DispId(1745027100)]
        bool get_SelecaoPorLinha();
        
        /// <summary>
        /// QuebraColunasImpressao is an ordinary bool property whose setter is [In] only, unlike
        /// the by-ref bool setters around it.
        /// </summary>
        [DispId(1745027099)]
        bool QuebraColunasImpressao
        {
            [DispId(1745027099)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [param: In()]
            [DispId(1745027099)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            set;
        }
        
        [SpecialName()]
        [DispId(1745027098)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void set_GridLines([In()] [Out()] ref bool p0);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        [DispId(1745027098)]
        bool get_GridLines();
        
        [SpecialName()]
        [DispId(1745027097)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void set_CheckBox([In()] [Out()] ref bool p0);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        [DispId(1745027097)]
        bool get_CheckBox();
        
        /// <summary>
        /// Check is a bool indexed by an int row. The index comes first and the value last, both by
        /// value.
        /// </summary>
        [TypeLibFunc(((short) (1024)))]
        [SpecialName()]
        [DispId(1745027096)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void set_Check([In()] int iIndex, [In()] bool p1);
        
        [TypeLibFunc(((short) (1024)))]
        [SpecialName()]
        [DispId(1745027096)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool get_Check([In()] int iIndex);
        
        /// <summary>
        /// ColunaVisivel and ColunaPodeOrdenar take the column as an int, while ListItem,
        /// ListItemTag and the color members take iColuna as a short. The same column number may
        /// therefore need a cast depending on which member is called.
        /// </summary>
        [TypeLibFunc(((short) (1024)))]
        [SpecialName()]
        [DispId(1745027095)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void set_ColunaVisivel([In()] int iIndex, [In()] bool p1);

        [TypeLibFunc(((short) (1024)))]
        [SpecialName()]
        [DispId(1745027095)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool get_ColunaVisivel([In()] int iIndex);

        [SpecialName()]
        [DispId(1745027094)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void set_ColunaPodeOrdenar([In()] int iIndex, [In()] bool p1);

        [SpecialName()]
        [DispId(1745027094)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool get_ColunaPodeOrdenar([In()] int iIndex);
        /// <summary>
        /// The list array goes in by ref, so the caller's array variable may hold a different array
        /// afterwards.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809407)]
        void CheckList([In()] [Out()] ref System.Array sLista);
        [SpecialName()]
        [DispId(1745027093)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void set_InfoStatus([In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string p0);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [SpecialName()]
        [DispId(1745027093)]
        string get_InfoStatus();
        
        [SpecialName()]
        [DispId(1745027092)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void set_StatusBarVisible([In()] [Out()] ref bool p0);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        [DispId(1745027092)]
        bool get_StatusBarVisible();
        
        /// <summary>
        /// ItemSelecionado takes a 32-bit row through a by-ref setter. A caller that passes a
        /// variable will see any value the COM side writes back.
        /// </summary>
        [TypeLibFunc(((short) (1024)))]
        [SpecialName()]
        [DispId(1745027091)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void set_ItemSelecionado([In()] [Out()] ref int p0);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [TypeLibFunc(((short) (1024)))]
        [SpecialName()]
        [DispId(1745027091)]
        int get_ItemSelecionado();
        
        /// <summary>
        /// iColuna is optional with a default of (short)1, so get_ListItemTag(5) reads row 5,
        /// column 1. The tag itself is a VARIANT and can carry any value the COM side accepts, for
        /// example a boxed int.
        /// </summary>
        [SpecialName()]
        [DispId(1745027090)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void set_ListItemTag([In()] int iLinha, [Optional()] [DefaultParameterValue(((short) (1)))] [In()] short iColuna, [In()] [MarshalAs(UnmanagedType.Struct)] object p2);
        
        [return: MarshalAs(UnmanagedType.Struct)]
        [SpecialName()]
        [DispId(1745027090)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        object get_ListItemTag([In()] int iLinha, [Optional()] [DefaultParameterValue(((short) (1)))] [In()] short iColuna);
        
        /// <summary>
        /// The optional iColuna sits before the required value p2. A C# caller who wants the
        /// default column must therefore use a named argument, as in set_ListItem(3, p2: "text"),
        /// which writes row 3, column 1.
        /// </summary>
        [TypeLibFunc(((short) (1024)))]
        [SpecialName()]
        [DispId(1745027089)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void set_ListItem([In()] int iLinha, [Optional()] [DefaultParameterValue(((short) (1)))] [In()] short iColuna, [In()] [MarshalAs(UnmanagedType.BStr)] string p2);

        [TypeLibFunc(((short) (1024)))]
        [return: MarshalAs(UnmanagedType.BStr)]
        [SpecialName()]
        [DispId(1745027089)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        string get_ListItem([In()] int iLinha, [Optional()] [DefaultParameterValue(((short) (1)))] [In()] short iColuna);

        /// <summary>
        /// Here the optional column is the only thing before the value. set_ListSelected(p1: "x")
        /// targets column 1, while get_ListSelected() reads column 1.
        /// </summary>
        [TypeLibFunc(((short) (1024)))]
        [SpecialName()]
        [DispId(1745027088)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void set_ListSelected([Optional()] [DefaultParameterValue(((short) (1)))] [In()] short iColuna, [In()] [MarshalAs(UnmanagedType.BStr)] string p1);

        [TypeLibFunc(((short) (1024)))]
        [return: MarshalAs(UnmanagedType.BStr)]
        [SpecialName()]
        [DispId(1745027088)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        string get_ListSelected([Optional()] [DefaultParameterValue(((short) (1)))] [In()] short iColuna);

        /// <summary>
        /// Row and column are both VARIANTs, so either can be passed as any boxed value the COM
        /// side accepts. The string getter and setter share DispId 1745027087.
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        [SpecialName()]
        [DispId(1745027087)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        string get_ItemPorColuna([In()] [MarshalAs(UnmanagedType.Struct)] object vIndex, [In()] [MarshalAs(UnmanagedType.Struct)] object vColuna);

        [SpecialName()]
        [DispId(1745027087)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void set_ItemPorColuna([In()] [MarshalAs(UnmanagedType.Struct)] object vIndex, [In()] [MarshalAs(UnmanagedType.Struct)] object vColuna, [In()] [MarshalAs(UnmanagedType.BStr)] string p2);

        /// <summary>
        /// The column is again a VARIANT, and the text travels as a BSTR in both directions.
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        [SpecialName()]
        [DispId(1745027086)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        string get_SelectedByColumn([In()] [MarshalAs(UnmanagedType.Struct)] object vColuna);

        [SpecialName()]
        [DispId(1745027086)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void set_SelectedByColumn([In()] [MarshalAs(UnmanagedType.Struct)] object vColuna, [In()] [MarshalAs(UnmanagedType.BStr)] string p1);

        /// <summary>
        /// OLE_COLOR is a 32-bit value whose low three bytes are red, green and blue from the
        /// lowest byte up. For example, 0x000000FF is pure red and 0x00FF0000 is pure blue. A high
        /// byte of 0x80 marks a system-color index instead of an RGB value.
        /// </summary>
        [return: ComAliasName("stdole.OLE_COLOR")]
        [SpecialName()]
        [DispId(1745027085)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        uint get_BackColor();

        /// <summary>
        /// The new color is passed by ref, so a variable holding something like 0x00FFFFFF (white)
        /// may be updated by the callee.
        /// </summary>
        [SpecialName()]
        [DispId(1745027085)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void set_BackColor([In()] [Out()] [ComAliasName("stdole.OLE_COLOR")] ref uint p0);

        [return: ComAliasName("stdole.OLE_COLOR")]
        [SpecialName()]
        [DispId(1745027084)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        uint get_ForeColor();

        [SpecialName()]
        [DispId(1745027084)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void set_ForeColor([In()] [Out()] [ComAliasName("stdole.OLE_COLOR")] ref uint p0);

        /// <summary>
        /// Font is passed as the stdole StdFont interface in both directions.
        /// </summary>
        [DispId(1745027083)]
        stdole.StdFont Font
        {
            [return: MarshalAs(UnmanagedType.Interface)]
            [DispId(1745027083)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [param: In()]
            [param: MarshalAs(UnmanagedType.Interface)]
            [DispId(1745027083)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            set;
        }
        /// <summary>
        /// The index is a 16-bit short, so rows above 32767 cannot be addressed through this
        /// method, even though ListCount and most row members use int.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809408)]
        void ListRemove([In()] short iIndex);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809409)]
        void AtualizaStatus();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809410)]
        void AtualizaColunas();
        /// <summary>
        /// The element array and iIndice are both by ref. iIndice defaults to (short)0 when
        /// omitted, and the ComImport rules let C# callers pass both without the ref keyword.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809411)]
        void AdicionaItens([In()] [Out()] ref System.Array sElementos, [Optional()] [DefaultParameterValue(((short) (0)))] [In()] [Out()] ref short iIndice);
        /// <summary>
        /// The row is an int, and the new values arrive in the ref array. The bool result is the
        /// only status the caller receives.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809412)]
        bool AlteraItens([In()] int iIndex, [In()] [Out()] ref System.Array sElementos);
        /// <summary>
        /// Every argument is optional. iInd defaults to a boxed (short)-1, and bVisivel and
        /// bPodeOrdenar default to true. An object parameter with [Optional] and no default
        /// receives Type.Missing, which marshals as a missing-argument VARIANT.
        /// ColunaAdiciona(sText: "Total", iWidth: 1200) thus sends iInd -1, sText as a BSTR
        /// VARIANT, iWidth as an int VARIANT, missing values for sKey, iAlign and sTAG, and true
        /// for both flags.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809413)]
        void ColunaAdiciona([Optional()] [DefaultParameterValue(((short) (- (1))))] [In()] [MarshalAs(UnmanagedType.Struct)] object iInd, [Optional()] [In()] [MarshalAs(UnmanagedType.Struct)] object sKey, [Optional()] [In()] [MarshalAs(UnmanagedType.Struct)] object sText, [Optional()] [In()] [MarshalAs(UnmanagedType.Struct)] object iWidth, [Optional()] [In()] [MarshalAs(UnmanagedType.Struct)] object iAlign, [Optional()] [In()] [MarshalAs(UnmanagedType.Struct)] object sTAG, [Optional()] [DefaultParameterValue(true)] [In()] [Out()] ref bool bVisivel, [Optional()] [DefaultParameterValue(true)] [In()] [Out()] ref bool bPodeOrdenar);
        /// <summary>
        /// Unlike ColunaAdiciona, iInd is required here and bVisivel is passed by value. The
        /// remaining parameters mirror its optionals, with bPodeOrdenar still by ref and defaulting
        /// to true.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809414)]
        void ColunaAltera([In()] [MarshalAs(UnmanagedType.Struct)] object iInd, [Optional()] [In()] [MarshalAs(UnmanagedType.Struct)] object sKey, [Optional()] [In()] [MarshalAs(UnmanagedType.Struct)] object sText, [Optional()] [In()] [MarshalAs(UnmanagedType.Struct)] object iWidth, [Optional()] [In()] [MarshalAs(UnmanagedType.Struct)] object iAlign, [Optional()] [In()] [MarshalAs(UnmanagedType.Struct)] object sTAG, [Optional()] [DefaultParameterValue(true)] [In()] bool bVisivel, [Optional()] [DefaultParameterValue(true)] [In()] [Out()] ref bool bPodeOrdenar);
        /// <summary>
        /// iInd is input only, while every other parameter is a ref slot the call can fill. The
        /// caller passes variables for the values it wants back and may omit the others.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809415)]
        void ColunaInfo([In()] [MarshalAs(UnmanagedType.Struct)] object iInd, [Optional()] [In()] [Out()] [MarshalAs(UnmanagedType.Struct)] ref object sKey, [Optional()] [In()] [Out()] [MarshalAs(UnmanagedType.Struct)] ref object sText, [Optional()] [In()] [Out()] [MarshalAs(UnmanagedType.Struct)] ref object iWidth, [Optional()] [In()] [Out()] [MarshalAs(UnmanagedType.Struct)] ref object iAlign, [Optional()] [In()] [Out()] [MarshalAs(UnmanagedType.Struct)] ref object sTAG, [Optional()] [In()] [Out()] ref bool bVisivel, [Optional()] [DefaultParameterValue(true)] [In()] [Out()] ref bool bPodeOrdenar);
        /// <summary>
        /// The column is a short. bAscendente is an optional ref VARIANT, so omitting it sends a
        /// missing argument rather than true or false.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809416)]
        void OrdenarColuna([In()] short iIndex, [Optional()] [In()] [Out()] [MarshalAs(UnmanagedType.Struct)] ref object bAscendente);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809417)]
        void ColunaOrdena([In()] short iIndex);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809418)]
        void ColunaRemove([In()] [MarshalAs(UnmanagedType.Struct)] object iInd);
        /// <summary>
        /// bBotaoEnabled is optional with no declared default, so an omitted argument arrives as
        /// false. It is passed by ref, so a supplied variable may be changed.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809419)]
        void ListClear([Optional()] [In()] [Out()] ref bool bBotaoEnabled);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809433)]
        void CopiarComotexto();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809434)]
        void CopiarComoPlanilha();

        [SpecialName()]
        [DispId(1745027082)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void set_BotaoImprimirVisivel([In()] [Out()] ref bool p0);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        [DispId(1745027082)]
        bool get_BotaoImprimirVisivel();

        [SpecialName()]
        [DispId(1745027081)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void set_BotaoImprimirEnabled([In()] [Out()] ref bool p0);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        [DispId(1745027081)]
        bool get_BotaoImprimirEnabled();

        /// <summary>
        /// NumeroMaximoLinhas is a 32-bit int with a by-ref setter.
        /// </summary>
        [SpecialName()]
        [DispId(1745027080)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void set_NumeroMaximoLinhas([In()] [Out()] ref int p0);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        [DispId(1745027080)]
        int get_NumeroMaximoLinhas();
        /// <summary>
        /// The object is handed over as a ref IDispatch. The COM side can keep it or swap the
        /// caller's reference.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809450)]
        void SetaClasseGeral([In()] [Out()] [MarshalAs(UnmanagedType.IDispatch)] ref object Geral);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809451)]
        void SetaFimDeConsulta();
        
        [SpecialName()]
        [DispId(1745027079)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void set_CabecalhoImpressao([In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string p0);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [SpecialName()]
        [DispId(1745027079)]
        string get_CabecalhoImpressao();
        
        [SpecialName()]
        [DispId(1745027078)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void set_CabecalhoCriterio([In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string p0);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [SpecialName()]
        [DispId(1745027078)]
        string get_CabecalhoCriterio();
        
        /// <summary>
        /// CaracteresPorLinha is a 16-bit short, so the setter accepts values from -32768 to 32767.
        /// </summary>
        [SpecialName()]
        [DispId(1745027077)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void set_CaracteresPorLinha([In()] [Out()] ref short p0);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        [DispId(1745027077)]
        short get_CaracteresPorLinha();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809452)]
        void BotaoImprimir();
        
        /// <summary>
        /// SaidaImpressao is typed with enumSaidaImpressao and, like the bool setters, takes its
        /// value by ref.
        /// </summary>
        [SpecialName()]
        [DispId(1745027076)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void set_SaidaImpressao([In()] [Out()] ref enumSaidaImpressao p0);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        [DispId(1745027076)]
        enumSaidaImpressao get_SaidaImpressao();
        /// <summary>
        /// Positioning takes a 32-bit row index. The next method takes no index and so has to use
        /// whatever selection the COM object holds.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809455)]
        void PosicionaListaNoItem([In()] int iIndex);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809456)]
        void PosicionaListaNoItemSelecionado();
        
        [DispId(1745027075)]
        bool Enabled
        {
            [DispId(1745027075)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [param: In()]
            [DispId(1745027075)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            set;
        }
        
        /// <summary>
        /// Per-cell color needs both the row (int) and the column (short), neither of them
        /// optional. The value uses the OLE_COLOR layout described at BackColor.
        /// </summary>
        [return: ComAliasName("stdole.OLE_COLOR")]
        [SpecialName()]
        [DispId(1745027074)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        uint get_ListItemForeColor([In()] int iLinha, [In()] short iColuna);

        [SpecialName()]
        [DispId(1745027074)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void set_ListItemForeColor([In()] int iLinha, [In()] short iColuna, [In()] [ComAliasName("stdole.OLE_COLOR")] uint p2);

        /// <summary>
        /// SetForeColorLinha takes just a row and one OLE_COLOR. It is separate from the per-cell
        /// property above, which needs a column as well.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809457)]
        void SetForeColorLinha([In()] int iLinha, [In()] [ComAliasName("stdole.OLE_COLOR")] uint vColor);

        /// <summary>
        /// ListItemBold is keyed like ListItemForeColor, by a required row and column, with the
        /// flag passed last by value.
        /// </summary>
        [SpecialName()]
        [DispId(1745027073)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool get_ListItemBold([In()] int iLinha, [In()] short iColuna);

        [SpecialName()]
        [DispId(1745027073)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void set_ListItemBold([In()] int iLinha, [In()] short iColuna, [In()] bool p2);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809458)]
        void SetBoldLinha([In()] int iLinha, [In()] bool bValor);

        [DispId(1745027072)]
        enumBotoesMovimentoItens BotoesMovimentoItens
        {
            [DispId(1745027072)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [param: In()]
            [DispId(1745027072)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            set;
        }
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809461)]
        void EscondeJanelaProcuraLista();
        /// <summary>
        /// The icon key is a VARIANT. SetaIconePreDefinido instead takes a value of
        /// enumIconesPreDefinidosPRList for the same row and column.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809462)]
        void SetaIcone([In()] int iLinha, [In()] short iColuna, [In()] [MarshalAs(UnmanagedType.Struct)] object vKey);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809463)]
        void SetaIconePreDefinido([In()] int iLinha, [In()] short iColuna, [In()] enumIconesPreDefinidosPRList iIcone);
        /// <summary>
        /// Defaults: column 0, case-sensitive false, whole-content false, start row 0.
        /// SelecionarItem("abc") therefore sends ("abc", 0, false, false, 0). The column default of
        /// 0 differs from the 1 used by ListItem and get_Item.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809464)]
        int SelecionarItem([In()] [MarshalAs(UnmanagedType.Struct)] object vProcurarConteudo, [Optional()] [DefaultParameterValue(((short) (0)))] [In()] short iColuna, [Optional()] [DefaultParameterValue(false)] [In()] bool bDiferenciarMaiuscMinusc, [Optional()] [DefaultParameterValue(false)] [In()] bool bProcurarConteudoInteiro, [Optional()] [DefaultParameterValue(0)] [In()] int iApartirItem);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809465)]
        void ListaItensMenuImmediate();
        
        /// <summary>
        /// pMenuLista is read-only and returns an IDispatch reference as a plain object.
        /// </summary>
        [DispId(1745027194)]
        object pMenuLista
        {
            [DispId(1745027194)]
            [return: MarshalAs(UnmanagedType.IDispatch)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }

        /// <summary>
        /// ColunaHistorico is a string indexed by an int. The getter and setter share one DispId,
        /// and the value is last in the setter.
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        [SpecialName()]
        [DispId(1745027197)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        string get_ColunaHistorico([In()] int iIndex);

        [SpecialName()]
        [DispId(1745027197)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void set_ColunaHistorico([In()] int iIndex, [In()] [MarshalAs(UnmanagedType.BStr)] string p1);

        /// <summary>
        /// hWnd is read-only and arrives as a VARIANT. The caller has to unbox whatever integer
        /// type the COM side stores before using it as a handle.
        /// </summary>
        [DispId(1745027201)]
        object hWnd
        {
            [return: MarshalAs(UnmanagedType.Struct)]
            [DispId(1745027201)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }

        /// <summary>
        /// MousePointer is a 16-bit short with a by-ref setter.
        /// </summary>
        [SpecialName()]
        [DispId(1745027200)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void set_MousePointer([In()] [Out()] ref short p0);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        [DispId(1745027200)]
        short get_MousePointer();

        /// <summary>
        /// This keyed pair puts its setter first, the reverse of ItemMenuEnabled. The order has to
        /// stay as it is for the vtable.
        /// </summary>
        [SpecialName()]
        [DispId(1745027204)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void set_ItemMenuChecked([In()] [MarshalAs(UnmanagedType.BStr)] string sToolName, [In()] bool p1);

        [SpecialName()]
        [DispId(1745027204)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool get_ItemMenuChecked([In()] [MarshalAs(UnmanagedType.BStr)] string sToolName);

        /// <summary>
        /// Coordinates are single-precision floats, and the result is a 32-bit int.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809515)]
        int HitTest([In()] float x, [In()] float Y);
        /// <summary>
        /// The output object comes back through the ref IDispatch. bSomenteSelecionados is optional
        /// with no default, so omitting it sends false.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809553)]
        bool ObterImpressao([In()] [Out()] [MarshalAs(UnmanagedType.IDispatch)] ref object oObjImpressao, [Optional()] [In()] bool bSomenteSelecionados);
        /// <summary>
        /// The search text is a BSTR, with optional column 0 and two flags defaulting to false. The
        /// int result is the only value returned.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809600)]
        int SelecionarAgrupando([In()] [MarshalAs(UnmanagedType.BStr)] string sTexto, [Optional()] [DefaultParameterValue(((short) (0)))] [In()] short iColuna, [Optional()] [DefaultParameterValue(false)] [In()] bool bDifMaiuscMinusc, [Optional()] [DefaultParameterValue(false)] [In()] bool bPalavraInteira);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809614)]
        void SelecionarByKey([In()] [MarshalAs(UnmanagedType.Struct)] object Index);

        /// <summary>
        /// Item has only a getter, so there is no set_Item. The row key is a VARIANT, and iColuna
        /// defaults to (short)1.
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        [SpecialName()]
        [DispId(1745027337)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        string get_Item([In()] [MarshalAs(UnmanagedType.Struct)] object Index, [Optional()] [DefaultParameterValue(((short) (1)))] [In()] short iColuna);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809615)]
        void ListRemoveSelecionados();
        /// <summary>
        /// aChaves is an optional ref VARIANT. Omitting it passes a temporary holding Type.Missing.
        /// Unlike AdicionaItens, iIndice here is by value with a default of 0, so nothing is
        /// written back to it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809616)]
        void AdicionaItens2([In()] [Out()] ref System.Array aElementos, [Optional()] [In()] [Out()] [MarshalAs(UnmanagedType.Struct)] ref object aChaves, [Optional()] [DefaultParameterValue(((short) (0)))] [In()] short iIndice);

        /// <summary>
        /// The result is a 16-bit column index, looked up from the column name passed as a BSTR.
        /// </summary>
        [SpecialName()]
        [DispId(1745027336)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        short get_GetColumnIndex([In()] [MarshalAs(UnmanagedType.BStr)] string sColuna);
        /// <summary>
        /// This variant takes PrItemMenuListaEx records instead of PrItemMenuLista. The managed
        /// structure must match that record's layout in the type library.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809626)]
        void SetaMenuPersonalizadoEx([In()] [Out()] [MarshalAs(UnmanagedType.SafeArray, SafeArraySubType=System.Runtime.InteropServices.VarEnum.VT_RECORD, SafeArrayUserDefinedSubType=typeof(PrItemMenuListaEx))] ref System.Array vMenu);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809669)]
        void AjustaTamanhoColunas();
        
        [DispId(1745027405)]
        bool ShowInfoMouse
        {
            [DispId(1745027405)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [param: In()]
            [DispId(1745027405)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            set;
        }
        /// <summary>
        /// This version adds bConsideraAcentos (default false) at the end, so existing positional
        /// calls to the older SelecionarAgrupando keep their meaning.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809726)]
        int SelecionarAgrupando2([In()] [MarshalAs(UnmanagedType.BStr)] string sTexto, [Optional()] [DefaultParameterValue(((short) (0)))] [In()] short iColuna, [Optional()] [DefaultParameterValue(false)] [In()] bool bDifMaiuscMinusc, [Optional()] [DefaultParameterValue(false)] [In()] bool bPalavraInteira, [Optional()] [DefaultParameterValue(false)] [In()] bool bConsideraAcentos);
        /// <summary>
        /// It has the same parameters as SelecionarItem plus bConsideraAcentos, which sits before
        /// iApartirItem. The result is a VARIANT rather than an int, so callers must unbox it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809727)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object SelecionarItem2([In()] [MarshalAs(UnmanagedType.Struct)] object vProcurarConteudo, [Optional()] [DefaultParameterValue(((short) (0)))] [In()] short iColuna, [Optional()] [DefaultParameterValue(false)] [In()] bool bDiferenciarMaiuscMinusc, [Optional()] [DefaultParameterValue(false)] [In()] bool bProcurarConteudoInteiro, [Optional()] [DefaultParameterValue(false)] [In()] bool bConsideraAcentos, [Optional()] [DefaultParameterValue(0)] [In()] int iApartirItem);
        
        [DispId(1745027468)]
        bool BarraCriteriosAtiva
        {
            [DispId(1745027468)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [param: In()]
            [DispId(1745027468)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            set;
        }
        
        [DispId(1745027467)]
        bool BarraCriteriosAutoOcultar
        {
            [DispId(1745027467)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [param: In()]
            [DispId(1745027467)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            set;
        }
        
        /// <summary>
        /// BarraCriteriosAltura is a single-precision float, set by value.
        /// </summary>
        [DispId(1745027466)]
        float BarraCriteriosAltura
        {
            [DispId(1745027466)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [param: In()]
            [DispId(1745027466)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            set;
        }
        
        /// <summary>
        /// This string property carries the non-browsable flag on both accessors, and the message
        /// crosses as a BSTR each way.
        /// </summary>
        [DispId(1745027465)]
        string BarraCriteriosInfoMsg
        {
            [DispId(1745027465)]
            [return: MarshalAs(UnmanagedType.BStr)]
            [TypeLibFunc(((short) (1024)))]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [param: In()]
            [param: MarshalAs(UnmanagedType.BStr)]
            [TypeLibFunc(((short) (1024)))]
            [DispId(1745027465)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            set;
        }
        
        [DispId(1745027464)]
        bool AncorarAoForm
        {
            [DispId(1745027464)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [param: In()]
            [DispId(1745027464)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            set;
        }
        /// <summary>
        /// Both vKey and bPreDefinido are in/out. The caller passes variables, and on return they
        /// hold what the COM side wrote.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809796)]
        void PegaIcone([In()] int iLinha, [In()] short iColuna, [In()] [Out()] [MarshalAs(UnmanagedType.Struct)] ref object vKey, [In()] [Out()] ref bool bPreDefinido);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809865)]
        void ExecutaBotaoLocalizar();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809866)]
        void EscondeBarraCriterios();
        /// <summary>
        /// The items go in as a single VARIANT by value, unlike the earlier SetaMenuPersonalizado
        /// variants, which take typed record arrays by ref.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809877)]
        void SetaMenuPersonalizadoEx2([In()] [MarshalAs(UnmanagedType.Struct)] object oItens);
        /// <summary>
        /// The replacement control is passed as a ref IDispatch, and the flag is passed by value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809940)]
        void SubstituiListView([In()] [Out()] [MarshalAs(UnmanagedType.IDispatch)] ref object oControle, [In()] bool bEscondeListView);
        
        [DispId(1745027678)]
        bool BarraCriteriosSemLocalizar
        {
            [DispId(1745027678)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [param: In()]
            [DispId(1745027678)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            set;
        }
        
        [DispId(1745027677)]
        bool BotoesLaterais
        {
            [DispId(1745027677)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [param: In()]
            [DispId(1745027677)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// The result is marshalled as the CItemMenuLista interface rather than IDispatch, so
        /// callers get a typed reference keyed by sToolName.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Interface)]
        [SpecialName()]
        [DispId(1745027688)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        CItemMenuLista get_pItemMenu([In()] [MarshalAs(UnmanagedType.BStr)] string sToolName);

        /// <summary>
        /// BarraCriteriosBorderStyle is typed with PrCtrlBorderStyle and set by value through [In].
        /// </summary>
        [DispId(1745027687)]
        PrCtrlBorderStyle BarraCriteriosBorderStyle
        {
            [DispId(1745027687)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [param: In()]
            [DispId(1745027687)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            set;
        }

        [DispId(1745027697)]
        bool ColumnHeadersVisible
        {
            [DispId(1745027697)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [param: In()]
            [DispId(1745027697)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            set;
        }

        [DispId(1745027706)]
        bool BotoesFecharAjuda
        {
            [DispId(1745027706)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [param: In()]
            [DispId(1745027706)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            set;
        }
        /// <summary>
        /// The new title is passed by value as a BSTR.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610810052)]
        void AlteraTituloBotaoFechar([In()] [MarshalAs(UnmanagedType.BStr)] string sTitulo);
        
        /// <summary>
        /// The getter returns an IDispatch object. The matching setter below takes it by ref, so
        /// the caller's reference may be swapped.
        /// </summary>
        [return: MarshalAs(UnmanagedType.IDispatch)]
        [SpecialName()]
        [DispId(1745027789)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        object get_BarraCriteriosSSTab();
        
        [SpecialName()]
        [DispId(1745027789)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void set_BarraCriteriosSSTab([In()] [Out()] [MarshalAs(UnmanagedType.IDispatch)] ref object p0);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610810098)]
        void HabilitaFmTabs();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610810174)]
        bool OrdenacaoAtualCrescente();
        /// <summary>
        /// aChaves and aIcones are both optional ref VARIANTs that become Type.Missing when
        /// omitted. iIndice is by value with a default of 0, as in AdicionaItens2.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610810191)]
        void AdicionaItens3([In()] [Out()] ref System.Array aElementos, [Optional()] [In()] [Out()] [MarshalAs(UnmanagedType.Struct)] ref object aChaves, [Optional()] [In()] [Out()] [MarshalAs(UnmanagedType.Struct)] ref object aIcones, [Optional()] [DefaultParameterValue(((short) (0)))] [In()] short iIndice);
        /// <summary>
        /// bAcionaExcel defaults to false and is by ref, so a supplied variable may be changed by
        /// the call.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610810229)]
        void MenuCopiarPlanilha([Optional()] [DefaultParameterValue(false)] [In()] [Out()] ref bool bAcionaExcel);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610810312)]
        void Finaliza();

        /// <summary>
        /// This returns a 16-bit row index for a value searched in column 1 by default, which again
        /// differs from SelecionarItem's default of column 0.
        /// </summary>
        [SpecialName()]
        [DispId(1745028049)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        short get_GetRowIndex([In()] [MarshalAs(UnmanagedType.BStr)] string sValor, [Optional()] [DefaultParameterValue(((short) (1)))] [In()] short iColuna);

        /// <summary>
        /// ForcarBotoesItensMenu is a bool pair whose setter comes first in the vtable and takes
        /// its value by ref.
        /// </summary>
        [SpecialName()]
        [DispId(1745028058)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void set_ForcarBotoesItensMenu([In()] [Out()] ref bool p0);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        [DispId(1745028058)]
        bool get_ForcarBotoesItensMenu();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610810421)]
        void AtualizaResize();

        /// <summary>
        /// TotalizacaoAtiva is a plain bool property whose setter is [In] only.
        /// </summary>
        [DispId(1745028150)]
        bool TotalizacaoAtiva
        {
            [DispId(1745028150)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [param: In()]
            [DispId(1745028150)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            set;
        }
        
        /// <summary>
        /// Dialogo is the last declared member. Any member added after it takes the next vtable
        /// slot, so the COM interface must have a matching method at that position.
        /// </summary>
        [DispId(1745028151)]
        bool Dialogo
        {
            [DispId(1745028151)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [param: In()]
            [DispId(1745028151)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            set;
        }
    }
}
