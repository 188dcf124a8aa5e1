/*
 * Declares the COM dual interface for an image object, whose members are InternalCall stubs
 * forwarded to the COM implementation. The members load a picture from a file path, from an
 * IDispatch field object or from a string. They also zoom, print, refresh after a resize and
 * report resolution.
 */
namespace EvraRia
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    using VBA;
    using VBRUN;

    [ComImport, TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FDual), Guid("455d9942-aa6c-4781-b4b2-118ee1f33064")]
    public interface _prImagem
    {
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030005)]
        bool LoadTiff([In, MarshalAs(UnmanagedType.BStr)] string sFile);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030016)]
        void ZoomIn();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030017)]
        void ZoomOut();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030018)]
        void Zoom([In] short iFatorZoom);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030029)]
        void PrintPicture();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003004b)]
        void AtualizaResize();
        /// <summary>
        /// iScaleModeReturn picks the VB ScaleModeConstants unit in which the float result is
        /// expressed; ResolutionSizeY takes the same argument.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003006f)]
        float ResolutionSizeX([In] ScaleModeConstants iScaleModeReturn);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030070)]
        float ResolutionSizeY([In] ScaleModeConstants iScaleModeReturn);
        /// <summary>
        /// The field object is passed by reference as IDispatch, so the callee may replace it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030071)]
        void GetPictureBD([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object ImgCampoTab);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030072)]
        void GetPictureArquivo([In, MarshalAs(UnmanagedType.BStr)] string sCaminhoFigura);
        /// <summary>
        /// Takes a string and returns a BStr string produced by the COM side.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030073)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetPictureBinario([In, MarshalAs(UnmanagedType.BStr)] string sFigura);
    }
}
