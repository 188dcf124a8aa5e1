/*
 * Delegate matching __prVeiPlaca.KeyDown; both ref shorts are written back.
 */
namespace EvraRia
{
    using System.Runtime.InteropServices;

    [ComVisible(false)]
    public delegate void __prVeiPlaca_KeyDownEventHandler([In, Out] ref short KeyCode, [In, Out] ref short Shift);
}
