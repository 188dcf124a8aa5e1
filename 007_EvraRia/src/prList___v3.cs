/*
 * Lets C# code drive an existing COM list control through a reference cast to this interface. The
 * control's rows, columns, selection, popup menus, print options and criteria bar are all reached
 * this way. No member has a managed body: the runtime forwards each call to the COM object, and
 * all list state lives on that object. With no InterfaceType attribute, the interface is dual by
 * default, so early-bound calls go to vtable slots in declaration order, while DispIds serve late
 * binding. Member order, DispIds and marshaling attributes therefore all have to match the COM
 * type. Many settings appear as explicit get_/set_ method pairs sharing one DispId rather than as
 * C# properties.
 */
namespace EvraRia {
  using System;
  using System.Runtime.CompilerServices;
  using System.Runtime.InteropServices;
  using System.Runtime.InteropServices.ComTypes;

  /// <summary>
  /// ComImport marks the type as defined outside .NET. The Guid must equal the COM interface's IID,
  /// because a cast of the COM object to this interface performs a QueryInterface with it; a
  /// mismatch makes the cast throw InvalidCastException. TypeLibType 16 is the FHidden flag, which
  /// only affects how type browsers list the interface.
  /// </summary>
  [ComImport()]

[Guid("C4571AB7-B3D4-11D7-AE48-0040A70482AC")]

  [TypeLibType(((Int16)(16)))]
  public interface prList___v3 {
    
    /// <summary>
    /// The getter and setter share one DispId, as COM property pairs do. The getter is declared
    /// first, so it takes the earlier of the two vtable slots.
    /// </summary>
    [DispId(1073938432)]
    bool CancelaImpressao {
      
      // VariantBool marshals the value as a 16-bit VARIANT_BOOL, where true is -1 and false is 0,
      // instead of a 4-byte Win32 BOOL.
      [return: MarshalAs(UnmanagedType.VariantBool)]
      
      [DispId(1073938432)]
      get;
      
      // With [In] on the value, the new setting travels one way only, and nothing the COM side
      // does to it comes back to the caller.
      [DispId(1073938432)]
      [param: In()]
      [param: MarshalAs(UnmanagedType.VariantBool)]
      set;
    }

    /// <summary>
    /// DispId -552 is the standard DISPID_ABOUTBOX that OLE containers use for a control's About
    /// entry. Like the other members without MethodImpl, the runtime still supplies the call
    /// because the interface is ComImport.
    /// </summary>
    [DispId(-552)]
    void About();

    [DispId(1610809395)]
    void Refresh();

    /// <summary>
    /// PodeCopiar is exposed as two methods, not a property, so C# calls get_PodeCopiar() and
    /// set_PodeCopiar(ref v). InternalCall with MethodCodeType.Runtime states that the runtime
    /// provides the body, here a call into the COM object.
    /// </summary>
    [return: MarshalAs(UnmanagedType.VariantBool)]

[MethodImpl(MethodImplOptions.InternalCall,
      MethodCodeType=MethodCodeType.Runtime)]

[DispId(1745027121)]
    bool get_PodeCopiar();

    /// <summary>
    /// The value goes in by ref with [In][Out], so a variable is expected. C# lets callers of a
    /// ComImport interface drop the ref keyword; in that case it passes a temporary, and anything
    /// the COM side writes back into the value is discarded.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall,
            MethodCodeType=MethodCodeType.Runtime)]

[DispId(1745027121)]
    void set_PodeCopiar([In] [Out] [MarshalAs(UnmanagedType.VariantBool)] ref bool p0);
    
    /// <summary>
    /// Unlike the get_/set_ pairs, MultiSelect is a real property, so C# can assign it directly
    /// without passing anything by ref.
    /// </summary>
    [DispId(1745027120)]
    bool MultiSelect {
      [return: MarshalAs(UnmanagedType.VariantBool)]
      
      [DispId(1745027120)]
      get;
      
      [DispId(1745027120)]
      [param: In()]
      [param: MarshalAs(UnmanagedType.VariantBool)]
      set;
    }
    
    /// <summary>
    /// Enum values cross the boundary as their underlying integer, so no MarshalAs is needed on
    /// either accessor.
    /// </summary>
    [DispId(1745027119)]
    PrTipoMenuLista TipoMenu {
      
      [DispId(1745027119)]
      get;
      
      [DispId(1745027119)]
      [param: In()]
      set;
    }
    
    [DispId(1745027118)]
    PrTipoMenuLista TipoMenuComPersonalizado {
      
      [DispId(1745027118)]
      get;
      
      [DispId(1745027118)]
      [param: In()]
      set;
    }
    
    /// <summary>
    /// IndexerName gives the accessors the metadata names get_ItemMenuCaption and
    /// set_ItemMenuCaption, while C# code still writes list["name"]. The key and the caption both
    /// travel as BSTRs.
    /// </summary>
    [IndexerName("ItemMenuCaption")]
    [DispId(1745027116)]
    string this[[In()] [MarshalAs(UnmanagedType.BStr)] string sToolName] {
      
      [return: MarshalAs(UnmanagedType.BStr)]
      
      [DispId(1745027116)]
      get;
      
      [DispId(1745027116)]
      [param: In()]
      [param: MarshalAs(UnmanagedType.BStr)]
      set;
    }

    /// <summary>
    /// TypeLibFunc 1024 is the FNonBrowsable flag, which hides the member from object browsers but
    /// does not change the call. It takes the same sToolName parameter as the ItemMenuCaption
    /// indexer.
    /// </summary>
    [return: MarshalAs(UnmanagedType.VariantBool)]
    [MethodImpl(MethodImplOptions.InternalCall,
      MethodCodeType=MethodCodeType.Runtime)]

[DispId(1745027115)] [TypeLibFunc(1024)]
    bool get_ItemMenuEnabled([In] [MarshalAs(UnmanagedType.BStr)] string sToolName);

    /// <summary>
    /// Unlike the single-value setters, the keyed setters pass the new value last and by value, so
    /// nothing is written back.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall,
            MethodCodeType=MethodCodeType.Runtime)]
    [TypeLibFunc(1024)]

[DispId(1745027115)]
    void set_ItemMenuEnabled([In] [MarshalAs(UnmanagedType.BStr)] string sToolName, [In] [MarshalAs(UnmanagedType.VariantBool)] bool p1);

    [return: MarshalAs(UnmanagedType.VariantBool)]

[MethodImpl(MethodImplOptions.InternalCall,
      MethodCodeType=MethodCodeType.Runtime)]

[DispId(1745027114)]
    bool get_ItemMenuSemPermissao([In] [MarshalAs(UnmanagedType.BStr)] string sToolName);

    [MethodImpl(MethodImplOptions.InternalCall,
            MethodCodeType=MethodCodeType.Runtime)]

[DispId(1745027114)]
    void set_ItemMenuSemPermissao([In] [MarshalAs(UnmanagedType.BStr)] string sToolName, [In] [MarshalAs(UnmanagedType.VariantBool)] bool p1);
    
    /// <summary>
    /// There is no return MarshalAs here, but bool on a COM interop interface still defaults to
    /// VARIANT_BOOL, so this marshals the same way as get_ItemMenuEnabled.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall,
      MethodCodeType=MethodCodeType.Runtime)]

[DispId(1745027113)] [TypeLibFunc(1024)]
    bool get_ItemMenuVisible([In] [MarshalAs(UnmanagedType.BStr)] string sToolName);

    [MethodImpl(MethodImplOptions.InternalCall,
            MethodCodeType=MethodCodeType.Runtime)]
    [TypeLibFunc(1024)]

