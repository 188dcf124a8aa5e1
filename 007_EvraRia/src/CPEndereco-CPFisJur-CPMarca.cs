namespace EvraRia
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

#if EVRARIA_OTHER_BUILDS // another build of _CPEndereco; the build takes CPEndereco___v1.cs
    /// <summary>
    /// Dispatch IDs fixed by the type library bind every member, so changing, reordering or
    /// renumbering a DispId breaks the calls made through this interface.
    /// </summary>
    [Guid("38ABF9B4-2759-4362-8DEA-EDEBEA834BE3"), TypeLibType(TypeLibTypeFlags.FHidden)]
    [ComImport]
    public interface CPEndereco___v2
    {
        /// <summary>
        /// The 0x6803 IDs mark property accessors and the 0x6003 IDs mark methods; the same ID must
        /// appear on the property and on both of its accessors.
        /// </summary>
        [DispId(0x68030012)]
        bool EnderecoSemCodigos { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030012)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030012)] [param: In] set; }
        [DispId(0x68030011)]
        gidFocus FocusInicial { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030011)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030011)] [param: In] set; }

        [DispId(0x60030018), MethodImpl(MethodImplOptions.InternalCall)]
        bool NumeroValido([In] int pNumero);
        [DispId(0x60030019), MethodImpl(MethodImplOptions.InternalCall)]
        bool CepValido([In, MarshalAs(UnmanagedType.BStr)] string pCEP);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003001c)]
        void GetEnderecoUF();
        [DispId(0x6003001d), MethodImpl(MethodImplOptions.InternalCall)]
        void GetEnderecoSemMunicipio();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003001e)]
        void GetEndereco();
        /// <summary>
        /// The optional pUF and pEnderecoResidencial carry their defaults into the metadata, so
        /// callers may omit them; the same values are what COM receives when they are left out.
        /// </summary>
        [DispId(0x6003001f), MethodImpl(MethodImplOptions.InternalCall)]
        void InicializaEndereco([In] int pCodMunicipio, [In] int pCodLogradouro, [In] int pNumero, [In, MarshalAs(UnmanagedType.BStr)] string pComplemento, [In, MarshalAs(UnmanagedType.BStr)] string pCEP, [In, MarshalAs(UnmanagedType.BStr)] string pUF = "", [In] bool pEnderecoResidencial = false);
        /// <summary>
        /// Both labels are passed by reference as IDispatch and may be omitted; the component
        /// receives the caller's label objects themselves and may assign to the references it was
        /// given.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030020)]
        void SetLabels([In, Out, Optional, MarshalAs(UnmanagedType.IDispatch), IDispatchConstant] ref object lblEndereco, [MarshalAs(UnmanagedType.IDispatch), In, Out, IDispatchConstant, Optional] ref object lblCEPMunic);

        [DispId(0x68030010)]
        string UF { [return: MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030010)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030010)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }
        [DispId(0x6803000f)]
        int CodMunicipio { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803000f)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803000f)] [param: In] set; }
        [DispId(0x6803000e)]
        string Municipio { [return: MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803000e)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803000e)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }
        [DispId(0x6803000d)]
        string TipoLogradouro { [return: MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803000d)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803000d)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }
        [DispId(0x6803000c)]
        string Bairro { [return: MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803000c)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803000c)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }
        [DispId(0x6803000b)]
        int CodLogradouro { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803000b)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803000b)] [param: In] set; }
        /// <summary>
        /// EnderecoOk and EnderecoAlterado expose a getter only, so their state can be read from
        /// .NET but never set.
        /// </summary>
        [DispId(0x6803000a)]
        bool EnderecoOk { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803000a)] get; }
        [DispId(0x68030009)]
        bool EnderecoAlterado { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030009)] get; }
        [DispId(0x68030008)]
        string Logradouro { [return: MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030008)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030008)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }
        [DispId(0x68030007)]
        int Nro { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030007)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030007)] [param: In] set; }
        [DispId(0x68030006)]
        string Compl { [return: MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030006)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030006)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }
        [DispId(0x68030005)]
        string CEP { [return: MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030005)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030005)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }
        [DispId(0x68030004)]
        string MaskCEP { [return: MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030004)] get; }
        [DispId(0x68030003)]
        string Endereco { [return: MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030003)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030003)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }
        [DispId(0x68030002)]
        string End1 { [return: MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030002)] get; }
        [DispId(0x68030001)]
        string End2 { [return: MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030001)] get; }
        [DispId(0x68030000)]
        bool PodeIncluirLograd { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030000)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030000)] [param: In] set; }

        [DispId(0x60030021), MethodImpl(MethodImplOptions.InternalCall)]
        void BuscaCodigos();

        [DispId(0x68030022)]
        bool LogradouroObrigatorio { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030022)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030022)] [param: In] set; }

        [DispId(0x6003002c), MethodImpl(MethodImplOptions.InternalCall)]
        void GetEnderecoPais();

        [DispId(0x68030024)]
        int CodPais { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030024)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030024)] [param: In] set; }
        [DispId(0x68030023)]
        string Pais { [return: MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030023)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030023)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }
    }
