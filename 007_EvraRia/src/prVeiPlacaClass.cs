/*
 * Declares the runtime-callable class for a COM control that raises Change and KeyDown through
 * __prVeiPlaca. Colours, label alignment and PlacaNumeros are exposed as explicit get_/set_
 * methods, each pair sharing one DispId. Every call forwards to the unmanaged object.
 */
#pragma warning disable 1591

namespace EvraRia
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    using System.Runtime.InteropServices.ComTypes;
    using System.Reflection;


    /// <summary>
    /// TypeLibType 32 is FControl. ClassInterface 0 means no class interface is generated for this
    /// class.
    /// </summary>
    [TypeLibType(((short)(32)))]
    [ClassInterface(((short)(0)))]
    [DefaultMember("Text")]
    [ComSourceInterfaces("EvraRia.__prVeiPlaca\0\0")]
    [Guid("4FD21420-3472-11D7-ADFC-0040A70482AC")]
    [ComImport()]
    public class prVeiPlacaClass : _prVeiPlaca, prVeiPlaca, __prVeiPlaca_Event
    {
        /// <summary>
        /// OLE_COLOR crosses as an unsigned 32-bit value, and ComAliasName keeps that type-library
        /// alias on the uint.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027081)]
        [return: ComAliasName("stdole.OLE_COLOR")]
        public virtual extern uint get_BackColor();
        
        /// <summary>
        /// The setter takes the colour by ref with In and Out, so the object may write back to the
        /// caller's variable.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027081)]
        public virtual extern void set_BackColor([In(), Out(), ComAliasName("stdole.OLE_COLOR")] ref uint p0);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027080)]
        [return: ComAliasName("stdole.OLE_COLOR")]
        public virtual extern uint get_ForeColor();
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027080)]
        public virtual extern void set_ForeColor([In(), Out(), ComAliasName("stdole.OLE_COLOR")] ref uint p0);
        
        /// <summary>
        /// TypeLibFunc 64 is FHidden: the accessor stays callable but is hidden from browsers.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027076)]
        [TypeLibFunc(((short)(64)))]
        public virtual extern PrCtrlTipoAlinhamento get_LabelAlign();
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027076)]
        [TypeLibFunc(((short)(64)))]
        public virtual extern void set_LabelAlign([In(), Out()] ref PrCtrlTipoAlinhamento p0);
        
        /// <summary>
        /// The string arrives as a BSTR, and TypeLibFunc 1024 marks it non-browsable.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027072)]
        [TypeLibFunc(((short)(1024)))]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string get_PlacaNumeros();
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027072)]
        [TypeLibFunc(((short)(1024)))]
        public virtual extern void set_PlacaNumeros([In(), Out(), MarshalAs(UnmanagedType.BStr)] ref string p0);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(-552)]
        public virtual extern void About();
        /// <summary>
        /// Handlers are wired through the __prVeiPlaca source interface named in
        /// ComSourceInterfaces.
        /// </summary>
        public virtual extern event __prVeiPlaca_ChangeEventHandler Change;
        public virtual extern event __prVeiPlaca_KeyDownEventHandler KeyDown;
    }
}
