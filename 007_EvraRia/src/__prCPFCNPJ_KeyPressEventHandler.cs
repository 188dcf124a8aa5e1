/*
 * Handler for __prCPFCNPJ.KeyPress, where ref lets KeyAscii changes return.
 */
using System.Runtime.InteropServices;

namespace EvraRia {
    [ComVisible(false)]
    public delegate void __prCPFCNPJ_KeyPressEventHandler([In][Out] ref short KeyAscii);
}
