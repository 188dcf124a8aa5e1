/*
 * Declares managed bindings for two COM components so .NET code can call them. prValorClass is an
 * imported coclass whose accessors are all extern, so the runtime forwards each call to the
 * underlying COM object. prUF___v1 is a hidden imported interface that describes another
 * component's members. No logic runs in managed code, and every call is marshaled across the COM
 * boundary. A getter and setter that form one property share a DispId, and most setters take their
 * value by ref, so callers must pass a variable rather than a literal.
 */
namespace EvraRia
{
    using System;
    using System.Reflection;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    using stdole;
    using VBA;
    using VBRUN;

    /// <summary>
    /// ComImport with ClassInterfaceType.None means instances come from the registered COM class
    /// with this Guid and expose only the listed interfaces. ComSourceInterfaces names the event
    /// interface whose events reach managed handlers through __prValor_Event. DefaultMember makes
    /// Valor the member used when the object is read without a member name, and FControl marks the
    /// type as a control in the type library.
    /// </summary>
    [ComImport, ClassInterface(ClassInterfaceType.None), ComSourceInterfaces("EvraRia.__prValor\0\0"), Guid("4FD213F6-3472-11D7-ADFC-0040A70482AC"), DefaultMember("Valor"), TypeLibType(TypeLibTypeFlags.FControl)]
    public class prValorClass : _prValor, prValor, __prValor_Event
    {
        /// <summary>
        /// DispId -552 is the standard OLE DISPID_ABOUTBOX, so hosts that show a control's about
        /// box call this member.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(-552)]
        public virtual extern void About();
        /// <summary>
        /// OLE_COLOR values travel as uint, and set_BackColor uses the same DispId 0x6803000B, so
        /// the pair acts as one BackColor property.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x6803000B)]
        [return: ComAliasName("stdole.OLE_COLOR")]
        public virtual extern uint get_BackColor();
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x6803000D)]
        [return: ComAliasName("stdole.OLE_COLOR")]
        public virtual extern uint get_BackColorReadOnly();
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030007)]
        public virtual extern byte get_Decimais();
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030013)]
        public virtual extern ucT1_Estilo get_Estilo();
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x6803000A)]
        [return: ComAliasName("stdole.OLE_COLOR")]
        public virtual extern uint get_ForeColor();
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x6803000C)]
        [return: ComAliasName("stdole.OLE_COLOR")]
        public virtual extern uint get_ForeColorReadOnly();
        /// <summary>
        /// UnmanagedType.Struct marshals Label as a VARIANT, so the returned object holds whatever
        /// type the component stored.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030009)]
        [return: MarshalAs(UnmanagedType.Struct)]
        public virtual extern object get_Label();
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030005)]
        public virtual extern bool get_ReadOnly();
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030014)]
        public virtual extern VBRUN.AlignmentConstants get_Alignment();
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x6803000F)]
        public virtual extern bool get_AutoTab();
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030010)]
        public virtual extern bool get_LimpaQuandoZero();
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030006)]
        public virtual extern short get_Tamanho();
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x6803000E)]
        public virtual extern bool get_SelTextNoFoco();
        /// <summary>
        /// The [In, Out] ref parameter mirrors a COM by-reference argument, so any change the
        /// component makes to the argument is copied back into the caller's variable.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030005)]
        public virtual extern void set_ReadOnly([In, Out] ref bool p0);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x6803000A)]
        public virtual extern void set_ForeColor([In, Out, ComAliasName("stdole.OLE_COLOR")] ref uint p0);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030014)]
        public virtual extern void set_Alignment([In, Out] ref VBRUN.AlignmentConstants p0);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030007)]
        public virtual extern void set_Decimais([In, Out] ref byte p0);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030013)]
        public virtual extern void set_Estilo([In, Out] ref ucT1_Estilo p0);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x6803000E)]
        public virtual extern void set_SelTextNoFoco([In, Out] ref bool p0);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030006)]
        public virtual extern void set_Tamanho([In, Out] ref short p0);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x6803000F)]
        public virtual extern void set_AutoTab([In, Out] ref bool p0);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030010)]
        public virtual extern void set_LimpaQuandoZero([In, Out] ref bool p0);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x6803000C)]
        public virtual extern void set_ForeColorReadOnly([In, Out, ComAliasName("stdole.OLE_COLOR")] ref uint p0);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x6803000B)]
        public virtual extern void set_BackColor([In, Out, ComAliasName("stdole.OLE_COLOR")] ref uint p0);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x6803000D)]
        public virtual extern void set_BackColorReadOnly([In, Out, ComAliasName("stdole.OLE_COLOR")] ref uint p0);
        /// <summary>
        /// The value passed here is marshaled as a VARIANT in both directions, so only managed
        /// types that interop can turn into a VARIANT can be assigned.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030009)]
        public virtual extern void set_Label([In, Out, MarshalAs(UnmanagedType.Struct)] ref object p0);
    }

    /// <summary>
    /// There is no InterfaceType attribute, so the runtime treats this as a dual interface and
    /// takes the declaration order as the vtable order. Reordering, inserting or removing members
    /// would shift the slots and call the wrong native method. FHidden keeps the interface out of
    /// type browsers, and DefaultMember Text binds to the DispId 0 accessors.
    /// </summary>
    [Guid("21521754-09F4-43DD-8411-6374D21A8FD5"), DefaultMember("Text"), TypeLibType(TypeLibTypeFlags.FHidden), ComImport]
    public interface prUF___v1
    {
        /// <summary>
        /// BackColor here uses DispId 0x6803000D, while prValorClass uses 0x6803000B for BackColor.
        /// DispIds are scoped to each interface, so the two numbers are independent.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x6803000D)]
        [return: ComAliasName("stdole.OLE_COLOR")]
        uint get_BackColor();
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x6803000D)]
        void set_BackColor([In, Out, ComAliasName("stdole.OLE_COLOR")] ref uint p0);
        /// <summary>
        /// Font is a true C# property rather than a get_/set_ pair. StdFont is marshaled as a COM
        /// interface pointer, and the setter passes it in only, with no copy back.
        /// </summary>
        [DispId(0x6803000B)]
        StdFont Font
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803000B)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803000B)]
            [param: In, MarshalAs(UnmanagedType.Interface)]
            set;
        }
        /// <summary>
        /// Only a getter is declared, so managed code can read ListaDeUF but cannot assign it
        /// through this interface.
        /// </summary>
        [DispId(0x68030005)]
        string ListaDeUF
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030005)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x6803000C)]
        [return: ComAliasName("stdole.OLE_COLOR")]
        uint get_ForeColor();
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x6803000C)]
        void set_ForeColor([In, Out, ComAliasName("stdole.OLE_COLOR")] ref uint p0);
        /// <summary>
        /// HasFocus is read-only, and FNonBrowsable keeps it out of property browsers while leaving
        /// it callable.
        /// </summary>
        [DispId(0x6803000A)]
        bool HasFocus { [MethodImpl(MethodImplOptions.InternalCall), TypeLibFunc(TypeLibFuncFlags.FNonBrowsable), DispId(0x6803000A)] get; }
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030002)]
        bool get_UsarEstrangeira();
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030002)]
        void set_UsarEstrangeira([In, Out] ref bool p0);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030009)]
        bool get_Enabled();
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030009)]
        void set_Enabled([In, Out] ref bool p0);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x6803000E)]
        bool get_UFsRENAINF();
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x6803000E)]
        void set_UFsRENAINF([In, Out] ref bool p0);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030008)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_Label();
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030008)]
        void set_Label([In, Out, MarshalAs(UnmanagedType.BStr)] ref string p0);
        /// <summary>
        /// FHidden on both LabelAlign accessors hides the property from browsers, but it still
        /// occupies its slots in the interface layout.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), TypeLibFunc(TypeLibFuncFlags.FHidden), SpecialName, DispId(0x68030007)]
        PrCtrlTipoAlinhamento get_LabelAlign();
        [MethodImpl(MethodImplOptions.InternalCall), TypeLibFunc(TypeLibFuncFlags.FHidden), SpecialName, DispId(0x68030007)]
        void set_LabelAlign([In, Out] ref PrCtrlTipoAlinhamento p0);
        /// <summary>
        /// DispId 0 is DISPID_VALUE, which matches DefaultMember("Text"). The matching set_Text is
        /// declared further down, and both positions count for the vtable.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0), SpecialName]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_Text();
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030006)]
        float get_LeftControl();
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030006)]
        void set_LeftControl([In, Out] ref float p0);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030004)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_RetirarUF();
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030004)]
        void set_RetirarUF([In, Out, MarshalAs(UnmanagedType.BStr)] ref string p0);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030003)]
        bool get_ReadOnly();
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030003)]
        void set_ReadOnly([In, Out] ref bool p0);
        /// <summary>
        /// get_Value and set_Value share DispId 0x68030000 even though they are declared far apart,
        /// so late-bound callers see them as one Value property.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030000)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_Value();
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0)]
        void set_Text([In, Out, MarshalAs(UnmanagedType.BStr)] ref string p0);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(-552)]
        void About();
        /// <summary>
        /// The UseDefaultColors setter takes its value by plain In rather than by ref, unlike the
        /// get_/set_ pairs, so callers can assign literals to it directly.
        /// </summary>
        [DispId(0x68030001)]
        bool UseDefaultColors
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030001)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030001)]
            [param: In]
            set;
        }
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030000), SpecialName]
        void set_Value([In, Out, MarshalAs(UnmanagedType.BStr)] ref string p0);
    }
}