[DispId(1745027113)]
    void set_ItemMenuVisible([In] [MarshalAs(UnmanagedType.BStr)] string sToolName, [In] [MarshalAs(UnmanagedType.VariantBool)] bool p1);
    
    /// <summary>
    /// An object assigned here must be exposable as IDispatch. A managed object is handed over
    /// through a COM-callable wrapper rather than as itself.
    /// </summary>
    [DispId(1745027112)]
    object SmallIcons {
      
      [return: MarshalAs(UnmanagedType.IDispatch)]
      
      [DispId(1745027112)]
      get;
      
      [DispId(1745027112)]
      [param: In()]
      [param: MarshalAs(UnmanagedType.IDispatch)]
      set;
    }

    /// <summary>
    /// The band is passed by ref as IDispatch, so after the call the caller's variable holds
    /// whatever interface pointer the COM side leaves in it.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall,
      MethodCodeType=MethodCodeType.Runtime)]
    [DispId(1610809396)]
    void SetaMenuPersonalizadoPorBand([In] [Out] [MarshalAs(UnmanagedType.IDispatch)] ref object oBand);

    /// <summary>
    /// With no MarshalAs, a System.Array parameter crosses as a SAFEARRAY. Because it is passed by
    /// ref, the caller's variable is reassigned from the array that comes back.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall,
            MethodCodeType=MethodCodeType.Runtime)]
    [DispId(1610809397)]
    void SetaMenuPersonalizadoPorArray([In] [Out] ref Array vMenu);

    /// <summary>
    /// This SAFEARRAY is typed VT_RECORD with PrItemMenuLista as the record type, so the array must
    /// hold that struct and each element is marshaled by the struct's declared layout. The by-array
    /// overload above carries no such element type.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall,
            MethodCodeType=MethodCodeType.Runtime)]

[DispId(1610809398)]
    void SetaMenuPersonalizado([In] [Out] [MarshalAs(UnmanagedType.SafeArray, SafeArraySubType=VarEnum.VT_RECORD, SafeArrayUserDefinedSubType=typeof(PrItemMenuLista))] ref Array vMenu);

    /// <summary>
    /// Both the application menu object and the caption are passed in. Only the menu object is by
    /// ref and may be replaced on return.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall,
            MethodCodeType=MethodCodeType.Runtime)]

[DispId(1610809401)]
    void AdicionaMenuNaAplicacao([In] [Out] [MarshalAs(UnmanagedType.IDispatch)] ref object oMenuAplicacao, [In] [MarshalAs(UnmanagedType.BStr)] string sCaption);
    
    [MethodImpl(MethodImplOptions.InternalCall,
      MethodCodeType=MethodCodeType.Runtime)]
    [DispId(1610809402)]
    void EscondeMenuNaAplicacao();
    
    [MethodImpl(MethodImplOptions.InternalCall,
            MethodCodeType=MethodCodeType.Runtime)]
    [DispId(1610809403)]
    void MostraMenuNaAplicacao();
    
    /// <summary>
    /// ContaItensChecados and ContaItensSelecionados return 32-bit counts computed by the COM
    /// object, and nothing is cached on the managed side.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall,
            MethodCodeType=MethodCodeType.Runtime)]
    [DispId(1610809404)]
    Int32 ContaItensChecados();
    
    [MethodImpl(MethodImplOptions.InternalCall,
            MethodCodeType=MethodCodeType.Runtime)]
    [DispId(1610809405)]
    Int32 ContaItensSelecionados();

    /// <summary>
    /// The VARIANT_BOOL result and the ref array are separate outputs: the indices come back
    /// through the reassigned array variable, not through the return value.
    /// </summary>
    [return: MarshalAs(UnmanagedType.VariantBool)]
    [MethodImpl(MethodImplOptions.InternalCall,
      MethodCodeType=MethodCodeType.Runtime)]
    [DispId(1610809406)]
    bool RetornaIndicesSelecionados([In] [Out] ref Array iIndices);
    
    [DispId(1745027111)]
    bool NaoSelecionar {
      [return: MarshalAs(UnmanagedType.VariantBool)]
      
      [DispId(1745027111)]
      get;
      
      [DispId(1745027111)]
      [param: In()]
      [param: MarshalAs(UnmanagedType.VariantBool)]
      set;
    }

    /// <summary>
    /// In this pair the setter comes before the getter, the reverse of PodeCopiar. Since slots
    /// follow declaration order, swapping the two would send each call to the other's slot.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall,
            MethodCodeType=MethodCodeType.Runtime)]
    [TypeLibFunc(1024)]
    [DispId(1745027110)]
    void set_EnabledAtualizaStatus([In] [Out] [MarshalAs(UnmanagedType.VariantBool)] ref bool p0);

    [return: MarshalAs(UnmanagedType.VariantBool)]

[MethodImpl(MethodImplOptions.InternalCall,
      MethodCodeType=MethodCodeType.Runtime)]
    [TypeLibFunc(1024)]

[DispId(1745027110)]
    bool get_EnabledAtualizaStatus();

    /// <summary>
    /// The caption goes as a by-ref BSTR, so the caller passes a string variable; the getter that
    /// follows returns a new managed string.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall,
            MethodCodeType=MethodCodeType.Runtime)]

[DispId(1745027109)]
    void set_BotaoCaption([In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string p0);

    [return: MarshalAs(UnmanagedType.BStr)]

[MethodImpl(MethodImplOptions.InternalCall,
      MethodCodeType=MethodCodeType.Runtime)]

[DispId(1745027109)]
    string get_BotaoCaption();

    /// <summary>
    /// BotaoVisivel, BotaoEnabled and BotaoEliminar follow the same pattern: setter first with an
    /// in/out VARIANT_BOOL, then the getter, each pair on its own DispId.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall,
            MethodCodeType=MethodCodeType.Runtime)]

[DispId(1745027108)]
    void set_BotaoVisivel([In] [Out] [MarshalAs(UnmanagedType.VariantBool)] ref bool p0);

    [return: MarshalAs(UnmanagedType.VariantBool)]

[MethodImpl(MethodImplOptions.InternalCall,
      MethodCodeType=MethodCodeType.Runtime)]

[DispId(1745027108)]
    bool get_BotaoVisivel();

    [MethodImpl(MethodImplOptions.InternalCall,
            MethodCodeType=MethodCodeType.Runtime)]

[DispId(1745027107)]
    void set_BotaoEnabled([In] [Out] [MarshalAs(UnmanagedType.VariantBool)] ref bool p0);

    [return: MarshalAs(UnmanagedType.VariantBool)]
    [MethodImpl(MethodImplOptions.InternalCall,
      MethodCodeType=MethodCodeType.Runtime)]
    [DispId(1745027107)]
    bool get_BotaoEnabled();

    [MethodImpl(MethodImplOptions.InternalCall,
            MethodCodeType=MethodCodeType.Runtime)]
    [DispId(1745027106)]
    void set_BotaoEliminar([In] [Out] [MarshalAs(UnmanagedType.VariantBool)] ref bool p0);

    [return: MarshalAs(UnmanagedType.VariantBool)]
    [MethodImpl(MethodImplOptions.InternalCall,
      MethodCodeType=MethodCodeType.Runtime)]
    [DispId(1745027106)]
    bool get_BotaoEliminar();
    
    /// <summary>
    /// ContadorSingular and ContadorPlural are separate BSTR settings, each with a by-ref setter
    /// followed by a getter.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall,
            MethodCodeType=MethodCodeType.Runtime)]

