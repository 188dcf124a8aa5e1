/*
 * Declares the COM interface that CFisJurClass implements, giving each member the DispId used when
 * it is called through this interface. The class repeats these declarations with the same DispIds,
 * marshaling and defaults, so a change made here has to be made there as well to keep both views
 * of the object consistent.
 */
namespace ObveTra
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// This Guid is the interface ID, distinct from the class's CLSID, and TypeLibType records
    /// type-library flags for the interface.
    /// </summary>
    [ComImport, TypeLibType((short) 0x10), Guid("997214CA-23BD-11D7-ADEA-0040A70482AC")]
    public interface _CFisJur
    {
        /// <summary>
        /// Read-only: only a getter is declared, and its result is marshaled as a COM interface
        /// pointer.
        /// </summary>
        [DispId(0x68030000)]
        GDDtrataBD pGDDtrataBD { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030000)] [return: MarshalAs(UnmanagedType.Interface)] get; }
        /// <summary>
        /// The ref bool lets the COM server write a value back into bOficio.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030002)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string DescrFisJur([In, MarshalAs(UnmanagedType.Struct)] object iCodigo, [Out, In, Optional, DefaultParameterValue(false)] ref bool bOficio);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030003)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string DescrOrgaoProfissional([In, MarshalAs(UnmanagedType.Struct)] object iCodigo);
        /// <summary>
        /// nTpPess goes as a short and sCpfCgc as a BSTR, while bTitulo is an optional VARIANT with
        /// no default; only bTituloComp has a C# default.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030004)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string FormataCPFCGC([In] short nTpPess, [In, MarshalAs(UnmanagedType.BStr)] string sCpfCgc, [In, Optional, MarshalAs(UnmanagedType.Struct)] object bTitulo, [In] bool bTituloComp = false);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030005)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string TipoIdentidade([In, MarshalAs(UnmanagedType.Struct)] object Codigo);
        /// <summary>
        /// The attribute order differs from the neighbouring methods but has no effect; Uf defaults
        /// to "RS".
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(0x60030006), MethodImpl(MethodImplOptions.InternalCall)]
        string FormataIdentidade([In, MarshalAs(UnmanagedType.Struct)] object Tipo, [In, MarshalAs(UnmanagedType.Struct)] object Nro, [In, MarshalAs(UnmanagedType.Struct)] object Orgao, [In, Optional, DefaultParameterValue("RS"), MarshalAs(UnmanagedType.Struct)] object Uf);
        /// <summary>
        /// Each validator takes its number as a VARIANT and returns a bool.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030007)]
        bool ValidaCNPJ([In, MarshalAs(UnmanagedType.Struct)] object CNPJ);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030008)]
        bool ValidaCPF([In, MarshalAs(UnmanagedType.Struct)] object CPF);
        [DispId(0x60030009), MethodImpl(MethodImplOptions.InternalCall)]
        bool ValidaCiRS([In, MarshalAs(UnmanagedType.Struct)] object NroIdentidade);
        /// <summary>
        /// This DispId must match the class's ValidaCNH declaration; bModNovo defaults to true.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003000b)]
        bool ValidaCNH([In, MarshalAs(UnmanagedType.BStr)] string sNro, [In] bool bModNovo = true);
    }
}
