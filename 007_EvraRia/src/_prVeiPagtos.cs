/*
 * Declares a COM interface that takes a BSTR in MontaTela and returns bool results and IDispatch
 * objects. Every call is forwarded to the COM object, with no managed logic on this side.
 */
namespace EvraRia
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    
    [TypeLibType(0x10D0)]
    [Guid("C47D89CA-4870-4FD3-8BBC-C4D6AEC33E7D")]
    [ComImport]
    public interface _prVeiPagtos
    {
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60030000)]
        void UserClear();
        
        [DispId(0x60030003)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool MontaTela([In, MarshalAs(UnmanagedType.BStr)] string pPlaca);
        
        /// <summary>
        /// The IDispatch argument passes both ways, so the component may replace the caller's
        /// object; read the variable after the call. The VARIANT_BOOL result carries whatever
        /// outcome the component reports.
        /// </summary>
        [DispId(0x60030005)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.VariantBool)]
        bool ObterImpressao([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oObjImpressao);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.VariantBool)]
        [DispId(0x60030006)]
        bool UsuarioAutorizado();
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        [DispId(0x60030007)]
        object ObterControles();
    }
}
