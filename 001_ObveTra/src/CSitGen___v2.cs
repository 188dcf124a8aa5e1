/*
 * Declares a COM interface whose members have no C# body: each call is routed by its DispId to the
 * component registered under the Guid. Strings cross the boundary as BSTR. One read-only property
 * hands out a GDDtrataBD interface pointer. The methods return text or numbers for the codes
 * passed in, and several also write back into caller variables through in/out parameters.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace ObveTra
{
    /// <summary>
    /// Guid and ComImport bind this type to an existing COM interface, so changing the Guid breaks
    /// calls into that component.
    /// </summary>
    [Guid("E2ED7E5A-109A-41F8-8F09-30E28B4451A4")]
    [ComImport]
    [TypeLibType(16)]
    public interface CSitGen___v2
    {
        /// <summary>
        /// The getter is marshalled as UnmanagedType.Interface, so callers receive a
        /// runtime-callable wrapper around the component's object rather than a copy of its data.
        /// </summary>
        [DispId(1745027072)]
        GDDtrataBD pGDDtrataBD
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027072)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }

        [DispId(1610809347)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string BuscaNomeOrgao([In] int lCodOrgao, [In] enTipoOrgao iTpOrgao);

        [DispId(1610809348)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int BuscaCepMunicOrgao([In] int lCodOrgao, [In] enTipoOrgao iTpOrgao);

        [DispId(1610809349)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string BuscaUFOrgao([In] int lCodOrgao, [In] enTipoOrgao iTpOrgao);

        /// <summary>
        /// sElem is passed by reference in both directions, so the component may replace the
        /// caller's array; the int result is returned separately from whatever it writes there.
        /// </summary>
        [DispId(1610809350)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int LocalizarOrgaoPorCodigo([In] enTipoOrgao iTpOrgao, [In] [Out] ref Array sElem, [In] int lCodOrgao);

        /// <summary>
        /// sUF has a C# default value, so callers may omit it; that default is compiled into each
        /// call site rather than applied by the component.
        /// </summary>
        [DispId(1610809351)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int LocalizarOrgaoPorNomeUF([In] enTipoOrgao iTpOrgao, [In] [Out] ref Array sElem,
            [In] [MarshalAs(UnmanagedType.BStr)] string sNomeOrgao, [In] [MarshalAs(UnmanagedType.BStr)] string sUF = "");

        /// <summary>
        /// The bool result comes alongside three in/out parameters that the component may
        /// overwrite, so callers must pass assignable variables; both strings travel as BSTR in
        /// each direction.
        /// </summary>
        [DispId(1610809355)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool BuscaDadosOrgao([In] enTipoOrgao iTpOrgao, [In] int lCodOrgao,
            [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string sNomeOrgao, [In] [Out] ref int lCEPMunic,
            [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string sUF);

        /// <summary>
        /// bMostraCod is optional with a default of false yet passed by ref; when a caller omits
        /// it, the compiler supplies a temporary, so any value the component writes back is not
        /// seen by the caller.
        /// </summary>
        [DispId(1610809359)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string BuscaAbrevReferencia([In] short pCod, [In] [Out] [Optional] [DefaultParameterValue(false)] ref bool bMostraCod);

        [DispId(1610809360)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string BuscaDescrReferencia([In] short pCod, [In] [Out] [Optional] [DefaultParameterValue(false)] ref bool bMostraCod);

        [DispId(1610809361)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string BuscaAbrevInfracao([In] short pNaoUsar, [In] [Out] [Optional] [DefaultParameterValue(false)] ref bool bNaoUsar);

        [DispId(1610809362)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string BuscaArtigoInfracao([In] short pNaoUsar);

        /// <summary>
        /// sCodOat and iCodigo are both input only, marked [In], so the component cannot change the
        /// caller's values.
        /// </summary>
        [DispId(1610809363)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string BuscaDescrEquipamento([In] [MarshalAs(UnmanagedType.BStr)] string sCodOat, [In] short iCodigo);

        [DispId(1610809364)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string BuscaDescrMotivo([In] short pCod);

        [DispId(1610809365)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string BuscaNomeJari([In] int pCod);

        [DispId(1610809366)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string BuscaUnidade([In] int pCod);

        /// <summary>
        /// Same shape as BuscaAbrevInfracao, but the code is a 32-bit int instead of a 16-bit
        /// short, so a code such as 40000, which exceeds the short maximum of 32767, can be passed.
        /// </summary>
        [DispId(1610809370)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string BuscaAbrevInfracao2([In] int pCod, [In] [Out] [Optional] [DefaultParameterValue(false)] ref bool bMostraCod);

        [DispId(1610809371)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string BuscaArtigoInfracao2([In] int pCod);
    }
}