[DispId(1745027105)]
    void set_ContadorSingular([In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string p0);

    [return: MarshalAs(UnmanagedType.BStr)]

[MethodImpl(MethodImplOptions.InternalCall,
      MethodCodeType=MethodCodeType.Runtime)]

[DispId(1745027105)]
    string get_ContadorSingular();

    [MethodImpl(MethodImplOptions.InternalCall,
            MethodCodeType=MethodCodeType.Runtime)]

[DispId(1745027104)]
    void set_ContadorPlural([In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string p0);

    [return: MarshalAs(UnmanagedType.BStr)]

[MethodImpl(MethodImplOptions.InternalCall,
      MethodCodeType=MethodCodeType.Runtime)]

[DispId(1745027104)]
    string get_ContadorPlural();
    
    /// <summary>
    /// ColunaCount declares only a getter, so C# code cannot assign it. The MethodImpl on the
    /// accessor makes it a runtime-supplied call like the methods.
    /// </summary>
    [DispId(1745027103)]
    Int32 ColunaCount {
      
      [MethodImpl(MethodImplOptions.InternalCall,
        MethodCodeType=MethodCodeType.Runtime)]
      [TypeLibFunc(1024)]
      
      [DispId(1745027103)]
      get;
    }
    
    /// <summary>
    /// ListCount is a 32-bit, read-only count read from the COM object on each access.
    /// </summary>
    [DispId(1745027102)]
    Int32 ListCount {
      
      [MethodImpl(MethodImplOptions.InternalCall,
        MethodCodeType=MethodCodeType.Runtime)]
      [TypeLibFunc(1024)]
      
      [DispId(1745027102)]
      get;
    }

    [MethodImpl(MethodImplOptions.InternalCall,
            MethodCodeType=MethodCodeType.Runtime)]

[DispId(1745027101)]
    void set_OrdenaPorColuna([In] [Out] [MarshalAs(UnmanagedType.VariantBool)] ref bool p0);

    [return: MarshalAs(UnmanagedType.VariantBool)]

[MethodImpl(MethodImplOptions.InternalCall,
      MethodCodeType=MethodCodeType.Runtime)]

[DispId(1745027101)]
    bool get_OrdenaPorColuna();

    [MethodImpl(MethodImplOptions.InternalCall,
            MethodCodeType=MethodCodeType.Runtime)]

[DispId(1745027100)]
    void set_SelecaoPorLinha([In] [Out] [MarshalAs(UnmanagedType.VariantBool)] ref bool p0);

    [return: MarshalAs(UnmanagedType.VariantBool)]

[MethodImpl(MethodImplOptions.InternalCall,
      MethodCodeType=MethodCodeType.Runtime)]

[DispId(1745027100)]
    bool get_SelecaoPorLinha();
    
    /// <summary>
    /// Assigning this property passes the flag by value; only the *_ methods with ref setters can
    /// have the value rewritten.
    /// </summary>
    [DispId(1745027099)]
    bool QuebraColunasImpressao {
      [return: MarshalAs(UnmanagedType.VariantBool)]
      
      [DispId(1745027099)]
      get;
      
      [DispId(1745027099)]
      [param: In()]
      [param: MarshalAs(UnmanagedType.VariantBool)]
      set;
    }

    [MethodImpl(MethodImplOptions.InternalCall,
            MethodCodeType=MethodCodeType.Runtime)]
    
    [DispId(1745027098)]
    void set_GridLines([In] [Out] [MarshalAs(UnmanagedType.VariantBool)] ref bool p0);

    [return: MarshalAs(UnmanagedType.VariantBool)]
    [MethodImpl(MethodImplOptions.InternalCall,
      MethodCodeType=MethodCodeType.Runtime)]
    
    [DispId(1745027098)]
    bool get_GridLines();

    [MethodImpl(MethodImplOptions.InternalCall,
            MethodCodeType=MethodCodeType.Runtime)]
    
    [DispId(1745027097)]
    void set_CheckBox([In] [Out] [MarshalAs(UnmanagedType.VariantBool)] ref bool p0);

    [return: MarshalAs(UnmanagedType.VariantBool)]
    [MethodImpl(MethodImplOptions.InternalCall,
      MethodCodeType=MethodCodeType.Runtime)]
    
    [DispId(1745027097)]
    bool get_CheckBox();

    /// <summary>
    /// Here the row index is Int32, so indices beyond 32767 can be expressed. ListRemove and
    /// OrdenarColuna take Int16 indices instead.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall,
            MethodCodeType=MethodCodeType.Runtime)]
    [TypeLibFunc(1024)]

[DispId(1745027096)]
    void set_Check([In] Int32 iIndex, [In] [MarshalAs(UnmanagedType.VariantBool)] bool p1);

    [return: MarshalAs(UnmanagedType.VariantBool)]

[MethodImpl(MethodImplOptions.InternalCall,
      MethodCodeType=MethodCodeType.Runtime)]
    [TypeLibFunc(1024)]

[DispId(1745027096)]
    bool get_Check([In] Int32 iIndex);

    /// <summary>
    /// The column visibility and sort flags are keyed by an Int32 index followed by the flag,
    /// passed by value.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall,
            MethodCodeType=MethodCodeType.Runtime)]
    [TypeLibFunc(1024)]

[DispId(1745027095)]
    void set_ColunaVisivel([In] Int32 iIndex, [In] [MarshalAs(UnmanagedType.VariantBool)] bool p1);

    [return: MarshalAs(UnmanagedType.VariantBool)]

[MethodImpl(MethodImplOptions.InternalCall,
      MethodCodeType=MethodCodeType.Runtime)]
    [TypeLibFunc(1024)]

[DispId(1745027095)]
    bool get_ColunaVisivel([In] Int32 iIndex);

    [MethodImpl(MethodImplOptions.InternalCall,
            MethodCodeType=MethodCodeType.Runtime)]

[DispId(1745027094)]
    void set_ColunaPodeOrdenar([In] Int32 iIndex, [In] [MarshalAs(UnmanagedType.VariantBool)] bool p1);

    [return: MarshalAs(UnmanagedType.VariantBool)]

[MethodImpl(MethodImplOptions.InternalCall,
      MethodCodeType=MethodCodeType.Runtime)]

[DispId(1745027094)]
    bool get_ColunaPodeOrdenar([In] Int32 iIndex);

    /// <summary>
    /// The list arrives as a by-ref SAFEARRAY, so the caller's variable may be reassigned on
    /// return.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall,
            MethodCodeType=MethodCodeType.Runtime)]

[DispId(1610809407)]
    void CheckList([In] [Out] ref Array sLista);

    [MethodImpl(MethodImplOptions.InternalCall,
            MethodCodeType=MethodCodeType.Runtime)]

[DispId(1745027093)]
    void set_InfoStatus([In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string p0);

    [return: MarshalAs(UnmanagedType.BStr)]

[MethodImpl(MethodImplOptions.InternalCall,
      MethodCodeType=MethodCodeType.Runtime)]

[DispId(1745027093)]
    string get_InfoStatus();

    [MethodImpl(MethodImplOptions.InternalCall,
            MethodCodeType=MethodCodeType.Runtime)]

[DispId(1745027092)]
    void set_StatusBarVisible([In] [Out] [MarshalAs(UnmanagedType.VariantBool)] ref bool p0);

    [return: MarshalAs(UnmanagedType.VariantBool)]

[MethodImpl(MethodImplOptions.InternalCall,
      MethodCodeType=MethodCodeType.Runtime)]

[DispId(1745027092)]
    bool get_StatusBarVisible();

    /// <summary>
    /// The selected item is a by-ref Int32 on set and an I4 on get. The explicit I4 on the getter
    /// matches the default for Int32.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall,
            MethodCodeType=MethodCodeType.Runtime)]
    [TypeLibFunc(1024)]

[DispId(1745027091)]
    void set_ItemSelecionado([In] [Out] ref Int32 p0);

    [return: MarshalAs(UnmanagedType.I4)]

[MethodImpl(MethodImplOptions.InternalCall,
      MethodCodeType=MethodCodeType.Runtime)]
    [TypeLibFunc(1024)]

[DispId(1745027091)]
    Int32 get_ItemSelecionado();

    /// <summary>
    /// iColuna is optional with a default of 1 but sits between the row and the value, so callers
    /// skip it by naming the value. For example, set_ListItemTag(3, p2: t) sends row 3, column 1
    /// and t. The tag is a VARIANT, so its VARIANT type follows what the caller boxes.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall,
            MethodCodeType=MethodCodeType.Runtime)]

[DispId(1745027090)]
    void set_ListItemTag([In] Int32 iLinha, [Optional] [DefaultParameterValue((Int16)(1))] [In] Int16 iColuna, [MarshalAs(UnmanagedType.Struct)] [In] object p2);

    [return: MarshalAs(UnmanagedType.Struct)]

[MethodImpl(MethodImplOptions.InternalCall,
      MethodCodeType=MethodCodeType.Runtime)]

[DispId(1745027090)]
    object get_ListItemTag([In] Int32 iLinha, [Optional] [DefaultParameterValue((Int16)(1))] [In] Int16 iColuna);

    /// <summary>
    /// The same default applies to the text accessors: get_ListItem(4) reads row 4, column 1, and
    /// the text travels as a BSTR.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall,
            MethodCodeType=MethodCodeType.Runtime)]
    [TypeLibFunc(1024)]

[DispId(1745027089)]
    void set_ListItem([In] Int32 iLinha, [Optional] [DefaultParameterValue((Int16)(1))] [In] Int16 iColuna, [In] [MarshalAs(UnmanagedType.BStr)] string p2);

    [return: MarshalAs(UnmanagedType.BStr)]
    [MethodImpl(MethodImplOptions.InternalCall,
      MethodCodeType=MethodCodeType.Runtime)]
    [TypeLibFunc(1024)]

