/*
 * Delegate with the argument-less shape of __prVeiObservacao.Click, hidden from COM.
 */
namespace EvraRia
{
    using System.Runtime.InteropServices;

    [ComVisible(false)]
    public delegate void __prVeiObservacao_ClickEventHandler();
}
