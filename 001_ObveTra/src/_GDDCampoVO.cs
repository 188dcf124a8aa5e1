/*
 * Exposes one VARIANT-valued COM property, Valores, to managed code as an imported interface.
 * Every call is forwarded by the runtime-callable wrapper to the COM object that implements this
 * IID.
 */
namespace ObveTra {
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    
    
    [GuidAttribute("6006084D-A702-11D7-AE46-0040A70482AC")]
    [ComImport()]
    [TypeLibTypeAttribute(((short)(4304)))]
    public interface _GDDCampoVO {
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Struct)]
        [DispIdAttribute(1073938433)]
        [SpecialNameAttribute()]
        object get_Valores();
        
        /// <summary>
        /// Shares its DispId with get_Valores, so these are accessors of one property. let_ is the
        /// by-value put and set_ is the by-reference put.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1073938433)]
        [SpecialNameAttribute()]
        void let_Valores([In()] [MarshalAs(UnmanagedType.Struct)] ref object Valores);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1073938433)]
        [SpecialNameAttribute()]
        void set_Valores([In()] [MarshalAs(UnmanagedType.Struct)] ref object Valores);
    }
}
