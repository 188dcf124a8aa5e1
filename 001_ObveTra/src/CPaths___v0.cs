/*
 * Declares a COM interface through which managed code calls an existing COM object to read and
 * write its path, module, client and connection settings. The runtime supplies every member, so no
 * managed logic runs here and each call goes through the object's runtime callable wrapper. Reads
 * return BSTRs, VARIANTs, enums or IDispatch objects, and most writes take a VARIANT built from a
 * managed object. Members mostly come in Retorna/Grava pairs over the same named setting,
 * alongside list and enum-keyed path lookups, and a failed HRESULT surfaces as a COMException.
 */
namespace ObveTra
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;


    /// <summary>
    /// This GUID is the interface ID sent to QueryInterface when a COM object is cast to this type.
    /// With no InterfaceType attribute the interface is treated as dual, so the member order here
    /// must match the COM vtable; reordering or inserting members sends calls to the wrong slot.
    /// </summary>
    [Guid("997214DB-23BD-11d7-ADEA-0040A70482AC")]
    [ComImport]
    [TypeLibType(TypeLibTypeFlags.FHidden)]
    public interface _CPaths
    {
        /// <summary>
        /// IDispatch callers use this DispId, so it must equal the one the COM server publishes.
        /// The VARIANT result is unwrapped into whatever managed type matches its variant type, so
        /// callers must check the runtime type.
        /// </summary>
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
        /// This is a read-only property, and its getter carries the same DispId. The IDispatch it
        /// returns arrives typed only as object.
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

        /// <summary>
        /// sCliente is marshaled as a VARIANT, so a string, a number or null can be passed; null
        /// arrives as an empty variant, and the COM side decides what it accepts.
        /// </summary>
        [DispId(1610809351)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void GravaCliente(
            [In][MarshalAs(UnmanagedType.Struct)]object sCliente);

        [DispId(1610809352)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int RetornaNroMicro();

        [DispId(1610809353)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void GravaNroMicro(
            [In][MarshalAs(UnmanagedType.Struct)]object iNroMicro);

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

        /// <summary>
        /// The array crosses as a SAFEARRAY by reference in both directions. If the callee replaces
        /// it, sLista then refers to the new array, and the VARIANT result is separate from that
        /// list.
        /// </summary>
        [DispId(1610809362)]
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        object ListaCaminhosVersaoAntiga(
            [In][Out]ref Array sLista);

        [DispId(1610809363)]
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        object ListaCaminhos(
            [In][Out]ref Array sLista);

        /// <summary>
        /// iPath is passed as its enum's integral value. Omitting sModulo sends the declared
        /// default string rather than a missing argument.
        /// </summary>
        [DispId(1610809365)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        string RetornaCaminho(
            [In]GIDpaths iPath,
            [In][MarshalAs(UnmanagedType.BStr)]string sModulo = "");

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

        /// <summary>
        /// With no MarshalAs, a bool on a COM interface member is marshaled as a VARIANT_BOOL.
        /// </summary>
        [DispId(1610809369)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool MontaArvoreDiretorios(
            [In][MarshalAs(UnmanagedType.BStr)]string sPath);

        [DispId(1610809370)]
        [MethodImpl(MethodImplOptions.InternalCall)]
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
        /// sPath is both in and out: the callee receives the BSTR and may return a different
        /// string, which replaces the caller's variable.
        /// </summary>
        [DispId(1610809411)]
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        object CriaCaminho(
            [In][Out][MarshalAs(UnmanagedType.BStr)]ref string sPath);
    }
}
