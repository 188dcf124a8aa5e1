/*
 * Exposes a COM-created image control to managed code. Each method is an extern stub that the
 * runtime forwards to the underlying COM object, with strings passed as BSTRs and one object
 * reference passed as IDispatch. The DispId on each method matches the DispId on the same member
 * of _prImagem, and late-bound calls depend on that match.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
using stdole;
namespace EvraRia
{
/// <summary>
/// ClassInterfaceType.None means no extra class interface is generated. The Guid is the CLSID the
/// runtime uses to create the object, and FLicensed marks creation as needing a license.
/// </summary>
[ComImport, ClassInterface(ClassInterfaceType.None), ComSourceInterfaces("EvraRia.__prImagem\u0000\0"), TypeLibType(TypeLibTypeFlags.FLicensed | TypeLibTypeFlags.FControl), Guid("E3E13492-BF14-4668-9020-8698EC5D73B6")]
public class prImagemClass : _prImagem, prImagem, __prImagem_Event
{
[MethodImpl(MethodImplOptions.InternalCall)]
[DispId(1610809349)]
public virtual extern bool LoadTiff([In] [MarshalAs(UnmanagedType.BStr)] string sFile);

[MethodImpl(MethodImplOptions.InternalCall)]
[DispId(1610809366)]
public virtual extern void ZoomIn();

[MethodImpl(MethodImplOptions.InternalCall)]
[DispId(1610809367)]
public virtual extern void ZoomOut();

[MethodImpl(MethodImplOptions.InternalCall)]
[DispId(1610809368)]
public virtual extern void Zoom([In] short iFatorZoom);

[DispId(1610809385)]
[MethodImpl(MethodImplOptions.InternalCall)]
public virtual extern void PrintPicture();

[DispId(1610809419)]
[MethodImpl(MethodImplOptions.InternalCall)]
public virtual extern void AtualizaResize();

[MethodImpl(MethodImplOptions.InternalCall)]
[DispId(1610809455)]
public virtual extern float ResolutionSizeX([In] VBRUN.ScaleModeConstants iScaleModeReturn);

[MethodImpl(MethodImplOptions.InternalCall)]
[DispId(1610809456)]
public virtual extern float ResolutionSizeY([In] VBRUN.ScaleModeConstants iScaleModeReturn);

/// <summary>
/// With both In and Out on a ref parameter, the callee may replace the object, and the caller's
/// variable then holds the new reference.
/// </summary>
[MethodImpl(MethodImplOptions.InternalCall)]
[DispId(1610809457)]
public virtual extern void GetPictureBD([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object ImgCampoTab);

[DispId(1610809458)]
[MethodImpl(MethodImplOptions.InternalCall)]
public virtual extern void GetPictureArquivo([In] [MarshalAs(UnmanagedType.BStr)] string sCaminhoFigura);

[DispId(1610809459)]
[MethodImpl(MethodImplOptions.InternalCall)]
[return: MarshalAs(UnmanagedType.BStr)]
public virtual extern string GetPictureBinario([In] [MarshalAs(UnmanagedType.BStr)] string sFigura);
}
}
