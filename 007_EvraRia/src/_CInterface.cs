/*
 * Declares a COM interface through which managed code calls an unmanaged automation component. No
 * member has a managed body; the runtime forwards each call and marshals strings as BSTR, objects
 * as IDispatch, and object-typed values as VARIANT. The Create members return further interop
 * interfaces, and callers then call members on those. Parameters marked In and Out marshal in both
 * directions, so a ref argument can come back holding a value set by the component.
 */
using System;
using System.Diagnostics.CodeAnalysis;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace EvraRia
{
    /// <summary>
    /// There is no InterfaceType attribute, so the interface is treated as dual and early-bound
    /// calls use vtable slots in declaration order. Adding, removing or reordering members shifts
    /// every later slot. The Guid and each DispId must match the registered type library.
    /// </summary>
    [ComImport]
    [TypeLibType((System.Int16)4304)]
    [Guid("5290B1BA-4095-45D7-9D91-6F415AA11DEB")]
    public interface _CInterface
    {
        /// <summary>
        /// Both host objects go by ref as IDispatch, so after the call the caller's variables hold
        /// whatever references the component left in them.
        /// </summary>
        [DispId(1610809345)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void InicializaInfo([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref Object oGDDtrataBDapp, [In, Out, MarshalAs(UnmanagedType.IDispatch)] ref Object oFormMDIapp);

        [DispId(1610809346)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        CPEndereco CreateCPEndereco();

        [DispId(1610809347)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        CPFisJur CreateCPFisJur();

        [DispId(1610809348)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        CPMarca CreateCPMarca();

        [DispId(1610809349)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        CRelatorios CreateCRelatorios();

        /// <summary>
        /// The argument and the result are VARIANTs typed as object, so vValor accepts any
        /// automation value. The caller must check the type of the returned object before using it.
        /// </summary>
        [DispId(1610809351)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object ProgressBar([In] ModoProgressBar vModo, [In, MarshalAs(UnmanagedType.Struct)] object vValor);

        /// <summary>
        /// Bool parameters and results in COM signatures use the default VARIANT_BOOL marshaling,
        /// where true is -1 on the native side.
        /// </summary>
        [DispId(1610809352)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool ProgressBarCancelado();

        /// <summary>
        /// The C# default for bPodeDepurar is compiled into each call site, so changing it affects
        /// only callers that are recompiled.
        /// </summary>
        [DispId(1610809353)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void CarregaRegistroAutomodulos([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref Object oCAutoMod, [In] bool bPodeDepurar = false);

        [DispId(1610809354)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object CarregaManutencaoMDB([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref Object objNothing);

        [DispId(1610809355)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void CarregaJanelaAtualizacaoTabelas([In] bool bJanelaMDIchild, [In, Out, MarshalAs(UnmanagedType.IDispatch)] ref Object oAutoModulos);

        [DispId(1610809356)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void CarregaConsultaTabelaDominios([In] bool bJanelaMDIchild, [In, Out, MarshalAs(UnmanagedType.IDispatch)] ref Object oAutoModulos);

        /// <summary>
        /// sVersaoApp goes in only; the runtime makes a native BSTR copy for the call and frees it
        /// afterwards.
        /// </summary>
        [DispId(1610809357)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void CarregaJanelaAlteracoesSistema([In] bool bJanelaMDIchild, [In, MarshalAs(UnmanagedType.BStr)] string sVersaoApp, [In] bool bForcaAbertura);

        [DispId(1610809358)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void CarregaJanelaTabelaMunicipiosCEP([In] bool bJanelaMDIchild);

        [DispId(1610809359)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void CarregaJanelaTabelaMunicipiosRENAVAM([In] bool bJanelaMDIchild);

        [DispId(1610809360)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void CarregaJanelaTabelaPaises([In] bool bJanelaMDIchild);

        [DispId(1610809361)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void CarregaJanelaTabelaLogradouros([In] bool bJanelaMDIchild);

        [DispId(1610809362)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void CarregaJanelaTabelaMarcasVeiculo([In] bool bJanelaMDIchild);

        [DispId(1610809363)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void InicializaMenuObjetosNaAPP([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref Object oActBar);

        /// <summary>
        /// Every parameter is Optional, In and Out, so a caller can seed values and read results
        /// back from the same variables. The bool return comes on top of those outputs.
        /// </summary>
        [DispId(1610809364)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool SelectionaLogradouro([In, Optional, Out, MarshalAs(UnmanagedType.BStr)] ref string sUF, [In, Optional, Out] ref int iCodMunic, [In, Optional, Out, MarshalAs(UnmanagedType.BStr)] ref string sNomeMunic, [In, Optional, Out] ref int iCodLograd, [In, Optional, Out, MarshalAs(UnmanagedType.BStr)] ref string sNomeLograd, [In, Optional, Out, MarshalAs(UnmanagedType.BStr)] ref string sCEP, [In, Optional, Out, MarshalAs(UnmanagedType.BStr)] ref string sTipoLograd, [In, Optional, Out, MarshalAs(UnmanagedType.BStr)] ref string sBairro, [In, Optional, Out] ref int iCodCorreio);

        /// <summary>
        /// Of these optional ref parameters, only sUF declares a default value.
        /// </summary>
        [DispId(1610809365)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool SelecionaMunicipio([In, Optional, Out] ref int iCodMunic, [In, Optional, Out, MarshalAs(UnmanagedType.BStr)] ref string sDescrMunic, [In, Optional, Out] ref int iCodRENAVAM, [In, Optional, Out, MarshalAs(UnmanagedType.BStr), DefaultParameterValue("")] ref string sUF);

        [DispId(1610809366)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool SelecionaMunicipioRENAVAM([In, Optional, Out] ref int iCodRENAVAM, [In, Optional, Out, MarshalAs(UnmanagedType.BStr)] ref string sDescrMunic, [In, Optional, Out, MarshalAs(UnmanagedType.BStr), DefaultParameterValue("")] ref string sUF);

        [DispId(1610809367)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool SelecionaPais([In, Optional, Out] ref int iCodPais, [In, Optional, Out, MarshalAs(UnmanagedType.BStr)] ref string sDescrPais, [In, Optional, Out, MarshalAs(UnmanagedType.BStr)] ref string sCodRENACH);

        /// <summary>
        /// Only oForm is required. bMODAL and bDepurando default to false, and oParent and
        /// oPRListPriForm are optional dispatch references marked IDispatchConstant, which makes
        /// their default a dispatch constant rather than a missing VARIANT.
        /// </summary>
        [DispId(1610809372)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ShowForm([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref Object oForm, [In, Optional, DefaultParameterValue(false)] bool bMODAL, [In, Out, Optional, MarshalAs(UnmanagedType.IDispatch), IDispatchConstant] ref Object oParent, [In, Optional, DefaultParameterValue(false)] bool bDepurando, [In, Out, Optional, MarshalAs(UnmanagedType.IDispatch), IDispatchConstant] ref Object oPRListPriForm);

        [DispId(1610809377)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object FinalizaClasse();

        [DispId(1610809378)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void FecharJanelas();

        /// <summary>
        /// The DispId jumps from the previous member's value. DispIds only identify members for
        /// late binding, while the early-bound slot still comes from position in this list.
        /// </summary>
        [DispId(1610809382)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        CPVeiculo CreateCPVeiculo();

        /// <summary>
        /// The Combo history members share IDQtdItens with the same compiled-in default "PRCombo",
        /// so calls that omit it all pass that identifier.
        /// </summary>
        [DispId(1610809392)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ComboAtualizaHistorico([In, MarshalAs(UnmanagedType.BStr)] string sChaveHISTORICO, [In, MarshalAs(UnmanagedType.BStr)] string sItemHistorico, [In, MarshalAs(UnmanagedType.BStr)] string IDQtdItens = "PRCombo");

        /// <summary>
        /// sListaHistorico marshals as a SAFEARRAY by reference. The component may hand back a
        /// different array, so read the variable again after the call.
        /// </summary>
        [DispId(1610809393)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ComboCarregaHistorico([In, MarshalAs(UnmanagedType.BStr)] string sCHAVEdoHistorico, [In, Out] ref Array sListaHistorico, [In, MarshalAs(UnmanagedType.BStr)] string IDQtdItens = "PRCombo");

        /// <summary>
        /// Same parameters as SelectionaLogradouro plus a trailing bPreConsulta that defaults to
        /// false, under its own DispId.
        /// </summary>
        [DispId(1610809397)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool SelectionaLogradouro2([In, Optional, Out, MarshalAs(UnmanagedType.BStr)] ref string sUF, [In, Optional, Out] ref int iCodMunic, [In, Optional, Out, MarshalAs(UnmanagedType.BStr)] ref string sNomeMunic, [In, Optional, Out] ref int iCodLograd, [In, Optional, Out, MarshalAs(UnmanagedType.BStr)] ref string sNomeLograd, [In, Optional, Out, MarshalAs(UnmanagedType.BStr)] ref string sCEP, [In, Optional, Out, MarshalAs(UnmanagedType.BStr)] ref string sTipoLograd, [In, Optional, Out, MarshalAs(UnmanagedType.BStr)] ref string sBairro, [In, Optional, Out] ref int iCodCorreio, [In] bool bPreConsulta = false);

        [DispId(1610809405)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        Int16 ComboLeQtdItensHistorico([In, MarshalAs(UnmanagedType.BStr)] string IDQtdItens = "PRCombo");

        [DispId(1610809406)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ComboSetaQtdItensHistorico([In] short iQtd, [In, MarshalAs(UnmanagedType.BStr)] string IDQtdItens = "PRCombo");

        [DispId(1610809414)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void CarregaJanelaOrgaosPoliciaCivil([In] bool bJanelaMDIchild);

        [DispId(1610809416)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        CPAuto CreateCPAuto();

        [DispId(1610809417)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        CPCondutor CreateCPCondutor();

        [DispId(1610809422)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void CarregaEspelhoAR([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref Object oControle, [In] enTipoDocECT enTpDoc, [In, MarshalAs(UnmanagedType.BStr)] string sDoc);

        [DispId(1610809427)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool SelecionaSetor([In, MarshalAs(UnmanagedType.BStr)] string sCliente, [In, Optional, Out, MarshalAs(UnmanagedType.BStr)] ref string sSetor, [In, Optional, Out, MarshalAs(UnmanagedType.BStr)] ref string sDescricao);

        [DispId(1610809430)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool CarregaListaMensagensLogon([In] Int16 iShowLstMsg);

        [DispId(1610809433)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void CarregaListaMensagensRecebidas();

        /// <summary>
        /// The minimum sizes are VARIANTs, so marshaling does not restrict them to numbers.
        /// </summary>
        [DispId(1610809442)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void LimitaResize([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref Object oForm, [In, MarshalAs(UnmanagedType.Struct)] object vLarguraMinima, [In, MarshalAs(UnmanagedType.Struct)] object vAlturaMinima);
    }
}
