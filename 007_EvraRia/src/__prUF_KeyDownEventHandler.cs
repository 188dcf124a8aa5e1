/*
 * Delegate matching __prUF.KeyDown; changes to either ref short flow back.
 */
namespace EvraRia
{
    using System.Runtime.InteropServices;

    [ComVisible(false)]
    public delegate void __prUF_KeyDownEventHandler([In, Out] ref short KeyCode, [In, Out] ref short Shift);
}
