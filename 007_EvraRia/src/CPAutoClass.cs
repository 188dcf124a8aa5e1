/*
 * Declares managed wrappers for two existing COM classes. Constructing either with new makes the
 * runtime create the COM object registered under its Guid, and each extern method call is
 * forwarded to that object through the interfaces it implements.
 */
#pragma warning disable CS1591

namespace EvraRia
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    
    
    [ComImport()]
    [Guid("104C7F19-0CD1-4400-A08B-152240FED227")]
    [ClassInterface(ClassInterfaceType.None)]
    public class CPAutoClass : _CPAuto, CPAuto
    {
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809352)]
        public virtual extern bool ConsultaPorNait([In] double dNait);
    }
    
    [ComImport()]
    [Guid("C314EA01-0B6E-43F4-BAE1-D06C51B16AA5")]
    [ClassInterface(ClassInterfaceType.None)]
    public class CPCondutorClass : _CPCondutor, CPCondutor
    {
        /// <summary>
        /// sUFConsulta is an optional in/out BSTR that defaults to an empty string; the callee may
        /// replace it, and the caller then receives the new value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809356)]
        public virtual extern bool LocalizarPorDocumento([In()] enTipoDocumento iTipoDocumento, [In()] [MarshalAs(UnmanagedType.BStr)] string sNroDocumento, [In()] [MarshalAs(UnmanagedType.BStr)] string sUFDocumento, [In()] [Out()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string sUFConsulta);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809358)]
        public virtual extern void Limpa();
    }
}
#pragma warning restore CS1591