[DispId(1745027089)]
    string get_ListItem([In] Int32 iLinha, [Optional] [DefaultParameterValue((Int16)(1))] [In] Int16 iColuna);

    /// <summary>
    /// In set_ListSelected and get_ListSelected the optional column is the only key, again
    /// defaulting to 1.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall,
            MethodCodeType=MethodCodeType.Runtime)]
    [TypeLibFunc(1024)]

[DispId(1745027088)]
    void set_ListSelected([Optional] [DefaultParameterValue((Int16)(1))] [In] Int16 iColuna, [In] [MarshalAs(UnmanagedType.BStr)] string p1);

    [return: MarshalAs(UnmanagedType.BStr)]

[MethodImpl(MethodImplOptions.InternalCall,
      MethodCodeType=MethodCodeType.Runtime)]
    [TypeLibFunc(1024)]

[DispId(1745027088)]
    string get_ListSelected([Optional] [DefaultParameterValue((Int16)(1))] [In] Int16 iColuna);

    /// <summary>
    /// Both the index and the column are VARIANTs, so their type on the wire depends on what the
    /// caller boxes: an int goes as VT_I4, a short as VT_I2 and a string as VT_BSTR.
    /// </summary>
    [return: MarshalAs(UnmanagedType.BStr)]
    [MethodImpl(MethodImplOptions.InternalCall,
      MethodCodeType=MethodCodeType.Runtime)]

[DispId(1745027087)]
    string get_ItemPorColuna([MarshalAs(UnmanagedType.Struct)] [In] object vIndex, [MarshalAs(UnmanagedType.Struct)] [In] object vColuna);

    [MethodImpl(MethodImplOptions.InternalCall,
            MethodCodeType=MethodCodeType.Runtime)]

[DispId(1745027087)]
    void set_ItemPorColuna([MarshalAs(UnmanagedType.Struct)] [In] object vIndex, [MarshalAs(UnmanagedType.Struct)] [In] object vColuna, [In] [MarshalAs(UnmanagedType.BStr)] string p2);

    /// <summary>
    /// get_SelectedByColumn and set_SelectedByColumn take the column as a VARIANT too, and the text
    /// as a BSTR.
    /// </summary>
    [return: MarshalAs(UnmanagedType.BStr)]
    [MethodImpl(MethodImplOptions.InternalCall,
      MethodCodeType=MethodCodeType.Runtime)]

[DispId(1745027086)]
    string get_SelectedByColumn([MarshalAs(UnmanagedType.Struct)] [In] object vColuna);

    [MethodImpl(MethodImplOptions.InternalCall,
            MethodCodeType=MethodCodeType.Runtime)]

[DispId(1745027086)]
    void set_SelectedByColumn([MarshalAs(UnmanagedType.Struct)] [In] object vColuna, [In] [MarshalAs(UnmanagedType.BStr)] string p1);

    /// <summary>
    /// ComAliasName only records that the type library called this OLE_COLOR; on the wire it is a
    /// plain 32-bit unsigned value. OLE_COLOR keeps red in the low byte, so 0x0000FF is red and
    /// 0xFF0000 is blue.
    /// </summary>
    [return: ComAliasName("stdole.OLE_COLOR")]

[MethodImpl(MethodImplOptions.InternalCall,
      MethodCodeType=MethodCodeType.Runtime)]

[DispId(1745027085)]
    uint get_BackColor();

    /// <summary>
    /// The colour is passed by ref, so a uint variable is expected, as with the other ref setters.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall,
            MethodCodeType=MethodCodeType.Runtime)]

[DispId(1745027085)]
    void set_BackColor([In] [Out] [ComAliasName("stdole.OLE_COLOR")] ref uint p0);

    [return: ComAliasName("stdole.OLE_COLOR")]

[MethodImpl(MethodImplOptions.InternalCall,
      MethodCodeType=MethodCodeType.Runtime)]

[DispId(1745027084)]
    uint get_ForeColor();

    [MethodImpl(MethodImplOptions.InternalCall,
            MethodCodeType=MethodCodeType.Runtime)]

[DispId(1745027084)]
    void set_ForeColor([In] [Out] [ComAliasName("stdole.OLE_COLOR")] ref uint p0);
    
    /// <summary>
    /// The font crosses as its COM interface pointer and is typed as stdole.StdFont, so the stdole
    /// interop assembly must be referenced for this file to compile.
    /// </summary>
    [DispId(1745027083)]
    stdole.StdFont Font {
      
      [return: MarshalAs(UnmanagedType.Interface)]
      
      [DispId(1745027083)]
      get;
      
      [DispId(1745027083)]
      [param: In()]
      [param: MarshalAs(UnmanagedType.Interface)]
      set;
    }
    
    /// <summary>
    /// iIndex is 16-bit, so only values in -32768..32767 can be expressed, while several other
    /// members address rows with Int32.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall,
            MethodCodeType=MethodCodeType.Runtime)]
    [DispId(1610809408)]
    void ListRemove([In] Int16 iIndex);
    
    [MethodImpl(MethodImplOptions.InternalCall,
            MethodCodeType=MethodCodeType.Runtime)]
    [DispId(1610809409)]
    void AtualizaStatus();
    
    [MethodImpl(MethodImplOptions.InternalCall,
            MethodCodeType=MethodCodeType.Runtime)]
    [DispId(1610809410)]
    void AtualizaColunas();

    /// <summary>
    /// Both arguments are by ref. iIndice is optional with a default of 0, and when C# supplies
    /// that default it passes it through a temporary.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall,
            MethodCodeType=MethodCodeType.Runtime)]
    
    [DispId(1610809411)]
    void AdicionaItens([In] [Out] ref Array sElementos, [In] [Out] [Optional] [DefaultParameterValue((Int16)(0))] ref Int16 iIndice);

    /// <summary>
    /// The row index is an Int32 passed by value, and the new elements are a by-ref SAFEARRAY. The
    /// VARIANT_BOOL result is returned separately from the array.
    /// </summary>
    [return: MarshalAs(UnmanagedType.VariantBool)]
    [MethodImpl(MethodImplOptions.InternalCall,
      MethodCodeType=MethodCodeType.Runtime)]
    
    [DispId(1610809412)]
    bool AlteraItens([In] Int32 iIndex, [In] [Out] ref Array sElementos);

    /// <summary>
    /// Every argument is optional. iInd defaults to a boxed Int16 -1, the object arguments without
    /// a default go as Type.Missing, which COM sees as a missing argument, and both flags default
    /// to true. So ColunaAdiciona(sText: "A") sends -1, missing, "A", missing, missing, missing,
    /// true, true.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall,
            MethodCodeType=MethodCodeType.Runtime)]

[DispId(1610809413)]
    void ColunaAdiciona([Optional] [DefaultParameterValue((Int16)(-1))] [MarshalAs(UnmanagedType.Struct)] [In] object iInd, [Optional] [MarshalAs(UnmanagedType.Struct)] [In] object sKey, [Optional] [MarshalAs(UnmanagedType.Struct)] [In] object sText, [Optional] [MarshalAs(UnmanagedType.Struct)] [In] object iWidth, [Optional] [MarshalAs(UnmanagedType.Struct)] [In] object iAlign, [Optional] [MarshalAs(UnmanagedType.Struct)] [In] object sTAG, [Optional] [DefaultParameterValue(true)] [In] [Out] [MarshalAs(UnmanagedType.VariantBool)] ref bool bVisivel, [Optional] [DefaultParameterValue(true)] [In] [Out] [MarshalAs(UnmanagedType.VariantBool)] ref bool bPodeOrdenar);

    /// <summary>
    /// Unlike ColunaAdiciona, iInd is required and bVisivel is passed by value, while bPodeOrdenar
    /// stays by ref.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall,
            MethodCodeType=MethodCodeType.Runtime)]

