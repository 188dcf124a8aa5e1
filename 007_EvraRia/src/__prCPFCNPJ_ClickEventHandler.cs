/*
 * Handler type matching __prCPFCNPJ.Click, hidden from COM.
 */
using System.Runtime.InteropServices;

namespace EvraRia {
    [ComVisible(false)]
    public delegate void __prCPFCNPJ_ClickEventHandler();
}
