/*
 * Delegate matching __prValor.KeyDown; both ref shorts are written back.
 */
namespace EvraRia
{
    using System.Runtime.InteropServices;

    [ComVisible(false)]
    public delegate void __prValor_KeyDownEventHandler([In, Out] ref short KeyCode, [In, Out] ref short Shift);
}