[DispId(1610809414)]
    void ColunaAltera([MarshalAs(UnmanagedType.Struct)] [In] object iInd, [Optional] [MarshalAs(UnmanagedType.Struct)] [In] object sKey, [Optional] [MarshalAs(UnmanagedType.Struct)] [In] object sText, [Optional] [MarshalAs(UnmanagedType.Struct)] [In] object iWidth, [Optional] [MarshalAs(UnmanagedType.Struct)] [In] object iAlign, [Optional] [MarshalAs(UnmanagedType.Struct)] [In] object sTAG, [Optional] [DefaultParameterValue(true)] [In] [MarshalAs(UnmanagedType.VariantBool)] bool bVisivel, [Optional] [DefaultParameterValue(true)] [In] [Out] [MarshalAs(UnmanagedType.VariantBool)] ref bool bPodeOrdenar);

    /// <summary>
    /// The descriptive parameters are in/out VARIANTs and bVisivel is an in/out bool, which
    /// defaults to VARIANT_BOOL. The COM side can therefore write into the caller's variables.
    /// Omitted ones are passed as temporaries, and anything written into them is lost.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall,
            MethodCodeType=MethodCodeType.Runtime)]
    [DispId(1610809415)]
    void ColunaInfo([MarshalAs(UnmanagedType.Struct)] [In] object iInd, [Optional] [MarshalAs(UnmanagedType.Struct)] [In] [Out] ref object sKey, [Optional] [MarshalAs(UnmanagedType.Struct)] [In] [Out] ref object sText, [Optional] [MarshalAs(UnmanagedType.Struct)] [In] [Out] ref object iWidth, [Optional] [MarshalAs(UnmanagedType.Struct)] [In] [Out] ref object iAlign, [Optional] [MarshalAs(UnmanagedType.Struct)] [In] [Out] ref object sTAG, [Optional] [In] [Out] ref bool bVisivel, [Optional] [DefaultParameterValue(true)] [In] [Out] [MarshalAs(UnmanagedType.VariantBool)] ref bool bPodeOrdenar);

    /// <summary>
    /// The column index is an Int16 by value, and bAscendente is an optional in/out VARIANT; if it
    /// is omitted it goes as Type.Missing.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall,
            MethodCodeType=MethodCodeType.Runtime)]
    [DispId(1610809416)]
    void OrdenarColuna([In] Int16 iIndex, [Optional] [MarshalAs(UnmanagedType.Struct)] [In] [Out] ref object bAscendente);

    [MethodImpl(MethodImplOptions.InternalCall,
            MethodCodeType=MethodCodeType.Runtime)]
    [DispId(1610809417)]
    void ColunaOrdena([In] Int16 iIndex);

    /// <summary>
    /// The column to remove is identified by a VARIANT, so a number and a string reach the COM side
    /// as different VARIANT types.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall,
            MethodCodeType=MethodCodeType.Runtime)]

[DispId(1610809418)]
    void ColunaRemove([MarshalAs(UnmanagedType.Struct)] [In] object iInd);

    /// <summary>
    /// The flag is optional with no DefaultParameterValue, so C# supplies default(bool).
    /// ListClear() therefore sends false through a temporary.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall,
            MethodCodeType=MethodCodeType.Runtime)]
    [DispId(1610809419)]
    void ListClear([Optional] [In] [Out] [MarshalAs(UnmanagedType.VariantBool)] ref bool bBotaoEnabled);

    [MethodImpl(MethodImplOptions.InternalCall,
            MethodCodeType=MethodCodeType.Runtime)]
    [DispId(1610809433)]
    void CopiarComotexto();

    [MethodImpl(MethodImplOptions.InternalCall,
            MethodCodeType=MethodCodeType.Runtime)]
    [DispId(1610809434)]
    void CopiarComoPlanilha();

    [MethodImpl(MethodImplOptions.InternalCall,
            MethodCodeType=MethodCodeType.Runtime)]
    [DispId(1745027082)]
    void set_BotaoImprimirVisivel([In] [Out] [MarshalAs(UnmanagedType.VariantBool)] ref bool p0);

    [return: MarshalAs(UnmanagedType.VariantBool)]
    [MethodImpl(MethodImplOptions.InternalCall,
      MethodCodeType=MethodCodeType.Runtime)]
    [DispId(1745027082)]
    bool get_BotaoImprimirVisivel();

    [MethodImpl(MethodImplOptions.InternalCall,
            MethodCodeType=MethodCodeType.Runtime)]
    [DispId(1745027081)]
    void set_BotaoImprimirEnabled([In] [Out] [MarshalAs(UnmanagedType.VariantBool)] ref bool p0);

    [return: MarshalAs(UnmanagedType.VariantBool)]
    [MethodImpl(MethodImplOptions.InternalCall,
      MethodCodeType=MethodCodeType.Runtime)]
    [DispId(1745027081)]
    bool get_BotaoImprimirEnabled();

    /// <summary>
    /// The maximum row count is a by-ref Int32 on set and a plain Int32 on get.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall,
            MethodCodeType=MethodCodeType.Runtime)]
    [DispId(1745027080)]
    void set_NumeroMaximoLinhas([In] [Out] ref Int32 p0);

    [MethodImpl(MethodImplOptions.InternalCall,
      MethodCodeType=MethodCodeType.Runtime)]
    [DispId(1745027080)]
    Int32 get_NumeroMaximoLinhas();

    /// <summary>
    /// The object is passed by ref as IDispatch, so the caller's reference may be replaced on
    /// return.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall,
            MethodCodeType=MethodCodeType.Runtime)]
    [DispId(1610809450)]
    void SetaClasseGeral([In] [Out] [MarshalAs(UnmanagedType.IDispatch)] ref object Geral);
    
    [MethodImpl(MethodImplOptions.InternalCall,
            MethodCodeType=MethodCodeType.Runtime)]
    [DispId(1610809451)]
    void SetaFimDeConsulta();

    [MethodImpl(MethodImplOptions.InternalCall,
            MethodCodeType=MethodCodeType.Runtime)]
    [DispId(1745027079)]
    void set_CabecalhoImpressao([In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string p0);

    [return: MarshalAs(UnmanagedType.BStr)]
    [MethodImpl(MethodImplOptions.InternalCall,
      MethodCodeType=MethodCodeType.Runtime)]
    [DispId(1745027079)]
    string get_CabecalhoImpressao();

    [MethodImpl(MethodImplOptions.InternalCall,
            MethodCodeType=MethodCodeType.Runtime)]
    [DispId(1745027078)]
    void set_CabecalhoCriterio([In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string p0);

    [return: MarshalAs(UnmanagedType.BStr)]
    [MethodImpl(MethodImplOptions.InternalCall,
      MethodCodeType=MethodCodeType.Runtime)]
    [DispId(1745027078)]
    string get_CabecalhoCriterio();

    /// <summary>
    /// Characters per line is 16-bit, so only values up to 32767 can be expressed.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall,
            MethodCodeType=MethodCodeType.Runtime)]
    [DispId(1745027077)]
    void set_CaracteresPorLinha([In] [Out] ref Int16 p0);

    [MethodImpl(MethodImplOptions.InternalCall,
      MethodCodeType=MethodCodeType.Runtime)]
    [DispId(1745027077)]
    Int16 get_CaracteresPorLinha();

    [MethodImpl(MethodImplOptions.InternalCall,
            MethodCodeType=MethodCodeType.Runtime)]
    [DispId(1610809452)]
    void BotaoImprimir();

    /// <summary>
    /// The enum is passed by ref on set and returned by value on get, crossing as its underlying
    /// integer.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall,
            MethodCodeType=MethodCodeType.Runtime)]
    [DispId(1745027076)]
    void set_SaidaImpressao([In] [Out] ref enumSaidaImpressao p0);

    [MethodImpl(MethodImplOptions.InternalCall,
      MethodCodeType=MethodCodeType.Runtime)]
    [DispId(1745027076)]
    enumSaidaImpressao get_SaidaImpressao();

    /// <summary>
    /// PosicionaListaNoItem takes an Int32 row, while PosicionaListaNoItemSelecionado below takes
    /// no argument.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall,
            MethodCodeType=MethodCodeType.Runtime)]

