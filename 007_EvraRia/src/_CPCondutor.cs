/*
 * Declares a COM interface with a bool-returning lookup and a parameterless method, both forwarded
 * by the runtime without managed bodies.
 */
using System;
using System.Diagnostics.CodeAnalysis;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace EvraRia
{
    [ComImport]
    [Guid("ADAE5135-FD6D-4398-96A1-E33F025A8B40")]
    [TypeLibType((System.Int16)4304)]
    public interface _CPCondutor
    {
        /// <summary>
        /// sUFConsulta is optional and In and Out, so the component can write a value back into the
        /// caller's string. The other three arguments go in only.
        /// </summary>
        [DispId(1610809356)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool LocalizarPorDocumento([In] EvraRia.enTipoDocumento iTipoDocumento, [In, MarshalAs(UnmanagedType.BStr)] string sNroDocumento, [In, MarshalAs(UnmanagedType.BStr)] string sUFDocumento, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string sUFConsulta);

        [DispId(1610809358)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Limpa();
    }
}
