/*
 * Declares the COM interface through which managed code reads and sets the control's properties
 * and calls its methods. Every member is an extern accessor or method that the runtime dispatches
 * to the COM object, and prImagemClass implements the interface. The interface GUID and the member
 * order fix the binding, so both must stay as they are for calls to land on the right slot.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
using stdole;
using VBRUN;
namespace EvraRia
{
/// <summary>
/// FHidden hides the interface from type-library browsers, and the Guid is the IID queried on the
/// COM object.
/// </summary>
[ComImport, Guid("18A06381-965A-425F-80D5-C2AE45A8C96B")]
[TypeLibType(TypeLibTypeFlags.FHidden)]
public interface _prImagem
{
/// <summary>
/// The getter and setter share one DispId, forming the get and put halves of a single dispatch
/// property, and the picture travels as a COM interface pointer.
/// </summary>
[DispId(1745027076)]
StdPicture Picture { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1745027076)] [return: MarshalAs(UnmanagedType.Interface)] get; [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1745027076)] [param: In] [param: MarshalAs(UnmanagedType.Interface)] set; }

[DispId(1745027075)]
VBRUN.ScrollBarConstants ScrollBars { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1745027075)] get; [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1745027075)] [param: In] set; }

[DispId(1745027074)]
bool ManterZoom { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1745027074)] get; [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1745027074)] [param: In] set; }

/// <summary>
/// The byte type limits the factor to 0 through 255. Such a value widens to Zoom's short parameter
/// with no loss: 200 stays 200.
/// </summary>
[DispId(1745027073)]
byte FatorZoomIn { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1745027073)] get; [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1745027073)] [param: In] set; }

[DispId(1745027072)]
byte FatorZoomOut { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1745027072)] get; [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1745027072)] [param: In] set; }

[DispId(1610809349)]
[MethodImpl(MethodImplOptions.InternalCall)]
bool LoadTiff([In] [MarshalAs(UnmanagedType.BStr)] string sFile);

[DispId(1610809366)]
[MethodImpl(MethodImplOptions.InternalCall)]
void ZoomIn();

[DispId(1610809367)]
[MethodImpl(MethodImplOptions.InternalCall)]
void ZoomOut();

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
/// Only a getter is declared, so callers cannot assign this property.
/// </summary>
[DispId(1745027151)]
float ResolucaoHorizontal { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1745027151)] get; }

[DispId(1745027150)]
float ResolucaoVertical { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1745027150)] get; }

[DispId(1745027149)]
bool MousePointerDefault { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1745027149)] get; [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1745027149)] [param: In] set; }

[DispId(1745027148)]
bool Stretch { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1745027148)] get; [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1745027148)] [param: In] set; }

[MethodImpl(MethodImplOptions.InternalCall)]
[DispId(1610809455)]
float ResolutionSizeX([In] VBRUN.ScaleModeConstants iScaleModeReturn);

[MethodImpl(MethodImplOptions.InternalCall)]
[DispId(1610809456)]
float ResolutionSizeY([In] VBRUN.ScaleModeConstants iScaleModeReturn);

/// <summary>
/// The ref parameter has both In and Out and is marshalled as IDispatch. The callee receives the
/// caller's object and may hand back another one, which then replaces the caller's variable.
/// </summary>
[MethodImpl(MethodImplOptions.InternalCall)]
[DispId(1610809457)]
void GetPictureBD([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object ImgCampoTab);

[DispId(1610809458)]
[MethodImpl(MethodImplOptions.InternalCall)]
void GetPictureArquivo([In] [MarshalAs(UnmanagedType.BStr)] string sCaminhoFigura);

/// <summary>
/// Takes and returns BSTRs, and a null managed string is passed as a null BSTR.
/// </summary>
[DispId(1610809459)]
[MethodImpl(MethodImplOptions.InternalCall)]
[return: MarshalAs(UnmanagedType.BStr)]
string GetPictureBinario([In] [MarshalAs(UnmanagedType.BStr)] string sFigura);
}
}
