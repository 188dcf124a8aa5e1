/*
 * Declares a COM interface with the same members, order and DispIds as _prVeiCombustivel under its
 * own GUID. The runtime forwards each call to the COM object. Each get_/set_ pair sharing a DispId
 * is one property, and every setter takes its value by ref.
 */
namespace EvraRia
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    using System.Reflection;
    
    [Guid("4FD21413-3472-11D7-ADFC-0040A70482AC")]
    [TypeLibType(0x10D0)]
    [ComImport]
    [DefaultMember("RawData")]
    public interface _prVeiProcedencia
    {
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(-552)]
        void About();
        
        /// <summary>
        /// get_Enabled has no MarshalAs, so it uses the COM interop default for bool, which is
        /// VARIANT_BOOL. That matches get_ReadOnly below, which states the same marshaling
        /// explicitly.
        /// </summary>
        [SpecialName]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x6803000A)]
        bool get_Enabled();
        
        [SpecialName]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x6803000A)]
        void set_Enabled([MarshalAs(UnmanagedType.VariantBool), In, Out] ref bool p0);
        
        [return: ComAliasName("stdole.OLE_COLOR")]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(0x68030008)]
        uint get_BackColor();
        
        [SpecialName]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x68030008)]
        void set_BackColor([In, Out, ComAliasName("stdole.OLE_COLOR"), MarshalAs(UnmanagedType.U4)] ref uint p0);
        
        [return: ComAliasName("stdole.OLE_COLOR")]
        [DispId(0x68030007)]
        [SpecialName]
        [MethodImpl(MethodImplOptions.InternalCall)]
        uint get_ForeColor();
        
        [SpecialName]
        [DispId(0x68030007)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void set_ForeColor([MarshalAs(UnmanagedType.U4), ComAliasName("stdole.OLE_COLOR"), In, Out] ref uint p0);
        
        [DispId(0x68030005)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_Label();
        
        /// <summary>
        /// set_Label passes the string by ref as an In/Out BSTR. The marshaler allocates a BSTR for
        /// the call and, on return, converts the value the component leaves back into the caller's
        /// variable.
        /// </summary>
        [DispId(0x68030005)]
        [SpecialName]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void set_Label([Out, MarshalAs(UnmanagedType.BStr), In] ref string p0);
        
        [return: MarshalAs(UnmanagedType.VariantBool)]
        [DispId(0x68030003)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        bool get_ReadOnly();
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x68030003)]
        [SpecialName]
        void set_ReadOnly([Out, MarshalAs(UnmanagedType.VariantBool), In] ref bool p0);
    }
}
