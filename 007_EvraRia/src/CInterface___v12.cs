/*
 * Declares a COM interface that managed code calls into a COM component through. The component
 * implements every member, and the runtime routes each call by vtable slot or DispId. Several
 * members hand out typed interfaces or IDispatch objects for the caller to use further. The many
 * ref IDispatch and VARIANT parameters allow objects and values to pass in both directions. The
 * interface itself imposes no order in which its members must be called.
 */
namespace EvraRia
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// ComImport with this Guid binds the interface to an existing COM IID rather than creating a
    /// new type. No InterfaceType is given, so the interface defaults to dual. Vtable slots
    /// therefore follow declaration order, and reordering, inserting or removing members would
    /// misroute early-bound calls. FHidden only hides the type from type library browsers.
    /// </summary>
    [Guid("C03BEF48-3AF1-43C2-BE1D-AF4850C6F075"), ComImport, TypeLibType(TypeLibTypeFlags.FHidden)]
    public interface CInterface___v12
    {
        /// <summary>
        /// Each method is marked InternalCall because the runtime, not managed code, supplies the
        /// body. The DispId must match the component's, or late-bound calls reach the wrong member.
        /// Both objects are passed by reference as IDispatch, so the caller's variables can hold
        /// different objects after the call returns.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030001)]
        void InicializaInfo([Out, In, MarshalAs(UnmanagedType.IDispatch)] ref object oGDDtrataBDapp, [Out, In, MarshalAs(UnmanagedType.IDispatch)] ref object oFormMDIapp);
        /// <summary>
        /// The interface return types arrive as runtime callable wrappers for the component's
        /// objects. Failing HRESULTs from these calls surface as COMExceptions rather than as null
        /// results.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030002)]
        [return: MarshalAs(UnmanagedType.Interface)]
        CPEndereco CreateCPEndereco();
        [return: MarshalAs(UnmanagedType.Interface)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030003)]
        CPFisJur CreateCPFisJur();
        [return: MarshalAs(UnmanagedType.Interface)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030004)]
        CPMarca CreateCPMarca();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030005)]
        [return: MarshalAs(UnmanagedType.Interface)]
        CRelatorios CreateCRelatorios();
        /// <summary>
        /// For a property, the DispId on the property and on its accessor must be the same value
        /// for the COM binding to line up.
        /// </summary>
        [DispId(0x68030000)]
        ObveTra.GDDtrataBD pTrataBD { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030000)] [return: MarshalAs(UnmanagedType.Interface)] get; }
        /// <summary>
        /// Both vValor and the return value are marshaled as VARIANTs. A boxed int, string or
        /// similar value can travel either way without a fixed type.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030007)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object ProgressBar([In] ModoProgressBar vModo, [In, MarshalAs(UnmanagedType.Struct)] object vValor);
        /// <summary>
        /// The bool is marshaled as a COM VARIANT_BOOL, which is the default for COM interfaces.
        /// Any nonzero value from the component reads as true.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030008)]
        bool ProgressBarCancelado();
        /// <summary>
        /// Because of DefaultParameterValue(false), bPodeDepurar is false when a caller leaves it
        /// out.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030009)]
        void CarregaRegistroAutomodulos([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oCAutoMod, [In, Optional, DefaultParameterValue(false)] bool bPodeDepurar);
        /// <summary>
        /// The return value is a VARIANT, so its runtime type depends on what the component places
        /// in it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003000A)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object CarregaManutencaoMDB([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object objNothing);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003000B)]
        void CarregaJanelaAtualizacaoTabelas([In] bool bJanelaMDIchild, [In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oAutoModulos);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003000C)]
        void CarregaConsultaTabelaDominios([In] bool bJanelaMDIchild, [In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oAutoModulos);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003000D)]
        void CarregaJanelaAlteracoesSistema([In] bool bJanelaMDIchild, [In, MarshalAs(UnmanagedType.BStr)] string sVersaoApp, [In] bool bForcaAbertura);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003000E)]
        void CarregaJanelaTabelaMunicipiosCEP([In] bool bJanelaMDIchild);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003000F)]
        void CarregaJanelaTabelaMunicipiosRENAVAM([In] bool bJanelaMDIchild);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030010)]
        void CarregaJanelaTabelaPaises([In] bool bJanelaMDIchild);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030011)]
        void CarregaJanelaTabelaLogradouros([In] bool bJanelaMDIchild);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030012)]
        void CarregaJanelaTabelaMarcasVeiculo([In] bool bJanelaMDIchild);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030013)]
        void InicializaMenuObjetosNaAPP([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oActBar);
        /// <summary>
        /// Every location parameter is optional and passed by reference. The component can read
        /// values the caller preset and write back the ones selected, with the bool result
        /// reporting the outcome.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030014)]
        bool SelectionaLogradouro([In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string sUF, [In, Out, Optional] ref int iCodMunic, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string sNomeMunic, [In, Out, Optional] ref int iCodLograd, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string sNomeLograd, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string sCEP, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string sTipoLograd, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string sBairro, [In, Out, Optional] ref int iCodCorreio);
        /// <summary>
        /// An omitted sUF is sent as an empty string because of DefaultParameterValue(""). The
        /// other optional parameters carry no default value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030015)]
        bool SelecionaMunicipio([In, Out, Optional] ref int iCodMunic, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string sDescrMunic, [In, Out, Optional] ref int iCodRENAVAM, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string sUF);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030016)]
        bool SelecionaMunicipioRENAVAM([In, Out, Optional] ref int iCodRENAVAM, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string sDescrMunic, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string sUF);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030017)]
        bool SelecionaPais([In, Out, Optional] ref int iCodPais, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string sDescrPais, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string sCodRENACH);
        /// <summary>
        /// This property is read-only and returns a late-bound IDispatch object, so its members are
        /// resolved by name at runtime.
        /// </summary>
        [DispId(0x68030018)]
        object pMDI { [return: MarshalAs(UnmanagedType.IDispatch)] [DispId(0x68030018), MethodImpl(MethodImplOptions.InternalCall)] get; }
        /// <summary>
        /// When oParent or oPRListPriForm is omitted, IDispatchConstant makes the default a null
        /// IDispatch, which C# sends as DispatchWrapper(null). Both bMODAL and bDepurando default
        /// to false.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003001C)]
        void ShowForm([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oForm, [In, Optional, DefaultParameterValue(false)] bool bMODAL, [In, Out, MarshalAs(UnmanagedType.IDispatch), Optional, IDispatchConstant] ref object oParent, [In, Optional, DefaultParameterValue(false)] bool bDepurando, [In, Out, MarshalAs(UnmanagedType.IDispatch), Optional, IDispatchConstant] ref object oPRListPriForm);
        /// <summary>
        /// The result comes back as a VARIANT, so callers have to check its type before using it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030021)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object FinalizaClasse();
        /// <summary>
        /// This is a read/write property. The [param: In] on the setter marks the assigned value as
        /// input only.
        /// </summary>
        [DispId(0x6803001D)]
        bool DepurarandoJanelas { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803001D)] get; [param: In] [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803001D)] set; }
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030022)]
        void FecharJanelas();
        [DispId(0x68030024)]
        CRelatorios pRelatorios { [DispId(0x68030024), MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.Interface)] get; }
        [DispId(0x68030023)]
        object pMenu { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030023)] [return: MarshalAs(UnmanagedType.IDispatch)] get; }
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030026)]
        [return: MarshalAs(UnmanagedType.Interface)]
        CPVeiculo CreateCPVeiculo();
        [DispId(0x68030027)]
        bool ForcarShowInfoMousePRList { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030027)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030027)] [param: In] set; }
        [DispId(0x68030028)]
        bool UsarTipoEMailCRDprProtocolo { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030028)] get; [param: In] [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030028)] set; }
        /// <summary>
        /// An omitted IDQtdItens is given the value "PRCombo" at the call site, so the same default
        /// is used by all four Combo history members.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030030)]
        void ComboAtualizaHistorico([In, MarshalAs(UnmanagedType.BStr)] string sChaveHISTORICO, [In, MarshalAs(UnmanagedType.BStr)] string sItemHistorico, [In, MarshalAs(UnmanagedType.BStr)] string IDQtdItens = "PRCombo");
        /// <summary>
        /// sListaHistorico is exchanged as a SAFEARRAY by reference. The component can return a
        /// different array, with a new length or bounds, in the caller's variable.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030031)]
        void ComboCarregaHistorico([In, MarshalAs(UnmanagedType.BStr)] string sCHAVEdoHistorico, [In, Out] ref Array sListaHistorico, [In, MarshalAs(UnmanagedType.BStr)] string IDQtdItens = "PRCombo");
        /// <summary>
        /// SelectionaLogradouro2 has the same in/out parameters as SelectionaLogradouro plus
        /// bPreConsulta, which defaults to false. It has its own DispId, so the two methods cannot
        /// be swapped when calling late-bound.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030035)]
        bool SelectionaLogradouro2([In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string sUF, [In, Out, Optional] ref int iCodMunic, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string sNomeMunic, [In, Out, Optional] ref int iCodLograd, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string sNomeLograd, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string sCEP, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string sTipoLograd, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string sBairro, [In, Out, Optional] ref int iCodCorreio, [In] bool bPreConsulta = false);
        /// <summary>
        /// The count is a 16-bit short, so it can only fall between -32768 and 32767.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003003D)]
        short ComboLeQtdItensHistorico([In, MarshalAs(UnmanagedType.BStr)] string IDQtdItens = "PRCombo");
        /// <summary>
        /// iQtd is also a short, so a larger int has to be narrowed explicitly before it is passed.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003003E)]
        void ComboSetaQtdItensHistorico([In] short iQtd, [In, MarshalAs(UnmanagedType.BStr)] string IDQtdItens = "PRCombo");
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030046)]
        void CarregaJanelaOrgaosPoliciaCivil([In] bool bJanelaMDIchild);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030048)]
        [return: MarshalAs(UnmanagedType.Interface)]
        CPAuto CreateCPAuto();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030049)]
        [return: MarshalAs(UnmanagedType.Interface)]
        CPCondutor CreateCPCondutor();
        [DispId(0x6803004B)]
        bool ForcarBotoesItensMenu { [DispId(0x6803004B), MethodImpl(MethodImplOptions.InternalCall)] get; [DispId(0x6803004B), MethodImpl(MethodImplOptions.InternalCall)] [param: In] set; }
        [DispId(0x6803004A)]
        bool NaoAutoOcultarPainelCriterios { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803004A)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803004A)] [param: In] set; }
        /// <summary>
        /// oControle is passed by reference as IDispatch, and enTpDoc is marshaled as its
        /// underlying integer value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003004E)]
        void CarregaEspelhoAR([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oControle, [In] enTipoDocECT enTpDoc, [In, MarshalAs(UnmanagedType.BStr)] string sDoc);
        /// <summary>
        /// sCliente is input only, while sSetor and sDescricao are optional in/out strings that the
        /// component may overwrite.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030053)]
        bool SelecionaSetor([In, MarshalAs(UnmanagedType.BStr)] string sCliente, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sSetor, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sDescricao);
        /// <summary>
        /// iShowLstMsg is a 16-bit short passed by value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030056)]
        bool CarregaListaMensagensLogon([In] short iShowLstMsg);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030059)]
        void CarregaListaMensagensRecebidas();
        /// <summary>
        /// The minimum width and height are VARIANTs, so numbers of any type can be passed in. The
        /// form is passed by reference and can be replaced.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030062)]
        void LimitaResize([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oForm, [In, MarshalAs(UnmanagedType.Struct)] object vLarguraMinima, [In, MarshalAs(UnmanagedType.Struct)] object vAlturaMinima);
        /// <summary>
        /// This read/write bool is marshaled as VARIANT_BOOL in both directions.
        /// </summary>
        [DispId(0x68030063)]
        bool MostrarTransacoes { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030063)] get; [param: In] [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030063)] set; }
    }
}
