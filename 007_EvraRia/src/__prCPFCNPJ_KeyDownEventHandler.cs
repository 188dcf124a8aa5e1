/*
 * Handler for __prCPFCNPJ.KeyDown, where ref lets changes return to the source.
 */
using System.Runtime.InteropServices;

namespace EvraRia {
    [ComVisible(false)]
    public delegate void __prCPFCNPJ_KeyDownEventHandler([In][Out] ref short KeyCode, [In][Out] ref short Shift);
}
