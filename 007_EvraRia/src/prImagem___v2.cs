/*
 * Declares a COM interface through which managed code drives an external picture component. It
 * covers setting or reading a StdPicture, loading a file by path, zooming by stored byte factors
 * or by an explicit value, printing, toggling display flags and reading resolution values. No
 * member has a managed body: the runtime forwards each call to the COM object behind the
 * interface, marshaling strings as BSTR and objects as interface pointers.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
using stdole;
using VBRUN;
namespace EvraRia
{
  /// <summary>
  /// Imported COM interface bound by this GUID; TypeLibType value 16 is the FHidden flag. With no
  /// InterfaceType attribute the interface is treated as dual, so vtable slots follow declaration
  /// order and members must not be reordered, inserted or removed.
  /// </summary>
  [Guid("9D249E0D-8F0C-4ED5-B89D-A06CC60F0762")]
  [TypeLibType(16)]
  [ComImport]
  public interface prImagem___v2
  {
    /// <summary>
    /// The getter and setter share one DispId, so late-bound callers reach both through a single
    /// dispatch identifier; the picture crosses the boundary as a COM interface pointer.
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
    /// Byte-typed, so the stored factor is held between 0 and 255; any rule beyond that range, such
    /// as rejecting zero, is left to the COM object.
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
    /// The path goes out as a BSTR and the result comes back as a COM VARIANT_BOOL, converted to a
    /// managed true or false.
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
    /// Takes a 16-bit signed value, unlike the byte-typed factor properties, so values above 255 or
    /// below zero can reach the component through this call.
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

    /// <summary>
    /// Only a getter is declared, so assigning this property from managed code does not compile.
    /// </summary>
    [DispId(1745027151)]
    float ResolucaoHorizontal
    {
      [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
      [DispId(1745027151)]
      get;
    }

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

    /// <summary>
    /// Takes a VBRUN ScaleModeConstants value and returns a float; the same pattern repeats for the
    /// Y variant below.
    /// </summary>
    [DispId(1610809455)]
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    float ResolutionSizeX([In] ScaleModeConstants iScaleModeReturn);

    [DispId(1610809456)]
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    float ResolutionSizeY([In] ScaleModeConstants iScaleModeReturn);

    /// <summary>
    /// The argument is marshaled as IDispatch in both directions, so after the call the caller's
    /// variable may hold a different object, or null, if the component replaced it.
    /// </summary>
    [DispId(1610809457)]
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    void GetPictureBD([MarshalAs(UnmanagedType.IDispatch), In][Out]ref object ImgCampoTab);

    [DispId(1610809458)]
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    void GetPictureArquivo([In][MarshalAs(UnmanagedType.BStr)] string sCaminhoFigura);

    /// <summary>
    /// Both the argument and the return value are BSTR strings; a null managed string is passed as
    /// a null BSTR.
    /// </summary>
    [DispId(1610809459)]
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    [return: MarshalAs(UnmanagedType.BStr)]
    string GetPictureBinario([In][MarshalAs(UnmanagedType.BStr)] string sFigura);
  }
}
