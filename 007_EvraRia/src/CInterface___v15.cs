/*
 * Declares the managed view of a COM interface so .NET code can call into an existing COM
 * component; no member has a body, and the runtime forwards each call through its COM wrapper. The
 * members fall into a few groups. Factory calls return other interface types. Window-loading calls
 * take a child-window flag. Selection calls return a bool and write their results back through ref
 * parameters. Read/write bool properties hold settings. Strings cross as BSTR, `object` parameters
 * marked Struct cross as VARIANT, and objects marked IDispatch cross as automation pointers.
 */
namespace EvraRia
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// The Guid is the interface identifier the COM component must report, so changing it stops the
    /// cast from succeeding. TypeLibType 0x10 is the hidden flag of TypeLibTypeFlags. With no
    /// InterfaceType attribute, the interface is treated as dual, reachable through both the vtable
    /// and IDispatch.
    /// </summary>
    [ComImport, Guid("C8A95CBA-3A63-48AD-891E-481DE5E83650"), TypeLibType((short) 0x10)]
    public interface CInterface___v15
    {
        /// <summary>
        /// For a ComImport interface, declaration order fixes each member's vtable slot. Inserting,
        /// removing or reordering members shifts every later slot and makes early-bound calls land
        /// on the wrong function. Both IDispatch parameters are [In, Out] ref, so the callee may
        /// hand back different objects.
        /// </summary>
        [DispId(0x60030001), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void InicializaInfo([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oGDDtrataBDapp, [In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oFormMDIapp);
        /// <summary>
        /// Each Create method returns a COM interface pointer that the runtime wraps as the named
        /// managed interface type, so the caller can use the result without a cast.
        /// </summary>
        [DispId(0x60030002), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)][return: MarshalAs(UnmanagedType.Interface)]
        CPEndereco CreateCPEndereco();
        [DispId(0x60030003), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)][return: MarshalAs(UnmanagedType.Interface)]
        CPFisJur CreateCPFisJur();
        [DispId(0x60030004), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)][return: MarshalAs(UnmanagedType.Interface)]
        CPMarca CreateCPMarca();
        [DispId(0x60030005), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)][return: MarshalAs(UnmanagedType.Interface)]
        CRelatorios CreateCRelatorios();
        /// <summary>
        /// Get-only property. The DispId is repeated on the accessor so that late-bound lookups by
        /// id and vtable calls reach the same member.
        /// </summary>
        [DispId(0x68030000)]
        ObveTra.GDDtrataBD pTrataBD { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x68030000)][return: MarshalAs(UnmanagedType.Interface)] get; }
        /// <summary>
        /// Because both vValor and the return are marshaled as VARIANT, any automation type fits.
        /// For example, a number can be passed with one mode and nothing meaningful with another.
        /// The enum mode crosses as its integer value.
        /// </summary>
        [DispId(0x60030007), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)][return: MarshalAs(UnmanagedType.Struct)]
        object ProgressBar([In] ModoProgressBar vModo, [In, MarshalAs(UnmanagedType.Struct)] object vValor);
        /// <summary>
        /// The bool return uses the default COM marshaling for bool, which is VARIANT_BOOL.
        /// </summary>
        [DispId(0x60030008), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool ProgressBarCancelado();
        /// <summary>
        /// Optional together with DefaultParameterValue(false) lets callers omit bPodeDepurar, in
        /// which case false is sent.
        /// </summary>
        [DispId(0x60030009), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void CarregaRegistroAutomodulos([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oCAutoMod, [In, Optional, DefaultParameterValue(false)] bool bPodeDepurar);
        /// <summary>
        /// The return is a VARIANT, so the caller must inspect its runtime type before use. The ref
        /// argument may be replaced by the callee.
        /// </summary>
        [DispId(0x6003000a), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)][return: MarshalAs(UnmanagedType.Struct)]
        object CarregaManutencaoMDB([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object objNothing);
        /// <summary>
        /// The first bool here and on the similar Carrega calls below is the same kind of flag,
        /// passed by value and not written back.
        /// </summary>
        [DispId(0x6003000b), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void CarregaJanelaAtualizacaoTabelas([In] bool bJanelaMDIchild, [In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oAutoModulos);
        [DispId(0x6003000c), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void CarregaConsultaTabelaDominios([In] bool bJanelaMDIchild, [In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oAutoModulos);
        /// <summary>
        /// sVersaoApp is in-only, so the callee's changes to it never reach the caller.
        /// bForcaAbertura follows it as a by-value flag.
        /// </summary>
        [DispId(0x6003000d), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void CarregaJanelaAlteracoesSistema([In] bool bJanelaMDIchild, [In, MarshalAs(UnmanagedType.BStr)] string sVersaoApp, [In] bool bForcaAbertura);
        [DispId(0x6003000e), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void CarregaJanelaTabelaMunicipiosCEP([In] bool bJanelaMDIchild);
        [DispId(0x6003000f), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void CarregaJanelaTabelaMunicipiosRENAVAM([In] bool bJanelaMDIchild);
        [DispId(0x60030010), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void CarregaJanelaTabelaPaises([In] bool bJanelaMDIchild);
        [DispId(0x60030011), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void CarregaJanelaTabelaLogradouros([In] bool bJanelaMDIchild);
        [DispId(0x60030012), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void CarregaJanelaTabelaMarcasVeiculo([In] bool bJanelaMDIchild);
        /// <summary>
        /// oActBar is passed by ref as IDispatch, so the reference the caller holds may be swapped
        /// for another object on return.
        /// </summary>
        [DispId(0x60030013), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void InicializaMenuObjetosNaAPP([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oActBar);
        /// <summary>
        /// Every parameter is an optional [In, Out] ref, so values supplied by the caller can serve
        /// as input, and after the call each one may hold a value written back by the component.
        /// The bool return is the only success signal visible in this contract.
        /// </summary>
        [DispId(0x60030014), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool SelectionaLogradouro([In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sUF, [In, Out, Optional] ref int iCodMunic, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sNomeMunic, [In, Out, Optional] ref int iCodLograd, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sNomeLograd, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sCEP, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sTipoLograd, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sBairro, [In, Out, Optional] ref int iCodCorreio);
        /// <summary>
        /// sUF defaults to an empty string when omitted, while the other three optional refs carry
        /// no declared default.
        /// </summary>
        [DispId(0x60030015), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool SelecionaMunicipio([In, Out, Optional] ref int iCodMunic, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sDescrMunic, [In, Out, Optional] ref int iCodRENAVAM, [In, Out, Optional, MarshalAs(UnmanagedType.BStr), DefaultParameterValue("")] ref string sUF);
        [DispId(0x60030016), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool SelecionaMunicipioRENAVAM([In, Out, Optional] ref int iCodRENAVAM, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sDescrMunic, [In, Out, Optional, MarshalAs(UnmanagedType.BStr), DefaultParameterValue("")] ref string sUF);
        /// <summary>
        /// Follows the same pattern as the other selection calls: ref code and description in and
        /// out, plus one extra string.
        /// </summary>
        [DispId(0x60030017), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool SelecionaPais([In, Out, Optional] ref int iCodPais, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sDescrPais, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sCodRENACH);
        /// <summary>
        /// Returned as IDispatch, so the managed type is `object` and its members can only be
        /// reached late-bound, for example through `dynamic`.
        /// </summary>
        [DispId(0x68030018)]
        object pMDI { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x68030018)][return: MarshalAs(UnmanagedType.IDispatch)] get; }
        /// <summary>
        /// oParent and oPRListPriForm carry IDispatchConstant, which marks their omitted default as
        /// an IDispatch constant. The two bools default to false.
        /// </summary>
        [DispId(0x6003001c), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void ShowForm([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oForm, [In, Optional, DefaultParameterValue(false)] bool bMODAL, [In, Out, Optional, MarshalAs(UnmanagedType.IDispatch), IDispatchConstant] ref object oParent, [In, Optional, DefaultParameterValue(false)] bool bDepurando, [In, Out, Optional, MarshalAs(UnmanagedType.IDispatch), IDispatchConstant] ref object oPRListPriForm);
        /// <summary>
        /// Returns a VARIANT, so the caller must check its runtime type before use.
        /// </summary>
        [DispId(0x60030021), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)][return: MarshalAs(UnmanagedType.Struct)]
        object FinalizaClasse();
        /// <summary>
        /// One DispId serves both accessors; IDispatch tells get from set by the invoke kind, not
        /// by a separate id.
        /// </summary>
        [DispId(0x6803001d)]
        bool DepurarandoJanelas { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6803001d)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6803001d)][param: In] set; }
        [DispId(0x60030022), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void FecharJanelas();
        [DispId(0x68030024)]
        CRelatorios pRelatorios { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x68030024)][return: MarshalAs(UnmanagedType.Interface)] get; }
        [DispId(0x68030023)]
        object pMenu { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x68030023)][return: MarshalAs(UnmanagedType.IDispatch)] get; }
        [DispId(0x60030026), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)][return: MarshalAs(UnmanagedType.Interface)]
        CPVeiculo CreateCPVeiculo();
        [DispId(0x68030027)]
        bool ForcarShowInfoMousePRList { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x68030027)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x68030027)][param: In] set; }
        [DispId(0x68030028)]
        bool UsarTipoEMailCRDprProtocolo { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x68030028)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x68030028)][param: In] set; }
        /// <summary>
        /// IDQtdItens defaults to "PRCombo", as it does on the three other Combo history calls.
        /// Omitting it everywhere therefore makes all four calls use the same key.
        /// </summary>
        [DispId(0x60030030), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void ComboAtualizaHistorico([In, MarshalAs(UnmanagedType.BStr)] string sChaveHISTORICO, [In, MarshalAs(UnmanagedType.BStr)] string sItemHistorico, [In, Optional, DefaultParameterValue("PRCombo"), MarshalAs(UnmanagedType.BStr)] string IDQtdItens);
        /// <summary>
        /// System.Array is marshaled as a SAFEARRAY. Being [In, Out] ref, the callee may replace
        /// the whole array, so its length after the call can differ from the one passed in.
        /// </summary>
        [DispId(0x60030031), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void ComboCarregaHistorico([In, MarshalAs(UnmanagedType.BStr)] string sCHAVEdoHistorico, [In, Out] ref Array sListaHistorico, [In, Optional, DefaultParameterValue("PRCombo"), MarshalAs(UnmanagedType.BStr)] string IDQtdItens);
        /// <summary>
        /// Takes the same nine optional ref parameters as SelectionaLogradouro plus a trailing
        /// bPreConsulta that defaults to false. Its own DispId and vtable slot let both methods
        /// coexist.
        /// </summary>
        [DispId(0x60030035), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool SelectionaLogradouro2([In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sUF, [In, Out, Optional] ref int iCodMunic, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sNomeMunic, [In, Out, Optional] ref int iCodLograd, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sNomeLograd, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sCEP, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sTipoLograd, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sBairro, [In, Out, Optional] ref int iCodCorreio, [In, Optional, DefaultParameterValue(false)] bool bPreConsulta);
        /// <summary>
        /// The count is a 16-bit short, so it cannot exceed 32767.
        /// </summary>
        [DispId(0x6003003d), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        short ComboLeQtdItensHistorico([In, Optional, DefaultParameterValue("PRCombo"), MarshalAs(UnmanagedType.BStr)] string IDQtdItens);
        /// <summary>
        /// iQtd is also a short, and IDQtdItens defaults to "PRCombo" here as well.
        /// </summary>
        [DispId(0x6003003e), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void ComboSetaQtdItensHistorico([In] short iQtd, [In, Optional, DefaultParameterValue("PRCombo"), MarshalAs(UnmanagedType.BStr)] string IDQtdItens);
        [DispId(0x60030046), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void CarregaJanelaOrgaosPoliciaCivil([In] bool bJanelaMDIchild);
        [DispId(0x60030048), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)][return: MarshalAs(UnmanagedType.Interface)]
        CPAuto CreateCPAuto();
        [DispId(0x60030049), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)][return: MarshalAs(UnmanagedType.Interface)]
        CPCondutor CreateCPCondutor();
        [DispId(0x6803004b)]
        bool ForcarBotoesItensMenu { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6803004b)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6803004b)][param: In] set; }
        [DispId(0x6803004a)]
        bool NaoAutoOcultarPainelCriterios { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6803004a)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6803004a)][param: In] set; }
        /// <summary>
        /// enTpDoc crosses as its integer value and sDoc as an in-only BSTR. Only oControle can be
        /// changed by the callee.
        /// </summary>
        [DispId(0x6003004e), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void CarregaEspelhoAR([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oControle, [In] enTipoDocECT enTpDoc, [In, MarshalAs(UnmanagedType.BStr)] string sDoc);
        /// <summary>
        /// sCliente is in-only, while sSetor and sDescricao are optional refs that can return the
        /// chosen values alongside the bool result.
        /// </summary>
        [DispId(0x60030053), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool SelecionaSetor([In, MarshalAs(UnmanagedType.BStr)] string sCliente, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sSetor, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sDescricao);
        /// <summary>
        /// iShowLstMsg is a 16-bit short passed by value, and the bool return is the only result.
        /// </summary>
        [DispId(0x60030056), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool CarregaListaMensagensLogon([In] short iShowLstMsg);
        [DispId(0x60030059), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void CarregaListaMensagensRecebidas();
        /// <summary>
        /// The minimum width and height are VARIANTs, so any automation numeric type can be passed.
        /// The form is passed by ref as IDispatch.
        /// </summary>
        [DispId(0x60030062), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void LimitaResize([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oForm, [In, MarshalAs(UnmanagedType.Struct)] object vLarguraMinima, [In, MarshalAs(UnmanagedType.Struct)] object vAlturaMinima);
        /// <summary>
        /// Last declared member. New members have to be added after it so that existing vtable
        /// slots keep their positions.
        /// </summary>
        [DispId(0x68030063)]
        bool MostrarTransacoes { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x68030063)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x68030063)][param: In] set; }
    }
}
