/*
 * Declares the managed view of a COM control: two enums, the coclass prUFClass and its default
 * interface _prUF. The members are extern, so the runtime forwards every call to the underlying
 * COM object and no C# body runs. A caller creates or receives a prUFClass, reads and writes its
 * state through paired get_/set_ methods or a few true properties, and subscribes to Change and
 * KeyDown, which the runtime wires to the source interface named in ComSourceInterfaces. Each
 * getter and setter pair shares one DispId, and the class repeats the interface's DispIds so
 * late-bound and vtable calls reach the same member. Warning 1591, for missing XML comments, is
 * silenced here and restored at the end.
 */
#pragma warning disable 1591

namespace EvraRia
{

    using System;
    using System.Reflection;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    using System.Runtime.InteropServices.ComTypes;


    /// <summary>
    /// The Guid identifies this enum in the type library, and values cross COM as their integers,
    /// so renumbering a member changes what the COM side receives.
    /// </summary>
    [Guid("4FD213B9-3472-11D7-ADFC-0040A70482AC")]
    public enum prTipoCapturaMarca
    {
        /// <summary>
        /// Zero is the default of this enum, so an unset field or a new array element means
        /// prGetUmaMarca.
        /// </summary>
        prGetUmaMarca = 0,
        prGetVariasMarcas = 1,
    }

    /// <summary>
    /// Numbering starts at 1, so default(prTipoDeProtocolo), which is 0, matches no named member
    /// and would be sent across COM as the bare number 0.
    /// </summary>
    [Guid("699AA454-6BF4-4E87-909A-F298756F0C49")]
    public enum prTipoDeProtocolo
    {
        ProtocoloSPD = 1,
        ProtocoloSPI = 2,
        ProtocoloGPD = 3,
        ProtocoloEmailCRD = 4,
    }

