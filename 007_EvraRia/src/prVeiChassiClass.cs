/*
 * Wraps a registered ActiveX control, created by COM from the class Guid, with extern members
 * forwarded by the runtime to the implemented interfaces. Notifications arrive through the source
 * interface named in the attributes.
 */
namespace EvraRia
{
    /// <summary>
    /// Unlike the sibling wrappers, late-bound default-member lookups resolve to Text rather than
    /// RawData.
    /// </summary>
    [System.Runtime.InteropServices.ComImport()]
    [System.Runtime.InteropServices.GuidAttribute("4FD2141C-3472-11D7-ADFC-0040A70482AC")]
    [System.Runtime.InteropServices.TypeLibType(System.Runtime.InteropServices.TypeLibTypeFlags.FControl)]
    [System.Runtime.InteropServices.ClassInterfaceAttribute(System.Runtime.InteropServices.ClassInterfaceType.None)]
    [System.Runtime.InteropServices.ComSourceInterfaces("EvraRia.__prVeiChassi\0\0")]
    [System.Reflection.DefaultMember("Text")]
    public class prVeiChassiClass : _prVeiChassi, EvraRia.prVeiChassi, EvraRia.__prVeiChassi_Event
    {
        
        /// <summary>
        /// FHidden keeps this property out of type-library browsers, but it stays callable, and it
        /// shares one dispatch id with the setter.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.InteropServices.DispIdAttribute(1745027076)]
        [System.Runtime.InteropServices.TypeLibFunc(System.Runtime.InteropServices.TypeLibFuncFlags.FHidden)]
        public virtual extern EvraRia.PrCtrlTipoAlinhamento get_LabelAlign();
        
        /// <summary>
        /// The enum is passed by reference in and out, so the control may change the caller's
        /// variable.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.InteropServices.DispIdAttribute(1745027076)]
        [System.Runtime.InteropServices.TypeLibFunc(System.Runtime.InteropServices.TypeLibFuncFlags.FHidden)]
        public virtual extern void set_LabelAlign([System.Runtime.InteropServices.In(), System.Runtime.InteropServices.Out()] ref EvraRia.PrCtrlTipoAlinhamento p0);
        
        /// <summary>
        /// -552 is the standard about-box dispatch id.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(-552)]
        public virtual extern void About();
        public virtual extern event __prVeiChassi_ChangeEventHandler Change;
        /// <summary>
        /// Alongside Change, this event is also routed through __prVeiChassi_Event to the control.
        /// </summary>
        public virtual extern event __prVeiChassi_KeyDownEventHandler KeyDown;
    }
}
