/*
 * Declares a COM interface through which .NET code drives an existing COM object: no logic runs
 * here, and each member call is forwarded by the runtime to the object's own implementation.
 * Values cross the boundary as BSTR strings, VARIANTs (object with UnmanagedType.Struct),
 * IDispatch references, SAFEARRAYs (System.Array), OLE_COLOR values held in uint, and a
 * stdole.StdFont. Many COM properties appear as explicit get_/set_ method pairs that share one
 * DispId, while others are ordinary C# properties or the single indexer. All state lives in the
 * one COM object behind the runtime callable wrapper, so every member reads or changes that same
 * instance.
 */
#pragma warning disable 1591

namespace EvraRia
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    using System.Runtime.InteropServices.ComTypes;
    
    
    /// <summary>
    /// ComImport marks the interface as describing an existing COM type, so the Guid is the
    /// interface identifier requested through QueryInterface when a COM object reference is cast to
    /// prList___v11; the cast throws InvalidCastException if the object does not support it. With
    /// no InterfaceType attribute the interface is treated as dual, so calls also go through vtable
    /// slots in declaration order: inserting, removing or reordering members, even swapping a
    /// get_/set_ pair, shifts the slots and routes calls to the wrong COM method. TypeLibType(16)
    /// is the TypeLibTypeFlags value FHidden.
    /// </summary>
    [ComImport()]
    [TypeLibType(((short)(16)))]
    [Guid("84F4BB9F-CFC1-496C-9976-FE3163C8D37C")]
    public interface prList___v11
    {
        /// <summary>
        /// The property and both accessors carry the same DispId, so a late-bound IDispatch call
        /// and a vtable call reach the same COM property. On a COM interface bool is marshaled by
        /// default as a VARIANT_BOOL.
        /// </summary>
        [DispId(1073938432)]
        bool CancelaImpressao
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938432)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938432)]
            [param: In()]
            set;
        }
        
        /// <summary>
        /// DispId -552 is the standard DISPID_ABOUTBOX, the identifier OLE containers use to invoke
        /// a control's About box; the call takes and returns nothing.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(-552)]
        void About();
        
        /// <summary>
        /// A failing HRESULT from the COM side is turned by the runtime into a managed exception,
        /// usually COMException, so callers of this and every other member must be ready for that.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809395)]
        void Refresh();
        
        /// <summary>
        /// get_PodeCopiar and set_PodeCopiar share DispId 1745027121 and together make one COM
        /// property; SpecialName marks them as accessor-style methods even though C# sees them as
        /// plain methods.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        [DispId(1745027121)]
        bool get_PodeCopiar();
        
        /// <summary>
        /// The new value goes in as [In, Out] ref bool, so a caller passes a variable and the COM
        /// side may write back into it; C# lets COM interop calls drop the ref keyword, in which
        /// case a temporary is passed and any written-back value is lost.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        [DispId(1745027121)]
        void set_PodeCopiar([In(), Out()] ref bool p0);
        
        /// <summary>
        /// Unlike the ref-style setters, this setter is a normal C# property setter marked [param:
        /// In()], so the value is passed by value and can be a literal.
        /// </summary>
        [DispId(1745027120)]
        bool MultiSelect
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027120)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027120)]
            [param: In()]
            set;
        }
        
        /// <summary>
        /// The enum PrTipoMenuLista is marshaled as its underlying integer, so any value the COM
        /// side returns arrives as that enum even if it has no named member.
        /// </summary>
        [DispId(1745027119)]
        PrTipoMenuLista TipoMenu
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027119)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027119)]
            [param: In()]
            set;
        }
        
        /// <summary>
        /// Uses the same PrTipoMenuLista enum as TipoMenu but its own DispId 1745027118, so it is a
        /// separate COM property with its own value.
        /// </summary>
        [DispId(1745027118)]
        PrTipoMenuLista TipoMenuComPersonalizado
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027118)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027118)]
            [param: In()]
            set;
        }
        
        /// <summary>
        /// C# allows only one parameterized property as an indexer; IndexerName("ItemMenuCaption")
        /// names its accessors get_ItemMenuCaption and set_ItemMenuCaption so they match the COM
        /// property, and callers write list[toolName]. Both the sToolName key and the caption
        /// travel as BSTR.
        /// </summary>
        [IndexerName("ItemMenuCaption")]
        [DispId(1745027116)]
        string this[[In(), MarshalAs(UnmanagedType.BStr)]
        string sToolName]
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027116)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027116)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }
        
        /// <summary>
        /// Other parameterized COM properties cannot be C# properties, so ItemMenuEnabled is a
        /// get_/set_ method pair keyed by the sToolName BSTR. TypeLibFunc(1024) is the
        /// TypeLibFuncFlags value FNonBrowsable.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        [DispId(1745027115)]
        [TypeLibFunc(((short)(1024)))]
        bool get_ItemMenuEnabled([In(), MarshalAs(UnmanagedType.BStr)]
        string sToolName);
        
        /// <summary>
        /// The key comes first and the new value p1 last, by value, matching the argument order of
        /// a COM property put; for example set_ItemMenuEnabled(name, false) writes false for that
        /// key.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        [DispId(1745027115)]
        [TypeLibFunc(((short)(1024)))]
        void set_ItemMenuEnabled([In(), MarshalAs(UnmanagedType.BStr)]
        string sToolName, [In()]
        bool p1);
        
        /// <summary>
        /// ItemMenuSemPermissao follows the same key-then-value layout as ItemMenuEnabled, but
        /// without the non-browsable flag.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        [DispId(1745027114)]
        bool get_ItemMenuSemPermissao([In(), MarshalAs(UnmanagedType.BStr)]
        string sToolName);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        [DispId(1745027114)]
        void set_ItemMenuSemPermissao([In(), MarshalAs(UnmanagedType.BStr)]
        string sToolName, [In()]
        bool p1);
        
        /// <summary>
        /// ItemMenuVisible, like ItemMenuEnabled, is keyed by a BSTR name and marked FNonBrowsable
        /// on both accessors.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        [TypeLibFunc(((short)(1024)))]
        [DispId(1745027113)]
        bool get_ItemMenuVisible([In(), MarshalAs(UnmanagedType.BStr)]
        string sToolName);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        [TypeLibFunc(((short)(1024)))]
        [DispId(1745027113)]
        void set_ItemMenuVisible([In(), MarshalAs(UnmanagedType.BStr)]
        string sToolName, [In()]
        bool p1);
        
        /// <summary>
        /// SmallIcons crosses as an IDispatch pointer: an assigned object must expose IDispatch,
        /// and a null pointer from the COM side arrives as null.
        /// </summary>
        [DispId(1745027112)]
        object SmallIcons
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027112)]
            [return: MarshalAs(UnmanagedType.IDispatch)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027112)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.IDispatch)]
            set;
        }
        
        /// <summary>
        /// oBand is an [In, Out] ref IDispatch, so after the call the caller's variable holds
        /// whatever reference the COM side left in it, which need not be the object passed.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809396)]
        void SetaMenuPersonalizadoPorBand([In(), Out(), MarshalAs(UnmanagedType.IDispatch)]
        ref object oBand);
        
        /// <summary>
        /// vMenu is passed as a ref array without an explicit SAFEARRAY subtype, unlike
        /// SetaMenuPersonalizado, so the element type is taken from the managed array that is
        /// passed.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809397)]
        void SetaMenuPersonalizadoPorArray([In(), Out()]
        ref System.Array vMenu);
        
        /// <summary>
        /// Marshaled as a SAFEARRAY of VT_RECORD elements of the PrItemMenuLista structure, so the
        /// managed array is expected to hold PrItemMenuLista values; the ref lets the COM side hand
        /// back a changed array.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809398)]
        void SetaMenuPersonalizado([In(), Out(), MarshalAs(UnmanagedType.SafeArray, SafeArraySubType=System.Runtime.InteropServices.VarEnum.VT_RECORD, SafeArrayUserDefinedSubType=typeof(PrItemMenuLista))]
        ref System.Array vMenu);
        
        /// <summary>
        /// oMenuAplicacao goes by reference as IDispatch and may be replaced by the COM side;
        /// sCaption is a BSTR passed by value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809401)]
        void AdicionaMenuNaAplicacao([In(), Out(), MarshalAs(UnmanagedType.IDispatch)]
        ref object oMenuAplicacao, [In(), MarshalAs(UnmanagedType.BStr)]
        string sCaption);
        
        /// <summary>
        /// EscondeMenuNaAplicacao and MostraMenuNaAplicacao take no arguments and have separate
        /// DispIds, 1610809402 and 1610809403.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809402)]
        void EscondeMenuNaAplicacao();
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809403)]
        void MostraMenuNaAplicacao();
        
        /// <summary>
        /// Both count methods return a 32-bit int and take no arguments.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809404)]
        int ContaItensChecados();
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809405)]
        int ContaItensSelecionados();
        
        /// <summary>
        /// iIndices is an [In, Out] ref array, so read it after the call rather than keeping the
        /// reference passed in, since the COM side may substitute another array; the bool result is
        /// returned separately.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809406)]
        bool RetornaIndicesSelecionados([In(), Out()]
        ref System.Array iIndices);
        
        /// <summary>
        /// NaoSelecionar is an ordinary bool property with a by-value setter.
        /// </summary>
        [DispId(1745027111)]
        bool NaoSelecionar
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027111)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027111)]
            [param: In()]
            set;
        }
        
        /// <summary>
        /// set_EnabledAtualizaStatus is declared before its getter, the reverse of several other
        /// pairs; this order is the vtable order and must stay as it is. Both are FNonBrowsable.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        [TypeLibFunc(((short)(1024)))]
        [DispId(1745027110)]
        void set_EnabledAtualizaStatus([In(), Out()]
        ref bool p0);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        [TypeLibFunc(((short)(1024)))]
        [DispId(1745027110)]
        bool get_EnabledAtualizaStatus();
        
        /// <summary>
        /// The caption is a BSTR passed by reference; C# strings are immutable, so anything the COM
        /// side writes back replaces the caller's variable with a new string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        [DispId(1745027109)]
        void set_BotaoCaption([In(), Out(), MarshalAs(UnmanagedType.BStr)]
        ref string p0);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        [DispId(1745027109)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_BotaoCaption();
        
        /// <summary>
        /// BotaoVisivel, BotaoEnabled and BotaoEliminar all use the same layout: a setter taking
        /// ref bool followed by a getter with the same DispId.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        [DispId(1745027108)]
        void set_BotaoVisivel([In(), Out()]
        ref bool p0);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        [DispId(1745027108)]
        bool get_BotaoVisivel();
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        [DispId(1745027107)]
        void set_BotaoEnabled([In(), Out()]
        ref bool p0);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        [DispId(1745027107)]
        bool get_BotaoEnabled();
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        [DispId(1745027106)]
        void set_BotaoEliminar([In(), Out()]
        ref bool p0);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        [DispId(1745027106)]
        bool get_BotaoEliminar();
        
        /// <summary>
        /// ContadorSingular and ContadorPlural are BSTR properties with the same ref-string setter
        /// pattern as BotaoCaption.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        [DispId(1745027105)]
        void set_ContadorSingular([In(), Out(), MarshalAs(UnmanagedType.BStr)]
        ref string p0);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        [DispId(1745027105)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_ContadorSingular();
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        [DispId(1745027104)]
        void set_ContadorPlural([In(), Out(), MarshalAs(UnmanagedType.BStr)]
        ref string p0);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        [DispId(1745027104)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_ContadorPlural();
        
        /// <summary>
        /// ColunaCount has only a getter, so assigning it does not compile; the value is read from
        /// the COM object on each access, not cached.
        /// </summary>
        [DispId(1745027103)]
        int ColunaCount
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027103)]
            [TypeLibFunc(((short)(1024)))]
            get;
        }
        
        /// <summary>
        /// ListCount is also read-only and FNonBrowsable, returning a 32-bit int.
        /// </summary>
        [DispId(1745027102)]
        int ListCount
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027102)]
            [TypeLibFunc(((short)(1024)))]
            get;
        }
        
        /// <summary>
        /// OrdenaPorColuna and SelecaoPorLinha each pair a ref-bool setter with a bool getter.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        [DispId(1745027101)]
        void set_OrdenaPorColuna([In(), Out()]
        ref bool p0);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        [DispId(1745027101)]
        bool get_OrdenaPorColuna();
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        [DispId(1745027100)]
        void set_SelecaoPorLinha([In(), Out()]
        ref bool p0);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        [DispId(1745027100)]
        bool get_SelecaoPorLinha();
        
        /// <summary>
        /// QuebraColunasImpressao is an ordinary bool property with a by-value setter.
        /// </summary>
        [DispId(1745027099)]
        bool QuebraColunasImpressao
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027099)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027099)]
            [param: In()]
            set;
        }
        
        /// <summary>
        /// GridLines and CheckBox follow the ref-bool setter then getter layout.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        [DispId(1745027098)]
        void set_GridLines([In(), Out()]
        ref bool p0);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        [DispId(1745027098)]
        bool get_GridLines();
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        [DispId(1745027097)]
        void set_CheckBox([In(), Out()]
        ref bool p0);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        [DispId(1745027097)]
        bool get_CheckBox();
        
        /// <summary>
        /// set_Check takes a 32-bit row index and the value p1 by value; get_Check with the same
        /// DispId reads it back for the same index.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        [TypeLibFunc(((short)(1024)))]
        [DispId(1745027096)]
        void set_Check([In()]
        int iIndex, [In()]
        bool p1);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        [TypeLibFunc(((short)(1024)))]
        [DispId(1745027096)]
        bool get_Check([In()]
        int iIndex);
        
        /// <summary>
        /// ColunaVisivel is keyed by a 32-bit iIndex, with setter before getter in slot order.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        [TypeLibFunc(((short)(1024)))]
        [DispId(1745027095)]
        void set_ColunaVisivel([In()]
        int iIndex, [In()]
        bool p1);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        [TypeLibFunc(((short)(1024)))]
        [DispId(1745027095)]
        bool get_ColunaVisivel([In()]
        int iIndex);
        
        /// <summary>
        /// ColunaPodeOrdenar has the same index-then-value layout as ColunaVisivel, without the
        /// non-browsable flag.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        [DispId(1745027094)]
        void set_ColunaPodeOrdenar([In()]
        int iIndex, [In()]
        bool p1);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        [DispId(1745027094)]
        bool get_ColunaPodeOrdenar([In()]
        int iIndex);
        
        /// <summary>
        /// sLista is a ref array, so the COM side may replace it during the call.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809407)]
        void CheckList([In(), Out()]
        ref System.Array sLista);
        
        /// <summary>
        /// InfoStatus is a BSTR property with a ref-string setter.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        [DispId(1745027093)]
        void set_InfoStatus([In(), Out(), MarshalAs(UnmanagedType.BStr)]
        ref string p0);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        [DispId(1745027093)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_InfoStatus();
        
        /// <summary>
        /// StatusBarVisible uses the ref-bool setter pattern.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        [DispId(1745027092)]
        void set_StatusBarVisible([In(), Out()]
        ref bool p0);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        [DispId(1745027092)]
        bool get_StatusBarVisible();
        
        /// <summary>
        /// set_ItemSelecionado passes its int by reference; both accessors are FNonBrowsable.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        [TypeLibFunc(((short)(1024)))]
        [DispId(1745027091)]
        void set_ItemSelecionado([In(), Out()]
        ref int p0);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        [TypeLibFunc(((short)(1024)))]
        [DispId(1745027091)]
        int get_ItemSelecionado();
        
        /// <summary>
        /// The cell value p2 is a VARIANT, so any boxed value can be stored; null goes as VT_EMPTY.
        /// The optional iColuna (default 1) comes before the value, so a positional call must
        /// supply it, while a named call such as set_ListItemTag(iLinha: 3, p2: x) leaves it at 1.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        [DispId(1745027090)]
        void set_ListItemTag([In()]
        int iLinha, [In(), Optional(), DefaultParameterValue(((short)(1)))]
        short iColuna, [In(), MarshalAs(UnmanagedType.Struct)]
        object p2);
        
        /// <summary>
        /// With iColuna defaulting to 1, get_ListItemTag(3) reads row 3, column 1. The VARIANT
        /// result is unboxed by type, for example VT_I4 to int, VT_BSTR to string and VT_EMPTY to
        /// null.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        [DispId(1745027090)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object get_ListItemTag([In()]
        int iLinha, [In()]
        short iColuna = 1);
        
        /// <summary>
        /// set_ListItem has the same row, optional column, value layout as set_ListItemTag, but the
        /// value is a BSTR string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        [TypeLibFunc(((short)(1024)))]
        [DispId(1745027089)]
        void set_ListItem([In()]
        int iLinha, [In(), Optional(), DefaultParameterValue(((short)(1)))]
        short iColuna, [In(), MarshalAs(UnmanagedType.BStr)]
        string p2);
        
        /// <summary>
        /// Because iColuna defaults to 1, get_ListItem(5) and get_ListItem(5, 1) make the same
        /// call.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        [TypeLibFunc(((short)(1024)))]
        [DispId(1745027089)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_ListItem([In()]
        int iLinha, [In()]
        short iColuna = 1);
        
        /// <summary>
        /// Here the optional iColuna (default 1) is the first parameter, followed by the BSTR value
        /// p1.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        [TypeLibFunc(((short)(1024)))]
        [DispId(1745027088)]
        void set_ListSelected([In(), Optional(), DefaultParameterValue(((short)(1)))]
        short iColuna, [In(), MarshalAs(UnmanagedType.BStr)]
        string p1);
        
        /// <summary>
        /// get_ListSelected() with no argument reads column 1.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        [TypeLibFunc(((short)(1024)))]
        [DispId(1745027088)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_ListSelected([In()]
        short iColuna = 1);
        
        /// <summary>
        /// Both vIndex and vColuna are VARIANTs, so whatever the caller passes reaches the COM side
        /// as its own VARIANT type, for example an int as VT_I4 or a string as VT_BSTR.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        [DispId(1745027087)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_ItemPorColuna([In(), MarshalAs(UnmanagedType.Struct)]
        object vIndex, [In(), MarshalAs(UnmanagedType.Struct)]
        object vColuna);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        [DispId(1745027087)]
        void set_ItemPorColuna([In(), MarshalAs(UnmanagedType.Struct)]
        object vIndex, [In(), MarshalAs(UnmanagedType.Struct)]
        object vColuna, [In(), MarshalAs(UnmanagedType.BStr)]
        string p2);
        
        /// <summary>
        /// SelectedByColumn takes its column as a VARIANT, like ItemPorColuna, with a BSTR value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        [DispId(1745027086)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_SelectedByColumn([In(), MarshalAs(UnmanagedType.Struct)]
        object vColuna);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        [DispId(1745027086)]
        void set_SelectedByColumn([In(), MarshalAs(UnmanagedType.Struct)]
        object vColuna, [In(), MarshalAs(UnmanagedType.BStr)]
        string p1);
        
        /// <summary>
        /// ComAliasName only records that the uint is an OLE_COLOR; marshaling is a plain 32-bit
        /// value laid out as 0x00BBGGRR, so 0x000000FF is red and 0x0000FF00 is green.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        [DispId(1745027085)]
        [return: ComAliasName("stdole.OLE_COLOR")]
        uint get_BackColor();
        
        /// <summary>
        /// The color setter takes its uint by reference, so pass a variable.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        [DispId(1745027085)]
        void set_BackColor([In(), Out(), ComAliasName("stdole.OLE_COLOR")]
        ref uint p0);
        
        /// <summary>
        /// ForeColor has the same OLE_COLOR getter and ref setter layout as BackColor.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        [DispId(1745027084)]
        [return: ComAliasName("stdole.OLE_COLOR")]
        uint get_ForeColor();
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        [DispId(1745027084)]
        void set_ForeColor([In(), Out(), ComAliasName("stdole.OLE_COLOR")]
        ref uint p0);
        
        /// <summary>
        /// Font is passed as the stdole.StdFont COM interface in both directions.
        /// </summary>
        [DispId(1745027083)]
        stdole.StdFont Font
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027083)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027083)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.Interface)]
            set;
        }
        
        /// <summary>
        /// iIndex is a 16-bit short, so only indices from -32768 to 32767 can be passed, unlike the
        /// int row indices used elsewhere.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809408)]
        void ListRemove([In()]
        short iIndex);
        
        /// <summary>
        /// AtualizaStatus and AtualizaColunas take no arguments and return nothing.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809409)]
        void AtualizaStatus();
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809410)]
        void AtualizaColunas();
        
        /// <summary>
        /// iIndice is an optional ref short with default 0; for COM interop C# allows omitting it,
        /// in which case a temporary holding 0 is passed.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809411)]
        void AdicionaItens([In(), Out()]
        ref System.Array sElementos, [In(), Out(), Optional(), DefaultParameterValue(((short)(0)))]
        ref short iIndice);
        
        /// <summary>
        /// The row index is a 32-bit int here and sElementos a ref array; the result is a bool.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809412)]
        bool AlteraItens([In()]
        int iIndex, [In(), Out()]
        ref System.Array sElementos);
        
        /// <summary>
        /// Omitted object parameters without a default are sent by C# as Type.Missing, a VT_ERROR
        /// VARIANT marking them as not supplied, while an omitted iInd is sent as a boxed short -1
        /// and the two ref bools as true. For example ColunaAdiciona(sText: "Nome") sends iInd -1,
        /// the text, four missing VARIANTs and true, true.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809413)]
        void ColunaAdiciona([In(), Optional(), DefaultParameterValue(((short)(-1))), MarshalAs(UnmanagedType.Struct)]
        object iInd, [In(), Optional(), MarshalAs(UnmanagedType.Struct)]
        object sKey, [In(), Optional(), MarshalAs(UnmanagedType.Struct)]
        object sText, [In(), Optional(), MarshalAs(UnmanagedType.Struct)]
        object iWidth, [In(), Optional(), MarshalAs(UnmanagedType.Struct)]
        object iAlign, [In(), Optional(), MarshalAs(UnmanagedType.Struct)]
        object sTAG, [In(), Out(), Optional(), DefaultParameterValue(true)]
        ref bool bVisivel, [In(), Out(), Optional(), DefaultParameterValue(true)]
        ref bool bPodeOrdenar);
        
        /// <summary>
        /// Unlike ColunaAdiciona, iInd is required and bVisivel is passed by value while
        /// bPodeOrdenar stays a ref bool; omitted VARIANTs again go as Type.Missing.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809414)]
        void ColunaAltera([In(), MarshalAs(UnmanagedType.Struct)]
        object iInd, [In(), Optional(), MarshalAs(UnmanagedType.Struct)]
        object sKey, [In(), Optional(), MarshalAs(UnmanagedType.Struct)]
        object sText, [In(), Optional(), MarshalAs(UnmanagedType.Struct)]
        object iWidth, [In(), Optional(), MarshalAs(UnmanagedType.Struct)]
        object iAlign, [In(), Optional(), MarshalAs(UnmanagedType.Struct)]
        object sTAG, [In(), Optional(), DefaultParameterValue(true)]
        bool bVisivel, [In(), Out(), Optional(), DefaultParameterValue(true)]
        ref bool bPodeOrdenar);
        
        /// <summary>
        /// The column attributes come back through ref parameters, so pass variables and read them
        /// after the call; an omitted ref object is sent as Type.Missing.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809415)]
        void ColunaInfo([In(), MarshalAs(UnmanagedType.Struct)]
        object iInd, [In(), Out(), Optional(), MarshalAs(UnmanagedType.Struct)]
        ref object sKey, [In(), Out(), Optional(), MarshalAs(UnmanagedType.Struct)]
        ref object sText, [In(), Out(), Optional(), MarshalAs(UnmanagedType.Struct)]
        ref object iWidth, [In(), Out(), Optional(), MarshalAs(UnmanagedType.Struct)]
        ref object iAlign, [In(), Out(), Optional(), MarshalAs(UnmanagedType.Struct)]
        ref object sTAG, [In(), Out(), Optional()]
        ref bool bVisivel, [In(), Out(), Optional(), DefaultParameterValue(true)]
        ref bool bPodeOrdenar);
        
        /// <summary>
        /// bAscendente is an optional ref VARIANT, so leaving it out sends Type.Missing instead of
        /// a bool.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809416)]
        void OrdenarColuna([In()]
        short iIndex, [In(), Out(), Optional(), MarshalAs(UnmanagedType.Struct)]
        ref object bAscendente);
        
        /// <summary>
        /// ColunaOrdena takes a 16-bit index, while ColunaRemove takes its index as a VARIANT.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809417)]
        void ColunaOrdena([In()]
        short iIndex);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809418)]
        void ColunaRemove([In(), MarshalAs(UnmanagedType.Struct)]
        object iInd);
        
        /// <summary>
        /// bBotaoEnabled is an optional ref bool with no declared default value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809419)]
        void ListClear([In(), Out(), Optional()]
        ref bool bBotaoEnabled);
        
        /// <summary>
        /// Both copy methods take no arguments and return nothing.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809433)]
        void CopiarComotexto();
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809434)]
        void CopiarComoPlanilha();
        
        /// <summary>
        /// BotaoImprimirVisivel and BotaoImprimirEnabled use the ref-bool setter then getter
        /// layout.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        [DispId(1745027082)]
        void set_BotaoImprimirVisivel([In(), Out()]
        ref bool p0);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        [DispId(1745027082)]
        bool get_BotaoImprimirVisivel();
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        [DispId(1745027081)]
        void set_BotaoImprimirEnabled([In(), Out()]
        ref bool p0);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        [DispId(1745027081)]
        bool get_BotaoImprimirEnabled();
        
        /// <summary>
        /// NumeroMaximoLinhas is a 32-bit int property whose setter takes a ref int.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        [DispId(1745027080)]
        void set_NumeroMaximoLinhas([In(), Out()]
        ref int p0);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        [DispId(1745027080)]
        int get_NumeroMaximoLinhas();
        
        /// <summary>
        /// Geral is an [In, Out] ref IDispatch, so the caller's variable may be changed by the
        /// call.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809450)]
        void SetaClasseGeral([In(), Out(), MarshalAs(UnmanagedType.IDispatch)]
        ref object Geral);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809451)]
        void SetaFimDeConsulta();
        
        /// <summary>
        /// CabecalhoImpressao and CabecalhoCriterio are BSTR properties with ref-string setters.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        [DispId(1745027079)]
        void set_CabecalhoImpressao([In(), Out(), MarshalAs(UnmanagedType.BStr)]
        ref string p0);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        [DispId(1745027079)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_CabecalhoImpressao();
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        [DispId(1745027078)]
        void set_CabecalhoCriterio([In(), Out(), MarshalAs(UnmanagedType.BStr)]
        ref string p0);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        [DispId(1745027078)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_CabecalhoCriterio();
        
        /// <summary>
        /// CaracteresPorLinha is a 16-bit short, so values above 32767 cannot be passed.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        [DispId(1745027077)]
        void set_CaracteresPorLinha([In(), Out()]
        ref short p0);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        [DispId(1745027077)]
        short get_CaracteresPorLinha();
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809452)]
        void BotaoImprimir();
        
        /// <summary>
        /// set_SaidaImpressao takes the enumSaidaImpressao value by reference, marshaled as its
        /// underlying integer.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        [DispId(1745027076)]
        void set_SaidaImpressao([In(), Out()]
        ref enumSaidaImpressao p0);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        [DispId(1745027076)]
        enumSaidaImpressao get_SaidaImpressao();
        
        /// <summary>
        /// PosicionaListaNoItem takes a 32-bit index; PosicionaListaNoItemSelecionado takes
        /// nothing.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809455)]
        void PosicionaListaNoItem([In()]
        int iIndex);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809456)]
        void PosicionaListaNoItemSelecionado();
        
        [DispId(1745027075)]
        bool Enabled
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027075)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027075)]
            [param: In()]
            set;
        }
        
        /// <summary>
        /// Per-cell color getter: unlike ListItem, iColuna has no default here and must always be
        /// given.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        [DispId(1745027074)]
        [return: ComAliasName("stdole.OLE_COLOR")]
        uint get_ListItemForeColor([In()]
        int iLinha, [In()]
        short iColuna);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        [DispId(1745027074)]
        void set_ListItemForeColor([In()]
        int iLinha, [In()]
        short iColuna, [In(), ComAliasName("stdole.OLE_COLOR")]
        uint p2);
        
        /// <summary>
        /// SetForeColorLinha takes only a row and an OLE_COLOR by value, with no column argument.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809457)]
        void SetForeColorLinha([In()]
        int iLinha, [In(), ComAliasName("stdole.OLE_COLOR")]
        uint vColor);
        
        /// <summary>
        /// ListItemBold is a per-cell bool keyed by a 32-bit row and 16-bit column, both required.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        [DispId(1745027073)]
        bool get_ListItemBold([In()]
        int iLinha, [In()]
        short iColuna);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        [DispId(1745027073)]
        void set_ListItemBold([In()]
        int iLinha, [In()]
        short iColuna, [In()]
        bool p2);
        
        /// <summary>
        /// SetBoldLinha, like SetForeColorLinha, takes a row and a value passed by value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809458)]
        void SetBoldLinha([In()]
        int iLinha, [In()]
        bool bValor);
        
        /// <summary>
        /// BotoesMovimentoItens is an enum property with a by-value setter.
        /// </summary>
        [DispId(1745027072)]
        enumBotoesMovimentoItens BotoesMovimentoItens
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027072)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027072)]
            [param: In()]
            set;
        }
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809461)]
        void EscondeJanelaProcuraLista();
        
        /// <summary>
        /// vKey is a VARIANT, so the caller's value type is passed through unchanged;
        /// SetaIconePreDefinido takes an enumIconesPreDefinidosPRList value instead of a key.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809462)]
        void SetaIcone([In()]
        int iLinha, [In()]
        short iColuna, [In(), MarshalAs(UnmanagedType.Struct)]
        object vKey);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809463)]
        void SetaIconePreDefinido([In()]
        int iLinha, [In()]
        short iColuna, [In()]
        enumIconesPreDefinidosPRList iIcone);
        
        /// <summary>
        /// The defaults are plain C# optional parameters, so SelecionarItem("abc") sends column 0,
        /// both flags false and starting item 0; the search value itself is a VARIANT and the
        /// result a 32-bit int.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809464)]
        int SelecionarItem([In(), MarshalAs(UnmanagedType.Struct)]
        object vProcurarConteudo, [In()]
        short iColuna = 0, [In()]
        bool bDiferenciarMaiuscMinusc = false, [In()]
        bool bProcurarConteudoInteiro = false, [In()]
        int iApartirItem = 0);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809465)]
        void ListaItensMenuImmediate();
        
        /// <summary>
        /// pMenuLista is read-only and returns an IDispatch reference.
        /// </summary>
        [DispId(1745027194)]
        object pMenuLista
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027194)]
            [return: MarshalAs(UnmanagedType.IDispatch)]
            get;
        }
        
        /// <summary>
        /// ColunaHistorico is a per-index BSTR property with getter then setter in slot order.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        [DispId(1745027197)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_ColunaHistorico([In()]
        int iIndex);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        [DispId(1745027197)]
        void set_ColunaHistorico([In()]
        int iIndex, [In(), MarshalAs(UnmanagedType.BStr)]
        string p1);
        
        /// <summary>
        /// hWnd is read-only and comes back as a boxed value of whatever VARIANT type the COM side
        /// returns, so unbox or convert it to the right type; a direct cast to IntPtr from a boxed
        /// int throws.
        /// </summary>
        [DispId(1745027201)]
        object hWnd
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027201)]
            [return: MarshalAs(UnmanagedType.Struct)]
            get;
        }
        
        /// <summary>
        /// MousePointer has its getter first and a ref-short setter second.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        [DispId(1745027200)]
        short get_MousePointer();
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        [DispId(1745027200)]
        void set_MousePointer([In(), Out()]
        ref short p0);
        
        /// <summary>
        /// ItemMenuChecked is keyed by a BSTR tool name, like ItemMenuEnabled, but browsable.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        [DispId(1745027204)]
        bool get_ItemMenuChecked([In(), MarshalAs(UnmanagedType.BStr)]
        string sToolName);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        [DispId(1745027204)]
        void set_ItemMenuChecked([In(), MarshalAs(UnmanagedType.BStr)]
        string sToolName, [In()]
        bool p1);
        
        /// <summary>
        /// HitTest takes two 32-bit floats and returns an int.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809515)]
        int HitTest([In()]
        float x, [In()]
        float Y);
        
        /// <summary>
        /// oObjImpressao is a ref IDispatch the COM side may fill or replace; bSomenteSelecionados
        /// defaults to false.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809553)]
        bool ObterImpressao([In(), Out(), MarshalAs(UnmanagedType.IDispatch)]
        ref object oObjImpressao, [In()]
        bool bSomenteSelecionados = false);
        
        /// <summary>
        /// Unlike SelecionarItem, the search text is a BSTR, not a VARIANT;
        /// SelecionarAgrupando("x") sends column 0 and both flags false.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809600)]
        int SelecionarAgrupando([In(), MarshalAs(UnmanagedType.BStr)]
        string sTexto, [In()]
        short iColuna = 0, [In()]
        bool bDifMaiuscMinusc = false, [In()]
        bool bPalavraInteira = false);
        
        /// <summary>
        /// The key is a VARIANT, so callers pass whatever value type the key has.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809614)]
        void SelecionarByKey([In(), MarshalAs(UnmanagedType.Struct)]
        object Index);
        
        /// <summary>
        /// get_Item has no matching set_Item; Index is a VARIANT and iColuna defaults to 1, so
        /// get_Item(2) reads column 1 of the entry selected by 2.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        [DispId(1745027337)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_Item([In(), MarshalAs(UnmanagedType.Struct)]
        object Index, [In()]
        short iColuna = 1);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809615)]
        void ListRemoveSelecionados();
        
        /// <summary>
        /// Compared with AdicionaItens, iIndice is passed by value here, and aChaves is an optional
        /// ref VARIANT that goes as Type.Missing when omitted.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809616)]
        void AdicionaItens2([In(), Out()]
        ref System.Array aElementos, [In(), Out(), Optional(), MarshalAs(UnmanagedType.Struct)]
        ref object aChaves, [In()]
        short iIndice = 0);
        
        /// <summary>
        /// get_GetColumnIndex maps a BSTR column name to a 16-bit index.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        [DispId(1745027336)]
        short get_GetColumnIndex([In(), MarshalAs(UnmanagedType.BStr)]
        string sColuna);
        
        /// <summary>
        /// Same VT_RECORD SAFEARRAY marshaling as SetaMenuPersonalizado, but the elements are
        /// PrItemMenuListaEx structures.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809626)]
        void SetaMenuPersonalizadoEx([In(), Out(), MarshalAs(UnmanagedType.SafeArray, SafeArraySubType=System.Runtime.InteropServices.VarEnum.VT_RECORD, SafeArrayUserDefinedSubType=typeof(PrItemMenuListaEx))]
        ref System.Array vMenu);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809669)]
        void AjustaTamanhoColunas();
        
        /// <summary>
        /// ShowInfoMouse is an ordinary bool property with a by-value setter.
        /// </summary>
        [DispId(1745027405)]
        bool ShowInfoMouse
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027405)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027405)]
            [param: In()]
            set;
        }
        
        /// <summary>
        /// Adds bConsideraAcentos (default false) at the end, so a call using only the first four
        /// arguments sends the same values as SelecionarAgrupando plus false.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809726)]
        int SelecionarAgrupando2([In(), MarshalAs(UnmanagedType.BStr)]
        string sTexto, [In()]
        short iColuna = 0, [In()]
        bool bDifMaiuscMinusc = false, [In()]
        bool bPalavraInteira = false, [In()]
        bool bConsideraAcentos = false);
        
        /// <summary>
        /// Unlike SelecionarItem, the result is a VARIANT returned as object, and bConsideraAcentos
        /// sits before iApartirItem, so positional calls built for SelecionarItem do not line up.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809727)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object SelecionarItem2([In(), MarshalAs(UnmanagedType.Struct)]
        object vProcurarConteudo, [In()]
        short iColuna = 0, [In()]
        bool bDiferenciarMaiuscMinusc = false, [In()]
        bool bProcurarConteudoInteiro = false, [In()]
        bool bConsideraAcentos = false, [In()]
        int iApartirItem = 0);
        
        /// <summary>
        /// The BarraCriterios properties that follow are ordinary properties with by-value setters.
        /// </summary>
        [DispId(1745027468)]
        bool BarraCriteriosAtiva
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027468)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027468)]
            [param: In()]
            set;
        }
        
        [DispId(1745027467)]
        bool BarraCriteriosAutoOcultar
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027467)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027467)]
            [param: In()]
            set;
        }
        
        /// <summary>
        /// BarraCriteriosAltura is a 32-bit float.
        /// </summary>
        [DispId(1745027466)]
        float BarraCriteriosAltura
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027466)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027466)]
            [param: In()]
            set;
        }
        
        /// <summary>
        /// BarraCriteriosInfoMsg is a BSTR property whose accessors are FNonBrowsable.
        /// </summary>
        [DispId(1745027465)]
        string BarraCriteriosInfoMsg
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [TypeLibFunc(((short)(1024)))]
            [DispId(1745027465)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [TypeLibFunc(((short)(1024)))]
            [DispId(1745027465)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }
        
        [DispId(1745027464)]
        bool AncorarAoForm
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027464)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027464)]
            [param: In()]
            set;
        }
        
        /// <summary>
        /// vKey and bPreDefinido are ref parameters the COM side fills in; pass variables and read
        /// them after the call.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809796)]
        void PegaIcone([In()]
        int iLinha, [In()]
        short iColuna, [In(), Out(), MarshalAs(UnmanagedType.Struct)]
        ref object vKey, [In(), Out()]
        ref bool bPreDefinido);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809865)]
        void ExecutaBotaoLocalizar();
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809866)]
        void EscondeBarraCriterios();
        
        /// <summary>
        /// oItens is a by-value VARIANT, unlike the ref arrays taken by the other
        /// SetaMenuPersonalizado methods.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809877)]
        void SetaMenuPersonalizadoEx2([In(), MarshalAs(UnmanagedType.Struct)]
        object oItens);
        
        /// <summary>
        /// oControle is a ref IDispatch the COM side may replace; bEscondeListView is passed by
        /// value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809940)]
        void SubstituiListView([In(), Out(), MarshalAs(UnmanagedType.IDispatch)]
        ref object oControle, [In()]
        bool bEscondeListView);
        
        /// <summary>
        /// BarraCriteriosSemLocalizar and BotoesLaterais are ordinary bool properties.
        /// </summary>
        [DispId(1745027678)]
        bool BarraCriteriosSemLocalizar
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027678)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027678)]
            [param: In()]
            set;
        }
        
        [DispId(1745027677)]
        bool BotoesLaterais
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027677)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027677)]
            [param: In()]
            set;
        }
        
        /// <summary>
        /// Returns the typed CItemMenuLista interface for a BSTR tool name, rather than an untyped
        /// IDispatch object.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        [DispId(1745027688)]
        [return: MarshalAs(UnmanagedType.Interface)]
        CItemMenuLista get_pItemMenu([In(), MarshalAs(UnmanagedType.BStr)]
        string sToolName);
        
        /// <summary>
        /// BarraCriteriosBorderStyle is a PrCtrlBorderStyle enum marshaled as its integer value.
        /// </summary>
        [DispId(1745027687)]
        PrCtrlBorderStyle BarraCriteriosBorderStyle
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027687)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027687)]
            [param: In()]
            set;
        }
        
        /// <summary>
        /// ColumnHeadersVisible and BotoesFecharAjuda are ordinary bool properties.
        /// </summary>
        [DispId(1745027697)]
        bool ColumnHeadersVisible
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027697)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027697)]
            [param: In()]
            set;
        }
        
        [DispId(1745027706)]
        bool BotoesFecharAjuda
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027706)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027706)]
            [param: In()]
            set;
        }
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610810052)]
        void AlteraTituloBotaoFechar([In(), MarshalAs(UnmanagedType.BStr)]
        string sTitulo);
        
        /// <summary>
        /// BarraCriteriosSSTab crosses as IDispatch: the getter returns it and the setter takes it
        /// by reference.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        [DispId(1745027789)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        object get_BarraCriteriosSSTab();
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        [DispId(1745027789)]
        void set_BarraCriteriosSSTab([In(), Out(), MarshalAs(UnmanagedType.IDispatch)]
        ref object p0);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610810098)]
        void HabilitaFmTabs();
        
        /// <summary>
        /// Returns a bool and takes no arguments.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610810174)]
        bool OrdenacaoAtualCrescente();
        
        /// <summary>
        /// Extends AdicionaItens2 with an optional ref aIcones VARIANT before iIndice; omitted
        /// VARIANTs are sent as Type.Missing.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610810191)]
        void AdicionaItens3([In(), Out()]
        ref System.Array aElementos, [In(), Out(), Optional(), MarshalAs(UnmanagedType.Struct)]
        ref object aChaves, [In(), Out(), Optional(), MarshalAs(UnmanagedType.Struct)]
        ref object aIcones, [In()]
        short iIndice = 0);
        
        /// <summary>
        /// bAcionaExcel is an optional ref bool defaulting to false.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610810229)]
        void MenuCopiarPlanilha([In(), Out(), Optional(), DefaultParameterValue(false)]
        ref bool bAcionaExcel);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610810312)]
        void Finaliza();
        
        /// <summary>
        /// get_GetRowIndex maps a BSTR value to a 16-bit row index, searching column 1 unless
        /// iColuna is given.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        [DispId(1745028049)]
        short get_GetRowIndex([In(), MarshalAs(UnmanagedType.BStr)]
        string sValor, [In()]
        short iColuna = 1);
        
        /// <summary>
        /// ForcarBotoesItensMenu pairs a bool getter with a ref-bool setter.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        [DispId(1745028058)]
        bool get_ForcarBotoesItensMenu();
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        [DispId(1745028058)]
        void set_ForcarBotoesItensMenu([In(), Out()]
        ref bool p0);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610810421)]
        void AtualizaResize();
        
        /// <summary>
        /// TotalizacaoAtiva and Dialogo are ordinary bool properties with by-value setters.
        /// </summary>
        [DispId(1745028150)]
        bool TotalizacaoAtiva
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745028150)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745028150)]
            [param: In()]
            set;
        }
        
        [DispId(1745028151)]
        bool Dialogo
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745028151)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745028151)]
            [param: In()]
            set;
        }
    }
}
#pragma warning restore 1591
