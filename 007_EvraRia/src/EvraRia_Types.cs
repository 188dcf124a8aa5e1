/*
 * Defines two menu-item structs that match native layouts for passing to the COM component. The
 * two are identical except for a trailing ItemMenuPai string in the extended one.
 */
namespace EvraRia
{
    using stdole;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// Same fields and order as PrItemMenuLista, with ItemMenuPai appended last. The shared leading
    /// fields keep identical offsets, and only the total size grows.
    /// </summary>
    [StructLayout(LayoutKind.Sequential, Pack=4), Guid("E984D71E-EABB-4619-AF54-C9DE9334BF5A")]
    public struct PrItemMenuListaEx
    {
        [MarshalAs(UnmanagedType.BStr)]
        public string Nome;
        [MarshalAs(UnmanagedType.BStr)]
        public string Titulo;
        [MarshalAs(UnmanagedType.BStr)]
        public string ToolTip;
        /// <summary>
        /// Crosses as a COM interface pointer to the picture object, not as image bytes.
        /// </summary>
        [MarshalAs(UnmanagedType.Interface)]
        public StdPicture Icone;
        public short Enabled;
        public short BeginGroup;
        public short Checked;
        public short DefaultDblClick;
        public short NotVisible;
        public short SemPermissao;
        [MarshalAs(UnmanagedType.BStr)]
        public string ItemMenuPai;
    }

    [Guid("4FD213A4-3472-11D7-ADFC-0040A70482AC"), StructLayout(LayoutKind.Sequential, Pack=4)]
    public struct PrItemMenuLista
    {
        [MarshalAs(UnmanagedType.BStr)]
        public string Nome;
        [MarshalAs(UnmanagedType.BStr)]
        public string Titulo;
        [MarshalAs(UnmanagedType.BStr)]
        public string ToolTip;
        [MarshalAs(UnmanagedType.Interface)]
        public StdPicture Icone;
        public short Enabled;
        public short BeginGroup;
        public short Checked;
        public short DefaultDblClick;
        public short NotVisible;
        public short SemPermissao;
    }
}
