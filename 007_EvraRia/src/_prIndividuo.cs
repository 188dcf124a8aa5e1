/*
 * Declares a one-member COM dual interface: ObterImpressao passes an IDispatch object by reference
 * to the COM implementation and returns a bool.
 */
namespace EvraRia
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    [ComImport, TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FDual), Guid("daab1fc4-7759-4cb8-89fe-5d6958264873")]
    public interface _prIndividuo
    {
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030012)]
        bool ObterImpressao([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oObjImpressao);
    }
}
