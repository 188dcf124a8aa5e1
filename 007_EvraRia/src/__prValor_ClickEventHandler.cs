/*
 * Delegate with the argument-less shape of __prValor.Click, hidden from COM.
 */
namespace EvraRia
{
    using System.Runtime.InteropServices;

    [ComVisible(false)]
    public delegate void __prValor_ClickEventHandler();
}
