/*
 * Declares another imported COM interface with one VARIANT property, Campos, under its own IID and
 * DispId. Managed callers use the three accessor methods rather than a C# property.
 */
namespace ObveTra {
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    
    
    /// <summary>
    /// This GUID must match the IID the COM component implements, or casting an object to this
    /// interface fails at runtime.
    /// </summary>
    [GuidAttribute("60060851-A702-11D7-AE46-0040A70482AC")]
    [ComImport()]
    [TypeLibTypeAttribute(((short)(4304)))]
    public interface _GDDresultVO {
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Struct)]
        [DispIdAttribute(1073938436)]
        [SpecialNameAttribute()]
        object get_Campos();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1073938436)]
        [SpecialNameAttribute()]
        void let_Campos([In()] [MarshalAs(UnmanagedType.Struct)] ref object Campos);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1073938436)]
        [SpecialNameAttribute()]
        void set_Campos([In()] [MarshalAs(UnmanagedType.Struct)] ref object Campos);
    }
}
