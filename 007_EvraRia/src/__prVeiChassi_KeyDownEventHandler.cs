/*
 * Delegate matching __prVeiChassi.KeyDown; both ref shorts are written back.
 */
namespace EvraRia
{
    using System.Runtime.InteropServices;

    [ComVisible(false)]
    public delegate void __prVeiChassi_KeyDownEventHandler([In, Out] ref short KeyCode, [In, Out] ref short Shift);
}
