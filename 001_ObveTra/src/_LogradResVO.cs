/*
 * Imports a COM interface with two VARIANT properties, Criterios and ListaLogradouros, each
 * reached through one get accessor and two put accessors on the implementing object. No managed
 * state is kept; every call goes straight to COM.
 */
namespace ObveTra {
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    
    
    [GuidAttribute("BA8350E2-5AC9-4524-93BD-16F640824851")]
    [ComImport()]
    [TypeLibTypeAttribute(((short)(4304)))]
    public interface _LogradResVO {
        
        /// <summary>
        /// Returned as a VARIANT, so the managed object may be a boxed value, an array or a COM
        /// object, depending on what the component stored.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Struct)]
        [DispIdAttribute(1073938433)]
        [SpecialNameAttribute()]
        object get_Criterios();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1073938433)]
        [SpecialNameAttribute()]
        void let_Criterios([In()] [MarshalAs(UnmanagedType.Struct)] ref object Criterios);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1073938433)]
        [SpecialNameAttribute()]
        void set_Criterios([In()] [MarshalAs(UnmanagedType.Struct)] ref object Criterios);
        
        /// <summary>
        /// Uses a different DispId from Criterios. Late-bound callers select the property by this
        /// number, so it must stay in step with the type library.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Struct)]
        [DispIdAttribute(1073938434)]
        [SpecialNameAttribute()]
        object get_ListaLogradouros();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1073938434)]
        [SpecialNameAttribute()]
        void let_ListaLogradouros([In()] [MarshalAs(UnmanagedType.Struct)] ref object ListaLogradouros);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1073938434)]
        [SpecialNameAttribute()]
        void set_ListaLogradouros([In()] [MarshalAs(UnmanagedType.Struct)] ref object ListaLogradouros);
    }
}
