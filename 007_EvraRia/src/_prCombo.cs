/*
 * Declares a COM-imported interface through which .NET code drives a control that combines an
 * editable text area with an item list. The list side has item add, remove, clear, count,
 * selection index and per-item integer data; the text side has text, selection and length limits.
 * Properties also cover appearance, font, mouse cursor and help settings. Each call reaches the
 * native object through a vtable slot given by the member's position in the declaration, and
 * late-bound callers reach the same member through its DispId. Several properties are exposed as
 * get_/set_ method pairs because their setters take the value by reference.
 */
namespace EvraRia
{

    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    
    
    /// <summary>
    /// TypeLibType 16 is the hidden type-library flag. The Guid must equal the native interface's
    /// IID, or the cast from the COM object fails. There is no InterfaceType attribute, so the
    /// runtime treats the interface as dual. Declaration order defines the vtable slots, so
    /// inserting, removing or reordering any member, accessor included, makes calls land on the
    /// wrong native function.
    /// </summary>
    [TypeLibType(((short)(16)))]
    [Guid("4FD213D6-3472-11D7-ADFC-0040A70482AC")]
    [ComImport()]
    public interface _prCombo
    {
        
        /// <summary>
        /// DispId -552 is the standard about-box dispatch id, so containers that show an About
        /// entry call this member.
        /// </summary>
        [DispId(-552)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void About();
        
        /// <summary>
        /// Only a getter is declared, so C# code cannot assign HasFocus.
        /// </summary>
        [DispId(1745027104)]
        bool HasFocus
        {
            // TypeLibFunc 1024 is the non-browsable flag. It hides the member from property
            // browsers but leaves it callable from code.
            [DispId(1745027104)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [TypeLibFunc(((short)(1024)))]
            get;
        }
        
        /// <summary>
        /// ChangeTimer is declared as two SpecialName methods rather than a C# property because its
        /// setter takes the value by reference, which a property setter cannot express. Both
        /// methods share one DispId, so late-bound callers still see a single property.
        /// </summary>
        [DispId(1745027103)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        int get_ChangeTimer();
        
        /// <summary>
        /// The caller must pass an int variable, not a literal. Because of In and Out, the callee
        /// may write back into that variable.
        /// </summary>
        [DispId(1745027103)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        void set_ChangeTimer([In(), Out()] ref int p0);
        
        /// <summary>
        /// Typed as usrAutoSearch, so only that enum's values marshal cleanly. Raw integers need an
        /// explicit cast.
        /// </summary>
        [DispId(1745027102)]
        usrAutoSearch AutoSearch
        {
            [DispId(1745027102)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [DispId(1745027102)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In()]
            set;
        }
        
        /// <summary>
        /// ComAliasName keeps the OLE_COLOR alias in the type library, and the value travels as a
        /// raw 32-bit unsigned color. Callers must therefore convert from System.Drawing.Color
        /// themselves.
        /// </summary>
        [DispId(1745027101)]
        [ComAliasName("stdole.OLE_COLOR")]
        uint BackColor
        {
            [DispId(1745027101)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.ComAliasName("stdole.OLE_COLOR")]
            get;
            [DispId(1745027101)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.ComAliasName("stdole.OLE_COLOR")]
            [param: In()]
            set;
        }
        
        /// <summary>
        /// Uses the same raw OLE_COLOR encoding as BackColor.
        /// </summary>
        [DispId(1745027100)]
        [ComAliasName("stdole.OLE_COLOR")]
        uint ForeColor
        {
            [DispId(1745027100)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.ComAliasName("stdole.OLE_COLOR")]
            get;
            [DispId(1745027100)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.ComAliasName("stdole.OLE_COLOR")]
            [param: In()]
            set;
        }
        
        [DispId(1745027099)]
        bool Enabled
        {
            [DispId(1745027099)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [DispId(1745027099)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In()]
            set;
        }
        
        [DispId(1745027098)]
        bool Sorted
        {
            [DispId(1745027098)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [DispId(1745027098)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In()]
            set;
        }
        
        /// <summary>
        /// Typed as usrStyle, so only that enum's values marshal cleanly.
        /// </summary>
        [DispId(1745027097)]
        usrStyle Style
        {
            [DispId(1745027097)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [DispId(1745027097)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In()]
            set;
        }
        
        /// <summary>
        /// Marshaled as a COM interface pointer, so the setter takes a stdole.StdFont object rather
        /// than a managed Font.
        /// </summary>
        [DispId(1745027096)]
        stdole.StdFont Font
        {
            [DispId(1745027096)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
            [DispId(1745027096)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.Interface)]
            set;
        }
        
        [DispId(1745027095)]
        usrBackStyle BackStyle
        {
            [DispId(1745027095)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [DispId(1745027095)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In()]
            set;
        }
        
        [DispId(1745027094)]
        usrBorderStyle BorderStyle
        {
            [DispId(1745027094)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [DispId(1745027094)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In()]
            set;
        }
        
        /// <summary>
        /// Refresh takes no arguments and returns nothing, so any failure reaches the caller only
        /// as a COM exception.
        /// </summary>
        [DispId(1610809377)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Refresh();
        
        /// <summary>
        /// UsarHistorico follows the same by-reference get_/set_ pattern as ChangeTimer, here for a
        /// bool.
        /// </summary>
        [DispId(1745027093)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        bool get_UsarHistorico();
        
        [DispId(1745027093)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        void set_UsarHistorico([In(), Out()] ref bool p0);
        
        /// <summary>
        /// The getter returns a BSTR, which the marshaler turns into a managed string.
        /// </summary>
        [DispId(1745027092)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_NomeChaveHistorico();
        
        /// <summary>
        /// The string travels as an in/out BSTR by reference, so pass a variable and expect that
        /// the callee may replace its contents.
        /// </summary>
        [DispId(1745027092)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        void set_NomeChaveHistorico([In(), Out()] [MarshalAs(UnmanagedType.BStr)] ref string p0);
        
        /// <summary>
        /// Marshaled as an interface pointer to stdole.StdPicture, not as a managed image type.
        /// </summary>
        [DispId(1745027091)]
        stdole.StdPicture MouseIcon
        {
            [DispId(1745027091)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
            [DispId(1745027091)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.Interface)]
            set;
        }
        
        /// <summary>
        /// Typed as usrMousePointer, so only that enum's values marshal cleanly.
        /// </summary>
        [DispId(1745027090)]
        usrMousePointer MousePointer
        {
            [DispId(1745027090)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [DispId(1745027090)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In()]
            set;
        }
        
        [DispId(1745027089)]
        int WhatsThisHelpID
        {
            [DispId(1745027089)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [DispId(1745027089)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In()]
            set;
        }
        
        /// <summary>
        /// Marshaled as a BSTR in both directions.
        /// </summary>
        [DispId(1745027088)]
        string TooltipText
        {
            [DispId(1745027088)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [DispId(1745027088)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }
        
        /// <summary>
        /// Both accessors are non-browsable: callable from code but hidden from property browsers.
        /// </summary>
        [DispId(1745027087)]
        string Text
        {
            [DispId(1745027087)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [TypeLibFunc(((short)(1024)))]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [DispId(1745027087)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [TypeLibFunc(((short)(1024)))]
            [param: In()]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }
        
        /// <summary>
        /// Width and Height are both passed by reference as in/out floats. Callers must supply
        /// variables and should not assume the variables keep their values after the call.
        /// </summary>
        [DispId(1610809393)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Size([In(), Out()] ref float Width, [In(), Out()] ref float Height);
        
        /// <summary>
        /// The index is a 16-bit short, so only positions from -32768 to 32767 can be addressed
        /// through this interface.
        /// </summary>
        [DispId(1610809396)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void RemoveItem([In()] short Index);
        
        /// <summary>
        /// Read-only, and a short, so counts above 32767 cannot be reported as positive values.
        /// </summary>
        [DispId(1745027086)]
        short ListCount
        {
            [DispId(1745027086)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// IndexerName makes this C# indexer appear to COM as the ItemData property, holding one
        /// int per short index. For example, combo[2] = 17 calls the setter with index 2 and value
        /// 17. An int variable used as the index needs a cast to short.
        /// </summary>
        [IndexerName("ItemData")]
        [DispId(1745027085)]
        int this[[In, Out] short Index]
        {
            [DispId(1745027085)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [DispId(1745027085)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In()]
            set;
        }
        
        /// <summary>
        /// Only a getter is declared, so Appearance cannot be set through this interface.
        /// </summary>
        [DispId(1745027084)]
        short Appearance
        {
            [DispId(1745027084)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Clear takes no arguments and returns nothing.
        /// </summary>
        [DispId(1610809399)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Clear();
        
        /// <summary>
        /// Index is optional with default -1, so AddItem("x") sends -1. What -1 selects is decided
        /// by the native implementation.
        /// </summary>
        [DispId(1610809400)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void AddItem([In()] [MarshalAs(UnmanagedType.BStr)] string Item, [In()] short Index = -1);
        
        /// <summary>
        /// MaxLength is a short, which caps any value set through it at 32767.
        /// </summary>
        [DispId(1745027083)]
        short MaxLength
        {
            [DispId(1745027083)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [DispId(1745027083)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In()]
            set;
        }
        
        /// <summary>
        /// The width setting travels as a single int.
        /// </summary>
        [DispId(1745027082)]
        int ColWidths
        {
            [DispId(1745027082)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [DispId(1745027082)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In()]
            set;
        }
        
        /// <summary>
        /// ValueCol is a 16-bit short.
        /// </summary>
        [DispId(1745027081)]
        short ValueCol
        {
            [DispId(1745027081)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [DispId(1745027081)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In()]
            set;
        }
        
        /// <summary>
        /// Marshaled as a BSTR in both directions.
        /// </summary>
        [DispId(1745027080)]
        string ColDelim
        {
            [DispId(1745027080)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [DispId(1745027080)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }
        
        /// <summary>
        /// Marshaled as a BSTR in both directions.
        /// </summary>
        [DispId(1745027079)]
        string Contents
        {
            [DispId(1745027079)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [DispId(1745027079)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }
        
        /// <summary>
        /// DispId 0 makes Value the default member, so late-bound callers that use the object
        /// without naming a member reach this property. UnmanagedType.Struct marshals the object as
        /// a VARIANT, so only types a VARIANT can carry may be assigned.
        /// </summary>
        [DispId(0)]
        object Value
        {
            [DispId(0)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [TypeLibFunc(((short)(1024)))]
            [return: MarshalAs(UnmanagedType.Struct)]
            get;
            [DispId(0)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [TypeLibFunc(((short)(1024)))]
            [param: In()]
            [param: MarshalAs(UnmanagedType.Struct)]
            set;
        }
        
        /// <summary>
        /// Even reading an entry needs a short variable, because the index goes by reference and
        /// the callee may change it.
        /// </summary>
        [DispId(1745027078)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_List([In(), Out()] ref short Index);
        
        /// <summary>
        /// The index goes by reference, while the new text p1 goes by value as a BSTR.
        /// </summary>
        [DispId(1745027078)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        void set_List([In(), Out()] ref short Index, [In()] [MarshalAs(UnmanagedType.BStr)] string p1);
        
        /// <summary>
        /// Both accessors are non-browsable.
        /// </summary>
        [DispId(1745027077)]
        short ListIndex
        {
            [DispId(1745027077)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [TypeLibFunc(((short)(1024)))]
            get;
            [DispId(1745027077)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [TypeLibFunc(((short)(1024)))]
            [param: In()]
            set;
        }
        
        /// <summary>
        /// Read-only short; no setter is declared.
        /// </summary>
        [DispId(1745027076)]
        short NewIndex
        {
            [DispId(1745027076)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// SelLength is an int, unlike the short list indices, and both accessors are
        /// non-browsable.
        /// </summary>
        [DispId(1745027075)]
        int SelLength
        {
            [DispId(1745027075)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [TypeLibFunc(((short)(1024)))]
            get;
            [DispId(1745027075)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [TypeLibFunc(((short)(1024)))]
            [param: In()]
            set;
        }
        
        /// <summary>
        /// The setter lists In before TypeLibFunc. Attribute order has no effect on marshaling.
        /// </summary>
        [DispId(1745027074)]
        int SelStart
        {
            [DispId(1745027074)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [TypeLibFunc(((short)(1024)))]
            get;
            [DispId(1745027074)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In()]
            [TypeLibFunc(((short)(1024)))]
            set;
        }
        
        /// <summary>
        /// Both accessors are non-browsable and marshal the text as a BSTR.
        /// </summary>
        [DispId(1745027073)]
        string SelText
        {
            [DispId(1745027073)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [TypeLibFunc(((short)(1024)))]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [DispId(1745027073)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [TypeLibFunc(((short)(1024)))]
            [param: In()]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }
        
        /// <summary>
        /// ReadOnly exposes a getter and a setter.
        /// </summary>
        [DispId(1745027072)]
        bool ReadOnly
        {
            [DispId(1745027072)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [DispId(1745027072)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In()]
            set;
        }
        
        /// <summary>
        /// The DispIds here jump past the preceding sequence. Dispatch uses the DispId while vtable
        /// calls use the declaration position, so the two numberings are independent and either can
        /// change a caller's binding.
        /// </summary>
        [DispId(1745027130)]
        string GDDNomeDominio
        {
            [DispId(1745027130)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [DispId(1745027130)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }
        
        /// <summary>
        /// GDDUsarDominio is a plain bool property with a getter and a setter.
        /// </summary>
        [DispId(1745027129)]
        bool GDDUsarDominio
        {
            [DispId(1745027129)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [DispId(1745027129)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In()]
            set;
        }
        
        /// <summary>
        /// Typed as usrTipoTextoPRCombo, so only that enum's values marshal cleanly.
        /// </summary>
        [DispId(1745027131)]
        usrTipoTextoPRCombo TipoTexto
        {
            [DispId(1745027131)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [DispId(1745027131)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In()]
            set;
        }
        
        /// <summary>
        /// Unlike get_List, Linha takes its index by value, so a literal short works here. The
        /// result comes back as a BSTR.
        /// </summary>
        [DispId(1610809432)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string Linha([In()] short indice);
        
        /// <summary>
        /// Marshaled as a VARIANT, so the property can hold any VARIANT-compatible value, including
        /// an object reference.
        /// </summary>
        [DispId(1745027162)]
        object Label
        {
            [DispId(1745027162)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.Struct)]
            get;
            [DispId(1745027162)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.Struct)]
            set;
        }
        
        /// <summary>
        /// Marshaled as a VARIANT in both directions, like Label.
        /// </summary>
        [DispId(1745027161)]
        object LeftControl
        {
            [DispId(1745027161)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.Struct)]
            get;
            [DispId(1745027161)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.Struct)]
            set;
        }
    }
}
