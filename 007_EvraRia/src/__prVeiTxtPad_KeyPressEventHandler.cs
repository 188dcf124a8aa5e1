/*
 * Delegate matching __prVeiTxtPad.KeyPress; the ref KeyAscii is written back.
 */
namespace EvraRia
{
    using System.Runtime.InteropServices;

    [ComVisible(false)]
    public delegate void __prVeiTxtPad_KeyPressEventHandler([In, Out] ref short KeyAscii);
}