[DispId(1610809455)]
    void PosicionaListaNoItem([In] Int32 iIndex);

    [MethodImpl(MethodImplOptions.InternalCall,
            MethodCodeType=MethodCodeType.Runtime)]
    [DispId(1610809456)]
    void PosicionaListaNoItemSelecionado();
    
    [DispId(1745027075)]
    bool Enabled {
      
      [return: MarshalAs(UnmanagedType.VariantBool)]
      
      [DispId(1745027075)]
      get;
      
      [DispId(1745027075)]
      [param: In()]
      [param: MarshalAs(UnmanagedType.VariantBool)]
      set;
    }

    /// <summary>
    /// Per-cell colour needs both a row (Int32) and a column (Int16), neither optional.
    /// SetForeColorLinha takes only a row and a colour.
    /// </summary>
    [return: ComAliasName("stdole.OLE_COLOR")]
    [MethodImpl(MethodImplOptions.InternalCall,
      MethodCodeType=MethodCodeType.Runtime)]

[DispId(1745027074)]
    uint get_ListItemForeColor([In] Int32 iLinha, [In] Int16 iColuna);

    [MethodImpl(MethodImplOptions.InternalCall,
            MethodCodeType=MethodCodeType.Runtime)]

[DispId(1745027074)]
    void set_ListItemForeColor([In] Int32 iLinha, [In] Int16 iColuna, [In] [ComAliasName("stdole.OLE_COLOR")] uint p2);

    [MethodImpl(MethodImplOptions.InternalCall,
            MethodCodeType=MethodCodeType.Runtime)]
    [DispId(1610809457)]
    void SetForeColorLinha([In] Int32 iLinha, [In] [ComAliasName("stdole.OLE_COLOR")] uint vColor);

    /// <summary>
    /// Bold follows the same shape as the cell colour: a row and column key the getter, and the
    /// setter adds the value last, by value.
    /// </summary>
    [return: MarshalAs(UnmanagedType.VariantBool)]

[MethodImpl(MethodImplOptions.InternalCall,
      MethodCodeType=MethodCodeType.Runtime)]

[DispId(1745027073)]
    bool get_ListItemBold([In] Int32 iLinha, [In] Int16 iColuna);

    [MethodImpl(MethodImplOptions.InternalCall,
            MethodCodeType=MethodCodeType.Runtime)]

[DispId(1745027073)]
    void set_ListItemBold([In] Int32 iLinha, [In] Int16 iColuna, [In] [MarshalAs(UnmanagedType.VariantBool)] bool p2);

    [MethodImpl(MethodImplOptions.InternalCall,
            MethodCodeType=MethodCodeType.Runtime)]

[DispId(1610809458)]
    void SetBoldLinha([In] Int32 iLinha, [In] [MarshalAs(UnmanagedType.VariantBool)] bool bValor);
    
    [DispId(1745027072)]
    enumBotoesMovimentoItens BotoesMovimentoItens {
      
      [DispId(1745027072)]
      get;
      
      [DispId(1745027072)]
      [param: In()]
      set;
    }

    [MethodImpl(MethodImplOptions.InternalCall,
            MethodCodeType=MethodCodeType.Runtime)]

[DispId(1610809461)]
    void EscondeJanelaProcuraLista();

    /// <summary>
    /// The icon key is a VARIANT, while SetaIconePreDefinido takes an enum value for the same row
    /// and column.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall,
            MethodCodeType=MethodCodeType.Runtime)]

[DispId(1610809462)]
    void SetaIcone([In] Int32 iLinha, [In] Int16 iColuna, [MarshalAs(UnmanagedType.Struct)] [In] object vKey);

    [MethodImpl(MethodImplOptions.InternalCall,
            MethodCodeType=MethodCodeType.Runtime)]

[DispId(1610809463)]
    void SetaIconePreDefinido([In] Int32 iLinha, [In] Int16 iColuna, [In] enumIconesPreDefinidosPRList iIcone);

    /// <summary>
    /// The result is an I4. The four trailing options default to column 0, false, false and item 0,
    /// so SelecionarItem("x") sends "x", 0, false, false, 0. The column default here is 0, while
    /// the row and column accessors above default iColuna to 1.
    /// </summary>
    [return: MarshalAs(UnmanagedType.I4)]

[MethodImpl(MethodImplOptions.InternalCall,
      MethodCodeType=MethodCodeType.Runtime)]

[DispId(1610809464)]
    Int32 SelecionarItem([MarshalAs(UnmanagedType.Struct)] [In] object vProcurarConteudo, [Optional] [DefaultParameterValue((Int16)(0))] [In] Int16 iColuna, [Optional] [DefaultParameterValue(false)] [In] [MarshalAs(UnmanagedType.VariantBool)] bool bDiferenciarMaiuscMinusc, [Optional] [DefaultParameterValue(false)] [In] [MarshalAs(UnmanagedType.VariantBool)] bool bProcurarConteudoInteiro, [Optional] [DefaultParameterValue(0)] [In] Int32 iApartirItem);
    
    [MethodImpl(MethodImplOptions.InternalCall,
            MethodCodeType=MethodCodeType.Runtime)]
    [DispId(1610809465)]
    void ListaItensMenuImmediate();
    
    /// <summary>
    /// pMenuLista is read-only and returns an IDispatch reference typed as object, so callers work
    /// with it through late binding or a cast.
    /// </summary>
    [DispId(1745027194)]
    object pMenuLista {
      
      [return: MarshalAs(UnmanagedType.IDispatch)]
      
      [DispId(1745027194)]
      get;
    }

    /// <summary>
    /// The column history text is keyed by an Int32 index and travels as a BSTR.
    /// </summary>
    [return: MarshalAs(UnmanagedType.BStr)]

[MethodImpl(MethodImplOptions.InternalCall,
      MethodCodeType=MethodCodeType.Runtime)]

[DispId(1745027197)]
    string get_ColunaHistorico([In] Int32 iIndex);

    [MethodImpl(MethodImplOptions.InternalCall,
            MethodCodeType=MethodCodeType.Runtime)]

[DispId(1745027197)]
    void set_ColunaHistorico([In] Int32 iIndex, [In] [MarshalAs(UnmanagedType.BStr)] string p1);
    
    /// <summary>
    /// The handle comes back as a VARIANT boxed into object, so callers convert it to the numeric
    /// type they need. There is no setter.
    /// </summary>
    [DispId(1745027201)]
    object hWnd {
      
      [return: MarshalAs(UnmanagedType.Struct)]
      [DispId(1745027201)]
      get;
    }

    /// <summary>
    /// The mouse pointer is an Int16, marshaled as I2 on get and passed by ref on set.
    /// </summary>
    [return: MarshalAs(UnmanagedType.I2)]

[MethodImpl(MethodImplOptions.InternalCall,
      MethodCodeType=MethodCodeType.Runtime)]

[DispId(1745027200)]
    Int16 get_MousePointer();

    [MethodImpl(MethodImplOptions.InternalCall,
            MethodCodeType=MethodCodeType.Runtime)]

[DispId(1745027200)]
    void set_MousePointer([In] [Out] ref Int16 p0);

    [return: MarshalAs(UnmanagedType.VariantBool)]

[MethodImpl(MethodImplOptions.InternalCall,
      MethodCodeType=MethodCodeType.Runtime)]

[DispId(1745027204)]
    bool get_ItemMenuChecked([In] [MarshalAs(UnmanagedType.BStr)] string sToolName);

    [MethodImpl(MethodImplOptions.InternalCall,
            MethodCodeType=MethodCodeType.Runtime)]

