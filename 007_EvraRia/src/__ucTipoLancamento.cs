/*
 * Declares a dispatch-only COM interface with one argument-less member, Click, reached through
 * IDispatch by DispId 1.
 */
namespace EvraRia
{
    using System.Runtime.InteropServices;
    using System.Runtime.CompilerServices;

    [ComImport(), InterfaceType(ComInterfaceType.InterfaceIsIDispatch), Guid("5146E2EC-9262-460B-92D0-A505A1BB8F70"), TypeLibType((short) 0x1090)]
    public interface __ucTipoLancamento
    {
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(1)]
        void Click();
    }
}