#endif

    /// <summary>
    /// ClassInterface None means the class exposes no interface of its own, and callers reach its
    /// members only through _CPFisJur or CPFisJur.
    /// </summary>
    [Guid("4FD21397-3472-11D7-ADFC-0040A70482AC"), ClassInterface(ClassInterfaceType.None)]
    [ComImport]
    public class CPFisJurClass : _CPFisJur, CPFisJur
    {
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030010)]
        public virtual extern void GetDocumentoOficio();
        [DispId(0x60030011), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void GetDocumento();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030012)]
        public virtual extern void GetDocumentoComIdentidadeOpcional();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030013)]
        public virtual extern void GetIdentidade();
        [DispId(0x60030014), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void GetIdentidadeSemFisJur();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030015)]
        public virtual extern void GetDocumentoOficioSemIdentidade();
        [DispId(0x60030016), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void GetDocumentoSemIdentidade();
        [DispId(0x60030017), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void GetCPFCGC();
        [DispId(0x60030018), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void GetCPFIdent();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030019)]
        public virtual extern void GetDocOuIdentidade();
        /// <summary>
        /// Every flag is optional, so an omitted argument is sent as missing rather than as false;
        /// the callee decides what a missing flag means.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003001a)]
        public virtual extern void PegaDocumento([In, Optional] bool bSomenteIdent, [In, Optional] bool bSemIdent, [Optional, In] bool bCPFCGC, [Optional, In] bool bOficio, [Optional, In] bool bCPF, [In, Optional] bool bSemFisJur, [In, Optional] bool bIdentidadeOpcional);
        /// <summary>
        /// The document fields travel as VARIANTs, so callers may pass null, numbers or strings;
        /// only the four trailing flags are typed, and none of them is optional.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003001b)]
        public virtual extern bool ValidaDocumento([MarshalAs(UnmanagedType.Struct), In] object vFisJur, [In, MarshalAs(UnmanagedType.Struct)] object vNroCPFCNPJ, [MarshalAs(UnmanagedType.Struct), In] object vTipoIdent, [MarshalAs(UnmanagedType.Struct), In] object vNroIdent, [In, MarshalAs(UnmanagedType.Struct)] object vOrgao, [MarshalAs(UnmanagedType.Struct), In] object vUF, [In] bool bSemFisJur, [In] bool bSemIdent, [In] bool bIdentOpcional, [In] bool bOficio);
        /// <summary>
        /// All six arguments are optional VARIANTs, so any subset may be given; pass a missing
        /// value rather than null when a field should stay unset.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003001d)]
        public virtual extern void InicializaDocOuIdentidade([Optional, In, MarshalAs(UnmanagedType.Struct)] object iTipoDoc, [MarshalAs(UnmanagedType.Struct), In, Optional] object sNroDoc, [Optional, In, MarshalAs(UnmanagedType.Struct)] object iTipoIdent, [In, MarshalAs(UnmanagedType.Struct), Optional] object sNroIdent, [Optional, In, MarshalAs(UnmanagedType.Struct)] object sUFExp, [Optional, In, MarshalAs(UnmanagedType.Struct)] object sOrgao);
        /// <summary>
        /// iTipoDoc is a single byte, so a document type code must fit in 0 to 255 before the call;
        /// sNroDoc is required, while the identity arguments stay optional.
        /// </summary>
        [DispId(0x6003001e), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void InicializaDocumento([In] byte iTipoDoc, [In, MarshalAs(UnmanagedType.BStr)] string sNroDoc, [MarshalAs(UnmanagedType.Struct), Optional, In] object iTipoIdent, [Optional, MarshalAs(UnmanagedType.Struct), In] object sNroIdent, [Optional, MarshalAs(UnmanagedType.BStr), In] string sUFExp, [In, Optional, MarshalAs(UnmanagedType.BStr)] string sOrgao, [In, Optional] bool bOficio, [In, Optional] bool bSemFisJur);
        [DispId(0x6003001f), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void SetLabels([Optional, In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object lblDocumento, [Optional, In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object lblIdentidade);
        [DispId(0x60030020), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string DescrDocumento();
        [DispId(0x60030021), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string DescrIdentidade();
        [DispId(0x60030022), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string DescrIdentidadeCompleta();
    }

    /// <summary>
    /// ComSourceInterfaces ties this class to the __CPMarca event source, so handlers attach
    /// through __CPMarca_Event; this is why the class lists that event interface among the ones it
    /// implements.
    /// </summary>
    [Guid("4FD21399-3472-11D7-ADFC-0040A70482AC"), ClassInterface(ClassInterfaceType.None), ComSourceInterfaces("EvraRia.__CPMarca")]
    [ComImport]
    public class CPMarcaClass : _CPMarca, CPMarca, __CPMarca_Event
    {
        /// <summary>
        /// sCaption is an optional VARIANT, so leaving it out sends a missing value rather than an
        /// empty string.
        /// </summary>
        [DispId(0x60030004), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void ShowForm([Optional, In, MarshalAs(UnmanagedType.Struct)] object sCaption);
        /// <summary>
        /// sSelecao is passed by reference as a SAFEARRAY, so the callee can replace the array
        /// itself and the caller must read the selection from the variable after the call rather
        /// than from the array it first passed in.
        /// </summary>
        [DispId(0x60030005), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool ShowFormMultiSel([In, Out] ref Array sSelecao, [MarshalAs(UnmanagedType.Struct), In, Optional] object sCaption);
        [DispId(0x60030006), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool Cancel();
        public virtual extern event __CPMarca_RetornaEventHandler Retorna;
        public virtual extern event __CPMarca_CanceladoEventHandler Cancelado;
    }
}
