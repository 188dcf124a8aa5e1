/*
 * Delegate with the argument-less shape of __prVeiTxtPad.Change, hidden from COM.
 */
namespace EvraRia
{
    using System.Runtime.InteropServices;

    [ComVisible(false)]
    public delegate void __prVeiTxtPad_ChangeEventHandler();
}
