/*
 * Delegate with the argument-less shape of __prUF.Change, hidden from COM.
 */
namespace EvraRia
{
    using System.Runtime.InteropServices;

    [ComVisible(false)]
    public delegate void __prUF_ChangeEventHandler();
}
