/*
 * Declares a dispatch-only COM interface with Change and KeyPress, reached through IDispatch by
 * DispIds 1 and 2. KeyPress passes KeyAscii in and out, so edits by a handler flow back.
 */
namespace EvraRia
{
    using System.Runtime.InteropServices;
    using System.Runtime.CompilerServices;

    [ComImport(), Guid("4FD213FD-3472-11D7-ADFC-0040A70482AC"), InterfaceType(ComInterfaceType.InterfaceIsIDispatch), TypeLibType((short) 0x1090)]
    public interface __prVeiTxtPad
    {
        [DispId(1), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void Change();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(2)]
        void KeyPress([In, Out] ref short KeyAscii);
    }
}
