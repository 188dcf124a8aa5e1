/*
 * Declares a COM-imported dual interface, prList___v22, through which managed code calls an
 * unmanaged object. Nothing implements it in managed code: a COM object cast to this type receives
 * every call, and the runtime marshals the arguments both ways. Each member carries a DispId used
 * by late-bound IDispatch callers. The declaration order fixes the vtable slots used by
 * early-bound callers. COM properties whose setter takes its value by reference, or that take
 * index arguments, appear as separate get_ and set_ methods that share one DispId.
 */
namespace EvraRia {
    using System;
    using System.Runtime.InteropServices;
    
    
    /// <summary>
    /// TypeLibTypeAttribute 16 is the TypeLibTypeFlags.FHidden flag. ComImport together with the
    /// Guid tells the runtime that this interface's IID is that GUID, which it uses when a COM
    /// object is cast to the interface. No InterfaceType attribute is given, so the interface is
    /// treated as dual. For that reason both the DispIds and the vtable order matter: inserting,
    /// removing or reordering any member moves every later slot, and early-bound calls then reach a
    /// different function on the COM side.
    /// </summary>
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(16)))]
    [System.Runtime.InteropServices.GuidAttribute("85B56363-F69F-4F81-B9ED-FFFDE63B6335")]
    [System.Runtime.InteropServices.ComImportAttribute()]
    public interface prList___v22
    {
        
        // Métodos
        [System.Runtime.InteropServices.DispIdAttribute(1073938432)]
        bool CancelaImpressao { get; set; }
        
        /// <summary>
        /// DispId -552 is the standard DISPID_ABOUTBOX identifier that containers use to call a
        /// control's About command. Late-bound callers find the method by this value, so it has to
        /// stay unchanged.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(-552)]
        void About();
        
        /// <summary>
        /// Takes no arguments and returns nothing, so the COM object alone decides what happens on
        /// the call.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809395)]
        void Refresh();
        
        /// <summary>
        /// This getter and the setter that follows share DispId 1745027121 and form one COM
        /// property. They are written as two methods because the setter receives its value by
        /// reference, which a C# property setter cannot express. The getter comes first, so it
        /// takes the earlier vtable slot.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027121)]
        bool get_PodeCopiar();
        
        /// <summary>
        /// The value is [In][Out] by ref, so the COM side can write back into the caller's
        /// variable. For ComImport interfaces the C# compiler also accepts the argument without
        /// ref. In that case it passes a temporary, and whatever is written back is lost.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027121)]
        void set_PodeCopiar([In()] [Out()] ref bool p0);
        
        /// <summary>
        /// A plain C# property maps to a by-value COM property get/put pair under a single DispId,
        /// unlike the get_/set_ pairs above and below.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027120)]
        bool MultiSelect { get; set; }
        
        /// <summary>
        /// Marshaled as the underlying integer of the PrTipoMenuLista enum. C# does not limit the
        /// value to the enum's named members, so a cast integer passes through unchecked.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027119)]
        PrTipoMenuLista TipoMenu { get; set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(1745027118)]
        PrTipoMenuLista TipoMenuComPersonalizado { get; set; }
        
        /// <summary>
        /// IndexerName makes this C# indexer appear as the COM property ItemMenuCaption instead of
        /// the default Item. A call such as obj["name"] reads or writes the value for that tool
        /// name, which is sent as a BSTR.
        /// </summary>
        [System.Runtime.CompilerServices.IndexerName("ItemMenuCaption")]
        [System.Runtime.InteropServices.DispIdAttribute(1745027116)]
        string this[[In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sToolName] { get; set; }
        
        /// <summary>
        /// TypeLibFuncAttribute 1024 is TypeLibFuncFlags.FNonBrowsable, which hides the member from
        /// property browsers without changing how it is called. Like the other keyed setters here,
        /// set_ItemMenuEnabled takes the key first and the new value last, both by value, following
        /// COM's rule that a put's value comes after its index arguments.
        /// </summary>
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(1024)))]
        [System.Runtime.InteropServices.DispIdAttribute(1745027115)]
        bool get_ItemMenuEnabled([In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sToolName);
        
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(1024)))]
        [System.Runtime.InteropServices.DispIdAttribute(1745027115)]
        void set_ItemMenuEnabled([In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sToolName, [In()] bool p1);
        
        /// <summary>
        /// Same keyed get/put shape as ItemMenuEnabled under its own DispId, but without the
        /// non-browsable flag, so type library browsers list it.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027114)]
        bool get_ItemMenuSemPermissao([In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sToolName);
        
        [System.Runtime.InteropServices.DispIdAttribute(1745027114)]
        void set_ItemMenuSemPermissao([In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sToolName, [In()] bool p1);
        
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(1024)))]
        [System.Runtime.InteropServices.DispIdAttribute(1745027113)]
        bool get_ItemMenuVisible([In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sToolName);
        
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(1024)))]
        [System.Runtime.InteropServices.DispIdAttribute(1745027113)]
        void set_ItemMenuVisible([In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sToolName, [In()] bool p1);
        
        /// <summary>
        /// Marshaled as a raw IDispatch pointer in both directions. Any automation object can
        /// therefore be assigned, and the interface does not narrow its type.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027112)]
        object SmallIcons { [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)] get; [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)] set; }
        
        /// <summary>
        /// oBand is a by-ref IDispatch, so the COM side may replace the object that the caller's
        /// variable refers to.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809396)]
        void SetaMenuPersonalizadoPorBand([In()] [Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object oBand);
        
        /// <summary>
        /// No MarshalAs is given here, so the element type is not fixed by this declaration. The
        /// next method is different: it pins the element type to a record struct.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809397)]
        void SetaMenuPersonalizadoPorArray([In()] [Out()] ref System.Array vMenu);
        
        /// <summary>
        /// SafeArray with VT_RECORD and a user-defined subtype of PrItemMenuLista makes the
        /// marshaler send a SAFEARRAY of records laid out like that struct. The managed array must
        /// hold PrItemMenuLista values. Any change to the struct's fields or their order changes
        /// the record layout that the COM side reads.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809398)]
        void SetaMenuPersonalizado([In()] [Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.SafeArray, SafeArraySubType=System.Runtime.InteropServices.VarEnum.VT_RECORD, SafeArrayUserDefinedSubType=typeof(EvraRia.PrItemMenuLista))] ref System.Array vMenu);
        
        /// <summary>
        /// Only oMenuAplicacao is by ref and can be written back. sCaption is an input-only BSTR.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809401)]
        void AdicionaMenuNaAplicacao([In()] [Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object oMenuAplicacao, [In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sCaption);
        
        /// <summary>
        /// This method and MostraMenuNaAplicacao take no arguments. Which menu they act on is
        /// decided by state held inside the COM object, not by anything passed here.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809402)]
        void EscondeMenuNaAplicacao();
        
        [System.Runtime.InteropServices.DispIdAttribute(1610809403)]
        void MostraMenuNaAplicacao();
        
        /// <summary>
        /// Both counting methods return a 32-bit int computed by the COM object. They take no
        /// arguments, so they report that object's current state at the moment of the call.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809404)]
        int ContaItensChecados();
        
        [System.Runtime.InteropServices.DispIdAttribute(1610809405)]
        int ContaItensSelecionados();
        
        /// <summary>
        /// The bool result and the array written back through iIndices are separate outputs.
        /// Because the array is by ref, the COM side can hand back a different array, with a
        /// different length, than the one passed in. Callers should therefore read the variable
        /// after the call instead of a reference kept from before it.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809406)]
        bool RetornaIndicesSelecionados([In()] [Out()] ref System.Array iIndices);
        
        [System.Runtime.InteropServices.DispIdAttribute(1745027111)]
        bool NaoSelecionar { get; set; }
        
        /// <summary>
        /// Here the setter is declared before the getter, the reverse of the PodeCopiar pair.
        /// Vtable slots follow declaration order, so each pair has to keep exactly the order shown,
        /// even where neighbouring pairs differ.
        /// </summary>
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(1024)))]
        [System.Runtime.InteropServices.DispIdAttribute(1745027110)]
        void set_EnabledAtualizaStatus([In()] [Out()] ref bool p0);
        
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(1024)))]
        [System.Runtime.InteropServices.DispIdAttribute(1745027110)]
        bool get_EnabledAtualizaStatus();
        
        /// <summary>
        /// A by-ref BSTR: the string is copied out to the COM side and back again, so the caller's
        /// string variable can be reassigned by the call.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027109)]
        void set_BotaoCaption([In()] [Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string p0);
        
        [System.Runtime.InteropServices.DispIdAttribute(1745027109)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string get_BotaoCaption();
        
        [System.Runtime.InteropServices.DispIdAttribute(1745027108)]
        void set_BotaoVisivel([In()] [Out()] ref bool p0);
        
        [System.Runtime.InteropServices.DispIdAttribute(1745027108)]
        bool get_BotaoVisivel();
        
        /// <summary>
        /// The Botao* and Contador* setters all follow the same pattern: the value goes in by
        /// reference and the getter is declared second, so each pair occupies two adjacent vtable
        /// slots in setter-then-getter order.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027107)]
        void set_BotaoEnabled([In()] [Out()] ref bool p0);
        
        [System.Runtime.InteropServices.DispIdAttribute(1745027107)]
        bool get_BotaoEnabled();
        
        [System.Runtime.InteropServices.DispIdAttribute(1745027106)]
        void set_BotaoEliminar([In()] [Out()] ref bool p0);
        
        [System.Runtime.InteropServices.DispIdAttribute(1745027106)]
        bool get_BotaoEliminar();
        
        [System.Runtime.InteropServices.DispIdAttribute(1745027105)]
        void set_ContadorSingular([In()] [Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string p0);
        
        [System.Runtime.InteropServices.DispIdAttribute(1745027105)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string get_ContadorSingular();
        
        [System.Runtime.InteropServices.DispIdAttribute(1745027104)]
        void set_ContadorPlural([In()] [Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string p0);
        
        [System.Runtime.InteropServices.DispIdAttribute(1745027104)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string get_ContadorPlural();
        
        /// <summary>
        /// Read-only, with no setter slot. The non-browsable flag sits on the get accessor rather
        /// than on the property itself.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027103)]
        int ColunaCount { [System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(1024)))] get; }
        
        /// <summary>
        /// Read-only 32-bit count. Compare ListRemove further down, whose index is only 16 bits
        /// wide, so counts above 32767 can outrun that method's range.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027102)]
        int ListCount { [System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(1024)))] get; }
        
        [System.Runtime.InteropServices.DispIdAttribute(1745027101)]
        void set_OrdenaPorColuna([In()] [Out()] ref bool p0);
        
        [System.Runtime.InteropServices.DispIdAttribute(1745027101)]
        bool get_OrdenaPorColuna();
        
        [System.Runtime.InteropServices.DispIdAttribute(1745027100)]
        void set_SelecaoPorLinha([In()] [Out()] ref bool p0);
        
        [System.Runtime.InteropServices.DispIdAttribute(1745027100)]
        bool get_SelecaoPorLinha();
        
        [System.Runtime.InteropServices.DispIdAttribute(1745027099)]
        bool QuebraColunasImpressao { get; set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(1745027098)]
        void set_GridLines([In()] [Out()] ref bool p0);
        
        [System.Runtime.InteropServices.DispIdAttribute(1745027098)]
        bool get_GridLines();
        
        [System.Runtime.InteropServices.DispIdAttribute(1745027097)]
        void set_CheckBox([In()] [Out()] ref bool p0);
        
        [System.Runtime.InteropServices.DispIdAttribute(1745027097)]
        bool get_CheckBox();
        
        /// <summary>
        /// An indexed property keyed by iIndex. The index comes first and the new value last, both
        /// by value, so unlike the single-value setters no variable is needed.
        /// </summary>
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(1024)))]
        [System.Runtime.InteropServices.DispIdAttribute(1745027096)]
        void set_Check([In()] int iIndex, [In()] bool p1);
        
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(1024)))]
        [System.Runtime.InteropServices.DispIdAttribute(1745027096)]
        bool get_Check([In()] int iIndex);
        
        /// <summary>
        /// Indexed by a 32-bit column index, while ColunaAdiciona and the other column methods
        /// receive their index as a VARIANT. Both forms may be used against the same object.
        /// </summary>
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(1024)))]
        [System.Runtime.InteropServices.DispIdAttribute(1745027095)]
        void set_ColunaVisivel([In()] int iIndex, [In()] bool p1);
        
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(1024)))]
        [System.Runtime.InteropServices.DispIdAttribute(1745027095)]
        bool get_ColunaVisivel([In()] int iIndex);
        
        [System.Runtime.InteropServices.DispIdAttribute(1745027094)]
        void set_ColunaPodeOrdenar([In()] int iIndex, [In()] bool p1);
        
        [System.Runtime.InteropServices.DispIdAttribute(1745027094)]
        bool get_ColunaPodeOrdenar([In()] int iIndex);
        
        /// <summary>
        /// The array goes both ways, so the COM side may rewrite or replace the contents of the
        /// caller's array variable.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809407)]
        void CheckList([In()] [Out()] ref System.Array sLista);
        
        [System.Runtime.InteropServices.DispIdAttribute(1745027093)]
        void set_InfoStatus([In()] [Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string p0);
        
        [System.Runtime.InteropServices.DispIdAttribute(1745027093)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string get_InfoStatus();
        
        [System.Runtime.InteropServices.DispIdAttribute(1745027092)]
        void set_StatusBarVisible([In()] [Out()] ref bool p0);
        
        [System.Runtime.InteropServices.DispIdAttribute(1745027092)]
        bool get_StatusBarVisible();
        
        /// <summary>
        /// A by-ref int setter declared before its getter. As with the other setters in this
        /// pattern, a value written back by the COM side ends up in the caller's variable.
        /// </summary>
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(1024)))]
        [System.Runtime.InteropServices.DispIdAttribute(1745027091)]
        void set_ItemSelecionado([In()] [Out()] ref int p0);
        
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(1024)))]
        [System.Runtime.InteropServices.DispIdAttribute(1745027091)]
        int get_ItemSelecionado();
        
        /// <summary>
        /// iColuna is optional with a default of 1, yet it comes before the required value p2. From
        /// C#, callers must either pass the column position explicitly or name p2 as an argument.
        /// Late-bound callers can omit the column. The value p2 travels as a VARIANT.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027090)]
        void set_ListItemTag([In()] int iLinha, [In()] [Optional()] [DefaultParameterValue((short)1)] short iColuna, [In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object p2);
        
        /// <summary>
        /// The tag comes back as a VARIANT and is boxed as the matching .NET type, for example a
        /// BSTR as string or a VT_I4 as int. Callers need to check the runtime type before casting.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027090)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
        object get_ListItemTag([In()] int iLinha, [In()] short iColuna = 1);
        
        /// <summary>
        /// Same shape as set_ListItemTag, but the value must be a string, sent as a BSTR, and the
        /// member is marked non-browsable.
        /// </summary>
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(1024)))]
        [System.Runtime.InteropServices.DispIdAttribute(1745027089)]
        void set_ListItem([In()] int iLinha, [In()] [Optional()] [DefaultParameterValue((short)1)] short iColuna, [In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string p2);
        
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(1024)))]
        [System.Runtime.InteropServices.DispIdAttribute(1745027089)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string get_ListItem([In()] int iLinha, [In()] short iColuna = 1);
        
        /// <summary>
        /// The only index is the optional column, which defaults to 1. As in set_ListItem, the
        /// required value p1 follows it, so C# callers pass the column or name p1.
        /// </summary>
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(1024)))]
        [System.Runtime.InteropServices.DispIdAttribute(1745027088)]
        void set_ListSelected([In()] [Optional()] [DefaultParameterValue((short)1)] short iColuna, [In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string p1);
        
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(1024)))]
        [System.Runtime.InteropServices.DispIdAttribute(1745027088)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string get_ListSelected([In()] short iColuna = 1);
        
        /// <summary>
        /// Row and column both arrive as VARIANTs, so this declaration does not limit them to
        /// numbers. The result is a BSTR.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027087)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string get_ItemPorColuna([In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object vIndex, [In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object vColuna);
        
        [System.Runtime.InteropServices.DispIdAttribute(1745027087)]
        void set_ItemPorColuna([In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object vIndex, [In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object vColuna, [In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string p2);
        
        /// <summary>
        /// Same pattern as ItemPorColuna with only the column argument, again a VARIANT, and a BSTR
        /// value.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027086)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string get_SelectedByColumn([In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object vColuna);
        
        [System.Runtime.InteropServices.DispIdAttribute(1745027086)]
        void set_SelectedByColumn([In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object vColuna, [In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string p1);
        
        /// <summary>
        /// ComAliasName marks the uint as stdole.OLE_COLOR but does not change marshaling: only the
        /// 32-bit value crosses. A System.Drawing.Color therefore has to be converted first, for
        /// example with ColorTranslator.ToOle cast to uint.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027085)]
        [return: System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")]
        uint get_BackColor();
        
        /// <summary>
        /// The colour goes in by reference, so the caller's uint variable can be overwritten by the
        /// COM side.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027085)]
        void set_BackColor([In()] [Out()] [System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")] ref uint p0);
        
        [System.Runtime.InteropServices.DispIdAttribute(1745027084)]
        [return: System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")]
        uint get_ForeColor();
        
        [System.Runtime.InteropServices.DispIdAttribute(1745027084)]
        void set_ForeColor([In()] [Out()] [System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")] ref uint p0);
        
        /// <summary>
        /// Typed as stdole.StdFont and marshaled as an interface pointer, so the caller needs a
        /// reference to the stdole interop assembly to use it.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027083)]
        stdole.StdFont Font { [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] get; [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] set; }
        
        /// <summary>
        /// The index is a 16-bit short, while most row members take int. Unchecked conversion of a
        /// larger int wraps around: (short)40000 is -25536, because 40000 - 65536 = -25536.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809408)]
        void ListRemove([In()] short iIndex);
        
        [System.Runtime.InteropServices.DispIdAttribute(1610809409)]
        void AtualizaStatus();
        
        [System.Runtime.InteropServices.DispIdAttribute(1610809410)]
        void AtualizaColunas();
        
        /// <summary>
        /// sElementos and the optional iIndice are both by ref. iIndice defaults to 0, and any
        /// value written back lands in the caller's variable.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809411)]
        void AdicionaItens([In()] [Out()] ref System.Array sElementos, [In()] [Out()] [Optional()] [DefaultParameterValue((short)0)] ref short iIndice);
        
        /// <summary>
        /// Unlike AdicionaItens, the index here is a by-value int and the method reports a bool
        /// result. The array is still by ref and can be replaced.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809412)]
        bool AlteraItens([In()] int iIndex, [In()] [Out()] ref System.Array sElementos);
        
        /// <summary>
        /// Every argument is optional. iInd defaults to a boxed short -1, which crosses as a VT_I2
        /// VARIANT. The other VARIANT arguments without a default are passed as Type.Missing, which
        /// COM receives as VT_ERROR with DISP_E_PARAMNOTFOUND. bVisivel and bPodeOrdenar default to
        /// true and are by ref.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809413)]
        void ColunaAdiciona([In()] [Optional()] [DefaultParameterValue((short)(-1))] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object iInd, [In()] [Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object sKey, [In()] [Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object sText, [In()] [Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object iWidth, [In()] [Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object iAlign, [In()] [Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object sTAG, [In()] [Out()] [Optional()] [DefaultParameterValue(true)] ref bool bVisivel, [In()] [Out()] [Optional()] [DefaultParameterValue(true)] ref bool bPodeOrdenar);
        
        /// <summary>
        /// iInd is required here. Unlike ColunaAdiciona, bVisivel is by value, while bPodeOrdenar
        /// stays by ref. Callers copying arguments between the two methods must follow each
        /// signature separately.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809414)]
        void ColunaAltera([In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object iInd, [In()] [Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object sKey, [In()] [Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object sText, [In()] [Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object iWidth, [In()] [Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object iAlign, [In()] [Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object sTAG, [In()] [Optional()] [DefaultParameterValue(true)] bool bVisivel, [In()] [Out()] [Optional()] [DefaultParameterValue(true)] ref bool bPodeOrdenar);
        
        /// <summary>
        /// Every argument after iInd is a by-ref VARIANT or bool, so the COM side can write into
        /// each variable passed. bVisivel declares no default, so a call that omits it passes
        /// false, whereas bPodeOrdenar defaults to true.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809415)]
        void ColunaInfo([In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object iInd, [In()] [Out()] [Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object sKey, [In()] [Out()] [Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object sText, [In()] [Out()] [Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object iWidth, [In()] [Out()] [Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object iAlign, [In()] [Out()] [Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object sTAG, [In()] [Out()] [Optional()] ref bool bVisivel, [In()] [Out()] [Optional()] [DefaultParameterValue(true)] ref bool bPodeOrdenar);
        
        /// <summary>
        /// The index is a short, and bAscendente is an optional by-ref VARIANT. When omitted, it is
        /// passed as Type.Missing rather than as a bool.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809416)]
        void OrdenarColuna([In()] short iIndex, [In()] [Out()] [Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object bAscendente);
        
        [System.Runtime.InteropServices.DispIdAttribute(1610809417)]
        void ColunaOrdena([In()] short iIndex);
        
        /// <summary>
        /// The column to remove arrives as a VARIANT, matching ColunaAdiciona and ColunaAltera,
        /// rather than as the short index used by OrdenarColuna.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809418)]
        void ColunaRemove([In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object iInd);
        
        /// <summary>
        /// With no DefaultParameterValue, a C# call that omits bBotaoEnabled passes a temporary
        /// holding false, and anything written back is discarded.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809419)]
        void ListClear([In()] [Out()] [Optional()] ref bool bBotaoEnabled);
        
        [System.Runtime.InteropServices.DispIdAttribute(1610809433)]
        void CopiarComotexto();
        
        [System.Runtime.InteropServices.DispIdAttribute(1610809434)]
        void CopiarComoPlanilha();
        
        [System.Runtime.InteropServices.DispIdAttribute(1745027082)]
        void set_BotaoImprimirVisivel([In()] [Out()] ref bool p0);
        
        [System.Runtime.InteropServices.DispIdAttribute(1745027082)]
        bool get_BotaoImprimirVisivel();
        
        [System.Runtime.InteropServices.DispIdAttribute(1745027081)]
        void set_BotaoImprimirEnabled([In()] [Out()] ref bool p0);
        
        [System.Runtime.InteropServices.DispIdAttribute(1745027081)]
        bool get_BotaoImprimirEnabled();
        
        /// <summary>
        /// A 32-bit value passed by reference, following the same setter-first order as the other
        /// by-ref pairs.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027080)]
        void set_NumeroMaximoLinhas([In()] [Out()] ref int p0);
        
        [System.Runtime.InteropServices.DispIdAttribute(1745027080)]
        int get_NumeroMaximoLinhas();
        
        /// <summary>
        /// Geral is a by-ref IDispatch, so the COM side can keep the reference or replace the
        /// caller's object.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809450)]
        void SetaClasseGeral([In()] [Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object Geral);
        
        [System.Runtime.InteropServices.DispIdAttribute(1610809451)]
        void SetaFimDeConsulta();
        
        [System.Runtime.InteropServices.DispIdAttribute(1745027079)]
        void set_CabecalhoImpressao([In()] [Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string p0);
        
        [System.Runtime.InteropServices.DispIdAttribute(1745027079)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string get_CabecalhoImpressao();
        
        [System.Runtime.InteropServices.DispIdAttribute(1745027078)]
        void set_CabecalhoCriterio([In()] [Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string p0);
        
        [System.Runtime.InteropServices.DispIdAttribute(1745027078)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string get_CabecalhoCriterio();
        
        /// <summary>
        /// The value is a 16-bit short, so it must lie between -32768 and 32767. It is passed by
        /// reference.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027077)]
        void set_CaracteresPorLinha([In()] [Out()] ref short p0);
        
        [System.Runtime.InteropServices.DispIdAttribute(1745027077)]
        short get_CaracteresPorLinha();
        
        [System.Runtime.InteropServices.DispIdAttribute(1610809452)]
        void BotaoImprimir();
        
        /// <summary>
        /// The enumSaidaImpressao value crosses as its underlying integer and is passed by
        /// reference.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027076)]
        void set_SaidaImpressao([In()] [Out()] ref EvraRia.enumSaidaImpressao p0);
        
        [System.Runtime.InteropServices.DispIdAttribute(1745027076)]
        EvraRia.enumSaidaImpressao get_SaidaImpressao();
        
        [System.Runtime.InteropServices.DispIdAttribute(1610809455)]
        void PosicionaListaNoItem([In()] int iIndex);
        
        [System.Runtime.InteropServices.DispIdAttribute(1610809456)]
        void PosicionaListaNoItemSelecionado();
        
        [System.Runtime.InteropServices.DispIdAttribute(1745027075)]
        bool Enabled { get; set; }
        
        /// <summary>
        /// Both row and column are required here, unlike get_ListItem, where the column defaults to
        /// 1.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027074)]
        [return: System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")]
        uint get_ListItemForeColor([In()] int iLinha, [In()] short iColuna);
        
        [System.Runtime.InteropServices.DispIdAttribute(1745027074)]
        void set_ListItemForeColor([In()] int iLinha, [In()] short iColuna, [In()] [System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")] uint p2);
        
        /// <summary>
        /// Takes an OLE_COLOR by value for a whole row, in contrast to the per-cell
        /// ListItemForeColor property.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809457)]
        void SetForeColorLinha([In()] int iLinha, [In()] [System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")] uint vColor);
        
        [System.Runtime.InteropServices.DispIdAttribute(1745027073)]
        bool get_ListItemBold([In()] int iLinha, [In()] short iColuna);
        
        /// <summary>
        /// Per-cell bold flag keyed by row and column, both required. SetBoldLinha below takes only
        /// the row and a bool.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027073)]
        void set_ListItemBold([In()] int iLinha, [In()] short iColuna, [In()] bool p2);
        
        [System.Runtime.InteropServices.DispIdAttribute(1610809458)]
        void SetBoldLinha([In()] int iLinha, [In()] bool bValor);
        
        /// <summary>
        /// Enum property, marshaled as the underlying integer of enumBotoesMovimentoItens.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027072)]
        EvraRia.enumBotoesMovimentoItens BotoesMovimentoItens { get; set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(1610809461)]
        void EscondeJanelaProcuraLista();
        
        /// <summary>
        /// SetaIcone takes the icon key as a VARIANT. SetaIconePreDefinido takes an
        /// enumIconesPreDefinidosPRList value for the same row and column pair.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809462)]
        void SetaIcone([In()] int iLinha, [In()] short iColuna, [In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object vKey);
        
        [System.Runtime.InteropServices.DispIdAttribute(1610809463)]
        void SetaIconePreDefinido([In()] int iLinha, [In()] short iColuna, [In()] EvraRia.enumIconesPreDefinidosPRList iIcone);
        
        /// <summary>
        /// The column defaults to 0 here, while get_ListItem defaults it to 1, so explicit column
        /// values avoid depending on each member's default. SelecionarItem2 inserts
        /// bConsideraAcentos before iApartirItem. For example, SelecionarItem(x, 2, false, false,
        /// 5) compiles, but the same arguments passed to SelecionarItem2 do not, because its fifth
        /// parameter is a bool.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809464)]
        int SelecionarItem([In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object vProcurarConteudo, [In()] short iColuna = 0, [In()] bool bDiferenciarMaiuscMinusc = false, [In()] bool bProcurarConteudoInteiro = false, [In()] int iApartirItem = 0);
        
        [System.Runtime.InteropServices.DispIdAttribute(1610809465)]
        void ListaItensMenuImmediate();
        
        /// <summary>
        /// Read-only IDispatch, so callers reach its members only through late binding or a cast to
        /// a known interface.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027194)]
        object pMenuLista { [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)] get; }
        
        [System.Runtime.InteropServices.DispIdAttribute(1745027197)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string get_ColunaHistorico([In()] int iIndex);
        
        [System.Runtime.InteropServices.DispIdAttribute(1745027197)]
        void set_ColunaHistorico([In()] int iIndex, [In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string p1);
        
        /// <summary>
        /// Returned as a VARIANT rather than an integer, so the boxed type depends on what the COM
        /// side stores. Convert it explicitly, for example with Convert.ToInt64, before treating it
        /// as a number.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027201)]
        object hWnd { [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] get; }
        
        /// <summary>
        /// The getter comes first for this pair. The setter takes the short value by reference.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027200)]
        short get_MousePointer();
        
        [System.Runtime.InteropServices.DispIdAttribute(1745027200)]
        void set_MousePointer([In()] [Out()] ref short p0);
        
        [System.Runtime.InteropServices.DispIdAttribute(1745027204)]
        bool get_ItemMenuChecked([In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sToolName);
        
        [System.Runtime.InteropServices.DispIdAttribute(1745027204)]
        void set_ItemMenuChecked([In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sToolName, [In()] bool p1);
        
        /// <summary>
        /// Coordinates are single-precision floats, and the result is an int computed by the COM
        /// object.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809515)]
        int HitTest([In()] float x, [In()] float Y);
        
        /// <summary>
        /// oObjImpressao is a by-ref IDispatch, so the object comes back through the caller's
        /// variable alongside the bool result. bSomenteSelecionados defaults to false.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809553)]
        bool ObterImpressao([In()] [Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object oObjImpressao, [In()] bool bSomenteSelecionados = false);
        
        /// <summary>
        /// SelecionarAgrupando2 adds bConsideraAcentos only at the end. A positional call to this
        /// method therefore keeps its meaning when switched to the 2 variant.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809600)]
        int SelecionarAgrupando([In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sTexto, [In()] short iColuna = 0, [In()] bool bDifMaiuscMinusc = false, [In()] bool bPalavraInteira = false);
        
        [System.Runtime.InteropServices.DispIdAttribute(1610809614)]
        void SelecionarByKey([In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object Index);
        
        /// <summary>
        /// Despite its name, get_Item is an ordinary method, not an indexer. It takes a VARIANT
        /// index and a column that defaults to 1.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027337)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string get_Item([In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object Index, [In()] short iColuna = 1);
        
        [System.Runtime.InteropServices.DispIdAttribute(1610809615)]
        void ListRemoveSelecionados();
        
        /// <summary>
        /// Unlike AdicionaItens, iIndice is by value with a default of 0. aChaves is an optional
        /// by-ref VARIANT, passed as Type.Missing when omitted.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809616)]
        void AdicionaItens2([In()] [Out()] ref System.Array aElementos, [In()] [Out()] [Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object aChaves, [In()] short iIndice = 0);
        
        /// <summary>
        /// Returns a 16-bit short for the column name given as a BSTR.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027336)]
        short get_GetColumnIndex([In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sColuna);
        
        /// <summary>
        /// Same record-array marshaling as SetaMenuPersonalizado, but with PrItemMenuListaEx
        /// records. The managed array must hold that struct type, and its field layout must match
        /// what the COM side reads.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809626)]
        void SetaMenuPersonalizadoEx([In()] [Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.SafeArray, SafeArraySubType=System.Runtime.InteropServices.VarEnum.VT_RECORD, SafeArrayUserDefinedSubType=typeof(EvraRia.PrItemMenuListaEx))] ref System.Array vMenu);
        
        [System.Runtime.InteropServices.DispIdAttribute(1610809669)]
        void AjustaTamanhoColunas();
        
        [System.Runtime.InteropServices.DispIdAttribute(1745027405)]
        bool ShowInfoMouse { get; set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(1610809726)]
        int SelecionarAgrupando2([In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sTexto, [In()] short iColuna = 0, [In()] bool bDifMaiuscMinusc = false, [In()] bool bPalavraInteira = false, [In()] bool bConsideraAcentos = false);
        
        /// <summary>
        /// Returns a VARIANT instead of an int, so the caller has to check the boxed type of the
        /// result.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809727)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
        object SelecionarItem2([In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object vProcurarConteudo, [In()] short iColuna = 0, [In()] bool bDiferenciarMaiuscMinusc = false, [In()] bool bProcurarConteudoInteiro = false, [In()] bool bConsideraAcentos = false, [In()] int iApartirItem = 0);
        
        [System.Runtime.InteropServices.DispIdAttribute(1745027468)]
        bool BarraCriteriosAtiva { get; set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(1745027467)]
        bool BarraCriteriosAutoOcultar { get; set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(1745027466)]
        float BarraCriteriosAltura { get; set; }
        
        /// <summary>
        /// No MarshalAs is given, but a string in a COM interface member marshals as a BSTR by
        /// default, the same as the explicitly marked members.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027465)]
        string BarraCriteriosInfoMsg { [System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(1024)))] get; [System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(1024)))] set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(1745027464)]
        bool AncorarAoForm { get; set; }
        
        /// <summary>
        /// vKey and bPreDefinido are both by ref, so both come back through the caller's variables.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809796)]
        void PegaIcone([In()] int iLinha, [In()] short iColuna, [In()] [Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object vKey, [In()] [Out()] ref bool bPreDefinido);
        
        [System.Runtime.InteropServices.DispIdAttribute(1610809865)]
        void ExecutaBotaoLocalizar();
        
        [System.Runtime.InteropServices.DispIdAttribute(1610809866)]
        void EscondeBarraCriterios();
        
        /// <summary>
        /// Takes the items as a single by-value VARIANT, rather than the typed record SAFEARRAYs
        /// used by the other SetaMenuPersonalizado variants.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809877)]
        void SetaMenuPersonalizadoEx2([In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object oItens);
        
        /// <summary>
        /// oControle is a by-ref IDispatch, and bEscondeListView is a plain by-value flag.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809940)]
        void SubstituiListView([In()] [Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object oControle, [In()] bool bEscondeListView);
        
        [System.Runtime.InteropServices.DispIdAttribute(1745027678)]
        bool BarraCriteriosSemLocalizar { get; set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(1745027677)]
        bool BotoesLaterais { get; set; }
        
        /// <summary>
        /// Returns a typed CItemMenuLista interface rather than a raw IDispatch, so the result can
        /// be used early-bound without a further cast.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027688)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
        CItemMenuLista get_pItemMenu([In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sToolName);
        
        [System.Runtime.InteropServices.DispIdAttribute(1745027687)]
        EvraRia.PrCtrlBorderStyle BarraCriteriosBorderStyle { get; set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(1745027697)]
        bool ColumnHeadersVisible { get; set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(1745027706)]
        bool BotoesFecharAjuda { get; set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(1610810052)]
        void AlteraTituloBotaoFechar([In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sTitulo);
        
        /// <summary>
        /// Getter-first IDispatch pair. The setter passes the object by reference.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027789)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)]
        object get_BarraCriteriosSSTab();
        
        [System.Runtime.InteropServices.DispIdAttribute(1745027789)]
        void set_BarraCriteriosSSTab([In()] [Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object p0);
        
        [System.Runtime.InteropServices.DispIdAttribute(1610810098)]
        void HabilitaFmTabs();
        
        [System.Runtime.InteropServices.DispIdAttribute(1610810174)]
        bool OrdenacaoAtualCrescente();
        
        /// <summary>
        /// Extends AdicionaItens2 with an optional by-ref aIcones placed before iIndice. Positional
        /// calls written for AdicionaItens2 therefore have to be adjusted when moved to this
        /// method.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610810191)]
        void AdicionaItens3([In()] [Out()] ref System.Array aElementos, [In()] [Out()] [Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object aChaves, [In()] [Out()] [Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object aIcones, [In()] short iIndice = 0);
        
        /// <summary>
        /// Optional by-ref bool with a declared default of false. When omitted from C#, that
        /// default goes in through a temporary.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610810229)]
        void MenuCopiarPlanilha([In()] [Out()] [Optional()] [DefaultParameterValue(false)] ref bool bAcionaExcel);
        
        [System.Runtime.InteropServices.DispIdAttribute(1610810312)]
        void Finaliza();
        
        /// <summary>
        /// Returns a 16-bit short and takes a column that defaults to 1, the same convention as
        /// get_ListItem.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745028049)]
        short get_GetRowIndex([In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sValor, [In()] short iColuna = 1);
        
        /// <summary>
        /// Getter declared before the by-ref setter, the same order as MousePointer.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745028058)]
        bool get_ForcarBotoesItensMenu();
        
        [System.Runtime.InteropServices.DispIdAttribute(1745028058)]
        void set_ForcarBotoesItensMenu([In()] [Out()] ref bool p0);
        
        [System.Runtime.InteropServices.DispIdAttribute(1610810421)]
        void AtualizaResize();
        
        /// <summary>
        /// Declarations here must mirror the COM interface exactly. A member declared past the
        /// object's last real vtable slot has no function behind it for early-bound calls.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745028150)]
        bool TotalizacaoAtiva { get; set; }
        
        [System.Runtime.InteropServices.DispIdAttribute(1745028151)]
        bool Dialogo { get; set; }
    }
}
