namespace ObveTra
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// Class interface of ClsForms (ProgId ObveTra.ClsForms), the registry of the forms that
    /// JalsaRia's frmMDIchildContainer hosts as MDI children, each form known by its window
    /// handle; with the members its callers use. No type library of it is in the tree, so the
    /// GUID and the DispIds are given here.
    /// </summary>
    [ComImport, Guid("8BB6C8FA-5E97-480D-87F2-B49492CF7695"), TypeLibType(TypeLibTypeFlags.FHidden)]
    public interface _ClsForms
    {
        [DispId(0x60030001), MethodImpl(MethodImplOptions.InternalCall)]
        void AdicionaForm([In, MarshalAs(UnmanagedType.IDispatch)] object oForm);

        [DispId(0x60030002), MethodImpl(MethodImplOptions.InternalCall)]
        bool IsFormOpen([In] int hWnd);

        [DispId(0x60030003), MethodImpl(MethodImplOptions.InternalCall)]
        void CloseForm([In] int hWnd);

        [DispId(0x60030004), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetWindowTitle([In] int hWnd);

        [DispId(0x60030005), MethodImpl(MethodImplOptions.InternalCall)]
        int GetWindowWidth([In] int hWnd);

        [DispId(0x60030006), MethodImpl(MethodImplOptions.InternalCall)]
        int GetWindowHeight([In] int hWnd);

        [DispId(0x60030007), MethodImpl(MethodImplOptions.InternalCall)]
        int GetWindowBorderStyle([In] int hWnd);

        [DispId(0x60030008), MethodImpl(MethodImplOptions.InternalCall)]
        void SetWindowBorderStyle([In] int hWnd, [In] int iBorderStyle);

        [DispId(0x60030009), MethodImpl(MethodImplOptions.InternalCall)]
        int GetStartUpPosition([In] int hWnd);

        [DispId(0x6003000a), MethodImpl(MethodImplOptions.InternalCall)]
        void ResizeForm([In] int hWnd, [In] int iWidth, [In] int iHeight);

        /// <summary>
        /// The message the form has left for its container ("" when none), with its prompt.
        /// </summary>
        [DispId(0x6003000b), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetMessage([In] int hWnd, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sPrompt);

        [DispId(0x6003000c), MethodImpl(MethodImplOptions.InternalCall)]
        void DeleteMessage();
    }

    [ComImport, Guid("8BB6C8FA-5E97-480D-87F2-B49492CF7695")]
    public interface ClsForms : _ClsForms
    {
    }
}
