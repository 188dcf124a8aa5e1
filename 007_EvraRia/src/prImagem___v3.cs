/*
 * Declares a second COM interface with the same member list, types and DispIds as prImagem___v2
 * but bound to its own GUID. Managed callers use it to set pictures, load files, zoom, print and
 * read resolution through the component that implements it. Each member is runtime-implemented, so
 * the code here only fixes the call shape and the marshaling the runtime applies.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
using stdole;
using VBRUN;
namespace EvraRia
{
  /// <summary>
  /// Bound by this GUID rather than prImagem___v2's, so casting a COM object to this interface
  /// succeeds only if the object answers QueryInterface for this identifier. The default dual
  /// layout makes declaration order the vtable order.
  /// </summary>
  [ComImport]
  [Guid("C663496D-7397-4D1E-A7AD-4EEFFA19F477")]
  [TypeLibType(16)]
  public interface prImagem___v3
  {
    /// <summary>
    /// The picture is marshaled as an interface pointer in both directions; the getter and setter
    /// use the same dispatch identifier.
    /// </summary>
    [DispId(1745027076)]
    StdPicture Picture
    {
      [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
      [DispId(1745027076)]
      [return: MarshalAs(UnmanagedType.Interface)]
      get;
      [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
      [DispId(1745027076)]
      [param: In]
      [param: MarshalAs(UnmanagedType.Interface)]
      set;
    }

    [DispId(1745027075)]
    ScrollBarConstants ScrollBars
    {
      [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
      [DispId(1745027075)]
      get;
      [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
      [DispId(1745027075)]
      [param: In]
      set;
    }

    [DispId(1745027074)]
    bool ManterZoom
    {
      [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
      [DispId(1745027074)]
      get;
      [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
      [DispId(1745027074)]
      [param: In]
      set;
    }

    /// <summary>
    /// The byte type keeps the factor within 0 to 255 on the managed side, and no further check
    /// happens in this declaration.
    /// </summary>
    [DispId(1745027073)]
    byte FatorZoomIn
    {
      [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
      [DispId(1745027073)]
      get;
      [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
      [DispId(1745027073)]
      [param: In]
      set;
    }

    [DispId(1745027072)]
    byte FatorZoomOut
    {
      [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
      [DispId(1745027072)]
      get;
      [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
      [DispId(1745027072)]
      [param: In]
      set;
    }

    /// <summary>
    /// Returns a managed bool mapped from VARIANT_BOOL; the file path is sent as a BSTR.
    /// </summary>
    [DispId(1610809349)]
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    bool LoadTiff([In][MarshalAs(UnmanagedType.BStr)] string sFile);

    [DispId(1610809366)]
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    void ZoomIn();

    [DispId(1610809367)]
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    void ZoomOut();

    /// <summary>
    /// The short parameter admits negative values and values above 255, a wider range than the
    /// stored zoom factors.
    /// </summary>
    [DispId(1610809368)]
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    void Zoom([In] short iFatorZoom);

    [DispId(1610809385)]
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    void PrintPicture();

    [DispId(1745027114)]
    bool ToolBar
    {
      [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
      [DispId(1745027114)]
      get;
      [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
      [DispId(1745027114)]
      [param: In]
      set;
    }

    [DispId(1745027115)]
    bool AncorarAoForm
    {
      [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
      [DispId(1745027115)]
      get;
      [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
      [DispId(1745027115)]
      [param: In]
      set;
    }

    [DispId(1610809419)]
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    void AtualizaResize();

    [DispId(1745027152)]
    usrBorderStyle BorderStyle
    {
      [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
      [DispId(1745027152)]
      get;
      [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
      [DispId(1745027152)]
      [param: In]
      set;
    }

    [DispId(1745027151)]
    float ResolucaoHorizontal
    {
      [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
      [DispId(1745027151)]
      get;
    }

    /// <summary>
    /// Getter only: this property cannot be written through this interface.
    /// </summary>
    [DispId(1745027150)]
    float ResolucaoVertical
    {
      [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
      [DispId(1745027150)]
      get;
    }

    [DispId(1745027149)]
    bool MousePointerDefault
    {
      [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
      [DispId(1745027149)]
      get;
      [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
      [DispId(1745027149)]
      [param: In]
      set;
    }

    [DispId(1745027148)]
    bool Stretch
    {
      [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
      [DispId(1745027148)]
      get;
      [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
      [DispId(1745027148)]
      [param: In]
      set;
    }

    [DispId(1610809455)]
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    float ResolutionSizeX([In] ScaleModeConstants iScaleModeReturn);

    [DispId(1610809456)]
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    float ResolutionSizeY([In] ScaleModeConstants iScaleModeReturn);

    /// <summary>
    /// Passed by reference as IDispatch, so the component can swap the object the caller's variable
    /// points to.
    /// </summary>
    [DispId(1610809457)]
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    void GetPictureBD([MarshalAs(UnmanagedType.IDispatch), In][Out]ref object ImgCampoTab);

    [DispId(1610809458)]
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    void GetPictureArquivo([In][MarshalAs(UnmanagedType.BStr)] string sCaminhoFigura);

    /// <summary>
    /// Sends and returns BSTR strings; the returned string is copied into a managed string by the
    /// marshaler.
    /// </summary>
    [DispId(1610809459)]
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    [return: MarshalAs(UnmanagedType.BStr)]
    string GetPictureBinario([In][MarshalAs(UnmanagedType.BStr)] string sFigura);
  }
}
