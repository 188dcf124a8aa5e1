/*
 * Binds managed code to an existing COM dual interface, so that a runtime callable wrapper can
 * call the object's members directly through its vtable. There is no managed logic here. Every
 * member is a stub that the runtime supplies, and the attributes decide how each argument crosses
 * the boundary: as BSTR strings, VARIANT objects, IDispatch pointers, SAFEARRAYs or by-reference
 * values. Because the interface is dual, the order in which members are declared fixes their
 * vtable slots, so this sequence must match the COM definition exactly. DispIds serve late-bound
 * callers. Optional parameters let C# callers leave out arguments, and the compiler then fills in
 * the listed defaults or Type.Missing.
 */
namespace EvraRia
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// The Guid is the interface identifier used in QueryInterface. Casting a COM object to
    /// prList___v9 succeeds only if the object answers that IID; otherwise the cast throws
    /// InvalidCastException. There is no InterfaceType attribute, so the runtime treats the
    /// interface as dual, and the first declared member lands in the slot right after the three
    /// IUnknown and four IDispatch methods. FHidden only records a type-library flag and does not
    /// change how calls are made.
    /// </summary>
    [ComImport, Guid("A7D2412E-64B2-45B4-AA6B-FF1BB0D57C5C"), TypeLibType(TypeLibTypeFlags.FHidden)]
    public interface prList___v9
    {
        /// <summary>
        /// The getter and setter share one DispId, as every get/set pair below does. Late-bound
        /// callers tell them apart by invoke kind, while early-bound calls use the getter slot and
        /// then the setter slot. Example: counting from 0, after 3 IUnknown and 4 IDispatch
        /// methods, this getter sits in vtable slot 7 and the setter in slot 8. Inserting any
        /// member above this line shifts every later slot.
        /// </summary>
        [DispId(1073938432)]
        bool CancelaImpressao { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1073938432)] get; [param: In] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1073938432)] set; }

        /// <summary>
        /// No arguments and no result. A failing HRESULT from the object reaches the caller as a
        /// COMException, not as a return value, because none of these members uses PreserveSig.
        /// </summary>
        [DispId(-552), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void About();
        [DispId(1610809395), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void Refresh();
        /// <summary>
        /// This pair is written as explicit get_/set_ methods rather than a C# property because the
        /// setter takes its bool by reference, which property syntax cannot express. SpecialName
        /// gives the methods the same metadata flag that accessors carry.
        /// </summary>
        [DispId(1745027121), SpecialName, MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool get_PodeCopiar();
        /// <summary>
        /// The value goes in by reference and is marked In and Out. The caller must therefore pass
        /// a writable bool variable, and after the call it sees any value the callee wrote back. A
        /// literal such as true cannot be passed directly.
        /// </summary>
        [DispId(1745027121), SpecialName, MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void set_PodeCopiar([In, Out] ref bool p0);
        /// <summary>
        /// This setter takes its value by value ([param: In]), so the pair can be an ordinary C#
        /// property and plain assignment works.
        /// </summary>
        [DispId(1745027120)]
        bool MultiSelect { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027120)] get; [param: In] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027120)] set; }

        /// <summary>
        /// The enum crosses as its underlying integer. C# does not range-check enums, so a cast
        /// value outside the declared members is passed through unchanged.
        /// </summary>
        [DispId(1745027119)]
        PrTipoMenuLista TipoMenu { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027119)] get; [param: In] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027119)] set; }

        [DispId(1745027118)]
        PrTipoMenuLista TipoMenuComPersonalizado { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027118)] get; [param: In] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027118)] set; }

        /// <summary>
        /// This is the only parameterized accessor written as a C# indexer. C# requires every
        /// indexer in a type to share one IndexerName, so this one carries the COM name
        /// ItemMenuCaption, and the other string-keyed accessors below stay explicit methods.
        /// Callers write obj[toolName]. Both the key and the value are marshaled as BSTR.
        /// </summary>
        [IndexerName("ItemMenuCaption"), DispId(1745027116)]
        string this[[In, MarshalAs(UnmanagedType.BStr)] string sToolName] { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027116)] [return: MarshalAs(UnmanagedType.BStr)] get; [param: In, MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027116)] set; }
        /// <summary>
        /// Keyed by a BSTR, like the indexer above. The setter takes the key first and the new
        /// value last, which follows the COM property-put convention of putting the value in the
        /// final argument. TypeLibFunc only records a type-library flag and does not affect
        /// marshaling.
        /// </summary>
        [DispId(1745027115), SpecialName, TypeLibFunc(1024), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool get_ItemMenuEnabled([MarshalAs(UnmanagedType.BStr), In] string sToolName);
        [DispId(1745027115), SpecialName, TypeLibFunc(1024), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void set_ItemMenuEnabled([MarshalAs(UnmanagedType.BStr), In] string sToolName, [In] bool p1);
        [DispId(1745027114), SpecialName, MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool get_ItemMenuSemPermissao([MarshalAs(UnmanagedType.BStr), In] string sToolName);
        [DispId(1745027114), SpecialName, MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void set_ItemMenuSemPermissao([MarshalAs(UnmanagedType.BStr), In] string sToolName, [In] bool p1);
        [DispId(1745027113), SpecialName, TypeLibFunc(1024), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool get_ItemMenuVisible([MarshalAs(UnmanagedType.BStr), In] string sToolName);
        [DispId(1745027113), SpecialName, TypeLibFunc(1024), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void set_ItemMenuVisible([MarshalAs(UnmanagedType.BStr), In] string sToolName, [In] bool p1);
        /// <summary>
        /// The getter returns a runtime callable wrapper typed as object, so callers must cast it
        /// or use dynamic to reach its members. The setter hands the callee an IDispatch pointer.
        /// </summary>
        [DispId(1745027112)]
        object SmallIcons { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027112)] [return: MarshalAs(UnmanagedType.IDispatch)] get; [param: In, MarshalAs(UnmanagedType.IDispatch)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027112)] set; }

        /// <summary>
        /// oBand is passed by reference as IDispatch. The caller must supply a variable, and after
        /// the call that variable may hold a different object if the callee replaced it.
        /// </summary>
        [DispId(1610809396), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SetaMenuPersonalizadoPorBand([MarshalAs(UnmanagedType.IDispatch), In, Out] ref object oBand);
        /// <summary>
        /// The array is passed by reference, so after the call the caller's variable may refer to
        /// whatever array the callee hands back, possibly with other bounds.
        /// </summary>
        [DispId(1610809397), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SetaMenuPersonalizadoPorArray([In, Out] ref Array vMenu);
        /// <summary>
        /// Unlike the previous method, this one fixes the SAFEARRAY element type as VT_RECORD of
        /// PrItemMenuLista. The array must therefore hold PrItemMenuLista values, and the runtime
        /// takes the record layout from that managed type, so its field order and types must match
        /// the COM record.
        /// </summary>
        [DispId(1610809398), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SetaMenuPersonalizado([MarshalAs(UnmanagedType.SafeArray, SafeArraySubType=VarEnum.VT_RECORD, SafeArrayUserDefinedSubType=typeof(PrItemMenuLista)), In, Out] ref Array vMenu);
        /// <summary>
        /// Takes a by-reference IDispatch and a BSTR caption. The caption is passed by value, so
        /// nothing comes back through it.
        /// </summary>
        [DispId(1610809401), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void AdicionaMenuNaAplicacao([MarshalAs(UnmanagedType.IDispatch), In, Out] ref object oMenuAplicacao, [MarshalAs(UnmanagedType.BStr), In] string sCaption);
        [DispId(1610809402), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void EscondeMenuNaAplicacao();
        [DispId(1610809403), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void MostraMenuNaAplicacao();
        /// <summary>
        /// The count arrives as the COM return value, converted to a 32-bit int. Nothing is cached
        /// on the managed side, so each call crosses into the object again.
        /// </summary>
        [DispId(1610809404), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        int ContaItensChecados();
        [DispId(1610809405), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        int ContaItensSelecionados();
        /// <summary>
        /// The result comes in two parts: the bool return and the array written through the
        /// by-reference parameter. The caller reads the array from its own variable after the call.
        /// </summary>
        [DispId(1610809406), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool RetornaIndicesSelecionados([In, Out] ref Array iIndices);
        [DispId(1745027111)]
        bool NaoSelecionar { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027111)] get; [param: In] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027111)] set; }

        /// <summary>
        /// Here the setter is declared before the getter, the reverse of most pairs. Declaration
        /// order fixes vtable slots, so swapping these two declarations would send each call to the
        /// other's slot.
        /// </summary>
        [DispId(1745027110), SpecialName, MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc(1024)]
        void set_EnabledAtualizaStatus([In, Out] ref bool p0);
        [DispId(1745027110), SpecialName, MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc(1024)]
        bool get_EnabledAtualizaStatus();
        /// <summary>
        /// The string is marshaled as a BSTR in both directions. Because it is passed by reference,
        /// the caller's string variable is replaced by whatever BSTR comes back, and a string
        /// literal must first be copied into a variable.
        /// </summary>
        [DispId(1745027109), SpecialName, MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void set_BotaoCaption([MarshalAs(UnmanagedType.BStr), In, Out] ref string p0);
        /// <summary>
        /// The returned BSTR is converted to a managed string, and the interop marshaler frees the
        /// native copy.
        /// </summary>
        [DispId(1745027109), SpecialName, MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_BotaoCaption();
        [DispId(1745027108), SpecialName, MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void set_BotaoVisivel([In, Out] ref bool p0);
        [DispId(1745027108), SpecialName, MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool get_BotaoVisivel();
        [DispId(1745027107), SpecialName, MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void set_BotaoEnabled([In, Out] ref bool p0);
        [DispId(1745027107), SpecialName, MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool get_BotaoEnabled();
        [DispId(1745027106), SpecialName, MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void set_BotaoEliminar([In, Out] ref bool p0);
        [DispId(1745027106), SpecialName, MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool get_BotaoEliminar();
        [DispId(1745027105), SpecialName, MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void set_ContadorSingular([MarshalAs(UnmanagedType.BStr), In, Out] ref string p0);
        [DispId(1745027105), SpecialName, MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_ContadorSingular();
        [DispId(1745027104), SpecialName, MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void set_ContadorPlural([MarshalAs(UnmanagedType.BStr), In, Out] ref string p0);
        [DispId(1745027104), SpecialName, MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_ContadorPlural();
        /// <summary>
        /// Only a getter exists, so assigning ColunaCount does not compile. Both the getter and the
        /// interface member are marked with the type-library flag value 1024.
        /// </summary>
        [DispId(1745027103)]
        int ColunaCount { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027103), TypeLibFunc(1024)] get; }
        /// <summary>
        /// The count is an int, but several members below take or return 16-bit short positions:
        /// ListRemove, OrdenarColuna, ColunaOrdena, get_GetRowIndex and get_GetColumnIndex.
        /// Positions above 32767 cannot be expressed through those members.
        /// </summary>
        [DispId(1745027102)]
        int ListCount { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc(1024), DispId(1745027102)] get; }
        /// <summary>
        /// Another ref-bool setter. It is declared before its getter, and that order is part of the
        /// slot layout.
        /// </summary>
        [DispId(1745027101), SpecialName, MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void set_OrdenaPorColuna([In, Out] ref bool p0);
        [DispId(1745027101), SpecialName, MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool get_OrdenaPorColuna();
        [DispId(1745027100), SpecialName, MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void set_SelecaoPorLinha([In, Out] ref bool p0);
        [DispId(1745027100), SpecialName, MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool get_SelecaoPorLinha();
        /// <summary>
        /// A by-value bool property, so plain assignment works.
        /// </summary>
        [DispId(1745027099)]
        bool QuebraColunasImpressao { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027099)] get; [param: In] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027099)] set; }

        /// <summary>
        /// The MethodImpl and DispId attributes are listed in a different order here. Attribute
        /// order has no effect; only the order of member declarations fixes slots.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, DispId(1745027098)]
        void set_GridLines([In, Out] ref bool p0);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, DispId(1745027098)]
        bool get_GridLines();
        [DispId(1745027097), SpecialName, MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void set_CheckBox([In, Out] ref bool p0);
        [DispId(1745027097), SpecialName, MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool get_CheckBox();
        /// <summary>
        /// The int index comes first and the value last, passed by value, while get_Check takes the
        /// same int index. For example, set_Check(3, true) sends index 3 and true.
        /// </summary>
        [DispId(1745027096), SpecialName, TypeLibFunc(1024), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void set_Check([In] int iIndex, [In] bool p1);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, TypeLibFunc(1024), DispId(1745027096)]
        bool get_Check([In] int iIndex);
        /// <summary>
        /// The pattern matches Check, with an int index, but the pair has its own DispId, so the
        /// two are separate members on the COM side.
        /// </summary>
        [DispId(1745027095), SpecialName, TypeLibFunc(1024), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void set_ColunaVisivel([In] int iIndex, [In] bool p1);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, TypeLibFunc(1024), DispId(1745027095)]
        bool get_ColunaVisivel([In] int iIndex);
        [DispId(1745027094), SpecialName, MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void set_ColunaPodeOrdenar([In] int iIndex, [In] bool p1);
        [DispId(1745027094), SpecialName, MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool get_ColunaPodeOrdenar([In] int iIndex);
        /// <summary>
        /// The array is passed by reference; the caller sees any replacement array the callee
        /// returns.
        /// </summary>
        [DispId(1610809407), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void CheckList([In, Out] ref Array sLista);
        /// <summary>
        /// A BSTR passed by reference, like the setters above: the caller's variable may be
        /// overwritten on return.
        /// </summary>
        [DispId(1745027093), SpecialName, MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void set_InfoStatus([MarshalAs(UnmanagedType.BStr), In, Out] ref string p0);
        [DispId(1745027093), SpecialName, MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_InfoStatus();
        [DispId(1745027092), SpecialName, MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void set_StatusBarVisible([In, Out] ref bool p0);
        [DispId(1745027092), SpecialName, MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool get_StatusBarVisible();
        /// <summary>
        /// The setter takes an int by reference, so the caller needs a variable and may find it
        /// changed after the call.
        /// </summary>
        [DispId(1745027091), SpecialName, TypeLibFunc(1024), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void set_ItemSelecionado([In, Out] ref int p0);
        [DispId(1745027091), SpecialName, MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc(1024)]
        int get_ItemSelecionado();
        /// <summary>
        /// iColuna is optional with default 1, so a C# call that leaves it out sends column 1, not
        /// 0. Example: get_ListItemTag(4) sends 4 and 1. The value p2 follows the optional column
        /// and is a VARIANT, so the setter must pass all three arguments positionally unless named
        /// arguments are used, as in set_ListItemTag(4, p2: x).
        /// </summary>
        [DispId(1745027090), SpecialName, MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void set_ListItemTag([In] int iLinha, [In, Optional, DefaultParameterValue((short) 1)] short iColuna, [MarshalAs(UnmanagedType.Struct), In] object p2);
        [DispId(1745027090), SpecialName, MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object get_ListItemTag([In] int iLinha, [In, Optional, DefaultParameterValue((short) 1)] short iColuna);
        /// <summary>
        /// Same shape as ListItemTag, but the cell content is a BSTR rather than a VARIANT. The
        /// column again defaults to 1.
        /// </summary>
        [DispId(1745027089), SpecialName, TypeLibFunc(1024), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void set_ListItem([In] int iLinha, [In, Optional, DefaultParameterValue((short) 1)] short iColuna, [MarshalAs(UnmanagedType.BStr), In] string p2);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, TypeLibFunc(1024), DispId(1745027089)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_ListItem([In] int iLinha, [In, Optional, DefaultParameterValue((short) 1)] short iColuna);
        /// <summary>
        /// The optional column is the first parameter here. The getter can be called with no
        /// arguments and then sends column 1, but a positional call to the setter must still give
        /// the column before the value.
        /// </summary>
        [DispId(1745027088), SpecialName, MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc(1024)]
        void set_ListSelected([In, Optional, DefaultParameterValue((short) 1)] short iColuna, [MarshalAs(UnmanagedType.BStr), In] string p1);
        [DispId(1745027088), SpecialName, MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc(1024)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_ListSelected([In, Optional, DefaultParameterValue((short) 1)] short iColuna);
        /// <summary>
        /// Both the index and the column are VARIANTs. The runtime wraps whatever the caller passes
        /// in the matching VARIANT type: an int becomes VT_I4 and a string becomes VT_BSTR. How the
        /// callee reads each type is up to the callee.
        /// </summary>
        [DispId(1745027087), SpecialName, MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_ItemPorColuna([In, MarshalAs(UnmanagedType.Struct)] object vIndex, [In, MarshalAs(UnmanagedType.Struct)] object vColuna);
        [DispId(1745027087), SpecialName, MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void set_ItemPorColuna([In, MarshalAs(UnmanagedType.Struct)] object vIndex, [MarshalAs(UnmanagedType.Struct), In] object vColuna, [MarshalAs(UnmanagedType.BStr), In] string p2);
        /// <summary>
        /// The column is a VARIANT, as in ItemPorColuna. The getter returns the value as a BSTR.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, DispId(1745027086)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_SelectedByColumn([In, MarshalAs(UnmanagedType.Struct)] object vColuna);
        [DispId(1745027086), SpecialName, MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void set_SelectedByColumn([MarshalAs(UnmanagedType.Struct), In] object vColuna, [MarshalAs(UnmanagedType.BStr), In] string p1);
        /// <summary>
        /// OLE_COLOR is carried as a 32-bit unsigned integer. ComAliasName only records the alias
        /// for the type library and adds no conversion.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, DispId(1745027085)]
        [return: ComAliasName("stdole.OLE_COLOR")]
        uint get_BackColor();
        /// <summary>
        /// The color goes in by reference, so a constant must first be stored in a uint variable
        /// before it can be passed with ref.
        /// </summary>
        [DispId(1745027085), SpecialName, MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void set_BackColor([In, Out, ComAliasName("stdole.OLE_COLOR")] ref uint p0);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, DispId(1745027084)]
        [return: ComAliasName("stdole.OLE_COLOR")]
        uint get_ForeColor();
        [DispId(1745027084), SpecialName, MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void set_ForeColor([In, Out, ComAliasName("stdole.OLE_COLOR")] ref uint p0);
        /// <summary>
        /// Read and written as a COM interface pointer typed stdole.StdFont rather than as a
        /// managed font type.
        /// </summary>
        [DispId(1745027083)]
        stdole.StdFont Font { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027083)] [return: MarshalAs(UnmanagedType.Interface)] get; [param: In, MarshalAs(UnmanagedType.Interface)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027083)] set; }

        /// <summary>
        /// iIndex is an Int16, so it accepts -32768 to 32767. Narrowing an int position with an
        /// unchecked cast wraps around: (short)40000 gives -25536, which would be sent as a
        /// negative index.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809408)]
        void ListRemove([In] short iIndex);
        [DispId(1610809409), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void AtualizaStatus();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809410)]
        void AtualizaColunas();
        /// <summary>
        /// Both parameters are by reference. iIndice is an optional ref short with default 0. C#
        /// lets callers leave out a ref argument only because this is a ComImport interface, and in
        /// that case it passes a temporary holding 0 and discards any value written back.
        /// </summary>
        [DispId(1610809411), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void AdicionaItens([In, Out] ref Array sElementos, [Optional, DefaultParameterValue((short) 0), In, Out] ref short iIndice);
        /// <summary>
        /// The row index goes by value as an int, and the array by reference. The bool return is
        /// separate from any failure HRESULT, which surfaces as an exception.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809412)]
        bool AlteraItens([In] int iIndex, [In, Out] ref Array sElementos);
        /// <summary>
        /// The first six parameters are VARIANTs. iInd defaults to the short -1, which is sent as a
        /// VT_I2 VARIANT. sKey through sTAG have no default, so leaving them out passes
        /// Type.Missing, which the callee receives as a VARIANT marked as a missing parameter.
        /// bVisivel and bPodeOrdenar are optional ref bools that default to true, so
        /// ColunaAdiciona() sends -1, five missing values, true and true.
        /// </summary>
        [DispId(1610809413), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void ColunaAdiciona([MarshalAs(UnmanagedType.Struct), Optional, DefaultParameterValue((short) (-1)), In] object iInd, [Optional, In, MarshalAs(UnmanagedType.Struct)] object sKey, [Optional, In, MarshalAs(UnmanagedType.Struct)] object sText, [Optional, In, MarshalAs(UnmanagedType.Struct)] object iWidth, [Optional, In, MarshalAs(UnmanagedType.Struct)] object iAlign, [MarshalAs(UnmanagedType.Struct), In, Optional] object sTAG, [Optional, DefaultParameterValue(true), In, Out] ref bool bVisivel, [In, Out, Optional, DefaultParameterValue(true)] ref bool bPodeOrdenar);
        /// <summary>
        /// Same shape as ColunaAdiciona, except that iInd is required and bVisivel is passed by
        /// value while bPodeOrdenar stays by reference. Only the last flag can be written back.
        /// Changing whether a parameter is ref changes the native signature, so this asymmetry must
        /// be kept as it is.
        /// </summary>
        [DispId(1610809414), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void ColunaAltera([MarshalAs(UnmanagedType.Struct), In] object iInd, [Optional, In, MarshalAs(UnmanagedType.Struct)] object sKey, [Optional, MarshalAs(UnmanagedType.Struct), In] object sText, [Optional, In, MarshalAs(UnmanagedType.Struct)] object iWidth, [Optional, In, MarshalAs(UnmanagedType.Struct)] object iAlign, [Optional, In, MarshalAs(UnmanagedType.Struct)] object sTAG, [Optional, DefaultParameterValue(true), In] bool bVisivel, [In, Optional, DefaultParameterValue(true), Out] ref bool bPodeOrdenar);
        /// <summary>
        /// Results come back through the by-reference VARIANTs. Pass object variables and read them
        /// after the call; a null variable goes in as an empty VARIANT. bVisivel has no declared
        /// default, so leaving it out passes false, whereas bPodeOrdenar defaults to true.
        /// </summary>
        [DispId(1610809415), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void ColunaInfo([MarshalAs(UnmanagedType.Struct), In] object iInd, [In, Out, Optional, MarshalAs(UnmanagedType.Struct)] ref object sKey, [Optional, MarshalAs(UnmanagedType.Struct), In, Out] ref object sText, [In, Out, Optional, MarshalAs(UnmanagedType.Struct)] ref object iWidth, [Optional, In, Out, MarshalAs(UnmanagedType.Struct)] ref object iAlign, [Optional, In, Out, MarshalAs(UnmanagedType.Struct)] ref object sTAG, [Optional, In, Out] ref bool bVisivel, [Out, Optional, DefaultParameterValue(true), In] ref bool bPodeOrdenar);
        /// <summary>
        /// bAscendente is an optional by-reference VARIANT with no default, so leaving it out sends
        /// Type.Missing as a missing-parameter VARIANT.
        /// </summary>
        [DispId(1610809416), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void OrdenarColuna([In] short iIndex, [Optional, In, Out, MarshalAs(UnmanagedType.Struct)] ref object bAscendente);
        [DispId(1610809417), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void ColunaOrdena([In] short iIndex);
        /// <summary>
        /// The column is identified by a VARIANT, so either a number or a string can be passed. The
        /// runtime wraps it by its managed type.
        /// </summary>
        [DispId(1610809418), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void ColunaRemove([MarshalAs(UnmanagedType.Struct), In] object iInd);
        /// <summary>
        /// The optional ref bool has no declared default, so ListClear() sends false in a
        /// temporary. Pass a variable to see any value the callee writes back.
        /// </summary>
        [DispId(1610809419), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void ListClear([Out, In, Optional] ref bool bBotaoEnabled);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809433)]
        void CopiarComotexto();
        [DispId(1610809434), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void CopiarComoPlanilha();
        /// <summary>
        /// The print-button pair follows the ref-bool setter pattern: the setter comes first in
        /// slot order and needs a variable.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, DispId(1745027082)]
        void set_BotaoImprimirVisivel([In, Out] ref bool p0);
        [DispId(1745027082), SpecialName, MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool get_BotaoImprimirVisivel();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, DispId(1745027081)]
        void set_BotaoImprimirEnabled([In, Out] ref bool p0);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, DispId(1745027081)]
        bool get_BotaoImprimirEnabled();
        /// <summary>
        /// The int is passed by reference, so the setter cannot take a literal and the caller's
        /// variable may be changed by the call.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, DispId(1745027080)]
        void set_NumeroMaximoLinhas([In, Out] ref int p0);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, DispId(1745027080)]
        int get_NumeroMaximoLinhas();
        /// <summary>
        /// Geral is a by-reference IDispatch. After the call, the caller's variable may refer to a
        /// different object.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809450)]
        void SetaClasseGeral([MarshalAs(UnmanagedType.IDispatch), In, Out] ref object Geral);
        [DispId(1610809451), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SetaFimDeConsulta();
        [DispId(1745027079), SpecialName, MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void set_CabecalhoImpressao([MarshalAs(UnmanagedType.BStr), In, Out] ref string p0);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, DispId(1745027079)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_CabecalhoImpressao();
        [DispId(1745027078), SpecialName, MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void set_CabecalhoCriterio([MarshalAs(UnmanagedType.BStr), In, Out] ref string p0);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, DispId(1745027078)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_CabecalhoCriterio();
        /// <summary>
        /// A 16-bit value in both directions, passed by reference in the setter, so values above
        /// 32767 cannot be represented.
        /// </summary>
        [DispId(1745027077), SpecialName, MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void set_CaracteresPorLinha([In, Out] ref short p0);
        [DispId(1745027077), SpecialName, MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        short get_CaracteresPorLinha();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809452)]
        void BotaoImprimir();
        /// <summary>
        /// The enum is passed by reference, so the setter needs an enumSaidaImpressao variable.
        /// </summary>
        [DispId(1745027076), SpecialName, MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void set_SaidaImpressao([In, Out] ref enumSaidaImpressao p0);
        [DispId(1745027076), SpecialName, MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        enumSaidaImpressao get_SaidaImpressao();
        /// <summary>
        /// Takes an int index, unlike ListRemove, which takes a short, so indices above 32767 can
        /// be passed here.
        /// </summary>
        [DispId(1610809455), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void PosicionaListaNoItem([In] int iIndex);
        [DispId(1610809456), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void PosicionaListaNoItemSelecionado();
        [DispId(1745027075)]
        bool Enabled { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027075)] get; [param: In] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027075)] set; }

        /// <summary>
        /// The cell color is addressed by an int row and a short column, and neither is optional,
        /// unlike ListItem, where the column defaults to 1.
        /// </summary>
        [DispId(1745027074), SpecialName, MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: ComAliasName("stdole.OLE_COLOR")]
        uint get_ListItemForeColor([In] int iLinha, [In] short iColuna);
        [DispId(1745027074), SpecialName, MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void set_ListItemForeColor([In] int iLinha, [In] short iColuna, [ComAliasName("stdole.OLE_COLOR"), In] uint p2);
        /// <summary>
        /// The color is passed by value here, unlike set_ForeColor, which needs a variable.
        /// </summary>
        [DispId(1610809457), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SetForeColorLinha([In] int iLinha, [ComAliasName("stdole.OLE_COLOR"), In] uint vColor);
        /// <summary>
        /// Addressed by an int row and a short column, with no defaults. The setter takes the bool
        /// last and by value.
        /// </summary>
        [DispId(1745027073), SpecialName, MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool get_ListItemBold([In] int iLinha, [In] short iColuna);
        [DispId(1745027073), SpecialName, MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void set_ListItemBold([In] int iLinha, [In] short iColuna, [In] bool p2);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809458)]
        void SetBoldLinha([In] int iLinha, [In] bool bValor);
        /// <summary>
        /// An enum-typed property with a by-value setter, so plain assignment works.
        /// </summary>
        [DispId(1745027072)]
        enumBotoesMovimentoItens BotoesMovimentoItens { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027072)] get; [param: In] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027072)] set; }

        [DispId(1610809461), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void EscondeJanelaProcuraLista();
        /// <summary>
        /// vKey is a VARIANT, so a string or a number can be passed. The callee decides how each
        /// type is matched.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809462)]
        void SetaIcone([In] int iLinha, [In] short iColuna, [MarshalAs(UnmanagedType.Struct), In] object vKey);
        [DispId(1610809463), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SetaIconePreDefinido([In] int iLinha, [In] short iColuna, [In] enumIconesPreDefinidosPRList iIcone);
        /// <summary>
        /// When omitted, the optional parameters default to column 0, false for both bool flags and
        /// a starting item of 0, so SelecionarItem("abc") sends "abc" as a VT_BSTR VARIANT followed
        /// by 0, false, false and 0. The column default is 0 here but 1 in ListItem, ListSelected
        /// and get_Item, so leaving out the column does not address the same column across these
        /// members.
        /// </summary>
        [DispId(1610809464), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        int SelecionarItem([In, MarshalAs(UnmanagedType.Struct)] object vProcurarConteudo, [Optional, In, DefaultParameterValue((short) 0)] short iColuna, [In, Optional, DefaultParameterValue(false)] bool bDiferenciarMaiuscMinusc, [In, Optional, DefaultParameterValue(false)] bool bProcurarConteudoInteiro, [Optional, In, DefaultParameterValue(0)] int iApartirItem);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809465)]
        void ListaItensMenuImmediate();
        /// <summary>
        /// Read-only. It returns an IDispatch wrapper typed as object.
        /// </summary>
        [DispId(1745027194)]
        object pMenuLista { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027194)] [return: MarshalAs(UnmanagedType.IDispatch)] get; }
        [DispId(1745027197), SpecialName, MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_ColunaHistorico([In] int iIndex);
        [DispId(1745027197), SpecialName, MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void set_ColunaHistorico([In] int iIndex, [In, MarshalAs(UnmanagedType.BStr)] string p1);
        /// <summary>
        /// The window handle comes back as a VARIANT mapped to a boxed object, not as an IntPtr.
        /// Unboxing needs the exact boxed type, so converting with Convert.ToInt64 avoids an
        /// InvalidCastException when the boxed type is not the one expected.
        /// </summary>
        [DispId(1745027201)]
        object hWnd { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027201)] [return: MarshalAs(UnmanagedType.Struct)] get; }
        /// <summary>
        /// Here the getter precedes the setter, and the setter takes the short by reference.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, DispId(1745027200)]
        short get_MousePointer();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, DispId(1745027200)]
        void set_MousePointer([In, Out] ref short p0);
        [DispId(1745027204), SpecialName, MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool get_ItemMenuChecked([MarshalAs(UnmanagedType.BStr), In] string sToolName);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, DispId(1745027204)]
        void set_ItemMenuChecked([MarshalAs(UnmanagedType.BStr), In] string sToolName, [In] bool p1);
        /// <summary>
        /// Both coordinates are single-precision floats, and the result is an int.
        /// </summary>
        [DispId(1610809515), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        int HitTest([In] float x, [In] float Y);
        /// <summary>
        /// oObjImpressao is a by-reference IDispatch, so the caller's variable may receive an
        /// object from the callee. bSomenteSelecionados is sent as false when it is left out.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809553)]
        bool ObterImpressao([MarshalAs(UnmanagedType.IDispatch), In, Out] ref object oObjImpressao, [In, Optional, DefaultParameterValue(false)] bool bSomenteSelecionados);
        /// <summary>
        /// The search text is a BSTR here rather than a VARIANT. The column defaults to 0 and both
        /// flags to false.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809600)]
        int SelecionarAgrupando([In, MarshalAs(UnmanagedType.BStr)] string sTexto, [Optional, DefaultParameterValue((short) 0), In] short iColuna, [In, DefaultParameterValue(false), Optional] bool bDifMaiuscMinusc, [Optional, In, DefaultParameterValue(false)] bool bPalavraInteira);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809614)]
        void SelecionarByKey([In, MarshalAs(UnmanagedType.Struct)] object Index);
        /// <summary>
        /// Index is a VARIANT, so a number or a string can be passed. The optional column defaults
        /// to 1.
        /// </summary>
        [DispId(1745027337), SpecialName, MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_Item([In, MarshalAs(UnmanagedType.Struct)] object Index, [Optional, DefaultParameterValue((short) 1), In] short iColuna);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809615)]
        void ListRemoveSelecionados();
        /// <summary>
        /// aChaves is an optional by-reference VARIANT; leaving it out sends Type.Missing. iIndice
        /// defaults to 0 but is passed by value here, unlike in AdicionaItens, so nothing is
        /// written back through it.
        /// </summary>
        [DispId(1610809616), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void AdicionaItens2([In, Out] ref Array aElementos, [Optional, In, MarshalAs(UnmanagedType.Struct), Out] ref object aChaves, [In, Optional, DefaultParameterValue((short) 0)] short iIndice);
        /// <summary>
        /// Takes a BSTR and returns a 16-bit column index.
        /// </summary>
        [DispId(1745027336), SpecialName, MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        short get_GetColumnIndex([MarshalAs(UnmanagedType.BStr), In] string sColuna);
        /// <summary>
        /// The SAFEARRAY element type is VT_RECORD of PrItemMenuListaEx, which is a different
        /// record from the PrItemMenuLista used by SetaMenuPersonalizado, so arrays for the two
        /// methods are not interchangeable.
        /// </summary>
        [DispId(1610809626), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SetaMenuPersonalizadoEx([MarshalAs(UnmanagedType.SafeArray, SafeArraySubType=VarEnum.VT_RECORD, SafeArrayUserDefinedSubType=typeof(PrItemMenuListaEx)), In, Out] ref Array vMenu);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809669)]
        void AjustaTamanhoColunas();
        [DispId(1745027405)]
        bool ShowInfoMouse { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027405)] get; [param: In] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027405)] set; }

        /// <summary>
        /// Adds a fifth bool after the parameters of SelecionarAgrupando. All of the optional
        /// values default to 0 or false.
        /// </summary>
        [DispId(1610809726), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        int SelecionarAgrupando2([In, MarshalAs(UnmanagedType.BStr)] string sTexto, [Optional, DefaultParameterValue((short) 0), In] short iColuna, [Optional, DefaultParameterValue(false), In] bool bDifMaiuscMinusc, [DefaultParameterValue(false), In, Optional] bool bPalavraInteira, [Optional, In, DefaultParameterValue(false)] bool bConsideraAcentos);
        /// <summary>
        /// Returns a VARIANT rather than an int, so callers must check the boxed type. The starting
        /// item moves to the last position after a new bool, so positional calls written for
        /// SelecionarItem do not carry over: there the fifth argument is the int start, while here
        /// it is a bool.
        /// </summary>
        [DispId(1610809727), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object SelecionarItem2([In, MarshalAs(UnmanagedType.Struct)] object vProcurarConteudo, [DefaultParameterValue((short) 0), Optional, In] short iColuna, [DefaultParameterValue(false), Optional, In] bool bDiferenciarMaiuscMinusc, [DefaultParameterValue(false), In, Optional] bool bProcurarConteudoInteiro, [Optional, DefaultParameterValue(false), In] bool bConsideraAcentos, [DefaultParameterValue(0), In, Optional] int iApartirItem);
        [DispId(1745027468)]
        bool BarraCriteriosAtiva { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027468)] get; [param: In] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027468)] set; }

        [DispId(1745027467)]
        bool BarraCriteriosAutoOcultar { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027467)] get; [param: In] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027467)] set; }

        /// <summary>
        /// Single-precision float, read and written by value.
        /// </summary>
        [DispId(1745027466)]
        float BarraCriteriosAltura { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027466)] get; [param: In] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027466)] set; }

        /// <summary>
        /// A string property marshaled as a BSTR both ways, with by-value assignment.
        /// </summary>
        [DispId(1745027465)]
        string BarraCriteriosInfoMsg { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027465), TypeLibFunc(1024)] [return: MarshalAs(UnmanagedType.BStr)] get; [param: In, MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc(1024), DispId(1745027465)] set; }

        [DispId(1745027464)]
        bool AncorarAoForm { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027464)] get; [param: In] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027464)] set; }

        /// <summary>
        /// Both vKey and bPreDefinido are by reference, and the results come back through them.
        /// Pass variables and read them after the call.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809796)]
        void PegaIcone([In] int iLinha, [In] short iColuna, [Out, MarshalAs(UnmanagedType.Struct), In] ref object vKey, [In, Out] ref bool bPreDefinido);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809865)]
        void ExecutaBotaoLocalizar();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809866)]
        void EscondeBarraCriterios();
        /// <summary>
        /// oItens is a VARIANT passed by value, so any object or array can be sent, but nothing is
        /// returned through it.
        /// </summary>
        [DispId(1610809877), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SetaMenuPersonalizadoEx2([In, MarshalAs(UnmanagedType.Struct)] object oItens);
        /// <summary>
        /// oControle is a by-reference IDispatch and the bool is by value, so only the control
        /// variable can change on return.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809940)]
        void SubstituiListView([MarshalAs(UnmanagedType.IDispatch), In, Out] ref object oControle, [In] bool bEscondeListView);
        [DispId(1745027678)]
        bool BarraCriteriosSemLocalizar { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027678)] get; [param: In] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027678)] set; }

        [DispId(1745027677)]
        bool BotoesLaterais { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027677)] get; [param: In] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027677)] set; }

        /// <summary>
        /// The returned interface pointer is wrapped in a runtime callable wrapper typed as
        /// CItemMenuLista, keyed by the BSTR tool name.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, DispId(1745027688)]
        [return: MarshalAs(UnmanagedType.Interface)]
        CItemMenuLista get_pItemMenu([MarshalAs(UnmanagedType.BStr), In] string sToolName);
        /// <summary>
        /// An enum property with a by-value setter.
        /// </summary>
        [DispId(1745027687)]
        PrCtrlBorderStyle BarraCriteriosBorderStyle { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027687)] get; [param: In] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027687)] set; }

        [DispId(1745027697)]
        bool ColumnHeadersVisible { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027697)] get; [param: In] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027697)] set; }

        [DispId(1745027706)]
        bool BotoesFecharAjuda { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027706)] get; [param: In] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027706)] set; }

        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610810052)]
        void AlteraTituloBotaoFechar([MarshalAs(UnmanagedType.BStr), In] string sTitulo);
        /// <summary>
        /// The getter returns IDispatch typed as object. The setter below takes its object by
        /// reference, so assigning needs a variable.
        /// </summary>
        [DispId(1745027789), SpecialName, MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        object get_BarraCriteriosSSTab();
        [DispId(1745027789), SpecialName, MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void set_BarraCriteriosSSTab([MarshalAs(UnmanagedType.IDispatch), In, Out] ref object p0);
        [DispId(1610810098), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void HabilitaFmTabs();
        /// <summary>
        /// A method returning bool directly rather than a property, so it takes a call with
        /// parentheses.
        /// </summary>
        [DispId(1610810174), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool OrdenacaoAtualCrescente();
        /// <summary>
        /// aChaves and aIcones are optional by-reference VARIANTs that become Type.Missing when
        /// left out. iIndice is a by-value short that defaults to 0.
        /// </summary>
        [DispId(1610810191), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void AdicionaItens3([In, Out] ref Array aElementos, [In, MarshalAs(UnmanagedType.Struct), Out, Optional] ref object aChaves, [MarshalAs(UnmanagedType.Struct), In, Out, Optional] ref object aIcones, [Optional, DefaultParameterValue((short) 0), In] short iIndice);
        /// <summary>
        /// The optional ref bool defaults to false, so MenuCopiarPlanilha() sends false in a
        /// temporary.
        /// </summary>
        [DispId(1610810229), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void MenuCopiarPlanilha([In, Out, Optional, DefaultParameterValue(false)] ref bool bAcionaExcel);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610810312)]
        void Finaliza();
        /// <summary>
        /// Takes the value to look up as a BSTR and an optional column that defaults to 1, and
        /// returns a 16-bit row index, which cannot exceed 32767.
        /// </summary>
        [DispId(1745028049), SpecialName, MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        short get_GetRowIndex([In, MarshalAs(UnmanagedType.BStr)] string sValor, [In, Optional, DefaultParameterValue((short) 1)] short iColuna);
        /// <summary>
        /// Getter before setter; the setter takes its bool by reference.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, DispId(1745028058)]
        bool get_ForcarBotoesItensMenu();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, DispId(1745028058)]
        void set_ForcarBotoesItensMenu([In, Out] ref bool p0);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610810421)]
        void AtualizaResize();
        /// <summary>
        /// A by-value bool property, so plain assignment works.
        /// </summary>
        [DispId(1745028150)]
        bool TotalizacaoAtiva { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745028150)] get; [param: In] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745028150)] set; }

        /// <summary>
        /// The last declared member. Any member added later must go after it so that existing slots
        /// stay in place.
        /// </summary>
        [DispId(1745028151)]
        bool Dialogo { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745028151)] get; [param: In] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745028151)] set; }
    }
}
