/*
 * Delegate matching __prValor.KeyPress; the ref KeyAscii is written back.
 */
namespace EvraRia
{
    using System.Runtime.InteropServices;

    [ComVisible(false)]
    public delegate void __prValor_KeyPressEventHandler([In, Out] ref short KeyAscii);
}
