/*
 * Declares a dual COM interface for a control, exposing its properties as SpecialName get_/set_
 * method pairs, each pair sharing one DispId, plus IsValid and About. Calls bind through the
 * vtable, so member order, including pairs written setter first, must match the COM interface
 * exactly; moving a line shifts every later slot and sends calls to the wrong member. Without
 * PreserveSig, a failing HRESULT is thrown as an exception.
 */
namespace EvraRia
{
    using System;
    using System.Reflection;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    [ComImport(), Guid("4FD213EB-3472-11D7-ADFC-0040A70482AC"), TypeLibType((short) 0x10d0), DefaultMember("Text")]
    public interface _prCPFCNPJ
    {
        /// <summary>
        /// Setters here take their value by ref, so C# callers must pass a variable rather than a
        /// literal or property expression.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030010)]
        void set_Enabled([In, Out] ref bool p0);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030010)]
        bool get_Enabled();
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x6803000e)]
        PrCtrlBorderStyle get_BorderStyle();
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x6803000e)]
        void set_BorderStyle([In, Out] ref PrCtrlBorderStyle p0);
        /// <summary>
        /// Colors travel as uint; the stdole.OLE_COLOR alias only records the COM type name and
        /// does not change how the value is marshaled.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x6803000b)][return: ComAliasName("stdole.OLE_COLOR")]
        uint get_BackColor();
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x6803000b)]
        void set_BackColor([In, Out, ComAliasName("stdole.OLE_COLOR")] ref uint p0);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x6803000a)][return: ComAliasName("stdole.OLE_COLOR")]
        uint get_ForeColor();
        [SpecialName, DispId(0x6803000a), MethodImpl(MethodImplOptions.InternalCall)]
        void set_ForeColor([In, Out, ComAliasName("stdole.OLE_COLOR")] ref uint p0);
        /// <summary>
        /// Selection members exchange plain ints by DispId; any range checks on these values are
        /// made by the COM implementation, not by this declaration.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030009), SpecialName]
        int get_SelStart();
        [SpecialName, DispId(0x68030009), MethodImpl(MethodImplOptions.InternalCall)]
        void set_SelStart([In, Out] ref int p0);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030008), SpecialName]
        int get_SelLength();
        [DispId(0x68030008), SpecialName, MethodImpl(MethodImplOptions.InternalCall)]
        void set_SelLength([In, Out] ref int p0);
        /// <summary>
        /// Strings cross the boundary as BSTR in both directions, including the ref setters.
        /// </summary>
        [SpecialName, DispId(0x68030007), MethodImpl(MethodImplOptions.InternalCall)][return: MarshalAs(UnmanagedType.BStr)]
        string get_SelText();
        [DispId(0x68030007), MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        void set_SelText([In, Out, MarshalAs(UnmanagedType.BStr)] ref string p0);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030005)][return: MarshalAs(UnmanagedType.BStr)]
        string get_Label();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030005), SpecialName]
        void set_Label([In, Out, MarshalAs(UnmanagedType.BStr)] ref string p0);
        [DispId(0x68030004), SpecialName, MethodImpl(MethodImplOptions.InternalCall)]
        void set_LabelAlign([In, Out] ref PrCtrlTipoAlinhamento p0);
        [DispId(0x68030004), MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        PrCtrlTipoAlinhamento get_LabelAlign();
        [DispId(0x68030002), MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        bool get_ReadOnly();
        [SpecialName, DispId(0x68030002), MethodImpl(MethodImplOptions.InternalCall)]
        void set_ReadOnly([In, Out] ref bool p0);
        /// <summary>
        /// Reading and writing tipo exchanges a PRTipoDocumento value, passed by ref on the setter
        /// like the other properties.
        /// </summary>
        [DispId(0x68030000), MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        PRTipoDocumento get_tipo();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030000), SpecialName]
        void set_tipo([In, Out] ref PRTipoDocumento p0);
        /// <summary>
        /// IsValid returns a bool produced by the COM object; nothing in this declaration decides
        /// validity.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030018)]
        bool IsValid();
        /// <summary>
        /// About takes and returns nothing; its negative DispId must stay as declared for dispatch
        /// by ID to reach it.
        /// </summary>
        [DispId(-552), MethodImpl(MethodImplOptions.InternalCall)]
        void About();
    }
}
