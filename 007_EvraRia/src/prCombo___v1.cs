/*
 * Declares a managed view of a COM control interface so that .NET code can drive the control
 * through the runtime's COM interop layer. None of the members has a managed body. Each call is
 * forwarded by the runtime-callable wrapper to the COM object, using the member's DispId for
 * late-bound dispatch and its position for early-bound vtable calls. List items are addressed by
 * 16-bit indices shared by AddItem, RemoveItem, get_List/set_List, get_ItemData/set_ItemData and
 * Linha. Strings cross the boundary as BSTRs and object-typed members as VARIANTs.
 */
namespace EvraRia {
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    /// <summary>
    /// ComImport with this Guid makes a cast of the control's wrapper to this interface issue
    /// QueryInterface for exactly this GUID, so the cast throws InvalidCastException if the GUID is
    /// altered in any way.
    /// </summary>
    [ComImport()]
    [Guid("F83E8A89-451B-11D7-AE09-0040A70482AC")]
    [TypeLibType(((short)(16)))]
    public interface prCombo___v1 {
        /// <summary>
        /// Takes no arguments and returns nothing. Anything it shows or does happens inside the
        /// control.
        /// </summary>
        [DispId(-552)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void About();
        /// <summary>
        /// The property has a getter only, so this interface lets callers read focus state but
        /// never set it.
        /// </summary>
        [DispId(1745027104)]
        bool HasFocus {
            // TypeLibFunc carries a type-library flag for this accessor as metadata, and calls
            // marshal the same way with or without it.
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [DispId(1745027104)]
            [TypeLibFunc(((short)(1024)))]
            get;
        }
        /// <summary>
        /// ChangeTimer is exposed as a getter/setter method pair sharing one DispId rather than as
        /// a C# property, because its setter takes the value by reference.
        /// </summary>
        [DispId(1745027103)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        int get_ChangeTimer();
        /// <summary>
        /// The value is passed as ref with In and Out, so it must be a variable. Whatever the
        /// control writes into it during the call is copied back to the caller's variable.
        /// </summary>
        [DispId(1745027103)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void set_ChangeTimer([In(), Out()] ref int p0);
        [DispId(1745027102)]
        EvraRia.usrAutoSearch AutoSearch {
            [DispId(1745027102)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            // Setters marked only In send the value one way, so any change the control makes to
            // its copy is not returned to the caller.
            [DispId(1745027102)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: In()]
            set;
        }
        /// <summary>
        /// OLE_COLOR arrives as a raw 32-bit uint, not a System.Drawing.Color. Conversion such as
        /// ColorTranslator.FromOle and ToOle is left to the caller.
        /// </summary>
        [DispId(1745027101)]
        [ComAliasName("stdole.OLE_COLOR")]
        uint BackColor {
            [DispId(1745027101)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [return: ComAliasName("stdole.OLE_COLOR")]
            get;
            [DispId(1745027101)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: In(), ComAliasName("stdole.OLE_COLOR")]
            set;
        }
        /// <summary>
        /// Uses the same raw OLE_COLOR representation as BackColor, so the same conversions apply
        /// to it.
        /// </summary>
        [DispId(1745027100)]
        [ComAliasName("stdole.OLE_COLOR")]
        uint ForeColor {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [DispId(1745027100)]
            [return: ComAliasName("stdole.OLE_COLOR")]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [DispId(1745027100)]
            [param: In()] [param: ComAliasName("stdole.OLE_COLOR")]
            set;
        }
        /// <summary>
        /// Boolean members use the runtime's default COM marshaling for bool, which is
        /// VARIANT_BOOL. True and false are translated automatically at the boundary.
        /// </summary>
        [DispId(1745027099)]
        bool Enabled {
            [DispId(1745027099)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            [DispId(1745027099)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: In()]
            set;
        }
        [DispId(1745027098)]
        bool Sorted {
            [DispId(1745027098)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            [DispId(1745027098)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: In()]
            set;
        }
        [DispId(1745027097)]
        EvraRia.usrStyle Style {
            [DispId(1745027097)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            [DispId(1745027097)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: In()]
            set;
        }
        /// <summary>
        /// The font is marshaled as an interface pointer to a stdole.StdFont COM object rather than
        /// copied field by field.
        /// </summary>
        [DispId(1745027096)]
        stdole.StdFont Font {
            [DispId(1745027096)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
            [DispId(1745027096)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: In(), MarshalAs(UnmanagedType.Interface)]
            set;
        }
        [DispId(1745027095)]
        EvraRia.usrBackStyle BackStyle {
            [DispId(1745027095)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            [DispId(1745027095)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: In()]
            set;
        }
        [DispId(1745027094)]
        EvraRia.usrBorderStyle BorderStyle {
            [DispId(1745027094)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            [DispId(1745027094)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: In()]
            set;
        }
        /// <summary>
        /// Carries a DispId from a different numeric range than the properties. The dispatch range
        /// does not affect its vtable slot, which depends only on declaration order.
        /// </summary>
        [DispId(1610809377)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void Refresh();
        /// <summary>
        /// UsarHistorico is another method pair instead of a property because the setter takes its
        /// bool by reference.
        /// </summary>
        [DispId(1745027093)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool get_UsarHistorico();
        [DispId(1745027093)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void set_UsarHistorico([In(), Out()] ref bool p0);
        /// <summary>
        /// The getter returns a BSTR that the marshaler converts to a managed string.
        /// </summary>
        [DispId(1745027092)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_NomeChaveHistorico();
        /// <summary>
        /// The string is passed by reference as a BSTR, so if the control replaces it, the caller's
        /// variable holds the new string after the call.
        /// </summary>
        [DispId(1745027092)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void set_NomeChaveHistorico([In(), Out(), MarshalAs(UnmanagedType.BStr)] ref string p0);
        /// <summary>
        /// The picture travels as an interface pointer to a stdole.StdPicture object.
        /// </summary>
        [DispId(1745027091)]
        stdole.StdPicture MouseIcon {
            [DispId(1745027091)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
            [DispId(1745027091)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: In()] [param: MarshalAs(UnmanagedType.Interface)]
            set;
        }
        [DispId(1745027090)]
        EvraRia.usrMousePointer MousePointer {
            [DispId(1745027090)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            [DispId(1745027090)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: In()]
            set;
        }
        [DispId(1745027089)]
        int WhatsThisHelpID {
            [DispId(1745027089)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            [DispId(1745027089)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: In()]
            set;
        }
        /// <summary>
        /// Strings here and below are marshaled as BSTRs in both directions.
        /// </summary>
        [DispId(1745027088)]
        string TooltipText {
            [DispId(1745027088)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [DispId(1745027088)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: In()] [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }
        [DispId(1745027087)]
        string Text {
            [DispId(1745027087)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [TypeLibFunc(((short)(1024)))]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [DispId(1745027087)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [TypeLibFunc(((short)(1024)))]
            [param: In()] [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }
        /// <summary>
        /// Both dimensions are in/out references, so the caller must pass float variables. After
        /// the call, those variables hold whatever values the control left in them.
        /// </summary>
        [DispId(1610809393)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void Size([In()] [Out()] ref float Width, [In()] [Out()] ref float Height);
        /// <summary>
        /// Index is a 16-bit short passed by value. A C# cast from a larger number wraps in an
        /// unchecked context, for example (short)40000 becomes -25536, so range must be checked
        /// before casting.
        /// </summary>
        [DispId(1610809396)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void RemoveItem([In()] short Index);
        /// <summary>
        /// The count is read-only and typed short, so this interface cannot report more than 32767
        /// items.
        /// </summary>
        [DispId(1745027086)]
        short ListCount {
            [DispId(1745027086)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
        }
        /// <summary>
        /// Unlike RemoveItem, the ItemData accessors take the index by reference, so the caller
        /// must pass a short variable that the control may write back to.
        /// </summary>
        [DispId(1745027085)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        int get_ItemData([In()] [Out()] ref short Index);
        /// <summary>
        /// Argument order is index first, then the int value to store for that item.
        /// </summary>
        [DispId(1745027085)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void set_ItemData([In()] [Out()] ref short Index, [In()] int p1);
        /// <summary>
        /// Only a getter is declared, so the appearance cannot be changed through this interface.
        /// </summary>
        [DispId(1745027084)]
        short Appearance {
            [DispId(1745027084)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
        }
        [DispId(1610809399)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void Clear();
        /// <summary>
        /// Index is optional with a default of -1, so AddItem("x") sends Index = -1 to the control.
        /// Any other value is passed through unchanged.
        /// </summary>
        [DispId(1610809400)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void AddItem([In(), MarshalAs(UnmanagedType.BStr)] string Item, [In()] [Optional()] [DefaultParameterValue(((short)(-1)))] short Index);
        [DispId(1745027083)]
        short MaxLength {
            [DispId(1745027083)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            [DispId(1745027083)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: In()]
            set;
        }
        /// <summary>
        /// ColWidths is a plain int read and written by value.
        /// </summary>
        [DispId(1745027082)]
        int ColWidths {
            [DispId(1745027082)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            [DispId(1745027082)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: In()]
            set;
        }
        /// <summary>
        /// ValueCol is a 16-bit short, so the same wrap-on-cast rule as the list indices applies.
        /// </summary>
        [DispId(1745027081)]
        short ValueCol {
            [DispId(1745027081)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            [DispId(1745027081)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: In()]
            set;
        }
        [DispId(1745027080)]
        string ColDelim {
            [DispId(1745027080)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [DispId(1745027080)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: In()] [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }
        [DispId(1745027079)]
        string Contents {
            [DispId(1745027079)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [DispId(1745027079)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: In()] [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }
        /// <summary>
        /// DispId 0 marks this as the default member for late-bound callers. The value travels as a
        /// VARIANT, so the getter returns a boxed object whose runtime type depends on what the
        /// control supplies.
        /// </summary>
        [DispId(0)]
        object Value {
            [DispId(0)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [TypeLibFunc(((short)(1024)))]
            [return: MarshalAs(UnmanagedType.Struct)]
            get;
            [DispId(0)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [TypeLibFunc(((short)(1024)))]
            [param: In()] [param: MarshalAs(UnmanagedType.Struct)]
            set;
        }
        /// <summary>
        /// List text is read through a method pair because the index is passed by reference. The
        /// result comes back as a BSTR.
        /// </summary>
        [DispId(1745027078)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_List([In()] [Out()] ref short Index);
        /// <summary>
        /// Takes the index by reference and the new text as a BSTR by value.
        /// </summary>
        [DispId(1745027078)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void set_List([In()] [Out()] ref short Index, [In()] [MarshalAs(UnmanagedType.BStr)] string p1);
        /// <summary>
        /// Both accessors carry the same TypeLibFunc flag as Text and the selection members.
        /// </summary>
        [DispId(1745027077)]
        short ListIndex {
            [TypeLibFunc(((short)(1024)))]
            [DispId(1745027077)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            [TypeLibFunc(((short)(1024)))]
            [DispId(1745027077)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: In()]
            set;
        }
        /// <summary>
        /// Read-only, so callers can read it but never assign it.
        /// </summary>
        [DispId(1745027076)]
        short NewIndex {
            [DispId(1745027076)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
        }
        /// <summary>
        /// SelLength and SelStart are 32-bit ints, unlike the 16-bit list indices.
        /// </summary>
        [DispId(1745027075)]
        int SelLength {
            [DispId(1745027075)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [TypeLibFunc(((short)(1024)))]
            get;
            [DispId(1745027075)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [TypeLibFunc(((short)(1024)))]
            [param: In()]
            set;
        }
        [DispId(1745027074)]
        int SelStart {
            [DispId(1745027074)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [TypeLibFunc(((short)(1024)))]
            get;
            [DispId(1745027074)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [TypeLibFunc(((short)(1024)))]
            [param: In()]
            set;
        }
        /// <summary>
        /// Reading and writing the selected text both marshal as BSTRs.
        /// </summary>
        [DispId(1745027073)]
        string SelText {
            [DispId(1745027073)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [TypeLibFunc(((short)(1024)))]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [DispId(1745027073)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [TypeLibFunc(((short)(1024)))]
            [param: In()] [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }
        /// <summary>
        /// Another VARIANT_BOOL-marshaled flag with a one-way setter.
        /// </summary>
        [DispId(1745027072)]
        bool ReadOnly {
            [DispId(1745027072)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            [DispId(1745027072)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: In()]
            set;
        }
        /// <summary>
        /// This DispId is out of sequence with its neighbours. Late-bound dispatch uses only the
        /// id, while early-bound calls use only the declaration position, so the two orders need
        /// not agree.
        /// </summary>
        [DispId(1745027130)]
        string GDDNomeDominio {
            [DispId(1745027130)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [DispId(1745027130)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: In()] [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }
        [DispId(1745027129)]
        bool GDDUsarDominio {
            [DispId(1745027129)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            [DispId(1745027129)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: In()]
            set;
        }
        /// <summary>
        /// TipoTexto is typed with a usrTipoTextoPRCombo value read and written by value.
        /// </summary>
        [DispId(1745027131)]
        EvraRia.usrTipoTextoPRCombo TipoTexto {
            [DispId(1745027131)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            [DispId(1745027131)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: In()]
            set;
        }
        /// <summary>
        /// Takes the index by value, unlike get_List, and returns a BSTR. The order of attributes
        /// on a member has no effect.
        /// </summary>
        [DispId(1610809432)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        string Linha([In()] short indice);
        /// <summary>
        /// Label is marshaled as a VARIANT. A managed COM object assigned to it is wrapped as an
        /// interface pointer inside the VARIANT rather than copied.
        /// </summary>
        [DispId(1745027162)]
        object Label {
            [DispId(1745027162)]
            [return: MarshalAs(UnmanagedType.Struct)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            [DispId(1745027162)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: In()] [param: MarshalAs(UnmanagedType.Struct)]
            set;
        }
        /// <summary>
        /// LeftControl uses the same VARIANT marshaling as Label, so the getter returns whatever
        /// object or value the control holds, boxed as object.
        /// </summary>
        [DispId(1745027161)]
        object LeftControl {
            [DispId(1745027161)]
            [return: MarshalAs(UnmanagedType.Struct)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            [DispId(1745027161)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: In()] [param: MarshalAs(UnmanagedType.Struct)]
            set;
        }
    }
}