    /// <summary>
    /// ComImport takes the CLSID from Guid, and ClassInterfaceType.None stops the runtime from
    /// building a class interface, so calls go through _prUF. TypeLibType(32) is the FControl flag.
    /// The ComSourceInterfaces string lists source interfaces separated by nulls and ends with a
    /// double null. DefaultMember("Text") matches DispId 0 on get_Text/set_Text, so
    /// default-property access reaches Text.
    /// </summary>
    [Guid("4FD213E3-3472-11D7-ADFC-0040A70482AC")]
    [ComSourceInterfaces("EvraRia.__prUF\0\0")]
    [TypeLibType(32)]
    [ClassInterface(ClassInterfaceType.None)]
    [ComImport]
    [DefaultMember("Text")]
    public class prUFClass : _prUF, prUF, __prUF_Event
    {
        /// <summary>
        /// BackColor travels as an OLE_COLOR held in a uint; the getter and set_BackColor below
        /// share DispId 1745027085, which is how late binding pairs them as one property.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027085)]
        [return: ComAliasName("stdole.OLE_COLOR")]
        public virtual extern uint get_BackColor();
        /// <summary>
        /// Setters take their value by ref with In and Out, so callers must pass a variable, not a
        /// literal, and the COM side may write back into it. A C# property setter can't take a ref
        /// parameter, which is why these are methods.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027085)]
        public virtual extern void set_BackColor([In, Out, ComAliasName("stdole.OLE_COLOR")] ref uint p0);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027084)]
        [return: ComAliasName("stdole.OLE_COLOR")]
        public virtual extern uint get_ForeColor();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027084)]
        public virtual extern void set_ForeColor([In, Out, ComAliasName("stdole.OLE_COLOR")] ref uint p0);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027081)]
        public virtual extern bool get_Enabled();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027081)]
        public virtual extern void set_Enabled([In, Out] ref bool p0);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027080)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string get_Label();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027080)]
        public virtual extern void set_Label([In, Out, MarshalAs(UnmanagedType.BStr)] ref string p0);
        /// <summary>
        /// TypeLibFunc(64) is FHidden: LabelAlign stays callable but is hidden from type browsers;
        /// the setter carries the same flag.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [TypeLibFunc(64)]
        [DispId(1745027079)]
        public virtual extern PrCtrlTipoAlinhamento get_LabelAlign();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027079)]
        [TypeLibFunc(64)]
        public virtual extern void set_LabelAlign([In, Out] ref PrCtrlTipoAlinhamento p0);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027078)]
        public virtual extern float get_LeftControl();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027078)]
        public virtual extern void set_LeftControl([In, Out] ref float p0);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027076)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string get_RetirarUF();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027076)]
        public virtual extern void set_RetirarUF([In, Out, MarshalAs(UnmanagedType.BStr)] ref string p0);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027075)]
        public virtual extern bool get_ReadOnly();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027075)]
        public virtual extern void set_ReadOnly([In, Out] ref bool p0);
        /// <summary>
        /// DispId 0 marks the default member, the one used when the object itself is read or
        /// assigned without a member name.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(0)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string get_Text();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(0)]
        public virtual extern void set_Text([In, Out, MarshalAs(UnmanagedType.BStr)] ref string p0);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027074)]
        public virtual extern bool get_UsarEstrangeira();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027074)]
        public virtual extern void set_UsarEstrangeira([In, Out] ref bool p0);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027072)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string get_Value();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027072)]
        public virtual extern void set_Value([In, Out, MarshalAs(UnmanagedType.BStr)] ref string p0);
        /// <summary>
        /// DispId -552 is the standard ActiveX DISPID_ABOUTBOX, through which containers show the
        /// control's About box.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(-552)]
        public virtual extern void About();
        /// <summary>
        /// UFsRENAINF has the highest DispId of the class and appears after About in both the class
        /// and the interface.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027086)]
        public virtual extern bool get_UFsRENAINF();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027086)]
        public virtual extern void set_UFsRENAINF([In, Out] ref bool p0);
        /// <summary>
        /// Font is a true property because its setter takes the value by value with [In]; both
        /// accessors marshal it as an interface pointer.
        /// </summary>
        [DispId(1745027083)]
        public virtual extern stdole.StdFont Font
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027083)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027083)]
            [param: In]
            [param: MarshalAs(UnmanagedType.Interface)]
            set;
        }
        /// <summary>
        /// HasFocus has only a getter; TypeLibFunc(1024) is FNonBrowsable, so property browsers
        /// don't list it.
        /// </summary>
        [DispId(1745027082)]
        public virtual extern bool HasFocus
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [TypeLibFunc(1024)]
            [DispId(1745027082)]
            get;
        }
        /// <summary>
        /// ListaDeUF has no setter, so the COM side offers it read-only.
        /// </summary>
        [DispId(1745027077)]
        public virtual extern string ListaDeUF
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027077)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }
        /// <summary>
        /// UseDefaultColors passes its value by value, so unlike the get_/set_ pairs it can be an
        /// ordinary C# property.
        /// </summary>
        [DispId(1745027073)]
        public virtual extern bool UseDefaultColors
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027073)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027073)]
            [param: In]
            set;
        }
        /// <summary>
        /// Adding or removing a handler is forwarded by the runtime to the event source named in
        /// ComSourceInterfaces; the handler's parameters come from the delegate type.
        /// </summary>
        public virtual extern event __prUF_ChangeEventHandler Change;
        public virtual extern event __prUF_KeyDownEventHandler KeyDown;
    }

    /// <summary>
    /// TypeLibType(16) is FHidden. With no InterfaceType attribute the interface is treated as
    /// dual, so the order of its members fixes the vtable slots; reordering, inserting or removing
    /// a member sends early-bound calls to the wrong slot even when every DispId is still correct.
    /// </summary>
    [ComImport]
    [TypeLibType(16)]
    [Guid("4FD213E2-3472-11D7-ADFC-0040A70482AC")]
    [DefaultMember("Text")]
    public interface _prUF
    {
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027085)]
        [return: ComAliasName("stdole.OLE_COLOR")]
        uint get_BackColor();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027085)]
        void set_BackColor([In, Out, ComAliasName("stdole.OLE_COLOR")] ref uint p0);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027084)]
        [return: ComAliasName("stdole.OLE_COLOR")]
        uint get_ForeColor();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027084)]
        void set_ForeColor([In, Out, ComAliasName("stdole.OLE_COLOR")] ref uint p0);

        /// <summary>
        /// Font sits between ForeColor and HasFocus here, unlike in the class, because this order,
        /// not the class's, follows the vtable.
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
            [param: In]
            [param: MarshalAs(UnmanagedType.Interface)]
            set;
        }

        [DispId(1745027082)]
        bool HasFocus
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [TypeLibFunc(1024)]
            [DispId(1745027082)]
            get;
        }

        /// <summary>
        /// From here each get_/set_ pair keeps its own vtable slot, getter first, so a pair can't
        /// be merged into one property without moving slots.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027081)]
        bool get_Enabled();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027081)]
        void set_Enabled([In, Out] ref bool p0);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027080)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_Label();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027080)]
        void set_Label([In, Out, MarshalAs(UnmanagedType.BStr)] ref string p0);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [TypeLibFunc(64)]
        [DispId(1745027079)]
        PrCtrlTipoAlinhamento get_LabelAlign();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027079)]
        [TypeLibFunc(64)]
        void set_LabelAlign([In, Out] ref PrCtrlTipoAlinhamento p0);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027078)]
        float get_LeftControl();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027078)]
        void set_LeftControl([In, Out] ref float p0);

        /// <summary>
        /// ListaDeUF occupies one slot for its getter only; adding a setter here would shift every
        /// later member.
        /// </summary>
        [DispId(1745027077)]
        string ListaDeUF
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027077)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }

        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027076)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_RetirarUF();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027076)]
        void set_RetirarUF([In, Out, MarshalAs(UnmanagedType.BStr)] ref string p0);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027075)]
        bool get_ReadOnly();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027075)]
        void set_ReadOnly([In, Out] ref bool p0);
        /// <summary>
        /// Text and Value both carry strings as BStr but have separate DispIds, so writing one
        /// doesn't go through the other's accessor.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(0)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_Text();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(0)]
        void set_Text([In, Out, MarshalAs(UnmanagedType.BStr)] ref string p0);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027074)]
        bool get_UsarEstrangeira();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027074)]
        void set_UsarEstrangeira([In, Out] ref bool p0);

        /// <summary>
        /// The setter is [In] only, so changes the COM side makes during the call aren't copied
        /// back to the caller.
        /// </summary>
        [DispId(1745027073)]
        bool UseDefaultColors
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027073)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027073)]
            [param: In]
            set;
        }

        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027072)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_Value();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027072)]
        void set_Value([In, Out, MarshalAs(UnmanagedType.BStr)] ref string p0);

        /// <summary>
        /// About takes and returns nothing; its slot comes before the UFsRENAINF pair.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(-552)]
        void About();

        /// <summary>
        /// get_UFsRENAINF and set_UFsRENAINF are the last two slots, so a new member can only be
        /// appended after them.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027086)]
        bool get_UFsRENAINF();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027086)]
        void set_UFsRENAINF([In, Out] ref bool p0);
    }
}

#pragma warning restore 1591
