/*
 * Declares a managed view of an existing COM interface, so every member has no managed body and
 * each call is passed by the runtime to the COM object behind it. A caller gets an instance by
 * casting a COM object to _CPEndereco. After that, strings cross as BSTR, and ints and bools cross
 * by value. The parameterless void methods take nothing and return nothing, so their effect can
 * only be seen by reading the properties afterwards.
 */
namespace EvraRia
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// ComImport with this Guid binds the interface to that IID; if the COM object does not answer
    /// QueryInterface for it, the cast throws InvalidCastException. TypeLibType 16 is
    /// TypeLibTypeFlags.FHidden. With no InterfaceType attribute the interface is treated as dual,
    /// so member order here must match the COM vtable: moving, removing or inserting a member
    /// shifts every later slot and misroutes calls.
    /// </summary>
    [ComImport, TypeLibType((short) 16), Guid("56AB5551-D3BC-11D7-AE48-0040A70482AC")]
    public interface _CPEndereco
    {
        /// <summary>
        /// The DispId is repeated on the property and on both accessors, so get and set share one
        /// dispatch id, as IDispatch property get and put do.
        /// </summary>
        [DispId(0x68030012)]
        bool EnderecoSemCodigos { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030012)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030012)] [param: In] set; }
        [DispId(0x68030011)]
        gidFocus FocusInicial { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030011)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030011)] [param: In] set; }
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030018)]
        bool NumeroValido([In] int pNumero);
        [DispId(0x60030019), MethodImpl(MethodImplOptions.InternalCall)]
        bool CepValido([MarshalAs(UnmanagedType.BStr), In] string pCEP);
        [DispId(0x6003001c), MethodImpl(MethodImplOptions.InternalCall)]
        void GetEnderecoUF();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003001d)]
        void GetEnderecoSemMunicipio();
        [DispId(0x6003001e), MethodImpl(MethodImplOptions.InternalCall)]
        void GetEndereco();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003001f)]
        void InicializaEndereco([In] int pCodMunicipio, [In] int pCodLogradouro, [In] int pNumero, [MarshalAs(UnmanagedType.BStr), In] string pComplemento, [In, MarshalAs(UnmanagedType.BStr)] string pCEP, [MarshalAs(UnmanagedType.BStr), In] string pUF = "", [In] bool pEnderecoResidencial = false);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030020)]
        void SetLabels([In, Out, Optional, MarshalAs(UnmanagedType.IDispatch), IDispatchConstant] ref object lblEndereco, [In, Out, Optional, MarshalAs(UnmanagedType.IDispatch), IDispatchConstant] ref object lblCEPMunic);
        [DispId(0x68030010)]
        string UF { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030010)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030010)] [param: MarshalAs(UnmanagedType.BStr), In] set; }
        [DispId(0x6803000f)]
        int CodMunicipio { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803000f)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803000f)] [param: In] set; }
        [DispId(0x6803000e)]
        string Municipio { [DispId(0x6803000e), MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.BStr)] get; [DispId(0x6803000e), MethodImpl(MethodImplOptions.InternalCall)] [param: MarshalAs(UnmanagedType.BStr), In] set; }
        [DispId(0x6803000d)]
        string TipoLogradouro { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803000d)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803000d)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }
        [DispId(0x6803000c)]
        string Bairro { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803000c)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803000c)] [param: MarshalAs(UnmanagedType.BStr), In] set; }
        [DispId(0x6803000b)]
        int CodLogradouro { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803000b)] get; [DispId(0x6803000b), MethodImpl(MethodImplOptions.InternalCall)] [param: In] set; }
        /// <summary>
        /// EnderecoOk has only a getter, so assigning it from managed code does not compile; its
        /// value comes entirely from the COM object.
        /// </summary>
        [DispId(0x6803000a)]
        bool EnderecoOk { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803000a)] get; }
        /// <summary>
        /// EnderecoAlterado is also read-only from this side.
        /// </summary>
        [DispId(0x68030009)]
        bool EnderecoAlterado { [DispId(0x68030009), MethodImpl(MethodImplOptions.InternalCall)] get; }
        [DispId(0x68030008)]
        string Logradouro { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030008)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030008)] [param: MarshalAs(UnmanagedType.BStr), In] set; }
        [DispId(0x68030007)]
        int Nro { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030007)] get; [DispId(0x68030007), MethodImpl(MethodImplOptions.InternalCall)] [param: In] set; }
        [DispId(0x68030006)]
        string Compl { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030006)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030006)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }
        [DispId(0x68030005)]
        string CEP { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030005)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030005)] [param: MarshalAs(UnmanagedType.BStr), In] set; }
        /// <summary>
        /// MaskCEP can be read but never set through this interface.
        /// </summary>
        [DispId(0x68030004)]
        string MaskCEP { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030004)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        [DispId(0x68030003)]
        string Endereco { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030003)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030003)] [param: MarshalAs(UnmanagedType.BStr), In] set; }
        /// <summary>
        /// End1 and End2 are read-only strings returned as BSTR and turned into managed strings by
        /// the marshaller.
        /// </summary>
        [DispId(0x68030002)]
        string End1 { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030002)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        [DispId(0x68030001)]
        string End2 { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030001)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        [DispId(0x68030000)]
        bool PodeIncluirLograd { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030000)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030000)] [param: In] set; }
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030021)]
        void BuscaCodigos();
        [DispId(0x68030022)]
        bool LogradouroObrigatorio { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030022)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030022)] [param: In] set; }
        [DispId(0x6003002c), MethodImpl(MethodImplOptions.InternalCall)]
        void GetEnderecoPais();
        /// <summary>
        /// CodPais and Pais are a numeric and a string property with their own get and set ids,
        /// paired like CodMunicipio and Municipio.
        /// </summary>
        [DispId(0x68030024)]
        int CodPais { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030024)] get; [DispId(0x68030024), MethodImpl(MethodImplOptions.InternalCall)] [param: In] set; }
        [DispId(0x68030023)]
        string Pais { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030023)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030023)] [param: MarshalAs(UnmanagedType.BStr), In] set; }
    }
}
