namespace ObveTra
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// Class interface of CEndereco (GDDtrataBD.CreateCEndereco), with the member its callers use.
    /// No type library of it is in the tree, so the GUID and the DispId are given here.
    /// </summary>
    [ComImport, Guid("C61502EB-F6F9-4C7C-A34A-E247C0CFC8AB"), TypeLibType(TypeLibTypeFlags.FHidden)]
    public interface _CEndereco
    {
        /// <summary>
        /// Writes the address made of the parts given into sEndereco and sComplemento.
        /// </summary>
        [DispId(0x60030001), MethodImpl(MethodImplOptions.InternalCall)]
        void MontaEndereco([In, MarshalAs(UnmanagedType.BStr)] string sMunicipio, [In, MarshalAs(UnmanagedType.BStr)] string sLogradouro, [In, MarshalAs(UnmanagedType.BStr)] string sNumero, [In, MarshalAs(UnmanagedType.BStr)] string sCompl, [In, MarshalAs(UnmanagedType.BStr)] string sCEP, [In, MarshalAs(UnmanagedType.BStr)] string sUF, [In, MarshalAs(UnmanagedType.BStr)] string sBairro, [In, MarshalAs(UnmanagedType.BStr)] string sCaixaPostal, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sEndereco, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sComplemento);
    }

    [ComImport, Guid("C61502EB-F6F9-4C7C-A34A-E247C0CFC8AB")]
    public interface CEndereco : _CEndereco
    {
    }
}
