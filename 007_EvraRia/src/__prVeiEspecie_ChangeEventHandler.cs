/*
 * Delegate matching __prVeiEspecie.Change, taking iNewIndex by value only.
 */
namespace EvraRia
{
    using System.Runtime.InteropServices;

    [ComVisible(false)]
    public delegate void __prVeiEspecie_ChangeEventHandler([In] int iNewIndex);
}
