/*
 * Declares a COM interface with two bool validators taking an int or a BSTR, several parameterless
 * methods, an initializer taking values only as input, and a method that receives two optional
 * dispatch references.
 */
using System;
using System.Diagnostics.CodeAnalysis;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace EvraRia
{
    [ComImport]
    [TypeLibType((System.Int16)4304)]
    [Guid("577C4ECA-B59B-4964-9D13-12F99C18A741")]
    public interface _CPEndereco
    {
        [DispId(1610809368)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool NumeroValido([In] int pNumero);

        [DispId(1610809369)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool CepValido([In, MarshalAs(UnmanagedType.BStr)] string pCEP);

        /// <summary>
        /// The attribute order differs from its neighbours but has no effect. Its DispId equals
        /// ShowForm's on _CInterface, which is allowed because DispIds are scoped to each
        /// interface.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809372)]
        void GetEnderecoUF();

        [DispId(1610809373)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void GetEnderecoSemMunicipio();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809374)]
        void GetEndereco();

        /// <summary>
        /// The five leading arguments are required. pUF and pEnderecoResidencial have C# defaults
        /// compiled into each caller.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809375)]
        void InicializaEndereco([In] int pCodMunicipio, [In] int pCodLogradouro, [In] int pNumero, [In, MarshalAs(UnmanagedType.BStr)] string pComplemento, [In, MarshalAs(UnmanagedType.BStr)] string pCEP, [In, MarshalAs(UnmanagedType.BStr)] string pUF = "", [In] bool pEnderecoResidencial = false);

        /// <summary>
        /// Both dispatch references are optional and passed by ref, so a caller may omit either or
        /// receive a replaced reference back.
        /// </summary>
        [DispId(1610809376)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SetLabels([In, Out, Optional, MarshalAs(UnmanagedType.IDispatch), IDispatchConstant] ref Object lblEndereco, [In, Out, Optional, MarshalAs(UnmanagedType.IDispatch), IDispatchConstant] ref Object lblCEPMunic);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809377)]
        void BuscaCodigos();

        /// <summary>
        /// This is the last vtable slot, so new members go after it to keep existing slots stable.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809388)]
        void GetEnderecoPais();
    }
}
