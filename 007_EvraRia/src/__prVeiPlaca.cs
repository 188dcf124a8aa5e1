/*
 * Declares a dispatch-only COM interface whose members are invoked by DispId through IDispatch.
 * KeyDown passes both shorts in and out, so any value written back reaches the caller.
 */
namespace EvraRia
{
    using System.Runtime.InteropServices;
    using System.Runtime.CompilerServices;

    [ComImport(), InterfaceType(ComInterfaceType.InterfaceIsIDispatch), TypeLibType((short) 0x1090), Guid("4FD21421-3472-11D7-ADFC-0040A70482AC")]
    public interface __prVeiPlaca
    {
        [DispId(1), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void Change();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(2)]
        void KeyDown([In, Out] ref short KeyCode, [In, Out] ref short Shift);
    }
}
