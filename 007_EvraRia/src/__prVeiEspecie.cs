/*
 * Declares a dispatch-only COM interface whose single member, DispId 1, passes iNewIndex as an
 * input-only int, so nothing flows back.
 */
namespace EvraRia
{
    using System.Runtime.InteropServices;
    using System.Runtime.CompilerServices;

    [ComImport(), Guid("4FD21411-3472-11D7-ADFC-0040A70482AC"), InterfaceType(ComInterfaceType.InterfaceIsIDispatch), TypeLibType((short) 0x1090)]
    public interface __prVeiEspecie
    {
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(1)]
        void Change([In] int iNewIndex);
    }
}
