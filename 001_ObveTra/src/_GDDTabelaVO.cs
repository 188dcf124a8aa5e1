/*
 * Imports a COM interface whose only member is the VARIANT property Campos. It is read through
 * get_Campos and written through let_Campos or set_Campos on the implementing COM object.
 */
namespace ObveTra {
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    
    
    [GuidAttribute("6006084F-A702-11D7-AE46-0040A70482AC")]
    [ComImport()]
    [TypeLibTypeAttribute(((short)(4304)))]
    public interface _GDDTabelaVO {
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Struct)]
        [DispIdAttribute(1073938434)]
        [SpecialNameAttribute()]
        object get_Campos();
        
        /// <summary>
        /// [In] marks the ref argument as input only, so the marshaler does not copy any change the
        /// callee makes back to the caller's variable.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1073938434)]
        [SpecialNameAttribute()]
        void let_Campos([In()] [MarshalAs(UnmanagedType.Struct)] ref object Campos);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1073938434)]
        [SpecialNameAttribute()]
        void set_Campos([In()] [MarshalAs(UnmanagedType.Struct)] ref object Campos);
    }
}
