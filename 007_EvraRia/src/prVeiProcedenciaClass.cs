/*
 * Declares the runtime-callable class for a COM control that raises Change through
 * __prVeiProcedencia. Enabled, the colours, Label and ReadOnly appear as explicit get_/set_ extern
 * methods, each pair sharing one DispId. Every call is forwarded to the unmanaged object.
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
    /// TypeLibType 32 flags a control. ClassInterface 0 means no class interface is generated, so
    /// callers reach members through the implemented interfaces or these externs.
    /// </summary>
    [TypeLibType(((short)(32)))]
    [ClassInterface(((short)(0)))]
    [DefaultMember("RawData")]
    [ComSourceInterfaces("EvraRia.__prVeiProcedencia\0\0")]
    [Guid("4FD21414-3472-11D7-ADFC-0040A70482AC")]
    [ComImport()]
    public class prVeiProcedenciaClass : _prVeiProcedencia, prVeiProcedencia, __prVeiProcedencia_Event
    {
        /// <summary>
        /// DispId -552 is the standard about-box identifier.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(-552)]
        public virtual extern void About();
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027082)]
        public virtual extern bool get_Enabled();
        
        /// <summary>
        /// The bool goes by ref with In and Out, so the object can overwrite the caller's value
        /// during the set.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027082)]
        public virtual extern void set_Enabled([In(), Out()] ref bool p0);
        
        /// <summary>
        /// The colour is an OLE_COLOR carried as uint.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027080)]
        [return: ComAliasName("stdole.OLE_COLOR")]
        public virtual extern uint get_BackColor();
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027080)]
        public virtual extern void set_BackColor([In(), Out(), ComAliasName("stdole.OLE_COLOR")] ref uint p0);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027079)]
        [return: ComAliasName("stdole.OLE_COLOR")]
        public virtual extern uint get_ForeColor();
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027079)]
        public virtual extern void set_ForeColor([In(), Out(), ComAliasName("stdole.OLE_COLOR")] ref uint p0);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027077)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string get_Label();
        
        /// <summary>
        /// The label is marshalled by ref as a BSTR, so the object may return a changed string in
        /// the caller's variable.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027077)]
        public virtual extern void set_Label([In(), Out(), MarshalAs(UnmanagedType.BStr)] ref string p0);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027075)]
        public virtual extern bool get_ReadOnly();
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027075)]
        public virtual extern void set_ReadOnly([In(), Out()] ref bool p0);
        /// <summary>
        /// Handlers attach through the __prVeiProcedencia source interface listed on the class.
        /// </summary>
        public virtual extern event __prVeiProcedencia_ChangeEventHandler Change;
    }
}