[DispId(1745027204)]
    void set_ItemMenuChecked([In] [MarshalAs(UnmanagedType.BStr)] string sToolName, [In] [MarshalAs(UnmanagedType.VariantBool)] bool p1);
    
    /// <summary>
    /// Coordinates are 32-bit floats passed by value, and the Int32 result comes from the COM
    /// object.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall,
            MethodCodeType=MethodCodeType.Runtime)]
    [DispId(1610809515)]
    Int32 HitTest([In] float x, [In] float Y);

    /// <summary>
    /// The print object is an in/out IDispatch, so the caller's reference may be replaced. The
    /// optional flag defaults to false and is passed by value.
    /// </summary>
    [return: MarshalAs(UnmanagedType.VariantBool)]
    [MethodImpl(MethodImplOptions.InternalCall,
      MethodCodeType=MethodCodeType.Runtime)]
    [DispId(1610809553)]
    bool ObterImpressao([In] [Out] [MarshalAs(UnmanagedType.IDispatch)] ref object oObjImpressao, [Optional] [DefaultParameterValue(false)] [In] [MarshalAs(UnmanagedType.VariantBool)] bool bSomenteSelecionados);
    
    /// <summary>
    /// The search text is a BSTR, and the three options default to column 0, false and false.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall,
            MethodCodeType=MethodCodeType.Runtime)]
    [DispId(1610809600)]
    Int32 SelecionarAgrupando([In] [MarshalAs(UnmanagedType.BStr)] string sTexto, [Optional] [DefaultParameterValue((Int16)(0))] [In] Int16 iColuna, [Optional] [DefaultParameterValue(false)] [In] [MarshalAs(UnmanagedType.VariantBool)] bool bDifMaiuscMinusc, [Optional] [DefaultParameterValue(false)] [In] [MarshalAs(UnmanagedType.VariantBool)] bool bPalavraInteira);
    
    [MethodImpl(MethodImplOptions.InternalCall,
            MethodCodeType=MethodCodeType.Runtime)]
    [DispId(1610809614)]
    void SelecionarByKey([In] [MarshalAs(UnmanagedType.Struct)] object Index);

    /// <summary>
    /// There is no set_Item. Index is a VARIANT, and the optional column defaults to 1, as in
    /// get_ListItem.
    /// </summary>
    [return: MarshalAs(UnmanagedType.BStr)]

[MethodImpl(MethodImplOptions.InternalCall,
      MethodCodeType=MethodCodeType.Runtime)]
    
    [DispId(1745027337)]
    string get_Item([MarshalAs(UnmanagedType.Struct)] [In] object Index, [Optional] [DefaultParameterValue((Int16)(1))] [In] Int16 iColuna);

    [MethodImpl(MethodImplOptions.InternalCall,
            MethodCodeType=MethodCodeType.Runtime)]
    [DispId(1610809615)]
    void ListRemoveSelecionados();

    /// <summary>
    /// This version adds an optional keys VARIANT between the elements and the index. If aChaves is
    /// omitted, Type.Missing goes through a temporary, and iIndice here is by value, unlike in
    /// AdicionaItens.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall,
            MethodCodeType=MethodCodeType.Runtime)]
    
    [DispId(1610809616)]
    void AdicionaItens2([In] [Out] ref Array aElementos, [In] [Out] [Optional] [MarshalAs(UnmanagedType.Struct)] ref object aChaves, [Optional] [DefaultParameterValue((Int16)(0))] [In] Int16 iIndice);

    /// <summary>
    /// The result is an Int16 marshaled as I2, looked up from a column given as a BSTR.
    /// </summary>
    [return: MarshalAs(UnmanagedType.I2)]

[MethodImpl(MethodImplOptions.InternalCall,
      MethodCodeType=MethodCodeType.Runtime)]

[DispId(1745027336)]
    Int16 get_GetColumnIndex([In] [MarshalAs(UnmanagedType.BStr)] string sColuna);

    /// <summary>
    /// As with SetaMenuPersonalizado, the SAFEARRAY is VT_RECORD, but its records are
    /// PrItemMenuListaEx, so a PrItemMenuLista array does not fit here.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall,
            MethodCodeType=MethodCodeType.Runtime)]
    [DispId(1610809626)]
    void SetaMenuPersonalizadoEx([In] [Out] [MarshalAs(UnmanagedType.SafeArray, SafeArraySubType=VarEnum.VT_RECORD, SafeArrayUserDefinedSubType=typeof(PrItemMenuListaEx))] ref Array vMenu);
    
    [MethodImpl(MethodImplOptions.InternalCall,
            MethodCodeType=MethodCodeType.Runtime)]
    [DispId(1610809669)]
    void AjustaTamanhoColunas();

    [DispId(1745027405)]
    bool ShowInfoMouse {
      [return: MarshalAs(UnmanagedType.VariantBool)]
      
      [DispId(1745027405)]
      get;
      
      [DispId(1745027405)]
      [param: In()]
      [param: MarshalAs(UnmanagedType.VariantBool)]
      set;
    }

    /// <summary>
    /// This adds bConsideraAcentos as a fifth option after the same four as SelecionarAgrupando, so
    /// a call that names its arguments can move between the two unchanged.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall,
            MethodCodeType=MethodCodeType.Runtime)]

[DispId(1610809726)]
    Int32 SelecionarAgrupando2([In] [MarshalAs(UnmanagedType.BStr)] string sTexto, [Optional] [DefaultParameterValue((Int16)(0))] [In] Int16 iColuna, [Optional] [DefaultParameterValue(false)] [In] [MarshalAs(UnmanagedType.VariantBool)] bool bDifMaiuscMinusc, [Optional] [DefaultParameterValue(false)] [In] [MarshalAs(UnmanagedType.VariantBool)] bool bPalavraInteira, [Optional] [DefaultParameterValue(false)] [In] [MarshalAs(UnmanagedType.VariantBool)] bool bConsideraAcentos);

    /// <summary>
    /// This returns a VARIANT instead of an Int32 and puts bConsideraAcentos before iApartirItem. A
    /// five-argument positional call written for SelecionarItem would pass an Int32 where a bool is
    /// expected here, which C# rejects.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall,
            MethodCodeType=MethodCodeType.Runtime)]
    [DispId(1610809727)]
    [return: MarshalAs(UnmanagedType.Struct)]
    object SelecionarItem2([In] [MarshalAs(UnmanagedType.Struct)] object vProcurarConteudo, [Optional] [DefaultParameterValue((Int16)(0))] [In] Int16 iColuna, [Optional] [DefaultParameterValue(false)] [In] [MarshalAs(UnmanagedType.VariantBool)] bool bDiferenciarMaiuscMinusc, [Optional] [DefaultParameterValue(false)] [In] [MarshalAs(UnmanagedType.VariantBool)] bool bProcurarConteudoInteiro, [Optional] [DefaultParameterValue(false)] [In] [MarshalAs(UnmanagedType.VariantBool)] bool bConsideraAcentos, [Optional] [DefaultParameterValue(0)] [In] Int32 iApartirItem);
    
    [DispId(1745027468)]
    bool BarraCriteriosAtiva {
      [return: MarshalAs(UnmanagedType.VariantBool)]
      
      [DispId(1745027468)]
      get;
      
      [DispId(1745027468)]
      [param: In()]
      [param: MarshalAs(UnmanagedType.VariantBool)]
      set;
    }
    
    [DispId(1745027467)]
    bool BarraCriteriosAutoOcultar {
      [return: MarshalAs(UnmanagedType.VariantBool)]
      
      [DispId(1745027467)]
      get;
      
      [DispId(1745027467)]
      [param: In()]
      [param: MarshalAs(UnmanagedType.VariantBool)]
      set;
    }
    
    /// <summary>
    /// The height is a 32-bit float with no MarshalAs, so it crosses as a plain single-precision
    /// value.
    /// </summary>
    [DispId(1745027466)]
    float BarraCriteriosAltura {
      
      [DispId(1745027466)]
      get;
      
      [DispId(1745027466)]
      [param: In()]
      set;
    }
    
    /// <summary>
    /// The FNonBrowsable flag sits on each accessor rather than on the property, so only the
    /// accessors carry it.
    /// </summary>
    [DispId(1745027465)]
    string BarraCriteriosInfoMsg {
      
      [return: MarshalAs(UnmanagedType.BStr)]
      [TypeLibFunc(1024)]
      [DispId(1745027465)]
      get;
      
      [TypeLibFunc(1024)]
      [DispId(1745027465)]
      [param: In()]
      [param: MarshalAs(UnmanagedType.BStr)]
      set;
    }
    
    [DispId(1745027464)]
    bool AncorarAoForm {
      [return: MarshalAs(UnmanagedType.VariantBool)]
      
      [DispId(1745027464)]
      get;
      
      [DispId(1745027464)]
      [param: In()]
      [param: MarshalAs(UnmanagedType.VariantBool)]
      set;
    }

    /// <summary>
    /// The icon key and the pre-defined flag are both in/out, so the results come back through the
    /// caller's variables.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall,
            MethodCodeType=MethodCodeType.Runtime)]
    [DispId(1610809796)]
    void PegaIcone([In] Int32 iLinha, [In] Int16 iColuna, [In] [Out] [MarshalAs(UnmanagedType.Struct)] ref object vKey, [In] [Out] ref bool bPreDefinido);

    [MethodImpl(MethodImplOptions.InternalCall,
            MethodCodeType=MethodCodeType.Runtime)]
    [DispId(1610809865)]
    void ExecutaBotaoLocalizar();
    
    [MethodImpl(MethodImplOptions.InternalCall,
            MethodCodeType=MethodCodeType.Runtime)]
    [DispId(1610809866)]
    void EscondeBarraCriterios();
    
    /// <summary>
    /// The menu items arrive as one VARIANT rather than a typed SAFEARRAY, so no record type is
    /// enforced on the managed side.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall,
            MethodCodeType=MethodCodeType.Runtime)]

