/*
 * Declares a dispatch-only COM interface of four members, each reached through IDispatch by its
 * DispId. Change and Click carry no data, and the key members pass shorts by reference.
 */
namespace EvraRia
{
    using System.Runtime.InteropServices;
    using System.Runtime.CompilerServices;

    [ComImport(), InterfaceType(ComInterfaceType.InterfaceIsIDispatch), Guid("65F52886-0473-4282-8FC2-4DC5F9807BEB"), TypeLibType((short) 0x1090)]
    public interface __prValor
    {
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(1)]
        void Change();
        /// <summary>
        /// KeyAscii goes in and out, so a handler that alters it changes the value the COM side
        /// sees afterwards.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(2)]
        void KeyPress([In, Out] ref short KeyAscii);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(3)]
        void KeyDown([In, Out] ref short KeyCode, [In, Out] ref short Shift);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(4)]
        void Click();
    }
}
