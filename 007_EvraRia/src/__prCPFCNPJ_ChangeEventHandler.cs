/*
 * Handler type matching __prCPFCNPJ.Change, hidden from COM.
 */
using System.Runtime.InteropServices;

namespace EvraRia {
    [ComVisible(false)]
    public delegate void __prCPFCNPJ_ChangeEventHandler();
}
