/*
 * Declares the COM event interface __prCPFCNPJ, whose DispIds 1 to 4 identify the Change, KeyDown,
 * KeyPress and Click notifications, and the runtime supplies each method body. KeyDown and
 * KeyPress take their key values by ref [In][Out], so a handler's changes to them are copied back
 * to the source.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace EvraRia {
    [ComImport]
    [InterfaceType(2)]
    [TypeLibType(4240)]
    [Guid("4FD213EE-3472-11D7-ADFC-0040A70482AC")]
    public interface __prCPFCNPJ {
        [DispId(1)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [PreserveSig]
        void Change();
        [DispId(2)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [PreserveSig]
        void KeyDown([In][Out] ref short KeyCode, [In][Out] ref short Shift);
        [DispId(3)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [PreserveSig]
        void KeyPress([In][Out] ref short KeyAscii);
        [DispId(4)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [PreserveSig]
        void Click();
    }
}
