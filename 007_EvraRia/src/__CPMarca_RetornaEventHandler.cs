/*
 * Handler type matching __CPMarca.Retorna, hidden from COM.
 */
using System.Runtime.InteropServices;

namespace EvraRia {
    [ComVisible(false)]
    public delegate void __CPMarca_RetornaEventHandler([In] int lCodMarca, [In][MarshalAs(UnmanagedType.BStr)] string sDescrMarca);
}
