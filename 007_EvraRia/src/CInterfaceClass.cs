/*
 * Declares a managed wrapper for a COM class so that .NET code can create it and call its methods.
 * No member has a body. Each one is extern with InternalCall, so the runtime sends every call to
 * the underlying COM object and marshals the arguments as the attributes say. Object arguments
 * cross as IDispatch pointers, strings as BSTRs and object-typed values as VARIANTs. The ref
 * parameters let the COM side write values back into the caller's variables, and the Create
 * methods return further COM interfaces rather than managed objects.
 */
namespace EvraRia
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// ComImport with this Guid makes `new CInterfaceClass()` create the COM object registered
    /// under that class id rather than a managed instance. TypeLibType 2 is the FCanCreate flag.
    /// ClassInterface 0 is ClassInterfaceType.None, so no class interface is generated and callers
    /// go through the two implemented interfaces. Changing the Guid would make construction fail or
    /// bind to a different COM class.
    /// </summary>
    [Guid("4FD2139F-3472-11D7-ADFC-0040A70482AC"), ComImport, TypeLibType((short) 2), ClassInterface((short) 0)]
    public class CInterfaceClass : _CInterface, CInterface
    {
        /// <summary>
        /// Each DispId must match the dispatch id of the same member in the COM type library; a
        /// wrong value would invoke a different member or fail when called through IDispatch. Both
        /// arguments are in/out IDispatch references, so the COM side may replace the objects the
        /// caller passed.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030001)]
        public virtual extern void InicializaInfo([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oGDDtrataBDapp, [In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oFormMDIapp);
        /// <summary>
        /// Marshaling the return as UnmanagedType.Interface gives the caller a runtime-callable
        /// wrapper over a COM interface pointer; CreateCPFisJur, CreateCPMarca, CreateCPVeiculo and
        /// the other Create methods return the same way.
        /// </summary>
        [DispId(0x60030002), MethodImpl(MethodImplOptions.InternalCall)][return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern CPEndereco CreateCPEndereco();
        [DispId(0x60030003), MethodImpl(MethodImplOptions.InternalCall)][return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern CPFisJur CreateCPFisJur();
        [DispId(0x60030004), MethodImpl(MethodImplOptions.InternalCall)][return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern CPMarca CreateCPMarca();
        [DispId(0x60030005), MethodImpl(MethodImplOptions.InternalCall)][return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern CRelatorios CreateCRelatorios();
        /// <summary>
        /// vValor is sent as a VARIANT, so any value that maps to a VARIANT type can be passed, and
        /// the result also comes back as a VARIANT boxed into object.
        /// </summary>
        [DispId(0x60030007), MethodImpl(MethodImplOptions.InternalCall)][return: MarshalAs(UnmanagedType.Struct)]
        public virtual extern object ProgressBar([In] ModoProgressBar vModo, [In, MarshalAs(UnmanagedType.Struct)] object vValor);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030008)]
        public virtual extern bool ProgressBarCancelado();
        /// <summary>
        /// bPodeDepurar defaults to false. The C# compiler writes that default into each call site
        /// that omits it, so changing it only reaches callers once they are recompiled.
        /// </summary>
        [DispId(0x60030009), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void CarregaRegistroAutomodulos([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oCAutoMod, [In] bool bPodeDepurar = false);
        /// <summary>
        /// objNothing is passed by reference as an IDispatch pointer, so whatever the COM side
        /// stores in it is copied back into the caller's variable after the call.
        /// </summary>
        [DispId(0x6003000a), MethodImpl(MethodImplOptions.InternalCall)][return: MarshalAs(UnmanagedType.Struct)]
        public virtual extern object CarregaManutencaoMDB([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object objNothing);
        /// <summary>
        /// bJanelaMDIchild is passed by value, while oAutoModulos is in/out and may be replaced by
        /// the COM side; CarregaConsultaTabelaDominios follows the same pattern.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003000b)]
        public virtual extern void CarregaJanelaAtualizacaoTabelas([In] bool bJanelaMDIchild, [In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oAutoModulos);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003000c)]
        public virtual extern void CarregaConsultaTabelaDominios([In] bool bJanelaMDIchild, [In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oAutoModulos);
        /// <summary>
        /// sVersaoApp is an [In] BSTR only, so any change the COM side makes to the string is not
        /// seen by the caller.
        /// </summary>
        [DispId(0x6003000d), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void CarregaJanelaAlteracoesSistema([In] bool bJanelaMDIchild, [In, MarshalAs(UnmanagedType.BStr)] string sVersaoApp, [In] bool bForcaAbertura);
        [DispId(0x6003000e), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void CarregaJanelaTabelaMunicipiosCEP([In] bool bJanelaMDIchild);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003000f)]
        public virtual extern void CarregaJanelaTabelaMunicipiosRENAVAM([In] bool bJanelaMDIchild);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030010)]
        public virtual extern void CarregaJanelaTabelaPaises([In] bool bJanelaMDIchild);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030011)]
        public virtual extern void CarregaJanelaTabelaLogradouros([In] bool bJanelaMDIchild);
        [DispId(0x60030012), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void CarregaJanelaTabelaMarcasVeiculo([In] bool bJanelaMDIchild);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030013)]
        public virtual extern void InicializaMenuObjetosNaAPP([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oActBar);
        /// <summary>
        /// All nine parameters are optional and passed by reference, so the COM method can read the
        /// values passed in and write new ones back into the same variables; the bool result
        /// crosses as a COM boolean.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030014)]
        public virtual extern bool SelectionaLogradouro([In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sUF, [In, Out, Optional] ref int iCodMunic, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sNomeMunic, [In, Out, Optional] ref int iCodLograd, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sNomeLograd, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sCEP, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sTipoLograd, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sBairro, [In, Out, Optional] ref int iCodCorreio);
        /// <summary>
        /// sUF is the only parameter here with a stated DefaultParameterValue, so callers that
        /// leave it out send an empty BSTR; the other optional parameters carry no declared
        /// default.
        /// </summary>
        [DispId(0x60030015), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool SelecionaMunicipio([In, Out, Optional] ref int iCodMunic, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sDescrMunic, [In, Out, Optional] ref int iCodRENAVAM, [Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr), In, Out] ref string sUF);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030016)]
        public virtual extern bool SelecionaMunicipioRENAVAM([In, Out, Optional] ref int iCodRENAVAM, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sDescrMunic, [Optional, DefaultParameterValue(""), In, Out, MarshalAs(UnmanagedType.BStr)] ref string sUF);
        [DispId(0x60030017), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool SelecionaPais([In, Out, Optional] ref int iCodPais, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sDescrPais, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sCodRENACH);
        /// <summary>
        /// bMODAL and bDepurando default to false. oParent and oPRListPriForm carry
        /// IDispatchConstant, which marks their default as an IDispatch constant for callers that
        /// omit them.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003001c)]
        public virtual extern void ShowForm([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oForm, [In, Optional, DefaultParameterValue(false)] bool bMODAL, [Optional, In, Out, MarshalAs(UnmanagedType.IDispatch), IDispatchConstant] ref object oParent, [In, Optional, DefaultParameterValue(false)] bool bDepurando, [Optional, In, Out, MarshalAs(UnmanagedType.IDispatch), IDispatchConstant] ref object oPRListPriForm);
        /// <summary>
        /// The result is a VARIANT boxed into object, so callers must check its runtime type before
        /// using it.
        /// </summary>
        [DispId(0x60030021), MethodImpl(MethodImplOptions.InternalCall)][return: MarshalAs(UnmanagedType.Struct)]
        public virtual extern object FinalizaClasse();
        [DispId(0x60030022), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void FecharJanelas();
        [DispId(0x60030026), MethodImpl(MethodImplOptions.InternalCall)][return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern CPVeiculo CreateCPVeiculo();
        /// <summary>
        /// IDQtdItens defaults to "PRCombo" here and in the other three Combo methods, so calls
        /// that omit it all pass the same identifier.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030030)]
        public virtual extern void ComboAtualizaHistorico([In, MarshalAs(UnmanagedType.BStr)] string sChaveHISTORICO, [In, MarshalAs(UnmanagedType.BStr)] string sItemHistorico, [In, MarshalAs(UnmanagedType.BStr)] string IDQtdItens = "PRCombo");
        /// <summary>
        /// sListaHistorico is a ref System.Array, marshaled as a SAFEARRAY, so the COM side can
        /// fill or replace the array the caller gets back.
        /// </summary>
        [DispId(0x60030031), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void ComboCarregaHistorico([In, MarshalAs(UnmanagedType.BStr)] string sCHAVEdoHistorico, [In, Out] ref Array sListaHistorico, [In, MarshalAs(UnmanagedType.BStr)] string IDQtdItens = "PRCombo");
        /// <summary>
        /// Takes the same parameters as SelectionaLogradouro plus bPreConsulta, which defaults to
        /// false; its own DispId makes it a separate COM member rather than an overload.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030035)]
        public virtual extern bool SelectionaLogradouro2([In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sUF, [Optional, In, Out] ref int iCodMunic, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string sNomeMunic, [Optional, In, Out] ref int iCodLograd, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sNomeLograd, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string sCEP, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sTipoLograd, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string sBairro, [Optional, In, Out] ref int iCodCorreio, [In] bool bPreConsulta = false);
        /// <summary>
        /// The short return and the short iQtd of ComboSetaQtdItensHistorico are 16-bit values, so
        /// quantities outside -32768 to 32767 cannot be carried.
        /// </summary>
        [DispId(0x6003003d), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern short ComboLeQtdItensHistorico([In, MarshalAs(UnmanagedType.BStr)] string IDQtdItens = "PRCombo");
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003003e)]
        public virtual extern void ComboSetaQtdItensHistorico([In] short iQtd, [In, MarshalAs(UnmanagedType.BStr)] string IDQtdItens = "PRCombo");
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030046)]
        public virtual extern void CarregaJanelaOrgaosPoliciaCivil([In] bool bJanelaMDIchild);
        [DispId(0x60030048), MethodImpl(MethodImplOptions.InternalCall)][return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern CPAuto CreateCPAuto();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030049)][return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern CPCondutor CreateCPCondutor();
        /// <summary>
        /// enTpDoc is marshaled as the underlying integer of the enum, so its members' numeric
        /// values must match what the COM side expects.
        /// </summary>
        [DispId(0x6003004e), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void CarregaEspelhoAR([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oControle, [In] enTipoDocECT enTpDoc, [In, MarshalAs(UnmanagedType.BStr)] string sDoc);
        [DispId(0x60030053), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool SelecionaSetor([In, MarshalAs(UnmanagedType.BStr)] string sCliente, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sSetor, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sDescricao);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030056)]
        public virtual extern bool CarregaListaMensagensLogon([In] short iShowLstMsg);
        [DispId(0x60030059), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void CarregaListaMensagensRecebidas();
        /// <summary>
        /// vLarguraMinima and vAlturaMinima travel as [In] VARIANTs and are not written back, while
        /// oForm is in/out and may be replaced by the COM side.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030062)]
        public virtual extern void LimitaResize([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oForm, [In, MarshalAs(UnmanagedType.Struct)] object vLarguraMinima, [In, MarshalAs(UnmanagedType.Struct)] object vAlturaMinima);
    }
}
