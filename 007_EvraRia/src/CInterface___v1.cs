/*
 * Lets managed code drive a COM component through a runtime callable wrapper. The wrapper forwards
 * each member call to the component and converts the arguments into BSTRs, VARIANTs, VARIANT_BOOLs
 * and IDispatch or typed interface pointers. The members fall into groups: factory methods that
 * return further interface objects, window methods that take an MDI-child flag, and selection
 * methods that exchange values through by-reference arguments and return a bool. Other groups are
 * combo-history methods keyed by text and boolean get/set properties. No member has a managed
 * body, so every call crosses into the component.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace EvraRia
{
    /// <summary>
    /// ComImport without an InterfaceType attribute makes this a dual interface, so early-bound
    /// calls use vtable slots taken from declaration order, with two slots for a get/set property.
    /// Inserting, removing or reordering members shifts every later slot and sends calls to the
    /// wrong entry. The DispId values only matter for late-bound IDispatch calls, and the Guid must
    /// match the component's interface identifier.
    /// </summary>
    [ComImport()]
    [Guid("92904068-6371-11D7-AE16-0040A70482AC")]
    [TypeLibType((short)16)]
    public interface CInterface___v1
    {
        /// <summary>
        /// Both arguments are IDispatch pointers passed by reference in both directions, so the
        /// component may replace either object, and the caller's variables then hold whatever it
        /// stored.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809345)]
        void InicializaInfo([In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object oGDDtrataBDapp, [In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object oFormMDIapp);
        
        /// <summary>
        /// Returns a typed interface pointer that the runtime wraps, so the caller gets a
        /// CPEndereco it can call early-bound; the other Create methods follow the same pattern.
        /// </summary>
        [DispId(1610809346)]
        [MethodImpl(MethodImplOptions.InternalCall)]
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

        [DispId(1610809349)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        CRelatorios CreateCRelatorios();

        /// <summary>
        /// Read-only property whose getter takes one vtable slot and returns the component's
        /// GDDtrataBD interface as a typed wrapper.
        /// </summary>
        [DispId(1745027072)]
        ObveTra.GDDtrataBD pTrataBD { [return: MarshalAs(UnmanagedType.Interface)][MethodImpl(MethodImplOptions.InternalCall)] get; }
        /// <summary>
        /// vModo crosses as the enum's integer value, while vValor and the result cross as
        /// VARIANTs, so the result's managed type depends on what the component stores in it.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Struct)]
        [DispId(1610809351)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        object ProgressBar([In] ModoProgressBar vModo, [MarshalAs(UnmanagedType.Struct)][In] object vValor);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809352)]
        bool ProgressBarCancelado();

        /// <summary>
        /// bPodeDepurar is optional with a default of false, so a call that passes only oCAutoMod
        /// sends false.
        /// </summary>
        [DispId(1610809353)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void CarregaRegistroAutomodulos([In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object oCAutoMod, [Optional][In][DefaultParameterValue(false)] bool bPodeDepurar);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Struct)]
        [DispId(1610809354)]
        object CarregaManutencaoMDB([In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object objNothing);

        /// <summary>
        /// bJanelaMDIchild is a VARIANT_BOOL on the COM side; the runtime sends true as -1 and
        /// false as 0.
        /// </summary>
        [DispId(1610809355)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void CarregaJanelaAtualizacaoTabelas([In] bool bJanelaMDIchild, [In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object oAutoModulos);
        
        [DispId(1610809356)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void CarregaConsultaTabelaDominios([In] bool bJanelaMDIchild, [In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object oAutoModulos);
        
        /// <summary>
        /// sVersaoApp is passed in only, as a newly allocated BSTR, so the component cannot change
        /// the caller's string, unlike the ref strings of the selection methods.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809357)]
        void CarregaJanelaAlteracoesSistema([In] bool bJanelaMDIchild, [In][MarshalAs(UnmanagedType.BStr)] string sVersaoApp, [In] bool bForcaAbertura);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809358)]
        void CarregaJanelaTabelaMunicipiosCEP([In] bool bJanelaMDIchild);
        
        [DispId(1610809359)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void CarregaJanelaTabelaMunicipiosRENAVAM([In] bool bJanelaMDIchild);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809360)]
        void CarregaJanelaTabelaPaises([In] bool bJanelaMDIchild);
        
        [DispId(1610809361)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void CarregaJanelaTabelaLogradouros([In] bool bJanelaMDIchild);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809362)]
        void CarregaJanelaTabelaMarcasVeiculo([In] bool bJanelaMDIchild);

        [DispId(1610809363)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void InicializaMenuObjetosNaAPP([In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object oActBar);
        
        /// <summary>
        /// Every argument is optional and by reference in both directions: values the caller sets
        /// go to the component, and whatever it writes back replaces them on return. The bool
        /// result is the only status the signature carries.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809364)]
        bool SelectionaLogradouro([In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string sUF, [In][Out][Optional] ref int iCodMunic, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string sNomeMunic, [In][Out][Optional] ref int iCodLograd, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string sNomeLograd, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string sCEP, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string sTipoLograd, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string sBairro, [In][Out][Optional] ref int iCodCorreio);

        /// <summary>
        /// Only sUF declares a default value, an empty string; the integer and description
        /// arguments are marked Optional without one.
        /// </summary>
        [DispId(1610809365)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool SelecionaMunicipio([In][Out][Optional] ref int iCodMunic, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string sDescrMunic, [In][Out][Optional] ref int iCodRENAVAM, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)][DefaultParameterValue("")] ref string sUF);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809366)]
        bool SelecionaMunicipioRENAVAM([In][Out][Optional] ref int iCodRENAVAM, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string sDescrMunic, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)][DefaultParameterValue("")] ref string sUF);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809367)]
        bool SelecionaPais([In][Out][Optional] ref int iCodPais, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string sDescrPais, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string sCodRENACH);

        /// <summary>
        /// Returns a plain IDispatch as object, so its members can only be reached late-bound, for
        /// example through dynamic or reflection.
        /// </summary>
        [DispId(1745027096)]
        object pMDI { [return: MarshalAs(UnmanagedType.IDispatch)][MethodImpl(MethodImplOptions.InternalCall)] get; }
        
        
        /// <summary>
        /// oParent and oPRListPriForm are IDispatchConstant optionals, so when omitted they are
        /// sent as a null IDispatch; bMODAL and bDepurando default to false.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809372)]
        void ShowForm([In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object oForm, [Optional][In][DefaultParameterValue(false)] bool bMODAL, [Optional][In][Out][MarshalAs(UnmanagedType.IDispatch)][IDispatchConstant] ref object oParent, [Optional][In][DefaultParameterValue(false)] bool bDepurando, [Optional][In][Out][MarshalAs(UnmanagedType.IDispatch)][IDispatchConstant] ref object oPRListPriForm);

        /// <summary>
        /// Returns a VARIANT boxed as object, so its managed type depends on what the component
        /// puts in it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809377)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object FinalizaClasse();
        
        /// <summary>
        /// A read/write property takes two vtable slots, getter then setter, under one DispId.
        /// </summary>
        [DispId(1745027101)]
        bool DepurarandoJanelas { [MethodImpl(MethodImplOptions.InternalCall)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] set; }

        [DispId(1610809378)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void FecharJanelas();

        /// <summary>
        /// Typed CRelatorios getter; unlike CreateCRelatorios it is a property read with one slot
        /// and no arguments.
        /// </summary>
        [DispId(1745027108)]
        CRelatorios pRelatorios { [return: MarshalAs(UnmanagedType.Interface)][MethodImpl(MethodImplOptions.InternalCall)] get; }

        [DispId(1745027107)]
        object pMenu { [MethodImpl(MethodImplOptions.InternalCall)][return: MarshalAs(UnmanagedType.IDispatch)] get; }
        
        [DispId(1610809382)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        CPVeiculo CreateCPVeiculo();
        
        
        [DispId(1745027111)]
        bool ForcarShowInfoMousePRList { [MethodImpl(MethodImplOptions.InternalCall)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] set; }
        
        [DispId(1745027112)]
        bool UsarTipoEMailCRDprProtocolo { [MethodImpl(MethodImplOptions.InternalCall)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] set; }
        
        /// <summary>
        /// The four Combo history members all default IDQtdItens to the same text, so calls that
        /// omit it pass identical keys to the component.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809392)]
        void ComboAtualizaHistorico([In][MarshalAs(UnmanagedType.BStr)] string sChaveHISTORICO, [In][MarshalAs(UnmanagedType.BStr)] string sItemHistorico, [Optional][In][MarshalAs(UnmanagedType.BStr)][DefaultParameterValue("PRCombo")] string IDQtdItens);
        
        /// <summary>
        /// sListaHistorico is an Array passed by reference in both directions, so the component may
        /// replace the array object; read the variable after the call rather than keep the old
        /// reference.
        /// </summary>
        [DispId(1610809393)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ComboCarregaHistorico([In][MarshalAs(UnmanagedType.BStr)] string sCHAVEdoHistorico, [In][Out] ref Array sListaHistorico, [Optional][In][MarshalAs(UnmanagedType.BStr)][DefaultParameterValue("PRCombo")] string IDQtdItens);
        
        /// <summary>
        /// Takes the same arguments in the same order as SelectionaLogradouro plus a trailing
        /// bPreConsulta that defaults to false. The two methods occupy separate vtable slots and
        /// DispIds.
        /// </summary>
        [DispId(1610809397)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool SelectionaLogradouro2([In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string sUF, [In][Out][Optional] ref int iCodMunic, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string sNomeMunic, [In][Out][Optional] ref int iCodLograd, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string sNomeLograd, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string sCEP, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string sTipoLograd, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string sBairro, [In][Out][Optional] ref int iCodCorreio, [Optional][In][DefaultParameterValue(false)] bool bPreConsulta);

        /// <summary>
        /// The count crosses as a 16-bit short, so it lies between -32768 and 32767.
        /// </summary>
        [DispId(1610809405)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        short ComboLeQtdItensHistorico([Optional][In][MarshalAs(UnmanagedType.BStr)][DefaultParameterValue("PRCombo")] string IDQtdItens);
        
        /// <summary>
        /// iQtd is also a short, so a C# int must be cast and values above 32767 won't fit.
        /// </summary>
        [DispId(1610809406)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ComboSetaQtdItensHistorico([In] short iQtd, [Optional][In][MarshalAs(UnmanagedType.BStr)][DefaultParameterValue("PRCombo")] string IDQtdItens);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809414)]
        void CarregaJanelaOrgaosPoliciaCivil([In] bool bJanelaMDIchild);
        
        /// <summary>
        /// Another factory method; each Create call returns an interface wrapper over an object
        /// that comes from the component.
        /// </summary>
        [DispId(1610809416)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        CPAuto CreateCPAuto();
        
        [DispId(1610809417)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        CPCondutor CreateCPCondutor();
        
        
        [DispId(1745027147)]
        bool ForcarBotoesItensMenu { [MethodImpl(MethodImplOptions.InternalCall)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] set; }
        
        [DispId(1745027146)]
        bool NaoAutoOcultarPainelCriterios { [MethodImpl(MethodImplOptions.InternalCall)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] set; }
        
        /// <summary>
        /// enTpDoc crosses as the enum's integer value, and sDoc is a one-way BSTR.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809422)]
        void CarregaEspelhoAR([In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object oControle, [In] enTipoDocECT enTpDoc, [In][MarshalAs(UnmanagedType.BStr)] string sDoc);

        /// <summary>
        /// sCliente is input only, while sSetor and sDescricao are optional and by reference, so
        /// they carry values back to the caller.
        /// </summary>
        [DispId(1610809427)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool SelecionaSetor([In][MarshalAs(UnmanagedType.BStr)] string sCliente, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string sSetor, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string sDescricao);
        
        /// <summary>
        /// iShowLstMsg crosses as a 16-bit short, and the result is a VARIANT_BOOL converted to
        /// bool.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809430)]
        bool CarregaListaMensagensLogon([In] short iShowLstMsg);
        
        [DispId(1610809433)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void CarregaListaMensagensRecebidas();
        
        /// <summary>
        /// The minimum width and height are VARIANTs, so any type a VARIANT holds can be passed.
        /// oForm is by reference, so the component may swap it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809442)]
        void LimitaResize([In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object oForm, [In][MarshalAs(UnmanagedType.Struct)] object vLarguraMinima, [In][MarshalAs(UnmanagedType.Struct)] object vAlturaMinima);
        
        /// <summary>
        /// Uses the same two-slot get/set layout as the other boolean properties, and the value
        /// crosses as a VARIANT_BOOL.
        /// </summary>
        [DispId(1745027171)]
        bool MostrarTransacoes { [MethodImpl(MethodImplOptions.InternalCall)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] set; }

    }
}
