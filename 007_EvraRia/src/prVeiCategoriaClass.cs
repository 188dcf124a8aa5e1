/*
 * Wraps a registered ActiveX control as a runtime callable wrapper. Creating an instance asks COM
 * for the object with the class Guid, and the runtime forwards every extern member to the
 * implemented interfaces. The getter and setter of each property share a dispatch id, so COM sees
 * one property. Change notifications arrive through the event source interface named in the
 * attributes.
 */
namespace EvraRia
{
    /// <summary>
    /// An unregistered class id makes construction throw a COMException. ClassInterfaceType.None
    /// means callers reach members only through the implemented interfaces. The
    /// double-null-terminated source string names one event interface. DefaultMember points
    /// late-bound default lookups at RawData.
    /// </summary>
    [System.Runtime.InteropServices.ComImport()]
    [System.Runtime.InteropServices.GuidAttribute("4FD21404-3472-11D7-ADFC-0040A70482AC")]
    [System.Runtime.InteropServices.TypeLibType(System.Runtime.InteropServices.TypeLibTypeFlags.FControl)]
    [System.Runtime.InteropServices.ClassInterfaceAttribute(System.Runtime.InteropServices.ClassInterfaceType.None)]
    [System.Runtime.InteropServices.ComSourceInterfaces("EvraRia.__prVeiCategoria\0\0")]
    [System.Reflection.DefaultMember("RawData")]
    public class prVeiCategoriaClass : _prVeiCategoria, EvraRia.prVeiCategoria, EvraRia.__prVeiCategoria_Event
    {
        /// <summary>
        /// -552 is the standard about-box dispatch id, used by hosts to show the control's About
        /// dialog.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(-552)]
        public virtual extern void About();

        /// <summary>
        /// The control reports the flag; this accessor and set_Enabled are tied together by their
        /// common dispatch id.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.InteropServices.DispIdAttribute(1745027082)]
        public virtual extern bool get_Enabled();

        /// <summary>
        /// The ref parameter is marshalled both ways, so the control can write a different value
        /// back into the caller's variable.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.InteropServices.DispIdAttribute(1745027082)]
        public virtual extern void set_Enabled([System.Runtime.InteropServices.In(), System.Runtime.InteropServices.Out()] ref bool p0);

        /// <summary>
        /// The value is a raw unsigned OLE_COLOR, and no conversion to a managed colour type
        /// happens here.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.InteropServices.DispIdAttribute(1745027080)]
        [return: System.Runtime.InteropServices.ComAliasName("stdole.OLE_COLOR")]
        public virtual extern uint get_BackColor();

        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.InteropServices.DispIdAttribute(1745027080)]
        public virtual extern void set_BackColor([System.Runtime.InteropServices.In(), System.Runtime.InteropServices.Out(), System.Runtime.InteropServices.ComAliasName("stdole.OLE_COLOR")] ref uint p0);

        /// <summary>
        /// ForeColor and BackColor differ only in dispatch id, which alone selects the property on
        /// the control.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.InteropServices.DispIdAttribute(1745027079)]
        [return: System.Runtime.InteropServices.ComAliasName("stdole.OLE_COLOR")]
        public virtual extern uint get_ForeColor();

        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.InteropServices.DispIdAttribute(1745027079)]
        public virtual extern void set_ForeColor([System.Runtime.InteropServices.In(), System.Runtime.InteropServices.Out(), System.Runtime.InteropServices.ComAliasName("stdole.OLE_COLOR")] ref uint p0);

        /// <summary>
        /// BStr marshalling turns the returned COM string into a managed string, and a null BSTR
        /// yields null.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.InteropServices.DispIdAttribute(1745027077)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        public virtual extern string get_Label();

        /// <summary>
        /// Passed as an in/out BSTR, so the caller's string variable may be replaced by the
        /// control's value.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.InteropServices.DispIdAttribute(1745027077)]
        public virtual extern void set_Label([System.Runtime.InteropServices.In(), System.Runtime.InteropServices.Out(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string p0);

        /// <summary>
        /// Shares its dispatch id with set_ReadOnly so COM treats the pair as one property.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.InteropServices.DispIdAttribute(1745027075)]
        public virtual extern bool get_ReadOnly();

        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.InteropServices.DispIdAttribute(1745027075)]
        public virtual extern void set_ReadOnly([System.Runtime.InteropServices.In(), System.Runtime.InteropServices.Out()] ref bool p0);
        /// <summary>
        /// The extern event's add and remove are forwarded by the runtime through
        /// __prVeiCategoria_Event, so handlers receive the control's Change notifications.
        /// </summary>
        public virtual extern event __prVeiCategoria_ChangeEventHandler Change;
    }
}
