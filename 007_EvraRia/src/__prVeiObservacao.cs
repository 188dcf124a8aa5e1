/*
 * Declares a dispatch-only COM interface with Change, Click and KeyPress, each reached through
 * IDispatch by its DispId. Only KeyPress carries data, a short passed in and out.
 */
namespace EvraRia
{
    using System.Runtime.InteropServices;
    using System.Runtime.CompilerServices;

    [ComImport(), Guid("1295E5B0-8051-49C4-AED4-C2108DF25825"), TypeLibType((short) 0x1090), InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    public interface __prVeiObservacao
    {
        [DispId(1), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void Change();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(2)]
        void Click();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(3)]
        void KeyPress([In, Out] ref short KeyAscii);
    }
}
