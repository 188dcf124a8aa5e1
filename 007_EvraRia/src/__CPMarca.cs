/*
 * Declares the COM event interface __CPMarca with two runtime-implemented notifications: Retorna,
 * which carries an int and a BSTR, and Cancelado, which carries nothing. PreserveSig keeps each
 * one a plain void call.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace EvraRia {
    [ComImport]
    [InterfaceType(2)]
    [TypeLibType(4240)]
    [Guid("4FD2139A-3472-11D7-ADFC-0040A70482AC")]
    public interface __CPMarca {
        [DispId(1)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [PreserveSig]
        void Retorna([In] int lCodMarca, [In][MarshalAs(UnmanagedType.BStr)] string sDescrMarca);
        [DispId(2)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [PreserveSig]
        void Cancelado();
    }
}
