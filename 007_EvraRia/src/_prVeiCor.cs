/*
 * Declares a COM interface with the same members, order and DispIds as _prVeiCombustivel; only the
 * GUID differs. The runtime forwards every call to the COM object, and each get_/set_ pair with
 * one DispId forms a single property.
 */
namespace EvraRia
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    using System.Reflection;
    
    [DefaultMember("RawData")]
    [TypeLibType(0x10D0)]
    [Guid("4FD2140B-3472-11D7-ADFC-0040A70482AC")]
    [ComImport]
    public interface _prVeiCor
    {
        [DispId(-552)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void About();
        
        /// <summary>
        /// The getter and the setter below both carry DispId 0x6803000A, and late-bound callers
        /// reach the Enabled property through that one id. Changing the id on only one side would
        /// split the property in two.
        /// </summary>
        [SpecialName]
        [DispId(0x6803000A)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool get_Enabled();
        
        /// <summary>
        /// The ref VariantBool parameter travels as a 16-bit value: true is -1 and false is 0.
        /// Because it is In/Out, the marshaler copies the value the component leaves back into the
        /// caller's variable.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(0x6803000A)]
        void set_Enabled([Out] [MarshalAs(UnmanagedType.VariantBool), In] ref bool p0);
        
        [return: ComAliasName("stdole.OLE_COLOR")]
        [SpecialName]
        [DispId(0x68030008)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        uint get_BackColor();
        
        [SpecialName]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x68030008)]
        void set_BackColor([ComAliasName("stdole.OLE_COLOR")] [Out] [MarshalAs(UnmanagedType.U4), In] ref uint p0);
        
        [SpecialName]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x68030007)]
        [return: ComAliasName("stdole.OLE_COLOR")]
        uint get_ForeColor();
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(0x68030007)]
        void set_ForeColor([MarshalAs(UnmanagedType.U4), ComAliasName("stdole.OLE_COLOR"), In, Out] ref uint p0);
        
        [SpecialName]
        [DispId(0x68030005)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        string get_Label();
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x68030005)]
        [SpecialName]
        void set_Label([Out, In, MarshalAs(UnmanagedType.BStr)] ref string p0);
        
        [SpecialName]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x68030003)]
        bool get_ReadOnly();
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x68030003)]
        [SpecialName]
        void set_ReadOnly([MarshalAs(UnmanagedType.VariantBool), Out, In] ref bool p0);
    }
}
