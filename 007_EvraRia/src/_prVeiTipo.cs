/*
 * Declares a COM interface with the same members, order and DispIds as _prVeiCombustivel under its
 * own GUID. The runtime forwards each call to the COM object. Each get_/set_ pair with one DispId
 * forms a property.
 */
namespace EvraRia
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    using System.Reflection;
    
    [DefaultMember("RawData")]
    [Guid("4FD21417-3472-11D7-ADFC-0040A70482AC")]
    [TypeLibType(0x10D0)]
    [ComImport]
    public interface _prVeiTipo
    {
        [DispId(-552)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void About();
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x6803000A)]
        [SpecialName]
        bool get_Enabled();
        
        [SpecialName]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x6803000A)]
        void set_Enabled([Out, MarshalAs(UnmanagedType.VariantBool), In] ref bool p0);
        
        [return: ComAliasName("stdole.OLE_COLOR")]
        [DispId(0x68030008)]
        [SpecialName]
        [MethodImpl(MethodImplOptions.InternalCall)]
        uint get_BackColor();
        
        /// <summary>
        /// The setter takes ref uint, so a literal color cannot be passed directly; copy it into a
        /// local first. U4 marshaling keeps all 32 bits unchanged.
        /// </summary>
        [SpecialName]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x68030008)]
        void set_BackColor([MarshalAs(UnmanagedType.U4), ComAliasName("stdole.OLE_COLOR"), Out, In] ref uint p0);
        
        [DispId(0x68030007)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: ComAliasName("stdole.OLE_COLOR")]
        [SpecialName]
        uint get_ForeColor();
        
        [DispId(0x68030007)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        void set_ForeColor([In, Out, ComAliasName("stdole.OLE_COLOR"), MarshalAs(UnmanagedType.U4)] ref uint p0);
        
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(0x68030005)]
        [SpecialName]
        [MethodImpl(MethodImplOptions.InternalCall)]
        string get_Label();
        
        [SpecialName]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x68030005)]
        void set_Label([In, MarshalAs(UnmanagedType.BStr), Out] ref string p0);
        
        /// <summary>
        /// get_ReadOnly and set_ReadOnly share DispId 0x68030003, the same id ReadOnly uses in
        /// _prVeiCombustivel, _prVeiCor, _prVeiEspecie and _prVeiProcedencia. An IDispatch caller
        /// that invokes by that id therefore works against any of them.
        /// </summary>
        [DispId(0x68030003)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        bool get_ReadOnly();
        
        [DispId(0x68030003)]
        [SpecialName]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void set_ReadOnly([MarshalAs(UnmanagedType.VariantBool), Out, In] ref bool p0);
    }
}
