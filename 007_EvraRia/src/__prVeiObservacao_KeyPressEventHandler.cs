/*
 * Delegate matching __prVeiObservacao.KeyPress; the ref KeyAscii is written back.
 */
namespace EvraRia
{
    using System.Runtime.InteropServices;

    [ComVisible(false)]
    public delegate void __prVeiObservacao_KeyPressEventHandler([In, Out] ref short KeyAscii);
}
