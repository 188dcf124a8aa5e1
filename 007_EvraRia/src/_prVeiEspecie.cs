/*
 * Declares a COM interface with the same members, order and DispIds as _prVeiCombustivel under its
 * own GUID. The runtime forwards every call to the COM object, and each get_/set_ pair sharing a
 * DispId is one property.
 */
namespace EvraRia
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    using System.Reflection;
    
    /// <summary>
    /// For a ComImport interface, members map to vtable slots in the order they are declared.
    /// Reordering, adding or removing a member shifts every later slot, and early-bound calls then
    /// reach the wrong COM method.
    /// </summary>
    [Guid("4FD2140F-3472-11D7-ADFC-0040A70482AC")]
    [ComImport]
    [DefaultMember("RawData")]
    [TypeLibType(0x10D0)]
    public interface _prVeiEspecie
    {
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(-552)]
        void About();
        
        [SpecialName]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x6803000A)]
        bool get_Enabled();
        
        [DispId(0x6803000A)]
        [SpecialName]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void set_Enabled([MarshalAs(UnmanagedType.VariantBool), In, Out] ref bool p0);
        
        /// <summary>
        /// OLE_COLOR travels as an unsigned 32-bit number. This side only passes the number
        /// through; the component decides what it means.
        /// </summary>
        [return: ComAliasName("stdole.OLE_COLOR")]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x68030008)]
        [SpecialName]
        uint get_BackColor();
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(0x68030008)]
        void set_BackColor([ComAliasName("stdole.OLE_COLOR"), In, Out, MarshalAs(UnmanagedType.U4)] ref uint p0);
        
        [return: ComAliasName("stdole.OLE_COLOR")]
        [SpecialName]
        [DispId(0x68030007)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        uint get_ForeColor();
        
        [DispId(0x68030007)]
        [SpecialName]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void set_ForeColor([In, Out, MarshalAs(UnmanagedType.U4), ComAliasName("stdole.OLE_COLOR")] ref uint p0);
        
        [SpecialName]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(0x68030005)]
        string get_Label();
        
        [SpecialName]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x68030005)]
        void set_Label([MarshalAs(UnmanagedType.BStr), Out, In] ref string p0);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(0x68030003)]
        bool get_ReadOnly();
        
        [SpecialName]
        [DispId(0x68030003)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void set_ReadOnly([Out, MarshalAs(UnmanagedType.VariantBool), In] ref bool p0);
    }
}
