/*
 * Declares a dispatch-only COM interface whose members are invoked by DispId through IDispatch.
 * KeyDown passes both shorts in and out, so any value written back reaches the caller.
 */
namespace EvraRia
{
    using System.Runtime.InteropServices;
    using System.Runtime.CompilerServices;

    [ComImport(), Guid("28894DEE-6BF6-474C-B939-6AD77269ED68"), InterfaceType(ComInterfaceType.InterfaceIsIDispatch), TypeLibType((short) 0x1090)]
    public interface __prUF
    {
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(1)]
        void Change();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(2)]
        void KeyDown([In, Out] ref short KeyCode, [In, Out] ref short Shift);
    }
}
