/*
 * Declares a dispatch-only COM interface whose single member, DispId 1, passes iNewIndex as an
 * input-only int, so nothing flows back.
 */
namespace EvraRia
{
    using System.Runtime.InteropServices;
    using System.Runtime.CompilerServices;

    [ComImport(), Guid("4FD21401-3472-11D7-ADFC-0040A70482AC"), TypeLibType((short) 0x1090), InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    public interface __prVeiCarroceria
    {
        [DispId(1), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void Change([In] int iNewIndex);
    }
}
