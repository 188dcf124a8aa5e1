/*
 * Gives managed code a typed view of a COM object. The runtime turns each call into a COM call,
 * converting arguments as it goes. Parameters travel as IDispatch references, VARIANTs (object
 * marked Struct), BSTR strings, enums, 16-bit shorts and one SAFEARRAY. Many parameters are in/out
 * references, so the COM side can overwrite the caller's variables before the call returns. No
 * interface type is set, so the interface is dual: late-bound callers reach a member by its
 * DispId, and early-bound callers by its vtable slot, which follows declaration order.
 */
namespace EvraRia
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// With ComImport, instances come from COM rather than from a managed constructor. Casting one
    /// to this interface makes the runtime query the object for this Guid, so changing the Guid
    /// makes such casts fail.
    /// </summary>
    [ComImport, Guid("C349E031-01F9-473B-8B5A-81CE94BF6871"), TypeLibType(0x10)]
    public interface CInterface___v7
    {
        /// <summary>
        /// Both arguments are in/out IDispatch references: the callee receives the objects and may
        /// replace them, and the caller's variables then hold whatever came back.
        /// </summary>
        [DispId(0x60030001)]
        void InicializaInfo([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oGDDtrataBDapp, [In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oFormMDIapp);
        /// <summary>
        /// The Create methods return interface pointers, so the runtime wraps each result in a
        /// wrapper typed by the interface named in the signature.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Interface)]
        [DispId(0x60030002)]
        CPEndereco CreateCPEndereco();
        [return: MarshalAs(UnmanagedType.Interface)]
        [DispId(0x60030003)]
        CPFisJur CreateCPFisJur();
        [return: MarshalAs(UnmanagedType.Interface)]
        [DispId(0x60030004)]
        CPMarca CreateCPMarca();
        [return: MarshalAs(UnmanagedType.Interface)]
        [DispId(0x60030005)]
        CRelatorios CreateCRelatorios();

        /// <summary>
        /// The accessor repeats the property's DispId so that late-bound access reaches the same
        /// member; this property has a getter only.
        /// </summary>
        [DispId(0x68030000)]
        ObveTra.GDDtrataBD pTrataBD { [DispId(0x68030000)][return: MarshalAs(UnmanagedType.Interface)] get; }

        /// <summary>
        /// vValor and the return value both travel as VARIANTs, so any type a VARIANT can hold may
        /// cross in either direction; vModo goes as its enum's underlying integer.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Struct)]
        [DispId(0x60030007)]
        object ProgressBar([In] ModoProgressBar vModo, [In, MarshalAs(UnmanagedType.Struct)] object vValor);
        [DispId(0x60030008)]
        bool ProgressBarCancelado();
        /// <summary>
        /// Because bPodeDepurar is marked optional with a default of false, a C# caller that leaves
        /// it out passes false.
        /// </summary>
        [DispId(0x60030009)]
        void CarregaRegistroAutomodulos([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oCAutoMod, [In, Optional, DefaultParameterValue(false)] bool bPodeDepurar);
        [return: MarshalAs(UnmanagedType.Struct)]
        [DispId(0x6003000a)]
        object CarregaManutencaoMDB([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object objNothing);
        [DispId(0x6003000b)]
        void CarregaJanelaAtualizacaoTabelas([In] bool bJanelaMDIchild, [In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oAutoModulos);
        [DispId(0x6003000c)]
        void CarregaConsultaTabelaDominios([In] bool bJanelaMDIchild, [In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oAutoModulos);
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
        void InicializaMenuObjetosNaAPP([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oActBar);
        /// <summary>
        /// All nine parameters are optional in/out references. C# lets callers of COM interfaces
        /// omit ref arguments, and any variable that is passed may hold a value written by the
        /// callee once the bool result returns.
        /// </summary>
        [DispId(0x60030014)]
        bool SelectionaLogradouro([In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sUF, [In, Out, Optional] ref int iCodMunic, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sNomeMunic, [In, Out, Optional] ref int iCodLograd, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sNomeLograd, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sCEP, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sTipoLograd, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sBairro, [In, Out, Optional] ref int iCodCorreio);
        [DispId(0x60030015)]
        bool SelecionaMunicipio([In, Out, Optional] ref int iCodMunic, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sDescrMunic, [In, Out, Optional] ref int iCodRENAVAM, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string sUF);
        [DispId(0x60030016)]
        bool SelecionaMunicipioRENAVAM([In, Out, Optional] ref int iCodRENAVAM, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sDescrMunic, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string sUF);
        [DispId(0x60030017)]
        bool SelecionaPais([In, Out, Optional] ref int iCodPais, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sDescrPais, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sCodRENACH);

        /// <summary>
        /// Typed only as IDispatch, so callers get a late-bound object and must reach its members
        /// through dynamic or reflection.
        /// </summary>
        [DispId(0x68030018)]
        object pMDI { [DispId(0x68030018)][return: MarshalAs(UnmanagedType.IDispatch)] get; }

        /// <summary>
        /// oParent and oPRListPriForm carry IDispatchConstant, so when omitted each is passed as an
        /// IDispatch wrapping null rather than as a missing VARIANT. Both bool flags default to
        /// false.
        /// </summary>
        [DispId(0x6003001c)]
        void ShowForm([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oForm, [In, Optional, DefaultParameterValue(false)] bool bMODAL, [In, Out, Optional, IDispatchConstant, MarshalAs(UnmanagedType.IDispatch)] ref object oParent, [In, Optional, DefaultParameterValue(false)] bool bDepurando, [In, Out, Optional, IDispatchConstant, MarshalAs(UnmanagedType.IDispatch)] ref object oPRListPriForm);
        [return: MarshalAs(UnmanagedType.Struct)]
        [DispId(0x60030021)]
        object FinalizaClasse();

        /// <summary>
        /// Getter and setter share DispId 0x6803001d, so a late-bound get and put reach the same
        /// property.
        /// </summary>
        [DispId(0x6803001d)]
        bool DepurarandoJanelas { [DispId(0x6803001d)] get; [param: In] [DispId(0x6803001d)] set; }

        [DispId(0x60030022)]
        void FecharJanelas();

        /// <summary>
        /// DispIds here are out of numeric order (0x68030024 before 0x68030023). Late binding uses
        /// the number and early binding uses the position, so renumbering or reordering these
        /// members breaks one of the two.
        /// </summary>
        [DispId(0x68030024)]
        CRelatorios pRelatorios { [DispId(0x68030024)][return: MarshalAs(UnmanagedType.Interface)] get; }

        [DispId(0x68030023)]
        object pMenu { [DispId(0x68030023)][return: MarshalAs(UnmanagedType.IDispatch)] get; }

        /// <summary>
        /// This method sits among properties, and its vtable slot comes from that position, not
        /// from its DispId.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Interface)]
        [DispId(0x60030026)]
        CPVeiculo CreateCPVeiculo();

        [DispId(0x68030027)]
        bool ForcarShowInfoMousePRList { [DispId(0x68030027)] get; [param: In] [DispId(0x68030027)] set; }

        [DispId(0x68030028)]
        bool UsarTipoEMailCRDprProtocolo { [DispId(0x68030028)] get; [param: In] [DispId(0x68030028)] set; }

        /// <summary>
        /// Leaving out IDQtdItens sends "PRCombo" here and in the other three Combo members, so all
        /// four pass the same identifier unless a caller supplies another.
        /// </summary>
        [DispId(0x60030030)]
        void ComboAtualizaHistorico([In, MarshalAs(UnmanagedType.BStr)] string sChaveHISTORICO, [In, MarshalAs(UnmanagedType.BStr)] string sItemHistorico, [In, Optional, DefaultParameterValue("PRCombo"), MarshalAs(UnmanagedType.BStr)] string IDQtdItens);
        /// <summary>
        /// sListaHistorico is an in/out Array marshalled as a SAFEARRAY. The callee may hand back a
        /// different array, so read the variable after the call instead of keeping the earlier
        /// reference.
        /// </summary>
        [DispId(0x60030031)]
        void ComboCarregaHistorico([In, MarshalAs(UnmanagedType.BStr)] string sCHAVEdoHistorico, [In, Out] ref Array sListaHistorico, [In, Optional, DefaultParameterValue("PRCombo"), MarshalAs(UnmanagedType.BStr)] string IDQtdItens);
        /// <summary>
        /// Same parameters as SelectionaLogradouro plus bPreConsulta, which is passed by value and
        /// defaults to false. It has its own DispId and slot, so it is a separate member and not an
        /// overload.
        /// </summary>
        [DispId(0x60030035)]
        bool SelectionaLogradouro2([In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sUF, [In, Out, Optional] ref int iCodMunic, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sNomeMunic, [In, Out, Optional] ref int iCodLograd, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sNomeLograd, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sCEP, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sTipoLograd, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sBairro, [In, Out, Optional] ref int iCodCorreio, [In, Optional, DefaultParameterValue(false)] bool bPreConsulta);
        /// <summary>
        /// Returns a 16-bit short, so the count ranges from -32768 to 32767;
        /// ComboSetaQtdItensHistorico takes the same type.
        /// </summary>
        [DispId(0x6003003d)]
        short ComboLeQtdItensHistorico([In, Optional, DefaultParameterValue("PRCombo"), MarshalAs(UnmanagedType.BStr)] string IDQtdItens);
        [DispId(0x6003003e)]
        void ComboSetaQtdItensHistorico([In] short iQtd, [In, Optional, DefaultParameterValue("PRCombo"), MarshalAs(UnmanagedType.BStr)] string IDQtdItens);
        [DispId(0x60030046)]
        void CarregaJanelaOrgaosPoliciaCivil([In] bool bJanelaMDIchild);
        [return: MarshalAs(UnmanagedType.Interface)]
        [DispId(0x60030048)]
        CPAuto CreateCPAuto();
        [return: MarshalAs(UnmanagedType.Interface)]
        [DispId(0x60030049)]
        CPCondutor CreateCPCondutor();

        [DispId(0x6803004b)]
        bool ForcarBotoesItensMenu { [DispId(0x6803004b)] get; [param: In] [DispId(0x6803004b)] set; }

        [DispId(0x6803004a)]
        bool NaoAutoOcultarPainelCriterios { [DispId(0x6803004a)] get; [param: In] [DispId(0x6803004a)] set; }

        /// <summary>
        /// enTpDoc is passed by value as its enum's underlying integer, and sDoc as a BSTR.
        /// oControle is in/out, so the callee may replace it.
        /// </summary>
        [DispId(0x6003004e)]
        void CarregaEspelhoAR([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oControle, [In] enTipoDocECT enTpDoc, [In, MarshalAs(UnmanagedType.BStr)] string sDoc);
        [DispId(0x60030053)]
        bool SelecionaSetor([In, MarshalAs(UnmanagedType.BStr)] string sCliente, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sSetor, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sDescricao);
        [DispId(0x60030056)]
        bool CarregaListaMensagensLogon([In] short iShowLstMsg);
        [DispId(0x60030059)]
        void CarregaListaMensagensRecebidas();
        /// <summary>
        /// The minimum width and height go as VARIANTs, so a caller may pass any numeric type.
        /// oForm is in/out like the other form arguments.
        /// </summary>
        [DispId(0x60030062)]
        void LimitaResize([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oForm, [In, MarshalAs(UnmanagedType.Struct)] object vLarguraMinima, [In, MarshalAs(UnmanagedType.Struct)] object vAlturaMinima);

        /// <summary>
        /// This is the last vtable slot. Inserting a member above it would shift the slots of every
        /// member below the insertion point and break early-bound calls.
        /// </summary>
        [DispId(0x68030063)]
        bool MostrarTransacoes { [DispId(0x68030063)] get; [param: In] [DispId(0x68030063)] set; }
    }
}
