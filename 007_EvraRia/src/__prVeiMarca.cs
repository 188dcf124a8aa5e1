/*
 * Declares a dispatch-only COM interface with one argument-less member, EntradaOK, reached through
 * IDispatch by DispId 1.
 */
namespace EvraRia
{
    using System.Runtime.InteropServices;
    using System.Runtime.CompilerServices;

    [ComImport(), Guid("634903C7-B0D4-4A76-A5E7-FE80B1C0F2BE"), InterfaceType(ComInterfaceType.InterfaceIsIDispatch), TypeLibType((short) 0x1090)]
    public interface __prVeiMarca
    {
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(1)]
        void EntradaOK();
    }
}
