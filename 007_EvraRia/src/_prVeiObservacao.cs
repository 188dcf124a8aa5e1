/*
 * Declares a COM interface with a single ReadOnly property. Its ref setter and its getter share
 * DispId 0x68030000, and both marshal the value as VARIANT_BOOL.
 */
namespace EvraRia
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    
    [Guid("683A2E37-3A5D-46A5-B30E-90FE51FB243E")]
    [TypeLibType(0x10D0)]
    [ComImport]
    public interface _prVeiObservacao
    {
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x68030000)]
        [SpecialName]
        void set_ReadOnly([MarshalAs(UnmanagedType.VariantBool), In, Out] ref bool p0);
        
        [return: MarshalAs(UnmanagedType.VariantBool)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x68030000)]
        [SpecialName]
        bool get_ReadOnly();
    }
}
