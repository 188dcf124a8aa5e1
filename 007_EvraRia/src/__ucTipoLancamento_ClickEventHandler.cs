/*
 * Delegate with the argument-less shape of __ucTipoLancamento.Click, hidden from COM.
 */
namespace EvraRia
{
    using System.Runtime.InteropServices;

    [ComVisible(false)]
    public delegate void __ucTipoLancamento_ClickEventHandler();
}
