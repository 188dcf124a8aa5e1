/*
 * Delegate with the argument-less shape of __prVeiChassi.Change, hidden from COM.
 */
namespace EvraRia
{
    using System.Runtime.InteropServices;

    [ComVisible(false)]
    public delegate void __prVeiChassi_ChangeEventHandler();
}
