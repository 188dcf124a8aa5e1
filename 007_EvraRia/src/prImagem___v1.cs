/*
 * Declares a second COM interface with the same members, types and DispIds as _prImagem but with
 * its own GUID, so a caller holding either interface reaches the same dispatch members. Each
 * member is an extern accessor or method that the runtime forwards to the COM object, and the
 * declaration order sets the vtable slots.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
using stdole;
using VBRUN;
namespace EvraRia
{
/// <summary>
/// The Guid is the IID requested from the object, and changing it or the member order stops the
/// interface from binding to the COM implementation.
/// </summary>
[ComImport, Guid("6E4E7349-7E84-45CB-8AF8-C9330E8F151E")]
[TypeLibType(TypeLibTypeFlags.FHidden)]
public interface prImagem___v1
{
[DispId(1745027076)]
StdPicture Picture { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1745027076)] [return: MarshalAs(UnmanagedType.Interface)] get; [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1745027076)] [param: In] [param: MarshalAs(UnmanagedType.Interface)] set; }

[DispId(1745027075)]
VBRUN.ScrollBarConstants ScrollBars { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1745027075)] get; [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1745027075)] [param: In] set; }

[DispId(1745027074)]
bool ManterZoom { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1745027074)] get; [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1745027074)] [param: In] set; }

/// <summary>
/// FatorZoomIn and FatorZoomOut are bytes, 0 to 255. Setting 300 from C# needs an explicit cast,
/// and in an unchecked context the value wraps to 44.
/// </summary>
[DispId(1745027073)]
byte FatorZoomIn { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1745027073)] get; [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1745027073)] [param: In] set; }

[DispId(1745027072)]
byte FatorZoomOut { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1745027072)] get; [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1745027072)] [param: In] set; }

[MethodImpl(MethodImplOptions.InternalCall)]
[DispId(1610809349)]
bool LoadTiff([In] [MarshalAs(UnmanagedType.BStr)] string sFile);

[MethodImpl(MethodImplOptions.InternalCall)]
[DispId(1610809366)]
void ZoomIn();

[MethodImpl(MethodImplOptions.InternalCall)]
[DispId(1610809367)]
void ZoomOut();

/// <summary>
/// Takes a short while the factor properties are bytes, so any factor value, for example 255,
/// passes unchanged.
/// </summary>
[MethodImpl(MethodImplOptions.InternalCall)]
[DispId(1610809368)]
void Zoom([In] short iFatorZoom);

[MethodImpl(MethodImplOptions.InternalCall)]
[DispId(1610809385)]
void PrintPicture();

[DispId(1745027114)]
bool ToolBar { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1745027114)] get; [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1745027114)] [param: In] set; }

[DispId(1745027115)]
bool AncorarAoForm { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1745027115)] get; [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1745027115)] [param: In] set; }

[MethodImpl(MethodImplOptions.InternalCall)]
[DispId(1610809419)]
void AtualizaResize();

[DispId(1745027152)]
usrBorderStyle BorderStyle { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1745027152)] get; [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1745027152)] [param: In] set; }

/// <summary>
/// ResolucaoHorizontal and ResolucaoVertical declare no setter, so they are read-only to callers.
/// </summary>
[DispId(1745027151)]
float ResolucaoHorizontal { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1745027151)] get; }

[DispId(1745027150)]
float ResolucaoVertical { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1745027150)] get; }

[DispId(1745027149)]
bool MousePointerDefault { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1745027149)] get; [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1745027149)] [param: In] set; }

[DispId(1745027148)]
bool Stretch { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1745027148)] get; [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1745027148)] [param: In] set; }

/// <summary>
/// Takes a VB scale-mode constant and returns a float, and both are passed by value.
/// </summary>
[MethodImpl(MethodImplOptions.InternalCall)]
[DispId(1610809455)]
float ResolutionSizeX([In] VBRUN.ScaleModeConstants iScaleModeReturn);

[MethodImpl(MethodImplOptions.InternalCall)]
[DispId(1610809456)]
float ResolutionSizeY([In] VBRUN.ScaleModeConstants iScaleModeReturn);

/// <summary>
/// The object is passed by reference as IDispatch in both directions. The argument must be a
/// variable, and after the call it may refer to a different object.
/// </summary>
[MethodImpl(MethodImplOptions.InternalCall)]
[DispId(1610809457)]
void GetPictureBD([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object ImgCampoTab);

[MethodImpl(MethodImplOptions.InternalCall)]
[DispId(1610809458)]
void GetPictureArquivo([In] [MarshalAs(UnmanagedType.BStr)] string sCaminhoFigura);

/// <summary>
/// The string goes in and comes out as a BSTR. The marshaller converts the returned BSTR to a
/// managed string and frees it.
/// </summary>
[MethodImpl(MethodImplOptions.InternalCall)]
[DispId(1610809459)]
[return: MarshalAs(UnmanagedType.BStr)]
string GetPictureBinario([In] [MarshalAs(UnmanagedType.BStr)] string sFigura);
}
}
