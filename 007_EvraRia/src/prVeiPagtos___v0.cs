/*
 * Declares the dual COM interface that prVeiPagtosClass implements. It maps each method and the
 * Pagtos getter to a DispId and a vtable slot on the unmanaged object.
 */
#pragma warning disable 1591

namespace EvraRia
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    using System.Runtime.InteropServices.ComTypes;
    
    /// <summary>
    /// The interface is hidden (FHidden, 16) and dual by default, so declaration order fixes the
    /// vtable slots and must not change.
    /// </summary>
    [TypeLibType(((short)(16)))]
    [Guid("66EC0A12-BF94-4C69-B7ED-D533E289C36C")]
    [ComImport()]
    public interface _prVeiPagtos
    {
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809344)]
        void UserClear();
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809347)]
        bool MontaTela([In()] [MarshalAs(UnmanagedType.BStr)] string pPlaca);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809349)]
        bool ObterImpressao([In()] [Out()] [MarshalAs(UnmanagedType.IDispatch)] ref object oObjImpressao);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809350)]
        bool UsuarioAutorizado();
        
        /// <summary>
        /// Returns an IDispatch pointer as object, so callers bind to it late.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809351)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        object ObterControles();
        
        /// <summary>
        /// The getter marshals an interface pointer into the CPagtos wrapper.
        /// </summary>
        [DispId(1745027080)]
        CPagtos Pagtos
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027080)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
    }
}
