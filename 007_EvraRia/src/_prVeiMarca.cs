/*
 * Declares a COM interface with About, a VARIANT-returning query, a VARIANT-taking initializer and
 * a parameterless reset.
 */
namespace EvraRia
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    
    [TypeLibType(0x10D0)]
    [ComImport]
    [Guid("FE903CBF-BA6D-482C-9F77-993E28D9B8E5")]
    public interface _prVeiMarca
    {
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(-552)]
        void About();
        
        /// <summary>
        /// UnmanagedType.Struct on an object return marshals a VARIANT, so the caller gets whatever
        /// boxed value or array the component stores in it. TypeLibFunc 0x400 marks it
        /// non-browsable.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Struct)]
        [DispId(0x60030003)]
        [TypeLibFunc(0x400)]
        object MarcasSelecionadas();
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60030005)]
        void Inicializa([MarshalAs(UnmanagedType.Struct), In] object vCodMarca);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60030006)]
        void LimpaInformacoes();
    }
}
