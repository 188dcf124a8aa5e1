/*
 * Declares a COM interface whose methods have no managed body: the runtime forwards each call to
 * the wrapped COM object, early-bound through its vtable or late-bound through the DispIds. Each
 * get_/set_ pair that shares a DispId is one COM property: Enabled, BackColor, ForeColor, Label
 * and ReadOnly. Every setter takes its value by ref, so callers must pass a variable, not a
 * literal.
 */
namespace EvraRia
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    using System.Reflection;
    
    /// <summary>
    /// The GUID must equal the interface id the component answers to in QueryInterface. With any
    /// other id, casting a COM object to this type throws InvalidCastException.
    /// </summary>
    [Guid("4FD21407-3472-11D7-ADFC-0040A70482AC")]
    [TypeLibType(0x10D0)]
    [DefaultMember("RawData")]
    [ComImport]
    public interface _prVeiCombustivel
    {
        /// <summary>
        /// DispId -552 is the standard about-box dispatch id, so a host that offers an About
        /// command invokes this member.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(-552)]
        void About();
        
        [DispId(0x6803000A)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        bool get_Enabled();
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x6803000A)]
        [SpecialName]
        void set_Enabled([MarshalAs(UnmanagedType.VariantBool), In, Out] ref bool p0);
        
        [DispId(0x68030008)]
        [return: ComAliasName("stdole.OLE_COLOR")]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        uint get_BackColor();
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x68030008)]
        [SpecialName]
        void set_BackColor([MarshalAs(UnmanagedType.U4), ComAliasName("stdole.OLE_COLOR"), In, Out] ref uint p0);
        
        [DispId(0x68030007)]
        [return: ComAliasName("stdole.OLE_COLOR")]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        uint get_ForeColor();
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x68030007)]
        [SpecialName]
        void set_ForeColor([ComAliasName("stdole.OLE_COLOR"), In, Out] [MarshalAs(UnmanagedType.U4)] ref uint p0);
        
        [DispId(0x68030005)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        string get_Label();
        
        [DispId(0x68030005)]
        [SpecialName]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void set_Label([MarshalAs(UnmanagedType.BStr), Out, In] ref string p0);
        
        [SpecialName]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x68030003)]
        bool get_ReadOnly();
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x68030003)]
        [SpecialName]
        void set_ReadOnly([Out, MarshalAs(UnmanagedType.VariantBool), In] ref bool p0);
    }
}
