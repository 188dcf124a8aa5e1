/*
 * Declares a COM-imported interface through which managed code drives a control whose members
 * cover a list of string items addressed by 16-bit indexes, per-item integer data, edit text and
 * selection, and appearance settings. The interface holds no state of its own: every property read
 * or write and every method call is marshalled by the runtime to the COM object behind it, so what
 * a getter returns is whatever that object currently stores. Strings cross as BSTRs, object-typed
 * members as VARIANTs, and font and picture values as COM interface pointers. Members whose setter
 * or index is passed by reference are written as explicit get_/set_ method pairs because C#
 * properties cannot express those signatures.
 */
namespace EvraRia {
    using System.Runtime.InteropServices;
    using System;
    
    
    /// <summary>
    /// ComImport makes the runtime treat this as an existing COM interface identified by the Guid
    /// below, and FHidden keeps it out of type-library browsing. With no InterfaceType attribute
    /// the dual layout is used, so vtable slots follow declaration order, getter before setter.
    /// Inserting, removing or reordering any member shifts every later slot and sends early-bound
    /// calls to the wrong entry. About uses -552, the standard About-box DispId, and every DispId
    /// here must match the server's for late-bound callers.
    /// </summary>
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FHidden)]
    [System.Runtime.InteropServices.GuidAttribute("1A567752-C23E-4116-9734-E386E833990D")]
    public interface prCombo___v3 {
        /// <summary>
        /// About
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(-552)]
        void About();

        /// <summary>
        /// HasFocus
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027104)]
        bool HasFocus {
            // HasFocus declares only a getter, so assigning it from C# does not compile.
            // FNonBrowsable hides it from property browsers but does not change how it is called.
            [System.Runtime.InteropServices.DispIdAttribute(1745027104)]
            [System.Runtime.InteropServices.TypeLibFuncAttribute(System.Runtime.InteropServices.TypeLibFuncFlags.FNonBrowsable)]
            get;
        }
        
        /// <summary>
        /// ChangeTimer
        /// </summary>
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(1745027103)]
        int get_ChangeTimer();

        /// <summary>
        /// ChangeTimer
        /// </summary>
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(1745027103)]
        void set_ChangeTimer([In()] [System.Runtime.InteropServices.Out()] ref int p0);
        
        /// <summary>
        /// AutoSearch
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027102)]
        EvraRia.usrAutoSearch AutoSearch {
            // ChangeTimer just above is split into get_/set_ methods because its setter takes the
            // value as ref int marked In and Out, which a C# property setter cannot declare. As a
            // result, a value the server writes back lands in the caller's variable. AutoSearch,
            // by contrast, is an ordinary property whose enum value crosses as its underlying
            // integer.
            [System.Runtime.InteropServices.DispIdAttribute(1745027102)]
            get;
            // In on the setter value marks it as sent to the server only, so nothing is copied
            // back to the caller.
            [System.Runtime.InteropServices.DispIdAttribute(1745027102)]
            [param: In()]
            set;
        }

        /// <summary>
        /// BackColor
        /// </summary>
        [System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")]
        [System.Runtime.InteropServices.DispIdAttribute(1745027101)]
        uint BackColor {
            // The OLE_COLOR alias only labels the uint for type-library tools; the runtime passes
            // the 32 bits unchanged. Callers must therefore build the number themselves rather
            // than pass a managed color type.
            [System.Runtime.InteropServices.DispIdAttribute(1745027101)]
            [return: System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")]
            get;
            // The same alias is applied to the incoming value, so a number read from the getter
            // can be written back without conversion.
            [System.Runtime.InteropServices.DispIdAttribute(1745027101)]
            [param: In()]
            [param: System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")]
            set;
        }

        /// <summary>
        /// ForeColor
        /// </summary>
        [System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")]
        [System.Runtime.InteropServices.DispIdAttribute(1745027100)]
        uint ForeColor {
            // ForeColor follows the same uint OLE_COLOR convention as BackColor, with no
            // translation on the managed side.
            [System.Runtime.InteropServices.DispIdAttribute(1745027100)]
            [return: System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(1745027100)]
            [param: In()]
            [param: System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")]
            set;
        }
        
        /// <summary>
        /// Enabled
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027099)]
        bool Enabled {
            // bool members of a COM interface marshal by default as VARIANT_BOOL, so the server
            // sees -1 for true and 0 for false.
            [System.Runtime.InteropServices.DispIdAttribute(1745027099)]
            get;
            // Assigning Enabled is a call into the server; whether the control changes its state
            // right away is decided there.
            [System.Runtime.InteropServices.DispIdAttribute(1745027099)]
            [param: In()]
            set;
        }
        
        /// <summary>
        /// Sorted
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027098)]
        bool Sorted {
            [System.Runtime.InteropServices.DispIdAttribute(1745027098)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(1745027098)]
            [param: In()]
            set;
        }
        
        /// <summary>
        /// Style
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027097)]
        EvraRia.usrStyle Style {
            // Style, like the other enum-typed members, crosses as its underlying integer, so a
            // value cast from a number outside the enum still reaches the server.
            [System.Runtime.InteropServices.DispIdAttribute(1745027097)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(1745027097)]
            [param: In()]
            set;
        }

        /// <summary>
        /// Font
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027096)]
        stdole.StdFont Font {
            // MarshalAs Interface returns the font as a COM interface pointer wrapped by the
            // runtime; a null pointer from the server arrives as null.
            [System.Runtime.InteropServices.DispIdAttribute(1745027096)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
            // The caller's StdFont is handed over as an interface pointer rather than converted to
            // another font type.
            [System.Runtime.InteropServices.DispIdAttribute(1745027096)]
            [param: In()]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            set;
        }
        
        /// <summary>
        /// BackStyle
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027095)]
        EvraRia.usrBackStyle BackStyle {
            // BackStyle takes its values from a separate enum type from Style and BorderStyle, so
            // the three cannot be assigned to each other without a cast.
            [System.Runtime.InteropServices.DispIdAttribute(1745027095)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(1745027095)]
            [param: In()]
            set;
        }

        /// <summary>
        /// BorderStyle
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027094)]
        EvraRia.usrBorderStyle BorderStyle {
            [System.Runtime.InteropServices.DispIdAttribute(1745027094)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(1745027094)]
            [param: In()]
            set;
        }

        /// <summary>
        /// Refresh
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809377)]
        void Refresh();
        
        /// <summary>
        /// UsarHistorico
        /// </summary>
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(1745027093)]
        bool get_UsarHistorico();

        /// <summary>
        /// UsarHistorico
        /// </summary>
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(1745027093)]
        void set_UsarHistorico([In()] [System.Runtime.InteropServices.Out()] ref bool p0);
        
        /// <summary>
        /// NomeChaveHistorico
        /// </summary>
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(1745027092)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string get_NomeChaveHistorico();

        /// <summary>
        /// NomeChaveHistorico
        /// </summary>
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(1745027092)]
        void set_NomeChaveHistorico([In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string p0);

        /// <summary>
        /// MouseIcon
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027091)]
        stdole.StdPicture MouseIcon {
            // UsarHistorico and NomeChaveHistorico above use the same get_/set_ pattern as
            // ChangeTimer. For NomeChaveHistorico the ref string is marshalled as a BSTR in both
            // directions, so the caller's string variable can hold a different string after the
            // call. MouseIcon, by contrast, is a normal property passing a picture interface
            // pointer.
            [System.Runtime.InteropServices.DispIdAttribute(1745027091)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
            // The setter sends the caller's picture object as an interface pointer, the same way
            // Font's setter does.
            [System.Runtime.InteropServices.DispIdAttribute(1745027091)]
            [param: In()]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            set;
        }

        /// <summary>
        /// MousePointer
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027090)]
        EvraRia.usrMousePointer MousePointer {
            // MousePointer is an enum value passed by value, unlike the ref-based get_/set_
            // members.
            [System.Runtime.InteropServices.DispIdAttribute(1745027090)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(1745027090)]
            [param: In()]
            set;
        }
        
        /// <summary>
        /// WhatsThisHelpID
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027089)]
        int WhatsThisHelpID {
            // WhatsThisHelpID is a plain 32-bit integer; any range check happens in the server,
            // not here.
            [System.Runtime.InteropServices.DispIdAttribute(1745027089)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(1745027089)]
            [param: In()]
            set;
        }
        
        /// <summary>
        /// TooltipText
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027088)]
        string TooltipText {
            // TooltipText and the other BStr-marked strings are converted between .NET strings and
            // BSTRs on each call, allocating a new string every time.
            [System.Runtime.InteropServices.DispIdAttribute(1745027088)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(1745027088)]
            [param: In()]
            [param: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            set;
        }

        /// <summary>
        /// Text
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027087)]
        string Text {
            // Text is marked FNonBrowsable on both accessors, so it is hidden from property
            // browsers yet still callable from code.
            [System.Runtime.InteropServices.DispIdAttribute(1745027087)]
            [System.Runtime.InteropServices.TypeLibFuncAttribute(System.Runtime.InteropServices.TypeLibFuncFlags.FNonBrowsable)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
            // The setter sends the string as a BSTR with In only, so the caller's string is not
            // replaced.
            [System.Runtime.InteropServices.DispIdAttribute(1745027087)]
            [System.Runtime.InteropServices.TypeLibFuncAttribute(System.Runtime.InteropServices.TypeLibFuncFlags.FNonBrowsable)]
            [param: In()]
            [param: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            set;
        }

        /// <summary>
        /// Size
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809393)]
        void Size(ref float Width, ref float Height);
        
        /// <summary>
        /// RemoveItem
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809396)]
        void RemoveItem([In()] short Index);

        /// <summary>
        /// ListCount
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027086)]
        short ListCount {
            // ListCount is a 16-bit short, so counts and indexes can express at most 32767.
            // RemoveItem and the other index members above take short for the same reason, and an
            // int index must be narrowed before the call.
            [System.Runtime.InteropServices.DispIdAttribute(1745027086)]
            get;
        }

        /// <summary>
        /// ItemData
        /// </summary>
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(1745027085)]
        int get_ItemData([In()] [System.Runtime.InteropServices.Out()] ref short Index);

        /// <summary>
        /// ItemData
        /// </summary>
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(1745027085)]
        void set_ItemData([In()] [System.Runtime.InteropServices.Out()] ref short Index, [In()] int p1);

        /// <summary>
        /// Appearance
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027084)]
        short Appearance {
            // ItemData above is an indexed property written as get_ItemData/set_ItemData, because
            // C# cannot declare a named property that takes parameters. The index is ref with In
            // and Out, so the server may write it back, and set_ItemData takes the int value as
            // its second argument. Appearance declares only a getter.
            [System.Runtime.InteropServices.DispIdAttribute(1745027084)]
            get;
        }

        /// <summary>
        /// Clear
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809399)]
        void Clear();
        
        /// <summary>
        /// AddItem
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809400)]
        void AddItem([In()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Item, [In()] short Index = -1);

        /// <summary>
        /// MaxLength
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027083)]
        short MaxLength {
            // AddItem above gives Index a default of -1, so a C# caller that omits it sends -1,
            // and the server decides where such an item goes. MaxLength is a short value read and
            // written by value.
            [System.Runtime.InteropServices.DispIdAttribute(1745027083)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(1745027083)]
            [param: In()]
            set;
        }
        
        /// <summary>
        /// ColWidths
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027082)]
        int ColWidths {
            // ColWidths is a single 32-bit integer rather than a list, so whatever per-column
            // layout it encodes is interpreted by the server.
            [System.Runtime.InteropServices.DispIdAttribute(1745027082)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(1745027082)]
            [param: In()]
            set;
        }

        /// <summary>
        /// ValueCol
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027081)]
        short ValueCol {
            // ValueCol is a short passed by value, unlike the ref indexes used by List and
            // ItemData.
            [System.Runtime.InteropServices.DispIdAttribute(1745027081)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(1745027081)]
            [param: In()]
            set;
        }
        
        /// <summary>
        /// ColDelim
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027080)]
        string ColDelim {
            // ColDelim is a BSTR string, so any length, including empty, can be sent; how it is
            // applied is up to the server.
            [System.Runtime.InteropServices.DispIdAttribute(1745027080)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(1745027080)]
            [param: In()]
            [param: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            set;
        }

        /// <summary>
        /// Contents
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027079)]
        string Contents {
            // Contents is a BSTR property with both accessors browsable, unlike Text and SelText.
            [System.Runtime.InteropServices.DispIdAttribute(1745027079)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(1745027079)]
            [param: In()]
            [param: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            set;
        }

        /// <summary>
        /// Value
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0)]
        object Value {
            // DispId 0 is the standard value id, making Value the default member for late-bound
            // callers. MarshalAs Struct carries it as a VARIANT, so a null from C# arrives as
            // VT_EMPTY and the returned object can be of any type the server puts in the VARIANT.
            [System.Runtime.InteropServices.DispIdAttribute(0)]
            [System.Runtime.InteropServices.TypeLibFuncAttribute(System.Runtime.InteropServices.TypeLibFuncFlags.FNonBrowsable)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)]
            get;
            // The caller must pass a type the runtime can place in a VARIANT, or marshalling fails
            // before the server is reached.
            [System.Runtime.InteropServices.DispIdAttribute(0)]
            [System.Runtime.InteropServices.TypeLibFuncAttribute(System.Runtime.InteropServices.TypeLibFuncFlags.FNonBrowsable)]
            [param: In()]
            [param: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)]
            set;
        }

        /// <summary>
        /// List
        /// </summary>
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(1745027078)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string get_List([In()] [System.Runtime.InteropServices.Out()] ref short Index);

        /// <summary>
        /// List
        /// </summary>
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(1745027078)]
        void set_List([In()] [System.Runtime.InteropServices.Out()] ref short Index, [In()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string p1);

        /// <summary>
        /// ListIndex
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027077)]
        short ListIndex {
            // List above is another indexed pair. get_List takes the short index by ref, and
            // set_List takes the index first and the BSTR text second. ListIndex is hidden from
            // property browsers but read and written like any short property.
            [System.Runtime.InteropServices.DispIdAttribute(1745027077)]
            [System.Runtime.InteropServices.TypeLibFuncAttribute(System.Runtime.InteropServices.TypeLibFuncFlags.FNonBrowsable)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(1745027077)]
            [System.Runtime.InteropServices.TypeLibFuncAttribute(System.Runtime.InteropServices.TypeLibFuncFlags.FNonBrowsable)]
            [param: In()]
            set;
        }
        
        /// <summary>
        /// NewIndex
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027076)]
        short NewIndex {
            // NewIndex declares only a getter, so its value can only come from the server.
            [System.Runtime.InteropServices.DispIdAttribute(1745027076)]
            get;
        }

        /// <summary>
        /// SelLength
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027075)]
        int SelLength {
            // SelLength, SelStart and SelText are int and string values, all FNonBrowsable, read
            // and written on each access without managed caching.
            [System.Runtime.InteropServices.DispIdAttribute(1745027075)]
            [System.Runtime.InteropServices.TypeLibFuncAttribute(System.Runtime.InteropServices.TypeLibFuncFlags.FNonBrowsable)]
            get;
            // Each assignment is a separate call into the server.
            [System.Runtime.InteropServices.DispIdAttribute(1745027075)]
            [System.Runtime.InteropServices.TypeLibFuncAttribute(System.Runtime.InteropServices.TypeLibFuncFlags.FNonBrowsable)]
            [param: In()]
            set;
        }

        /// <summary>
        /// SelStart
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027074)]
        int SelStart {
            // SelStart is an int while list indexes are short, so text positions are not limited
            // to 32767.
            [System.Runtime.InteropServices.DispIdAttribute(1745027074)]
            [System.Runtime.InteropServices.TypeLibFuncAttribute(System.Runtime.InteropServices.TypeLibFuncFlags.FNonBrowsable)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(1745027074)]
            [System.Runtime.InteropServices.TypeLibFuncAttribute(System.Runtime.InteropServices.TypeLibFuncFlags.FNonBrowsable)]
            [param: In()]
            set;
        }
        
        /// <summary>
        /// SelText
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027073)]
        string SelText {
            // SelText's getter returns a BSTR converted to a new .NET string on every read.
            [System.Runtime.InteropServices.DispIdAttribute(1745027073)]
            [System.Runtime.InteropServices.TypeLibFuncAttribute(System.Runtime.InteropServices.TypeLibFuncFlags.FNonBrowsable)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
            // The setter passes the string In only, like the other BStr setters.
            [System.Runtime.InteropServices.DispIdAttribute(1745027073)]
            [System.Runtime.InteropServices.TypeLibFuncAttribute(System.Runtime.InteropServices.TypeLibFuncFlags.FNonBrowsable)]
            [param: In()]
            [param: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            set;
        }

        /// <summary>
        /// ReadOnly
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027072)]
        bool ReadOnly {
            // ReadOnly marshals as VARIANT_BOOL like the other bool members.
            [System.Runtime.InteropServices.DispIdAttribute(1745027072)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(1745027072)]
            [param: In()]
            set;
        }

        /// <summary>
        /// GDDNomeDominio
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027130)]
        string GDDNomeDominio {
            // GDDNomeDominio and the members after it use DispIds that do not follow declaration
            // order. The DispId serves late-bound calls and the vtable slot comes from position,
            // so each has to stay where it is declared.
            [System.Runtime.InteropServices.DispIdAttribute(1745027130)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(1745027130)]
            [param: In()]
            [param: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            set;
        }
        
        /// <summary>
        /// GDDUsarDominio
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027129)]
        bool GDDUsarDominio {
            // GDDUsarDominio is a bool property passed by value, not through a get_/set_ ref pair.
            [System.Runtime.InteropServices.DispIdAttribute(1745027129)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(1745027129)]
            [param: In()]
            set;
        }

        /// <summary>
        /// TipoTexto
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027131)]
        EvraRia.usrTipoTextoPRCombo TipoTexto {
            // TipoTexto uses its own enum type, which crosses as its underlying integer.
            [System.Runtime.InteropServices.DispIdAttribute(1745027131)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(1745027131)]
            [param: In()]
            set;
        }

        /// <summary>
        /// Linha
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809432)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string Linha([In()] short indice);

        /// <summary>
        /// Label
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027162)]
        object Label {
            // Linha above takes its short index by value with In, unlike get_List's ref index, so
            // the caller's variable is never written back. Label is a VARIANT-typed object.
            [System.Runtime.InteropServices.DispIdAttribute(1745027162)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)]
            get;
            // Whatever the caller assigns is wrapped in a VARIANT, so a managed object must be one
            // the runtime can marshal to COM.
            [System.Runtime.InteropServices.DispIdAttribute(1745027162)]
            [param: In()]
            [param: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)]
            set;
        }
        
        /// <summary>
        /// LeftControl
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027161)]
        object LeftControl {
            // LeftControl is also carried as a VARIANT, so the getter's result has to be tested or
            // cast before use.
            [System.Runtime.InteropServices.DispIdAttribute(1745027161)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)]
            get;
            // A COM object passed here is placed in the VARIANT as an interface pointer, and null
            // arrives as VT_EMPTY.
            [System.Runtime.InteropServices.DispIdAttribute(1745027161)]
            [param: In()]
            [param: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)]
            set;
        }
    }
}
