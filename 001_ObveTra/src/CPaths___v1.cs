/*
 * Declares a second COM interface with the same members, DispIds and marshaling as _CPaths but its
 * own interface ID. Casting a COM object to it succeeds only if that object answers QueryInterface
 * for this GUID. All calls are implemented by the runtime and forwarded to the COM object.
 * Settings are read as BSTRs or VARIANTs and written mostly as VARIANTs.
 */
namespace ObveTra
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;


    /// <summary>
    /// Because the interface is treated as dual, the declaration order below fixes the vtable
    /// slots, and it must stay in step with the COM definition.
    /// </summary>
    [ComImport]
    [Guid("DDCAA17D-E21B-4935-9EB3-BCFF97683EF3")]
    [TypeLibType(TypeLibTypeFlags.FHidden)]
    public interface CPaths___v1
    {
        [DispId(1610809345)]
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        object TipoArquivo(
            [In]PRtiposArquivos iTipoArq);

        [DispId(1610809346)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool ModuloEhPathComum(
            [In][MarshalAs(UnmanagedType.BStr)]string sNome);

        /// <summary>
        /// Read-only property. It yields an IDispatch object typed only as object, so its members
        /// are not visible at compile time.
        /// </summary>
        [DispId(1745027072)]
        object Modulos
        {
            [DispId(1745027072)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.IDispatch)]
            get;
        }

        [DispId(1610809347)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        string RetornaPai(
            [In][MarshalAs(UnmanagedType.BStr)]string sModulo);

        /// <summary>
        /// The VARIANT result is converted to the managed type matching its variant type, so the
        /// caller gets an object whose type must be checked.
        /// </summary>
        [DispId(1610809348)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object RetornaCaminhoPadrao(
            [In][MarshalAs(UnmanagedType.BStr)]string sModulo);

        [DispId(1610809349)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        object MeuObjetoAPP();

        [DispId(1610809350)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        string RetornaCliente();

        [DispId(1610809351)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void GravaCliente(
            [In][MarshalAs(UnmanagedType.Struct)]object sCliente);

        /// <summary>
        /// The integer comes back directly as the method's return value, with no VARIANT wrapping.
        /// </summary>
        [DispId(1610809352)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int RetornaNroMicro();

        /// <summary>
        /// iNroMicro travels as a VARIANT, so a boxed number, a string or null all pass through
        /// marshaling; null becomes an empty variant.
        /// </summary>
        [DispId(1610809353)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void GravaNroMicro(
            [In][MarshalAs(UnmanagedType.Struct)]object iNroMicro);

        /// <summary>
        /// The enum result is converted from its integral value, and a value the enum does not name
        /// still arrives unchecked.
        /// </summary>
        [DispId(1610809354)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        GIDtiposConexaoRecComp RetornaTipoConexao();

        [DispId(1610809355)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void GravaTipoConexao(
            [In]GIDtiposConexaoRecComp iTipoConexao);

        [DispId(1610809356)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        string RetornaPathCentral();

        [DispId(1610809357)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void GravaPathCentral(
            [In][MarshalAs(UnmanagedType.Struct)]object sPath);

        [DispId(1610809358)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        string RetornaCaminhoServidor();

        [DispId(1610809359)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void GravaCaminhoServidor(
            [In][MarshalAs(UnmanagedType.Struct)]object sPath);

        [DispId(1610809360)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        string RetornaCaminhoServicoServidor();

        [DispId(1610809361)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void GravaCaminhoServicoServidor(
            [In][MarshalAs(UnmanagedType.Struct)]object sPath);

        [DispId(1610809362)]
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        object ListaCaminhosVersaoAntiga(
            [In][Out]ref Array sLista);

        /// <summary>
        /// sLista is a by-reference SAFEARRAY, so the callee can fill or replace it, and the caller
        /// sees whatever array is there on return.
        /// </summary>
        [DispId(1610809363)]
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        object ListaCaminhos(
            [In][Out]ref Array sLista);

        [DispId(1610809365)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        string RetornaCaminho(
            [In]GIDpaths iPath,
            [In][MarshalAs(UnmanagedType.BStr)]string sModulo = "");

        /// <summary>
        /// sPathApp and sModulo cross as BSTRs. Leaving out sModulo passes the declared default
        /// string.
        /// </summary>
        [DispId(1610809366)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void GravaCaminho(
            [In]GIDpaths iPath,
            [In][MarshalAs(UnmanagedType.BStr)]string sPathApp,
            [In][MarshalAs(UnmanagedType.BStr)]string sModulo = "");

        [DispId(1610809367)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void RetornaTiposArquivos(
            [In][Out]ref Array sTipos);

        [DispId(1610809368)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void GravaCaminhoModulo(
            [In][MarshalAs(UnmanagedType.BStr)]string sModulo,
            [In][MarshalAs(UnmanagedType.BStr)]string sPath);

        [DispId(1610809369)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool MontaArvoreDiretorios(
            [In][MarshalAs(UnmanagedType.BStr)]string sPath);

        /// <summary>
        /// The attribute order differs from the neighbouring members, but attribute order has no
        /// effect on binding. The bool result is marshaled as a VARIANT_BOOL.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809370)]
        bool ModuloInstalado(
            [In][MarshalAs(UnmanagedType.Struct)]object sModulo);

        [DispId(1610809382)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        string PegaDiretorioComum(
            [In][MarshalAs(UnmanagedType.BStr)]string sNomeArquivo);

        [DispId(1610809386)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        GIDtiposConexaoRecComp RetornaTipoRecComp();

        /// <summary>
        /// sPath is passed in and out as a BSTR, so the caller's string variable can be replaced by
        /// the callee. The separate VARIANT result comes back as object.
        /// </summary>
        [DispId(1610809411)]
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        object CriaCaminho(
            [In][Out][MarshalAs(UnmanagedType.BStr)]ref string sPath);
    }
}
