/*
 * Declares a COM-imported interface that lets .NET code call methods and properties on an existing
 * COM object. The runtime builds the call stubs, so nothing is implemented here. Each member
 * carries a dispatch ID, and its marshalling attributes decide how arguments cross the boundary:
 * IDispatch references, BSTR strings, VARIANTs, SAFEARRAYs or typed interfaces. Many parameters
 * are by-ref [In, Out], so the callee can write results back into the caller's variables.
 */
namespace EvraRia
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// ComImport with this Guid binds the interface to the existing COM IID, and a cast of a COM
    /// object to it queries for that IID. No InterfaceType is given, so it defaults to dual.
    /// Declaration order therefore fixes vtable slots: reordering, inserting or removing members
    /// breaks calls through the vtable. FHidden only hides the type in type-library browsers.
    /// </summary>
    [ComImport, Guid("8F71E1A4-95C3-4BDA-8B23-A53C575B32AD"), TypeLibType(TypeLibTypeFlags.FHidden)]
    public interface CInterface___v9
    {
        /// <summary>
        /// Both arguments are marshalled as IDispatch pointers passed by reference, so the callee
        /// may replace either object and the caller sees the new reference.
        /// </summary>
        [DispId(0x60030001)]
        void InicializaInfo([In, MarshalAs(UnmanagedType.IDispatch), Out] ref object oGDDtrataBDapp, [In, MarshalAs(UnmanagedType.IDispatch), Out] ref object oFormMDIapp);
        /// <summary>
        /// The returned pointer is wrapped directly as the ObveTra interface type, so callers get a
        /// typed reference rather than a late-bound object.
        /// </summary>
        [DispId(0x60030002)] [return: MarshalAs(UnmanagedType.Interface)]
        ObveTra.CPEndereco CreateCPEndereco();
        [DispId(0x60030003)] [return: MarshalAs(UnmanagedType.Interface)]
        ObveTra.CPFisJur CreateCPFisJur();
        [DispId(0x60030004)] [return: MarshalAs(UnmanagedType.Interface)]
        ObveTra.CPMarca CreateCPMarca();
        [DispId(0x60030005)] [return: MarshalAs(UnmanagedType.Interface)]
        ObveTra.CRelatorios CreateCRelatorios();
        /// <summary>
        /// The property and its getter carry the same dispatch ID. It is read-only, with no setter
        /// declared.
        /// </summary>
        [DispId(0x68030000)]
        ObveTra.GDDtrataBD pTrataBD { [DispId(0x68030000)] [return: MarshalAs(UnmanagedType.Interface)] get; }
        /// <summary>
        /// UnmanagedType.Struct marshals both the argument and the result as VARIANTs, so vValor
        /// can be any boxed value and the result comes back boxed.
        /// </summary>
        [DispId(0x60030007)] [return: MarshalAs(UnmanagedType.Struct)]
        object ProgressBar([In] ModoProgressBar vModo, [MarshalAs(UnmanagedType.Struct), In] object vValor);
        [DispId(0x60030008)]
        bool ProgressBarCancelado();
        /// <summary>
        /// bPodeDepurar defaults to false when a caller leaves it out.
        /// </summary>
        [DispId(0x60030009)]
        void CarregaRegistroAutomodulos([In, MarshalAs(UnmanagedType.IDispatch), Out] ref object oCAutoMod, [In] bool bPodeDepurar = false);
        [DispId(0x6003000a)] [return: MarshalAs(UnmanagedType.Struct)]
        object CarregaManutencaoMDB([In, MarshalAs(UnmanagedType.IDispatch), Out] ref object objNothing);
        [DispId(0x6003000b)]
        void CarregaJanelaAtualizacaoTabelas([In] bool bJanelaMDIchild, [In, MarshalAs(UnmanagedType.IDispatch), Out] ref object oAutoModulos);
        [DispId(0x6003000c)]
        void CarregaConsultaTabelaDominios([In] bool bJanelaMDIchild, [In, MarshalAs(UnmanagedType.IDispatch), Out] ref object oAutoModulos);
        [DispId(0x6003000d)]
        void CarregaJanelaAlteracoesSistema([In] bool bJanelaMDIchild, [In, MarshalAs(UnmanagedType.BStr)] string sVersaoApp, [In] bool bForcaAbertura);
        [DispId(0x6003000e)]
        void CarregaJanelaTabelaMunicipiosCEP([In] bool bJanelaMDIchild);
        [DispId(0x6003000f)]
        void CarregaJanelaTabelaMunicipiosRENAVAM([In] bool bJanelaMDIchild);
        [DispId(0x60030010)]
        void CarregaJanelaTabelaPaises([In] bool bJanelaMDIchild);
        [DispId(0x60030011)]
        void CarregaJanelaTabelaLogradouros([In] bool bJanelaMDIchild);
        [DispId(0x60030012)]
        void CarregaJanelaTabelaMarcasVeiculo([In] bool bJanelaMDIchild);
        [DispId(0x60030013)]
        void InicializaMenuObjetosNaAPP([In, MarshalAs(UnmanagedType.IDispatch), Out] ref object oActBar);
        /// <summary>
        /// Every argument is optional and by-ref in both directions. The caller sends current
        /// values and reads whatever the callee writes into the same variables. The strings travel
        /// as BSTRs.
        /// </summary>
        [DispId(0x60030014)]
        bool SelectionaLogradouro([Optional, In, MarshalAs(UnmanagedType.BStr), Out] ref string sUF, [Optional, In, Out] ref int iCodMunic, [Optional, In, MarshalAs(UnmanagedType.BStr), Out] ref string sNomeMunic, [Optional, In, Out] ref int iCodLograd, [Optional, In, MarshalAs(UnmanagedType.BStr), Out] ref string sNomeLograd, [Optional, In, MarshalAs(UnmanagedType.BStr), Out] ref string sCEP, [Optional, In, MarshalAs(UnmanagedType.BStr), Out] ref string sTipoLograd, [Optional, In, MarshalAs(UnmanagedType.BStr), Out] ref string sBairro, [Optional, In, Out] ref int iCodCorreio);
        /// <summary>
        /// Unlike its other optional arguments, sUF names an explicit default through
        /// DefaultParameterValue, which applies when the argument is omitted.
        /// </summary>
        [DispId(0x60030015)]
        bool SelecionaMunicipio([Optional, In, Out] ref int iCodMunic, [Optional, In, MarshalAs(UnmanagedType.BStr), Out] ref string sDescrMunic, [Optional, In, Out] ref int iCodRENAVAM, [Optional, In, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr), Out] ref string sUF);
        [DispId(0x60030016)]
        bool SelecionaMunicipioRENAVAM([Optional, In, Out] ref int iCodRENAVAM, [Optional, In, MarshalAs(UnmanagedType.BStr), Out] ref string sDescrMunic, [Optional, In, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr), Out] ref string sUF);
        [DispId(0x60030017)]
        bool SelecionaPais([Optional, In, Out] ref int iCodPais, [Optional, In, MarshalAs(UnmanagedType.BStr), Out] ref string sDescrPais, [Optional, In, MarshalAs(UnmanagedType.BStr), Out] ref string sCodRENACH);
        [DispId(0x68030018)]
        object pMDI { [DispId(0x68030018)] [return: MarshalAs(UnmanagedType.IDispatch)] get; }
        /// <summary>
        /// IDispatchConstant on oParent and oPRListPriForm makes their default a null IDispatch
        /// wrapper when omitted. bMODAL and bDepurando default to false.
        /// </summary>
        [DispId(0x6003001c)]
        void ShowForm([In, MarshalAs(UnmanagedType.IDispatch), Out] ref object oForm, [In, Optional, DefaultParameterValue(false)] bool bMODAL, [Optional, In, MarshalAs(UnmanagedType.IDispatch), Out, IDispatchConstant] ref object oParent, [Optional, In, DefaultParameterValue(false)] bool bDepurando, [Optional, In, MarshalAs(UnmanagedType.IDispatch), Out, IDispatchConstant] ref object oPRListPriForm);
        /// <summary>
        /// The result is returned as a VARIANT, boxed as object.
        /// </summary>
        [DispId(0x60030021)] [return: MarshalAs(UnmanagedType.Struct)]
        object FinalizaClasse();
        /// <summary>
        /// The getter and setter share one dispatch ID, as a COM property get/put pair does.
        /// </summary>
        [DispId(0x6803001d)]
        bool DepurarandoJanelas { [DispId(0x6803001d)] get; [DispId(0x6803001d)] set; }
        [DispId(0x60030022)]
        void FecharJanelas();
        [DispId(0x68030024)]
        ObveTra.CRelatorios pRelatorios { [DispId(0x68030024)] [return: MarshalAs(UnmanagedType.Interface)] get; }
        [DispId(0x68030023)]
        object pMenu { [DispId(0x68030023)] [return: MarshalAs(UnmanagedType.IDispatch)] get; }
        [DispId(0x60030026)] [return: MarshalAs(UnmanagedType.Interface)]
        ObveTra.CPVeiculo CreateCPVeiculo();
        [DispId(0x68030027)]
        bool ForcarShowInfoMousePRList { [DispId(0x68030027)] get; [DispId(0x68030027)] set; }
        [DispId(0x68030028)]
        bool UsarTipoEMailCRDprProtocolo { [DispId(0x68030028)] get; [DispId(0x68030028)] set; }
        /// <summary>
        /// This member and the three Combo members that follow all default IDQtdItens to "PRCombo",
        /// so callers that omit it pass the same value to each.
        /// </summary>
        [DispId(0x60030030)]
        void ComboAtualizaHistorico([In, MarshalAs(UnmanagedType.BStr)] string sChaveHISTORICO, [In, MarshalAs(UnmanagedType.BStr)] string sItemHistorico, [In, MarshalAs(UnmanagedType.BStr)] string IDQtdItens = "PRCombo");
        /// <summary>
        /// Array is marshalled as a SAFEARRAY by reference, so the callee may fill or replace the
        /// array the caller passed in.
        /// </summary>
        [DispId(0x60030031)]
        void ComboCarregaHistorico([In, MarshalAs(UnmanagedType.BStr)] string sCHAVEdoHistorico, [In, Out] ref Array sListaHistorico, [In, MarshalAs(UnmanagedType.BStr)] string IDQtdItens = "PRCombo");
        /// <summary>
        /// This has the same argument list as SelectionaLogradouro plus a trailing bPreConsulta
        /// that defaults to false. It has its own dispatch ID, so the earlier member keeps its
        /// signature.
        /// </summary>
        [DispId(0x60030035)]
        bool SelectionaLogradouro2([Optional, In, MarshalAs(UnmanagedType.BStr), Out] ref string sUF, [Optional, In, Out] ref int iCodMunic, [Optional, In, MarshalAs(UnmanagedType.BStr), Out] ref string sNomeMunic, [Optional, In, Out] ref int iCodLograd, [Optional, In, MarshalAs(UnmanagedType.BStr), Out] ref string sNomeLograd, [Optional, In, MarshalAs(UnmanagedType.BStr), Out] ref string sCEP, [Optional, In, MarshalAs(UnmanagedType.BStr), Out] ref string sTipoLograd, [Optional, In, MarshalAs(UnmanagedType.BStr), Out] ref string sBairro, [Optional, In, Out] ref int iCodCorreio, [In] bool bPreConsulta = false);
        /// <summary>
        /// The count is a 16-bit short, matching the iQtd argument of ComboSetaQtdItensHistorico.
        /// </summary>
        [DispId(0x6003003d)]
        short ComboLeQtdItensHistorico([In, MarshalAs(UnmanagedType.BStr)] string IDQtdItens = "PRCombo");
        [DispId(0x6003003e)]
        void ComboSetaQtdItensHistorico([In] short iQtd, [In, MarshalAs(UnmanagedType.BStr)] string IDQtdItens = "PRCombo");
        [DispId(0x60030046)]
        void CarregaJanelaOrgaosPoliciaCivil([In] bool bJanelaMDIchild);
        [DispId(0x60030048)] [return: MarshalAs(UnmanagedType.Interface)]
        ObveTra.CPAuto CreateCPAuto();
        [DispId(0x60030049)] [return: MarshalAs(UnmanagedType.Interface)]
        ObveTra.CPCondutor CreateCPCondutor();
        [DispId(0x6803004b)]
        bool ForcarBotoesItensMenu { [DispId(0x6803004b)] get; [DispId(0x6803004b)] set; }
        [DispId(0x6803004a)]
        bool NaoAutoOcultarPainelCriterios { [DispId(0x6803004a)] get; [DispId(0x6803004a)] set; }
        /// <summary>
        /// The enTipoDocECT value is passed by value as its underlying integer, while oControle may
        /// be replaced by the callee.
        /// </summary>
        [DispId(0x6003004e)]
        void CarregaEspelhoAR([In, MarshalAs(UnmanagedType.IDispatch), Out] ref object oControle, [In] enTipoDocECT enTpDoc, [In, MarshalAs(UnmanagedType.BStr)] string sDoc);
        [DispId(0x60030053)]
        bool SelecionaSetor([In, MarshalAs(UnmanagedType.BStr)] string sCliente, [Optional, In, MarshalAs(UnmanagedType.BStr), Out] ref string sSetor, [Optional, In, MarshalAs(UnmanagedType.BStr), Out] ref string sDescricao);
        [DispId(0x60030056)]
        bool CarregaListaMensagensLogon([In] short iShowLstMsg);
        [DispId(0x60030059)]
        void CarregaListaMensagensRecebidas();
        /// <summary>
        /// The minimum width and height are passed as VARIANTs, so any boxed numeric value can be
        /// given. oForm is passed by reference as an IDispatch.
        /// </summary>
        [DispId(0x60030062)]
        void LimitaResize([In, MarshalAs(UnmanagedType.IDispatch), Out] ref object oForm, [In, MarshalAs(UnmanagedType.Struct)] object vLarguraMinima, [In, MarshalAs(UnmanagedType.Struct)] object vAlturaMinima);
        /// <summary>
        /// This is a read/write boolean property whose accessors share its dispatch ID. It sits
        /// last in the declaration order, so any new member must be appended after it.
        /// </summary>
        [DispId(0x68030063)]
        bool MostrarTransacoes { [DispId(0x68030063)] get; [DispId(0x68030063)] set; }
    }
}
