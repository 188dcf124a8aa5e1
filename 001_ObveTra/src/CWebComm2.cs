namespace ObveTra
{
    using System.Runtime.InteropServices;

    /// <summary>
    /// The object CSysCom.pWebComm2 returns. No caller uses a member of it, and no type library of
    /// it is in the tree, so it is declared empty, with a GUID given here.
    /// </summary>
    [ComImport, Guid("428363E5-BA01-46E6-BE64-D595BC431D40")]
    public interface CWebComm2
    {
    }
}