[DispId(1610809877)]
    void SetaMenuPersonalizadoEx2([MarshalAs(UnmanagedType.Struct)] [In] object oItens);
    
    /// <summary>
    /// The control is an in/out IDispatch, while the VARIANT_BOOL flag is passed by value.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall,
            MethodCodeType=MethodCodeType.Runtime)]
    [DispId(1610809940)]
    void SubstituiListView([In] [Out] [MarshalAs(UnmanagedType.IDispatch)] ref object oControle, [In] [MarshalAs(UnmanagedType.VariantBool)] bool bEscondeListView);
    
    [DispId(1745027678)]
    bool BarraCriteriosSemLocalizar {
      [return: MarshalAs(UnmanagedType.VariantBool)]
      
      [DispId(1745027678)]
      get;
      
      [DispId(1745027678)]
      [param: In()]
      [param: MarshalAs(UnmanagedType.VariantBool)]
      set;
    }
    
    [DispId(1745027677)]
    bool BotoesLaterais {
      [return: MarshalAs(UnmanagedType.VariantBool)]
      
      [DispId(1745027677)]
      get;
      
      [DispId(1745027677)]
      [param: In()]
      [param: MarshalAs(UnmanagedType.VariantBool)]
      set;
    }

    /// <summary>
    /// The result is marshaled as the CItemMenuLista interface for the given tool name, so it can
    /// be used without a further cast.
    /// </summary>
    [return: MarshalAs(UnmanagedType.Interface)]
    [MethodImpl(MethodImplOptions.InternalCall,
      MethodCodeType=MethodCodeType.Runtime)]

[DispId(1745027688)]
    CItemMenuLista get_pItemMenu([In] [MarshalAs(UnmanagedType.BStr)] string sToolName);
    
    /// <summary>
    /// The border style enum crosses as its underlying integer.
    /// </summary>
    [DispId(1745027687)]
    PrCtrlBorderStyle BarraCriteriosBorderStyle {
      
      [DispId(1745027687)]
      get;
      
      [DispId(1745027687)]
      [param: In()]
      set;
    }
    
    [DispId(1745027697)]
    bool ColumnHeadersVisible {
      [return: MarshalAs(UnmanagedType.VariantBool)]
      
      [DispId(1745027697)]
      get;
      
      [DispId(1745027697)]
      [param: In()]
      [param: MarshalAs(UnmanagedType.VariantBool)]
      set;
    }
    
    [DispId(1745027706)]
    bool BotoesFecharAjuda {
      [return: MarshalAs(UnmanagedType.VariantBool)]
      
      [DispId(1745027706)]
      get;
      
      [DispId(1745027706)]
      [param: In()]
      [param: MarshalAs(UnmanagedType.VariantBool)]
      set;
    }
    
    [MethodImpl(MethodImplOptions.InternalCall,
            MethodCodeType=MethodCodeType.Runtime)]
    [DispId(1610810052)]
    void AlteraTituloBotaoFechar([In] [MarshalAs(UnmanagedType.BStr)] string sTitulo);

    /// <summary>
    /// The getter returns an IDispatch as object, and the setter below takes it by ref.
    /// </summary>
    [return: MarshalAs(UnmanagedType.IDispatch)]
    [MethodImpl(MethodImplOptions.InternalCall,
      MethodCodeType=MethodCodeType.Runtime)]

[DispId(1745027789)]
    object get_BarraCriteriosSSTab();

    [MethodImpl(MethodImplOptions.InternalCall,
            MethodCodeType=MethodCodeType.Runtime)]
    
    [DispId(1745027789)]
    void set_BarraCriteriosSSTab([In] [Out] [MarshalAs(UnmanagedType.IDispatch)] ref object p0);
    
    [MethodImpl(MethodImplOptions.InternalCall,
            MethodCodeType=MethodCodeType.Runtime)]
    [DispId(1610810098)]
    void HabilitaFmTabs();

    [return: MarshalAs(UnmanagedType.VariantBool)]

[MethodImpl(MethodImplOptions.InternalCall,
      MethodCodeType=MethodCodeType.Runtime)]
    [DispId(1610810174)]
    bool OrdenacaoAtualCrescente();

    /// <summary>
    /// This extends AdicionaItens2 with an optional icons VARIANT before the index. Both optional
    /// VARIANTs are by ref, so each omitted one becomes Type.Missing in a temporary.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall,
            MethodCodeType=MethodCodeType.Runtime)]
    
    [DispId(1610810191)]
    void AdicionaItens3([In] [Out] ref Array aElementos, [In] [Out] [Optional] [MarshalAs(UnmanagedType.Struct)] ref object aChaves, [In] [Out] [Optional] [MarshalAs(UnmanagedType.Struct)] ref object aIcones, [Optional] [DefaultParameterValue((Int16)(0))] [In] Int16 iIndice);

    /// <summary>
    /// bAcionaExcel is optional and by ref, with a default of false, so MenuCopiarPlanilha() sends
    /// false through a temporary.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall,
            MethodCodeType=MethodCodeType.Runtime)]

[DispId(1610810229)]
    void MenuCopiarPlanilha([Optional] [DefaultParameterValue(false)] [In] [Out] [MarshalAs(UnmanagedType.VariantBool)] ref bool bAcionaExcel);
    
    [MethodImpl(MethodImplOptions.InternalCall,
            MethodCodeType=MethodCodeType.Runtime)]
    [DispId(1610810312)]
    void Finaliza();

    /// <summary>
    /// The result is an Int16, so it can only express values up to 32767. The optional column
    /// defaults to 1, as in the other row lookups.
    /// </summary>
    [return: MarshalAs(UnmanagedType.I2)]

[MethodImpl(MethodImplOptions.InternalCall,
      MethodCodeType=MethodCodeType.Runtime)]

[DispId(1745028049)]
    Int16 get_GetRowIndex([In] [MarshalAs(UnmanagedType.BStr)] string sValor, [Optional] [DefaultParameterValue((Int16)(1))] [In] Int16 iColuna);

    [return: MarshalAs(UnmanagedType.VariantBool)]
    [MethodImpl(MethodImplOptions.InternalCall,
      MethodCodeType=MethodCodeType.Runtime)]

[DispId(1745028058)]
    bool get_ForcarBotoesItensMenu();

    /// <summary>
    /// The setter follows the getter here, so these two slots run get then set.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall,
            MethodCodeType=MethodCodeType.Runtime)]
    
    [DispId(1745028058)]
    void set_ForcarBotoesItensMenu([In] [Out] [MarshalAs(UnmanagedType.VariantBool)] ref bool p0);
    
    [MethodImpl(MethodImplOptions.InternalCall,
            MethodCodeType=MethodCodeType.Runtime)]
    [DispId(1610810421)]
    void AtualizaResize();
    
    /// <summary>
    /// There is no MarshalAs on the accessors, yet the bool still crosses as VARIANT_BOOL, the COM
    /// interop default.
    /// </summary>
    [DispId(1745028150)]
    bool TotalizacaoAtiva {
      
      [DispId(1745028150)]
      get;
      
      [DispId(1745028150)]
      [param: In()]
      set;
    }
    
    /// <summary>
    /// As the last declared member, Dialogo takes the final vtable slots. Any new member has to be
    /// appended after it so that existing slots keep their positions.
    /// </summary>
    [DispId(1745028151)]
    bool Dialogo {
      
      [DispId(1745028151)]
      get;
      
      [DispId(1745028151)]
      [param: In()]
      set;
    }
  }
}
