/*
 * Delegate with the argument-less shape of __prVeiPlaca.Change, hidden from COM.
 */
namespace EvraRia
{
    using System.Runtime.InteropServices;

    [ComVisible(false)]
    public delegate void __prVeiPlaca_ChangeEventHandler();
}
