/*
 * Declares a one-member COM interface whose method takes a double by value and returns a bool
 * marshaled as VARIANT_BOOL.
 */
using System;
using System.Diagnostics.CodeAnalysis;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace EvraRia
{
    [ComImport]
    [Guid("41C9A82B-5044-4801-9945-1FADF28C827B")]
    [TypeLibType((System.Int16)4304)]
    public interface _CPAuto
    {
        [DispId(1610809352)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool ConsultaPorNait([In] double dNait);
    }
}
