/*
 * Declares a COM-imported dual interface through which managed code calls into an external
 * component. Each member is an InternalCall stub: the runtime forwards the call to the COM object
 * and marshals each argument by its attributes. The component receives host objects through
 * InicializaInfo and creates the CP and CRelatorios objects. It also opens lookup windows and runs
 * selection dialogs that write their results back into ref parameters. It drives a progress bar,
 * stores combo histories and exposes flag properties. Most object arguments cross as IDispatch or
 * VARIANT, and strings cross as BSTR.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
namespace EvraRia
{
    /// <summary>
    /// The Guid must equal the interface ID the component implements, or the cast to this interface
    /// fails. With no InterfaceType attribute the interface is treated as dual, so the order of
    /// members here must match the component's vtable. Reordering, removing or inserting a member
    /// shifts every later call onto the wrong slot.
    /// </summary>
    [Guid("32B68484-B7AC-439A-AADC-E8285D1793E1")]
    [TypeLibType(TypeLibTypeFlags.FHidden)]
    [ComImport]
    public interface CInterface___v5
    {
        /// <summary>
        /// Both arguments are ref IDispatch, so the component can replace either reference, and the
        /// caller's variables hold whatever it left there after the call returns.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809345)]
        void InicializaInfo([In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object oGDDtrataBDapp, [In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object oFormMDIapp);

        /// <summary>
        /// Each Create method returns a raw interface pointer, which the runtime wraps as the named
        /// managed interface; the wrapper keeps the underlying COM object alive until it is
        /// released.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809346)]
        [return: MarshalAs(UnmanagedType.Interface)]
        CPEndereco CreateCPEndereco();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809347)]
        [return: MarshalAs(UnmanagedType.Interface)]
        CPFisJur CreateCPFisJur();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809348)]
        [return: MarshalAs(UnmanagedType.Interface)]
        CPMarca CreateCPMarca();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809349)]
        [return: MarshalAs(UnmanagedType.Interface)]
        CRelatorios CreateCRelatorios();

        /// <summary>
        /// Only a getter is declared, so the property has no setter slot; the accessor repeats the
        /// property's DispId, and the two must stay equal.
        /// </summary>
        [DispId(1745027072)]
        ObveTra.GDDtrataBD pTrataBD
        {
            [DispId(1745027072)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }

        /// <summary>
        /// vValor and the return value are VARIANTs, so any boxed value can go in, and the caller
        /// must cast the result to the type the chosen vModo yields.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809351)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object ProgressBar([In] ModoProgressBar vModo, [In][MarshalAs(UnmanagedType.Struct)] object vValor);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809352)]
        bool ProgressBarCancelado();

        /// <summary>
        /// bPodeDepurar is optional with a default of false, so omitting it sends false; oCAutoMod
        /// is passed by reference and may be replaced.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809353)]
        void CarregaRegistroAutomodulos([In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object oCAutoMod, [Optional][DefaultParameterValue(false)][In] bool bPodeDepurar);

        /// <summary>
        /// The single ref IDispatch argument may be written back by the component, and the result
        /// arrives as an untyped VARIANT.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809354)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object CarregaManutencaoMDB([In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object objNothing);

        /// <summary>
        /// The bool is input only; the module object goes both ways as IDispatch, like the one
        /// taken by CarregaConsultaTabelaDominios below.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809355)]
        void CarregaJanelaAtualizacaoTabelas([In] bool bJanelaMDIchild, [In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object oAutoModulos);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809356)]
        void CarregaConsultaTabelaDominios([In] bool bJanelaMDIchild, [In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object oAutoModulos);

        /// <summary>
        /// sVersaoApp is converted from a managed string to a BSTR for the call and is not written
        /// back.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809357)]
        void CarregaJanelaAlteracoesSistema([In] bool bJanelaMDIchild, [In][MarshalAs(UnmanagedType.BStr)] string sVersaoApp, [In] bool bForcaAbertura);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809358)]
        void CarregaJanelaTabelaMunicipiosCEP([In] bool bJanelaMDIchild);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809359)]
        void CarregaJanelaTabelaMunicipiosRENAVAM([In] bool bJanelaMDIchild);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809360)]
        void CarregaJanelaTabelaPaises([In] bool bJanelaMDIchild);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809361)]
        void CarregaJanelaTabelaLogradouros([In] bool bJanelaMDIchild);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809362)]
        void CarregaJanelaTabelaMarcasVeiculo([In] bool bJanelaMDIchild);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809363)]
        void InicializaMenuObjetosNaAPP([In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object oActBar);

        /// <summary>
        /// All nine parameters are optional in/out refs: the values the caller supplies go to the
        /// dialog, and the selection comes back into the same variables. The bool return is the
        /// dialog's outcome.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809364)]
        bool SelectionaLogradouro([In][Optional][Out][MarshalAs(UnmanagedType.BStr)] ref string sUF, [In][Optional][Out] ref int iCodMunic, [In][Optional][Out][MarshalAs(UnmanagedType.BStr)] ref string sNomeMunic, [In][Optional][Out] ref int iCodLograd, [In][Optional][Out][MarshalAs(UnmanagedType.BStr)] ref string sNomeLograd, [In][Optional][Out][MarshalAs(UnmanagedType.BStr)] ref string sCEP, [In][Optional][Out][MarshalAs(UnmanagedType.BStr)] ref string sTipoLograd, [In][Optional][Out][MarshalAs(UnmanagedType.BStr)] ref string sBairro, [In][Out][Optional] ref int iCodCorreio);

        /// <summary>
        /// sUF defaults to an empty string, so a call that omits it sends "" rather than null.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809365)]
        bool SelecionaMunicipio([In][Optional][Out] ref int iCodMunic, [In][Optional][Out][MarshalAs(UnmanagedType.BStr)] ref string sDescrMunic, [In][Out][Optional] ref int iCodRENAVAM, [In][Out][Optional][DefaultParameterValue("")][MarshalAs(UnmanagedType.BStr)] ref string sUF);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809366)]
        bool SelecionaMunicipioRENAVAM([In][Optional][Out] ref int iCodRENAVAM, [In][Optional][Out][MarshalAs(UnmanagedType.BStr)] ref string sDescrMunic, [In][Out][Optional][DefaultParameterValue("")][MarshalAs(UnmanagedType.BStr)] ref string sUF);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809367)]
        bool SelecionaPais([In][Optional][Out] ref int iCodPais, [In][Optional][Out][MarshalAs(UnmanagedType.BStr)] ref string sDescrPais, [In][Optional][Out][MarshalAs(UnmanagedType.BStr)] ref string sCodRENACH);

        /// <summary>
        /// pMDI is late-bound IDispatch, so members on it resolve only at run time, unlike
        /// pTrataBD's typed interface.
        /// </summary>
        [DispId(1745027096)]
        object pMDI
        {
            [DispId(1745027096)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.IDispatch)]
            get;
        }

        /// <summary>
        /// bMODAL and bDepurando default to false; oParent and oPRListPriForm are optional
        /// IDispatch refs marked with IDispatchConstant, so omitting them passes the default
        /// dispatch value instead of a caller object.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809372)]
        void ShowForm([In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object oForm, [In][Optional][DefaultParameterValue(false)] bool bMODAL, [In][Out][Optional][MarshalAs(UnmanagedType.IDispatch)][IDispatchConstant] ref object oParent, [In][Optional][DefaultParameterValue(false)] bool bDepurando, [In][Out][Optional][MarshalAs(UnmanagedType.IDispatch)][IDispatchConstant] ref object oPRListPriForm);

        /// <summary>
        /// The result is a VARIANT whose content the interface does not fix; callers must check its
        /// runtime type.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809377)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object FinalizaClasse();

        /// <summary>
        /// Getter and setter share one DispId; the setter's value is input only.
        /// </summary>
        [DispId(1745027101)]
        bool DepurarandoJanelas
        {
            [DispId(1745027101)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [DispId(1745027101)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set;
        }

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809378)]
        void FecharJanelas();

        /// <summary>
        /// Unlike pMenu below, this returns a typed interface, so its members bind early.
        /// </summary>
        [DispId(1745027108)]
        CRelatorios pRelatorios
        {
            [DispId(1745027108)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }

        [DispId(1745027107)]
        object pMenu
        {
            [DispId(1745027107)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.IDispatch)]
            get;
        }

        /// <summary>
        /// Sits after several properties because its slot position follows declaration order, not
        /// grouping by kind.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809382)]
        [return: MarshalAs(UnmanagedType.Interface)]
        CPVeiculo CreateCPVeiculo();

        /// <summary>
        /// Read/write flag; like the other bool properties, both accessors share one DispId.
        /// </summary>
        [DispId(1745027111)]
        bool ForcarShowInfoMousePRList
        {
            [DispId(1745027111)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [DispId(1745027111)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set;
        }

        [DispId(1745027112)]
        bool UsarTipoEMailCRDprProtocolo
        {
            [DispId(1745027112)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [DispId(1745027112)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set;
        }

        /// <summary>
        /// IDQtdItens defaults to "PRCombo" here and in the other three Combo methods, so calls
        /// that omit it all act on the same item-count setting.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809392)]
        void ComboAtualizaHistorico([In][MarshalAs(UnmanagedType.BStr)] string sChaveHISTORICO, [In][MarshalAs(UnmanagedType.BStr)] string sItemHistorico, [Optional][DefaultParameterValue("PRCombo")][In][MarshalAs(UnmanagedType.BStr)] string IDQtdItens);

        /// <summary>
        /// sListaHistorico is a ref Array marshaled as a SAFEARRAY, so the component can hand back
        /// a new array of a different length in the caller's variable.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809393)]
        void ComboCarregaHistorico([In][MarshalAs(UnmanagedType.BStr)] string sCHAVEdoHistorico, [In][Out] ref Array sListaHistorico, [Optional][DefaultParameterValue("PRCombo")][In][MarshalAs(UnmanagedType.BStr)] string IDQtdItens);

        /// <summary>
        /// Takes the same nine in/out parameters as SelectionaLogradouro, plus bPreConsulta, which
        /// defaults to false, so a call that omits it passes false.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809397)]
        bool SelectionaLogradouro2([In][Optional][Out][MarshalAs(UnmanagedType.BStr)] ref string sUF, [In][Optional][Out] ref int iCodMunic, [In][Optional][Out][MarshalAs(UnmanagedType.BStr)] ref string sNomeMunic, [In][Optional][Out] ref int iCodLograd, [In][Optional][Out][MarshalAs(UnmanagedType.BStr)] ref string sNomeLograd, [In][Optional][Out][MarshalAs(UnmanagedType.BStr)] ref string sCEP, [In][Optional][Out][MarshalAs(UnmanagedType.BStr)] ref string sTipoLograd, [In][Optional][Out][MarshalAs(UnmanagedType.BStr)] ref string sBairro, [In][Out][Optional] ref int iCodCorreio, [Optional][DefaultParameterValue(false)][In] bool bPreConsulta);

        /// <summary>
        /// The count is a 16-bit short, so values are limited to -32768 through 32767.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809405)]
        short ComboLeQtdItensHistorico([Optional][DefaultParameterValue("PRCombo")][In][MarshalAs(UnmanagedType.BStr)] string IDQtdItens);

        /// <summary>
        /// iQtd is a short; an int must be narrowed before the call.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809406)]
        void ComboSetaQtdItensHistorico([In] short iQtd, [Optional][DefaultParameterValue("PRCombo")][In][MarshalAs(UnmanagedType.BStr)] string IDQtdItens);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809414)]
        void CarregaJanelaOrgaosPoliciaCivil([In] bool bJanelaMDIchild);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809416)]
        [return: MarshalAs(UnmanagedType.Interface)]
        CPAuto CreateCPAuto();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809417)]
        [return: MarshalAs(UnmanagedType.Interface)]
        CPCondutor CreateCPCondutor();

        [DispId(1745027147)]
        bool ForcarBotoesItensMenu
        {
            [DispId(1745027147)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [DispId(1745027147)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set;
        }

        [DispId(1745027146)]
        bool NaoAutoOcultarPainelCriterios
        {
            [DispId(1745027146)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [DispId(1745027146)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set;
        }

        /// <summary>
        /// The enum value is passed by value and sDoc as a BSTR; oControle can be replaced through
        /// its ref IDispatch.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809422)]
        void CarregaEspelhoAR([In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object oControle, [In] enTipoDocECT enTpDoc, [In][MarshalAs(UnmanagedType.BStr)] string sDoc);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809427)]
        bool SelecionaSetor([In][MarshalAs(UnmanagedType.BStr)] string sCliente, [In][Optional][Out][MarshalAs(UnmanagedType.BStr)] ref string sSetor, [In][Optional][Out][MarshalAs(UnmanagedType.BStr)] ref string sDescricao);

        /// <summary>
        /// iShowLstMsg is a 16-bit input; the bool result comes back from the component.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809430)]
        bool CarregaListaMensagensLogon([In] short iShowLstMsg);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809433)]
        void CarregaListaMensagensRecebidas();

        /// <summary>
        /// The minimum width and height go in as VARIANTs, so any boxed numeric type fits the
        /// signature. The form reference is a ref IDispatch that the component may replace.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809442)]
        void LimitaResize([In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object oForm, [In][MarshalAs(UnmanagedType.Struct)] object vLarguraMinima, [In][MarshalAs(UnmanagedType.Struct)] object vAlturaMinima);

        /// <summary>
        /// Last member in vtable order; any new member placed before it would shift its slot and
        /// those of the members above it.
        /// </summary>
        [DispId(1745027171)]
        bool MostrarTransacoes
        {
            [DispId(1745027171)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [DispId(1745027171)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set;
        }
    }
}
