/*
 * Declares a COM interface made of get_/set_ pairs joined by shared DispIds (BackColor, ForeColor,
 * LabelAlign, PlacaNumeros), plus About declared last. Its slot order differs from the Label-style
 * interfaces in this namespace. Members copied from them must be placed to match this order, or
 * early-bound calls hit the wrong slots.
 */
namespace EvraRia
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    using System.Reflection;
    
    [Guid("4FD2141F-3472-11D7-ADFC-0040A70482AC")]
    [TypeLibType(0x10D0)]
    [ComImport]
    [DefaultMember("Text")]
    public interface _prVeiPlaca
    {
        [SpecialName]
        [return: ComAliasName("stdole.OLE_COLOR")]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x68030009)]
        uint get_BackColor();
        
        [SpecialName]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x68030009)]
        void set_BackColor([ComAliasName("stdole.OLE_COLOR"), In, Out, MarshalAs(UnmanagedType.U4)] ref uint p0);
        
        [return: ComAliasName("stdole.OLE_COLOR")]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x68030008)]
        [SpecialName]
        uint get_ForeColor();
        
        [DispId(0x68030008)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        void set_ForeColor([ComAliasName("stdole.OLE_COLOR"), MarshalAs(UnmanagedType.U4), In, Out] ref uint p0);
        
        /// <summary>
        /// TypeLibFunc 0x40 marks the LabelAlign accessors as hidden in the type library. They are
        /// still callable from managed code.
        /// </summary>
        [DispId(0x68030004)]
        [TypeLibFunc(0x40)]
        [SpecialName]
        [MethodImpl(MethodImplOptions.InternalCall)]
        PrCtrlTipoAlinhamento get_LabelAlign();
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [TypeLibFunc(64)]
        [DispId(0x68030004)]
        [SpecialName]
        void set_LabelAlign([Out, In] ref PrCtrlTipoAlinhamento p0);
        
        /// <summary>
        /// TypeLibFunc 0x400 marks PlacaNumeros as non-browsable. The getter's BSTR result is
        /// converted into a managed string.
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        [SpecialName]
        [TypeLibFunc(0x400)]
        [DispId(0x68030000)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        string get_PlacaNumeros();
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [TypeLibFunc(0x400)]
        [SpecialName]
        [DispId(0x68030000)]
        void set_PlacaNumeros([MarshalAs(UnmanagedType.BStr), In, Out] ref string p0);
        
        /// <summary>
        /// Because About is declared last, it takes the final vtable slot of this interface, unlike
        /// the interfaces here that declare it first.
        /// </summary>
        [DispId(-552)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void About();
    }
}
