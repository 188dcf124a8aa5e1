/*
 * Declares a dispatch-only COM interface whose members are invoked by DispId through IDispatch.
 * KeyDown passes both shorts in and out, so any value written back reaches the caller.
 */
namespace EvraRia
{
    using System.Runtime.InteropServices;
    using System.Runtime.CompilerServices;

    [ComImport(), Guid("4FD2141D-3472-11D7-ADFC-0040A70482AC"), TypeLibType((short) 0x1090), InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    public interface __prVeiChassi
    {
        [DispId(1), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void Change();
        [DispId(2), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void KeyDown([In, Out] ref short KeyCode, [In, Out] ref short Shift);
    }
}
