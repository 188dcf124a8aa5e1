/*
 * Exposes a COM coclass to managed code: every member is an extern InternalCall stub, so the
 * runtime forwards each call to the registered COM object and no logic runs in C#. Strings cross
 * the boundary as BSTRs and object parameters as VARIANTs. The methods take codes or numbers and
 * return either formatted or descriptive strings or bool results, all computed by the COM server.
 */
namespace ObveTra
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// Creating this class with new makes the runtime instantiate the COM object registered under
    /// this CLSID. ClassInterfaceType.None means no extra class interface is generated, so callers
    /// reach the object through the interfaces it implements.
    /// </summary>
    [ComImport, Guid("997214CB-23BD-11D7-ADEA-0040A70482AC"), ClassInterface(ClassInterfaceType.None)]
    public class CFisJurClass : _CFisJur, CFisJur
    {
        /// <summary>
        /// bOficio is passed in both directions, so the COM side may overwrite the caller's bool; a
        /// caller that omits it sends the default false.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030002)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string DescrFisJur([In, MarshalAs(UnmanagedType.Struct)] object iCodigo, [Out, In, Optional, DefaultParameterValue(false)] ref bool bOficio);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030003)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string DescrOrgaoProfissional([In, MarshalAs(UnmanagedType.Struct)] object iCodigo);
        /// <summary>
        /// bTitulo is an optional VARIANT with no default value, so a C# caller that omits it
        /// passes Type.Missing; bTituloComp defaults to false.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030004)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string FormataCPFCGC([In] short nTpPess, [In, MarshalAs(UnmanagedType.BStr)] string sCpfCgc, [In, Optional, MarshalAs(UnmanagedType.Struct)] object bTitulo, [In] bool bTituloComp = false);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030005)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string TipoIdentidade([In, MarshalAs(UnmanagedType.Struct)] object Codigo);
        /// <summary>
        /// Uf falls back to the string "RS" when omitted; the other three arguments are required
        /// VARIANTs.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030006)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string FormataIdentidade([In, MarshalAs(UnmanagedType.Struct)] object Tipo, [In, MarshalAs(UnmanagedType.Struct)] object Nro, [In, MarshalAs(UnmanagedType.Struct)] object Orgao, [In, Optional, DefaultParameterValue("RS"), MarshalAs(UnmanagedType.Struct)] object Uf);
        /// <summary>
        /// Each validator returns a bool produced by the COM server.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030007)]
        public virtual extern bool ValidaCNPJ([In, MarshalAs(UnmanagedType.Struct)] object CNPJ);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030008)]
        public virtual extern bool ValidaCPF([In, MarshalAs(UnmanagedType.Struct)] object CPF);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030009)]
        public virtual extern bool ValidaCiRS([In, MarshalAs(UnmanagedType.Struct)] object NroIdentidade);
        /// <summary>
        /// Unlike the VARIANT-based validators above, this one takes a plain BSTR, and bModNovo
        /// defaults to true.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003000b)]
        public virtual extern bool ValidaCNH([In, MarshalAs(UnmanagedType.BStr)] string sNro, [In] bool bModNovo = true);

        // The class interface's properties and events, which this class lacked.
        [DispId(0x68030000)]
        public virtual extern GDDtrataBD pGDDtrataBD { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(0x68030000)] [return: MarshalAs(UnmanagedType.Interface)] get; }
    }
}
