/*
 * Wraps a registered ActiveX control so managed code can use it. Constructing the class asks COM
 * to create the object named by the class Guid. Each extern member is then forwarded by the
 * runtime to the matching member of the interfaces listed after the class name. State lives in the
 * COM object, not in this class, and change notifications come back through the event source
 * interface.
 */
namespace EvraRia
{
    /// <summary>
    /// If no control with this Guid is registered, construction throws a COMException. With
    /// ClassInterfaceType.None no class interface is generated, so members are reached only through
    /// the implemented interfaces. The source list holds null-separated names ending in a double
    /// null, here one interface. Late-bound default-member lookups resolve to RawData.
    /// </summary>
    [System.Runtime.InteropServices.ComImport]
    [System.Runtime.InteropServices.Guid("4FD21400-3472-11D7-ADFC-0040A70482AC")]
    [System.Runtime.InteropServices.TypeLibType(System.Runtime.InteropServices.TypeLibTypeFlags.FControl)]
    [System.Runtime.InteropServices.ClassInterface(System.Runtime.InteropServices.ClassInterfaceType.None)]
    [System.Runtime.InteropServices.ComSourceInterfaces("EvraRia.__prVeiCarroceria\0\0")]
    [System.Reflection.DefaultMember("RawData")]
    public class prVeiCarroceriaClass : _prVeiCarroceria, EvraRia.prVeiCarroceria, EvraRia.__prVeiCarroceria_Event
    {
        /// <summary>
        /// Dispatch id -552 is the standard about-box id, which hosts call to show the control's
        /// About dialog.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(-552)]
        public virtual extern void About();
        
        /// <summary>
        /// It shares its dispatch id with set_Enabled, which is how COM pairs the two into one
        /// property.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.InteropServices.DispId(1745027082)]
        public virtual extern bool get_Enabled();
        
        /// <summary>
        /// The argument is passed by reference and marshalled in and out, so afterwards the
        /// caller's variable holds whatever value the control left in it.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.InteropServices.DispId(1745027082)]
        public virtual extern void set_Enabled([System.Runtime.InteropServices.In(), System.Runtime.InteropServices.Out()] ref bool p0);
        
        /// <summary>
        /// The OLE_COLOR alias only tags the type: a raw unsigned 32-bit value arrives, and
        /// conversion to a managed colour is left to the caller.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.InteropServices.DispId(1745027080)]
        [return: System.Runtime.InteropServices.ComAliasName("stdole.OLE_COLOR")]
        public virtual extern uint get_BackColor();
        
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.InteropServices.DispId(1745027080)]
        public virtual extern void set_BackColor([System.Runtime.InteropServices.In(), System.Runtime.InteropServices.Out(), System.Runtime.InteropServices.ComAliasName("stdole.OLE_COLOR")] ref uint p0);
        
        /// <summary>
        /// The dispatch id, not the name, decides which control property a call reaches, so ids
        /// must match the control's type library.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.InteropServices.DispId(1745027079)]
        [return: System.Runtime.InteropServices.ComAliasName("stdole.OLE_COLOR")]
        public virtual extern uint get_ForeColor();
        
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.InteropServices.DispId(1745027079)]
        public virtual extern void set_ForeColor([System.Runtime.InteropServices.In(), System.Runtime.InteropServices.Out(), System.Runtime.InteropServices.ComAliasName("stdole.OLE_COLOR")] ref uint p0);
        
        /// <summary>
        /// BStr marshalling copies the COM string into a managed string, and a null BSTR comes back
        /// as null.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.InteropServices.DispId(1745027077)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        public virtual extern string get_Label();
        
        /// <summary>
        /// The in/out BSTR lets the control replace the caller's string reference during the call.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.InteropServices.DispId(1745027077)]
        public virtual extern void set_Label([System.Runtime.InteropServices.In(), System.Runtime.InteropServices.Out(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string p0);
        
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.InteropServices.DispId(1745027075)]
        public virtual extern bool get_ReadOnly();
        
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.InteropServices.DispId(1745027075)]
        public virtual extern void set_ReadOnly([System.Runtime.InteropServices.In(), System.Runtime.InteropServices.Out()] ref bool p0);
        /// <summary>
        /// Being extern, adding or removing a handler is routed by the runtime through
        /// __prVeiCarroceria_Event to the control's Change notifications.
        /// </summary>
        public virtual extern event __prVeiCarroceria_ChangeEventHandler Change;
    }
}
