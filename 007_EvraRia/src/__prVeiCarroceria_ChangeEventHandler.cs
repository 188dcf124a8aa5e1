/*
 * Delegate matching __prVeiCarroceria.Change, taking iNewIndex by value only.
 */
namespace EvraRia
{
    using System.Runtime.InteropServices;

    [ComVisible(false)]
    public delegate void __prVeiCarroceria_ChangeEventHandler([In] int iNewIndex);
}
