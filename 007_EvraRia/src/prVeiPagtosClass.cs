/*
 * Declares the runtime-callable class behind _prVeiPagtos. Each extern stub carries the same
 * DispId as its interface counterpart, and events come from __prVeiPagtos. Results return as bool,
 * an IDispatch object or the CPagtos interface.
 */
#pragma warning disable 1591

namespace EvraRia
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    using System.Runtime.InteropServices.ComTypes;



    /// <summary>
    /// ClassInterface 0 (None) generates no class interface. The ComSourceInterfaces string is a
    /// null-separated list ended by a double null.
    /// </summary>
    [TypeLibType(((short)(32)))]
    [ClassInterface(((short)(0)))]
    [ComSourceInterfaces("EvraRia.__prVeiPagtos\0\0")]
    [Guid("FBBFB81F-656D-4038-9CBF-864D61353ABB")]
    [ComImport()]
    public class prVeiPagtosClass : _prVeiPagtos, prVeiPagtos, __prVeiPagtos_Event
    {
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809344)]
        public virtual extern void UserClear();
        
        /// <summary>
        /// pPlaca is marshalled in as a BSTR.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809347)]
        public virtual extern bool MontaTela([In(), MarshalAs(UnmanagedType.BStr)] string pPlaca);
        
        /// <summary>
        /// oObjImpressao is passed by reference as IDispatch, so the object may replace the
        /// caller's reference alongside returning the bool.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809349)]
        public virtual extern bool ObterImpressao([In(), Out(), MarshalAs(UnmanagedType.IDispatch)] ref object oObjImpressao);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809350)]
        public virtual extern bool UsuarioAutorizado();
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809351)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        public virtual extern object ObterControles();
        /// <summary>
        /// Read-only. The getter returns a COM interface pointer wrapped as CPagtos.
        /// </summary>
        [DispId(1745027080)]
        public virtual extern CPagtos Pagtos
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027080)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
    }
}
