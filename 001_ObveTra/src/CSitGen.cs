using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
namespace ObveTra
{
    /// <summary>
    /// Hidden versioned interface from the type library. Its GUID and member DispIds form the
    /// binary contract with the COM server, so reordering or renumbering members breaks dispatch
    /// even if the C# still compiles.
    /// </summary>
    [ComImport, Guid("7F7B5878-BC59-41EB-84E0-7DAD6ABB2550"), TypeLibType(TypeLibTypeFlags.FHidden)]
    public interface _CSitGen
    {
        /// <summary>
        /// DispId 0x68030000 belongs to the property accessor range, which is separate from the
        /// 0x6003xxxx method ids. The getter returns a COM interface pointer, not a copy.
        /// </summary>
        [DispId(0x68030000)]
        GDDtrataBD pGDDtrataBD { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(0x68030000)] [return: MarshalAs(UnmanagedType.Interface)] get; }

        /// <summary>
        /// The return value is a BSTR that the marshaler converts to a managed string and frees.
        /// The agency code and agency type together select the record.
        /// </summary>
        [DispId(0x60030003), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string BuscaNomeOrgao([In] int lCodOrgao, [In] enTipoOrgao iTpOrgao);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030004)]
        int BuscaCepMunicOrgao([In] int lCodOrgao, [In] enTipoOrgao iTpOrgao);

        [DispId(0x60030005), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string BuscaUFOrgao([In] int lCodOrgao, [In] enTipoOrgao iTpOrgao);

        /// <summary>
        /// sElem is passed by reference as a SAFEARRAY. The COM side may replace the array, so
        /// callers must read it back after the call and not keep the array they passed in.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030006)]
        int LocalizarOrgaoPorCodigo([In] enTipoOrgao iTpOrgao, [Out, In] ref Array sElem, [In] int lCodOrgao);

        /// <summary>
        /// sUF defaults to "" when omitted. The same default appears on every declaration of this
        /// method, and it has to stay in step across them because C# takes the default from the
        /// declaration the caller compiles against.
        /// </summary>
        [DispId(0x60030007), MethodImpl(MethodImplOptions.InternalCall)]
        int LocalizarOrgaoPorNomeUF([In] enTipoOrgao iTpOrgao, [Out, In] ref Array sElem, [In, MarshalAs(UnmanagedType.BStr)] string sNomeOrgao, [In, MarshalAs(UnmanagedType.BStr)] string sUF = "");

        /// <summary>
        /// The three ref parameters are in/out. Name, postal code and state come back through them,
        /// and the bool return reports the outcome. Each string is marshaled as a BSTR in both
        /// directions.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003000b)]
        bool BuscaDadosOrgao([In] enTipoOrgao iTpOrgao, [In] int lCodOrgao, [In, MarshalAs(UnmanagedType.BStr), Out] ref string sNomeOrgao, [Out, In] ref int lCEPMunic, [In, MarshalAs(UnmanagedType.BStr), Out] ref string sUF);

        /// <summary>
        /// bMostraCod is an optional ref bool that defaults to false. It is [In, Out], so the
        /// server can write it back. A C# caller still has to pass a variable unless it binds
        /// through late binding.
        /// </summary>
        [DispId(0x6003000f), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string BuscaAbrevReferencia([In] short pCod, [In, Out, Optional, DefaultParameterValue(false)] ref bool bMostraCod);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030010)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string BuscaDescrReferencia([In] short pCod, [Out, In, Optional, DefaultParameterValue(false)] ref bool bMostraCod);

        /// <summary>
        /// The parameters keep their declared names as they stand. Only the 16-bit code width
        /// differs from BuscaAbrevInfracao2, which takes an int.
        /// </summary>
        [DispId(0x60030011), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string BuscaAbrevInfracao([In] short pNaoUsar, [In, Out, Optional, DefaultParameterValue(false)] ref bool bNaoUsar);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030012)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string BuscaArtigoInfracao([In] short pNaoUsar);

        /// <summary>
        /// The lookup key is both a string code and a short code, so both must be supplied.
        /// </summary>
        [DispId(0x60030013), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string BuscaDescrEquipamento([In, MarshalAs(UnmanagedType.BStr)] string sCodOat, [In] short iCodigo);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030014)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string BuscaDescrMotivo([In] short pCod);

        [DispId(0x60030015), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string BuscaNomeJari([In] int pCod);

        [DispId(0x60030016), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string BuscaUnidade([In] int pCod);

        /// <summary>
        /// This takes an int code, where BuscaAbrevInfracao takes a short. It can therefore reach
        /// codes above 32767, which the short variant cannot represent.
        /// </summary>
        [DispId(0x6003001A), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string BuscaAbrevInfracao2([In] int pCod, [Out, In, Optional, DefaultParameterValue(false)] ref bool bMostraCod);

        [DispId(0x6003001B), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string BuscaArtigoInfracao2([In] int pCod);
    }

    // CSitGen___v1: another build of the class interface, left out (README).
#if OBVETRA_OUTRAS_VERSOES
    /// <summary>
    /// Second interface version, with the same DispIds as CSitGen___v0. Both must stay identical
    /// member for member, because the COM server answers by DispId whichever interface is used.
    /// </summary>
    [ComImport, TypeLibType(TypeLibTypeFlags.FHidden), Guid("F2C67F9B-AAA0-4AF8-AF99-76FF9EE6A1AC")]
    public interface CSitGen___v1
    {
        [DispId(0x68030000)]
        GDDtrataBD pGDDtrataBD { [DispId(0x68030000)] [return: MarshalAs(UnmanagedType.Interface)] [MethodImpl(MethodImplOptions.InternalCall)] get; }
        [DispId(0x60030003), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string BuscaNomeOrgao([In] int lCodOrgao, [In] enTipoOrgao iTpOrgao);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030004)]
        int BuscaCepMunicOrgao([In] int lCodOrgao, [In] enTipoOrgao iTpOrgao);

        [DispId(0x60030005), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string BuscaUFOrgao([In] int lCodOrgao, [In] enTipoOrgao iTpOrgao);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030006)]
        int LocalizarOrgaoPorCodigo([In] enTipoOrgao iTpOrgao, [In, Out] ref Array sElem, [In] int lCodOrgao);

        [DispId(0x60030007), MethodImpl(MethodImplOptions.InternalCall)]
        int LocalizarOrgaoPorNomeUF([In] enTipoOrgao iTpOrgao, [In, Out] ref Array sElem, [In, MarshalAs(UnmanagedType.BStr)] string sNomeOrgao, [In, MarshalAs(UnmanagedType.BStr)] string sUF = "");

        [DispId(0x6003000b), MethodImpl(MethodImplOptions.InternalCall)]
        bool BuscaDadosOrgao([In] enTipoOrgao iTpOrgao, [In] int lCodOrgao, [Out, In, MarshalAs(UnmanagedType.BStr)] ref string sNomeOrgao, [In, Out] ref int lCEPMunic, [Out, MarshalAs(UnmanagedType.BStr), In] ref string sUF);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003000f)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string BuscaAbrevReferencia([In] short pCod, [In, Out, Optional, DefaultParameterValue(false)] ref bool bMostraCod);

        [DispId(0x60030010), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string BuscaDescrReferencia([In] short pCod, [In, Out, Optional, DefaultParameterValue(false)] ref bool bMostraCod);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030011)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string BuscaAbrevInfracao([In] short pNaoUsar, [In, Out, Optional, DefaultParameterValue(false)] ref bool bNaoUsar);

        [DispId(0x60030012), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string BuscaArtigoInfracao([In] short pNaoUsar);

        [DispId(0x60030013), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string BuscaDescrEquipamento([In, MarshalAs(UnmanagedType.BStr)] string sCodOat, [In] short iCodigo);

        [DispId(0x60030014), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string BuscaDescrMotivo([In] short pCod);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030015)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string BuscaNomeJari([In] int pCod);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030016)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string BuscaUnidade([In] int pCod);

        [DispId(0x6003001a), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string BuscaAbrevInfracao2([In] int pCod, [Out, In, DefaultParameterValue(false), Optional] ref bool bMostraCod);

        [DispId(0x6003001b), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string BuscaArtigoInfracao2([In] int pCod);
    }
#endif

    /// <summary>
    /// Coclass backed by the registered COM object with the GUID shown. ClassInterfaceType.None
    /// means no class interface is generated, so callers reach these members only through _CSitGen
    /// / CSitGen. Each extern member routes by its DispId, so a changed DispId calls a different
    /// COM method.
    /// </summary>
    [ComImport, Guid("5D42D799-7826-43AB-975E-7E61186892DF"), ClassInterface(ClassInterfaceType.None)]
    public class CSitGenClass : _CSitGen, CSitGen
    {
        /// <summary>
        /// The decimal DispIds here equal the hex ids on the interfaces, e.g. 1610809347 =
        /// 0x60030003. They must stay equal, or the class and its interfaces dispatch to different
        /// members.
        /// </summary>
        [DispId(1610809347), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string BuscaNomeOrgao([In] int lCodOrgao, [In] enTipoOrgao iTpOrgao);
        [DispId(1610809348), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern int BuscaCepMunicOrgao([In] int lCodOrgao, [In] enTipoOrgao iTpOrgao);
        [DispId(1610809349), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string BuscaUFOrgao([In] int lCodOrgao, [In] enTipoOrgao iTpOrgao);
        [DispId(1610809350), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern int LocalizarOrgaoPorCodigo([In] enTipoOrgao iTpOrgao, [In, Out] ref Array sElem, [In] int lCodOrgao);
        [DispId(1610809351), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern int LocalizarOrgaoPorNomeUF([In] enTipoOrgao iTpOrgao, [In, Out] ref Array sElem, [In, MarshalAs(UnmanagedType.BStr)] string sNomeOrgao, [In, MarshalAs(UnmanagedType.BStr)] string sUF = "");
        /// <summary>
        /// The gap before this id (0x60030008 to 0x6003000A are absent) is deliberate. A DispId
        /// binds to one fixed COM member and must not be renumbered to close the gap.
        /// </summary>
        [DispId(1610809355), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool BuscaDadosOrgao([In] enTipoOrgao iTpOrgao, [In] int lCodOrgao, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sNomeOrgao, [In, Out] ref int lCEPMunic, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sUF);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809359)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string BuscaAbrevReferencia([In] short pCod, [In, Out, Optional, DefaultParameterValue(false)] ref bool bMostraCod);
        [DispId(1610809360), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string BuscaDescrReferencia([In] short pCod, [In, Out, Optional, DefaultParameterValue(false)] ref bool bMostraCod);
        [DispId(1610809361), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string BuscaAbrevInfracao([In] short pNaoUsar, [In, Out, Optional, DefaultParameterValue(false)] ref bool bNaoUsar);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809362)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string BuscaArtigoInfracao([In] short pNaoUsar);
        [DispId(1610809363), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string BuscaDescrEquipamento([In, MarshalAs(UnmanagedType.BStr)] string sCodOat, [In] short iCodigo);
        [DispId(1610809364), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string BuscaDescrMotivo([In] short pCod);
        [DispId(1610809365), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string BuscaNomeJari([In] int pCod);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809366)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string BuscaUnidade([In] int pCod);
        [DispId(1610809370), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string BuscaAbrevInfracao2([In] int pCod, [In, Out, Optional, DefaultParameterValue(false)] ref bool bMostraCod);
        [DispId(1610809371), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string BuscaArtigoInfracao2([In] int pCod);

        // The class interface's properties and events, which this class lacked.
        [DispId(0x68030000)]
        public virtual extern GDDtrataBD pGDDtrataBD { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(0x68030000)] [return: MarshalAs(UnmanagedType.Interface)] get; }
    }
}
