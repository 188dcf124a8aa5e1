/*
 * Exposes a COM control to managed code as an imported class. None of its members has a managed
 * body: each one is extern and marked InternalCall, so the runtime forwards every call through COM
 * to the object registered under the class Guid. Each property appears as a get_ and set_ pair
 * that shares one DispId, which makes the two methods halves of a single dispatch member. The
 * control raises its events through the source interface named in ComSourceInterfaces, and the
 * event members surface them to managed handlers.
 */
namespace EvraRia {
    /// <summary>
    /// ComImport tells the runtime to create the object through COM using the Guid below instead of
    /// constructing it in managed code. DefaultMember names Text as the member used when the object
    /// is invoked without a member name. The ComSourceInterfaces string lists the event source
    /// interfaces separated by null characters, and the trailing pair of nulls ends the list.
    /// FControl marks the type as a control. ClassInterfaceType.None means no class interface is
    /// generated, so clients reach the object only through the interfaces it implements.
    /// </summary>
    [System.Runtime.InteropServices.ComImport()]
    [System.Runtime.InteropServices.Guid("4FD213EC-3472-11D7-ADFC-0040A70482AC")]
    [System.Reflection.DefaultMember("Text")]
    [System.Runtime.InteropServices.ComSourceInterfaces("EvraRia.__prCPFCNPJ\u0000\u0000")]
    [System.Runtime.InteropServices.TypeLibType(System.Runtime.InteropServices.TypeLibTypeFlags.FControl)]
    [System.Runtime.InteropServices.ClassInterface(System.Runtime.InteropServices.ClassInterfaceType.None)]
    public class prCPFCNPJClass : _prCPFCNPJ, prCPFCNPJ, __prCPFCNPJ_Event {

        /// <summary>
        /// Every setter in this class takes its value by ref with In and Out, so the value is
        /// copied to the COM side and any change the control makes is copied back into the caller's
        /// variable. Callers therefore need an assignable variable, not a literal. set_Enabled has
        /// the same DispId as get_Enabled, which pairs the two as one property.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.InteropServices.DispId(1745027088)]
        public virtual extern void set_Enabled([System.Runtime.InteropServices.In(), System.Runtime.InteropServices.Out()] ref bool p0);

        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.InteropServices.DispId(1745027088)]
        public virtual extern bool get_Enabled();

        /// <summary>
        /// The border style travels as the PrCtrlBorderStyle enum. Its underlying integer reaches
        /// the control unchanged, so a value outside the enum's members is not rejected on the
        /// managed side.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.InteropServices.DispId(1745027086)]
        public virtual extern PrCtrlBorderStyle get_BorderStyle();

        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.InteropServices.DispId(1745027086)]
        public virtual extern void set_BorderStyle([System.Runtime.InteropServices.In(), System.Runtime.InteropServices.Out()] ref PrCtrlBorderStyle p0);

        /// <summary>
        /// ComAliasName marks this uint as an OLE_COLOR. The getter returns the raw colour value,
        /// not a managed colour type, and callers must convert it themselves. The same holds for
        /// ForeColor below.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.InteropServices.DispId(1745027083)]
        [return: System.Runtime.InteropServices.ComAliasName("stdole.OLE_COLOR")]
        public virtual extern uint get_BackColor();

        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.InteropServices.DispId(1745027083)]
        public virtual extern void set_BackColor([System.Runtime.InteropServices.In(), System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.ComAliasName("stdole.OLE_COLOR")] ref uint p0);

        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.InteropServices.DispId(1745027082)]
        [return: System.Runtime.InteropServices.ComAliasName("stdole.OLE_COLOR")]
        public virtual extern uint get_ForeColor();

        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.InteropServices.DispId(1745027082)]
        public virtual extern void set_ForeColor([System.Runtime.InteropServices.In(), System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.ComAliasName("stdole.OLE_COLOR")] ref uint p0);

        /// <summary>
        /// SelStart and SelLength are plain 32-bit integers with no range check on the managed
        /// side. Whether a negative value or a value past the end of the text is accepted is
        /// decided by the control.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.InteropServices.DispId(1745027081)]
        public virtual extern int get_SelStart();

        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.InteropServices.DispId(1745027081)]
        public virtual extern void set_SelStart([System.Runtime.InteropServices.In(), System.Runtime.InteropServices.Out()] ref int p0);

        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.InteropServices.DispId(1745027080)]
        public virtual extern int get_SelLength();

        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.InteropServices.DispId(1745027080)]
        public virtual extern void set_SelLength([System.Runtime.InteropServices.In(), System.Runtime.InteropServices.Out()] ref int p0);

        /// <summary>
        /// The selected text is marshalled as a BSTR, so the runtime converts between the COM
        /// string and a managed string on every call. Label below is handled the same way.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.InteropServices.DispId(1745027079)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        public virtual extern string get_SelText();

        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.InteropServices.DispId(1745027079)]
        public virtual extern void set_SelText([System.Runtime.InteropServices.In(), System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string p0);

        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.InteropServices.DispId(1745027077)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        public virtual extern string get_Label();

        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.InteropServices.DispId(1745027077)]
        public virtual extern void set_Label([System.Runtime.InteropServices.In(), System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string p0);

        /// <summary>
        /// Here the setter comes before the getter. The shared DispId pairs the two, so the order
        /// in which they are declared has no effect on how they bind.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.InteropServices.DispId(1745027076)]
        public virtual extern void set_LabelAlign([System.Runtime.InteropServices.In(), System.Runtime.InteropServices.Out()] ref PrCtrlTipoAlinhamento p0);

        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.InteropServices.DispId(1745027076)]
        public virtual extern PrCtrlTipoAlinhamento get_LabelAlign();

        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.InteropServices.DispId(1745027074)]
        public virtual extern bool get_ReadOnly();

        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.InteropServices.DispId(1745027074)]
        public virtual extern void set_ReadOnly([System.Runtime.InteropServices.In(), System.Runtime.InteropServices.Out()] ref bool p0);

        /// <summary>
        /// The property named tipo gets and sets a PRTipoDocumento value under one DispId. The
        /// value is passed as the enum's integer, like the other enum-typed properties.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.InteropServices.DispId(1745027072)]
        public virtual extern PRTipoDocumento get_tipo();

        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.InteropServices.DispId(1745027072)]
        public virtual extern void set_tipo([System.Runtime.InteropServices.In(), System.Runtime.InteropServices.Out()] ref PRTipoDocumento p0);

        /// <summary>
        /// IsValid has no parameters. It returns the bool computed by the control for its current
        /// state, and no managed logic is involved.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610809368)]
        public virtual extern bool IsValid();

        /// <summary>
        /// DispId -552 is the standard OLE dispatch identifier for a control's About box. Hosts
        /// that recognise it can call About without knowing the method's name.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(-552)]
        public virtual extern void About();
        /// <summary>
        /// The four events are extern. Adding or removing a handler goes through the
        /// __prCPFCNPJ_Event interface this class implements, and the control raises the events
        /// through the source interface named in ComSourceInterfaces.
        /// </summary>
        public virtual extern event __prCPFCNPJ_ChangeEventHandler Change;
        public virtual extern event __prCPFCNPJ_KeyDownEventHandler KeyDown;
        public virtual extern event __prCPFCNPJ_KeyPressEventHandler KeyPress;
        public virtual extern event __prCPFCNPJ_ClickEventHandler Click;
    }
}
