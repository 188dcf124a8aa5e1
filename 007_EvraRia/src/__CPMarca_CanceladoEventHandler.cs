/*
 * Handler type matching __CPMarca.Cancelado, hidden from COM.
 */
using System.Runtime.InteropServices;

namespace EvraRia {
    [ComVisible(false)]
    public delegate void __CPMarca_CanceladoEventHandler();
}
