/*
 * Delegate with the argument-less shape of __prVeiMarca.EntradaOK, hidden from COM.
 */
namespace EvraRia
{
    using System.Runtime.InteropServices;

    [ComVisible(false)]
    public delegate void __prVeiMarca_EntradaOKEventHandler();
}
