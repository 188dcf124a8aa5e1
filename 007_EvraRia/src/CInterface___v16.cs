/*
 * Declares the COM interface through which managed code drives an external component. The
 * component provides the behaviour. These declarations only fix the calling contract: the identity
 * of each member, how each argument is marshaled, and which arguments travel in both directions.
 * The members fall into several groups: factories that return other interfaces, calls that open
 * windows, selection calls that hand results back through ref parameters, helpers for combo-box
 * history, progress-bar calls, and boolean settings exposed as properties. Objects cross the
 * boundary as IDispatch or VARIANT, and strings cross as BSTR.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace EvraRia
{
    /// <summary>
    /// The Guid must equal the IID the component answers to, because casting a COM object to this
    /// interface queries for that IID. ComImport means the runtime supplies no implementation. No
    /// InterfaceType attribute is given, so the interface is treated as dual, and early-bound calls
    /// use vtable slots in declaration order. Reordering, inserting or removing members would send
    /// calls to the wrong slot.
    /// </summary>
    [Guid("2DC1286C-6588-477A-B4BE-D2826305C0E5")]
    [ComImport]
    [TypeLibType((short)16)]
    public interface CInterface___v16
    {
        /// <summary>
        /// Both objects are marshaled as IDispatch by reference in both directions. Callers must
        /// pass variables, not expressions, and the callee may replace either reference before
        /// returning.
        /// </summary>
        [DispId(1610809345)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void InicializaInfo([MarshalAs(UnmanagedType.IDispatch)][Out][In] ref object oGDDtrataBDapp, [MarshalAs(UnmanagedType.IDispatch)][Out][In] ref object oFormMDIapp);

        /// <summary>
        /// Factory members marshal their result as a COM interface pointer, which the runtime wraps
        /// so it can be used through the named interface type.
        /// </summary>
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
        /// Property ids sit in a separate numeric range from the method ids. Every DispId must
        /// match the component's type library, or late-bound calls through IDispatch reach the
        /// wrong member.
        /// </summary>
        [DispId(1745027072)]
        ObveTra.GDDtrataBD pTrataBD { [DispId(1745027072)][MethodImpl(MethodImplOptions.InternalCall)][return: MarshalAs(UnmanagedType.Interface)]get; }

        /// <summary>
        /// Marking an object as Struct marshals it as a VARIANT. vValor and the result can
        /// therefore carry any automation type; for example, a boxed int travels as a 4-byte
        /// integer variant. The caller must unbox the returned object itself.
        /// </summary>
        [DispId(1610809351)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object ProgressBar([In] ModoProgressBar vModo, [In][MarshalAs(UnmanagedType.Struct)] object vValor);

        [DispId(1610809352)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool ProgressBarCancelado();

        /// <summary>
        /// bPodeDepurar is optional with a default of false, so C# callers may leave it out.
        /// </summary>
        [DispId(1610809353)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void CarregaRegistroAutomodulos([MarshalAs(UnmanagedType.IDispatch), In][Out] ref object oCAutoMod, [In][Optional][DefaultParameterValue(false)] bool bPodeDepurar);

        /// <summary>
        /// The single argument is passed as an IDispatch by reference, and the result comes back as
        /// a VARIANT boxed in object.
        /// </summary>
        [DispId(1610809354)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object CarregaManutencaoMDB(
            [MarshalAs(UnmanagedType.IDispatch)][Out][In] ref object objNothing);

        /// <summary>
        /// In COM interop a bool parameter is marshaled as VARIANT_BOOL by default, a 2-byte value
        /// where true is -1. The component sees that form, not a 1-byte C# bool.
        /// </summary>
        [DispId(1610809355)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void CarregaJanelaAtualizacaoTabelas([In] bool bJanelaMDIchild, [MarshalAs(UnmanagedType.IDispatch)][Out][In] ref object oAutoModulos);

        [DispId(1610809356)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void CarregaConsultaTabelaDominios([In] bool bJanelaMDIchild, [MarshalAs(UnmanagedType.IDispatch)][Out][In] ref object oAutoModulos);

        /// <summary>
        /// Both bool arguments are VARIANT_BOOL values, and sVersaoApp is copied into a BSTR for
        /// the call.
        /// </summary>
        [DispId(1610809357)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void CarregaJanelaAlteracoesSistema([In] bool bJanelaMDIchild, [In][MarshalAs(UnmanagedType.BStr)] string sVersaoApp, [In] bool bForcaAbertura);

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

        /// <summary>
        /// oActBar is passed as IDispatch by reference, so the callee may hand back a different
        /// object in the caller's variable.
        /// </summary>
        [DispId(1610809363)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void InicializaMenuObjetosNaAPP([MarshalAs(UnmanagedType.IDispatch)][Out][In] ref object oActBar);

        /// <summary>
        /// Every parameter here is optional and by reference, so values go in and results come back
        /// through the same variables. The nine arguments are matched by position, and the bool
        /// result is returned alongside them.
        /// </summary>
        [DispId(1610809364)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool SelectionaLogradouro(
            [Out][In][Optional][MarshalAs(UnmanagedType.BStr)] ref string sUF,
            [Out][In][Optional] ref int iCodMunic,
            [Out][In][Optional][MarshalAs(UnmanagedType.BStr)] ref string sNomeMunic,
            [Out][In][Optional] ref int iCodLograd,
            [Out][In][Optional][MarshalAs(UnmanagedType.BStr)] ref string sNomeLograd,
            [Out][In][Optional][MarshalAs(UnmanagedType.BStr)] ref string sCEP,
            [Out][In][Optional][MarshalAs(UnmanagedType.BStr)] ref string sTipoLograd,
            [Out][In][Optional][MarshalAs(UnmanagedType.BStr)] ref string sBairro,
            [Out][In][Optional] ref int iCodCorreio);

        /// <summary>
        /// When sUF is left out, the empty-string default is passed in its place. The other
        /// optional ref parameters have no declared default.
        /// </summary>
        [DispId(1610809365)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool SelecionaMunicipio(
            [Out][In][Optional] ref int iCodMunic,
            [Out][In][Optional][MarshalAs(UnmanagedType.BStr)] ref string sDescrMunic,
            [Out][In][Optional] ref int iCodRENAVAM,
            [Out][In][Optional][DefaultParameterValue("")][MarshalAs(UnmanagedType.BStr)] ref string sUF);

        /// <summary>
        /// This has the same shape as SelecionaMunicipio without the first code: two values plus
        /// sUF, which defaults to an empty string.
        /// </summary>
        [DispId(1610809366)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool SelecionaMunicipioRENAVAM(
            [Out][In][Optional] ref int iCodRENAVAM,
            [Out][In][Optional][MarshalAs(UnmanagedType.BStr)] ref string sDescrMunic,
            [Out][In][Optional][DefaultParameterValue("")][MarshalAs(UnmanagedType.BStr)] ref string sUF);

        [DispId(1610809367)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool SelecionaPais(
            [Out][In][Optional] ref int iCodPais,
            [Out][In][Optional][MarshalAs(UnmanagedType.BStr)] ref string sDescrPais,
            [Out][In][Optional][MarshalAs(UnmanagedType.BStr)] ref string sCodRENACH);

        /// <summary>
        /// The result comes back only as IDispatch. Callers either use late binding on it or cast
        /// it to an interface the object supports.
        /// </summary>
        [DispId(1745027096)]
        object pMDI {[return: MarshalAs(UnmanagedType.IDispatch)] [DispId(1745027096)][MethodImpl(MethodImplOptions.InternalCall)]get; }

        /// <summary>
        /// IDispatchConstant on oParent and oPRListPriForm means that when either is omitted, a
        /// null dispatch pointer is passed. Both bool flags default to false.
        /// </summary>
        [DispId(1610809372)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ShowForm([MarshalAs(UnmanagedType.IDispatch)][Out][In] ref object oForm, [In][Optional][DefaultParameterValue(false)] bool bMODAL, [IDispatchConstant][Optional][MarshalAs(UnmanagedType.IDispatch)][Out][In] ref object oParent, [In][Optional][DefaultParameterValue(false)] bool bDepurando, [IDispatchConstant][Out][Optional][MarshalAs(UnmanagedType.IDispatch)][In] ref object oPRListPriForm);

        /// <summary>
        /// The result is a VARIANT boxed in object, and callers must check its runtime type before
        /// using it.
        /// </summary>
        [DispId(1610809377)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object FinalizaClasse();

        /// <summary>
        /// Read-write flag; both the setter and getter share one DispId, as property accessors do
        /// under IDispatch.
        /// </summary>
        [DispId(1745027101)]
        bool DepurarandoJanelas { [DispId(1745027101)][MethodImpl(MethodImplOptions.InternalCall)][param: In]set; [DispId(1745027101)][MethodImpl(MethodImplOptions.InternalCall)]get; }

        [DispId(1610809378)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void FecharJanelas();

        [DispId(1745027108)]
        CRelatorios pRelatorios { [DispId(1745027108)][return: MarshalAs(UnmanagedType.Interface)][MethodImpl(MethodImplOptions.InternalCall)]get; }

        [DispId(1745027107)]
        object pMenu { [DispId(1745027107)][return: MarshalAs(UnmanagedType.IDispatch)][MethodImpl(MethodImplOptions.InternalCall)]get; }

        /// <summary>
        /// Returns the component's object through the CPVeiculo interface, marshaled the same way
        /// as the other factory members.
        /// </summary>
        [DispId(1610809382)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        CPVeiculo CreateCPVeiculo();

        [DispId(1745027111)]
        bool ForcarShowInfoMousePRList { [DispId(1745027111)][MethodImpl(MethodImplOptions.InternalCall)][param: In]set; [DispId(1745027111)][MethodImpl(MethodImplOptions.InternalCall)]get; }

        [DispId(1745027112)]
        bool UsarTipoEMailCRDprProtocolo { [DispId(1745027112)][MethodImpl(MethodImplOptions.InternalCall)][param: In]set; [DispId(1745027112)][MethodImpl(MethodImplOptions.InternalCall)]get; }

        /// <summary>
        /// IDQtdItens defaults to "PRCombo", as it does in ComboCarregaHistorico,
        /// ComboLeQtdItensHistorico and ComboSetaQtdItensHistorico. Omitting it in all four calls
        /// therefore passes the same value every time.
        /// </summary>
        [DispId(1610809392)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ComboAtualizaHistorico([In][MarshalAs(UnmanagedType.BStr)] string sChaveHISTORICO, [MarshalAs(UnmanagedType.BStr)][In] string sItemHistorico, [Optional][DefaultParameterValue("PRCombo")][MarshalAs(UnmanagedType.BStr)][In] string IDQtdItens);

        /// <summary>
        /// A ref Array is marshaled as a SAFEARRAY in both directions. The callee may replace the
        /// whole array, so callers must read sListaHistorico again after the call.
        /// </summary>
        [DispId(1610809393)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ComboCarregaHistorico([In][MarshalAs(UnmanagedType.BStr)] string sCHAVEdoHistorico, [In][Out] ref Array sListaHistorico, [Optional][DefaultParameterValue("PRCombo")][MarshalAs(UnmanagedType.BStr)][In] string IDQtdItens);

        /// <summary>
        /// Takes the same nine by-reference parameters, in the same order, as SelectionaLogradouro.
        /// It adds a trailing bPreConsulta that defaults to false and uses its own DispId.
        /// </summary>
        [DispId(1610809397)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool SelectionaLogradouro2(
            [Out][In][Optional][MarshalAs(UnmanagedType.BStr)] ref string sUF,
            [Out][In][Optional] ref int iCodMunic,
            [Out][In][Optional][MarshalAs(UnmanagedType.BStr)] ref string sNomeMunic,
            [Out][In][Optional] ref int iCodLograd,
            [Out][In][Optional][MarshalAs(UnmanagedType.BStr)] ref string sNomeLograd,
            [Out][In][Optional][MarshalAs(UnmanagedType.BStr)] ref string sCEP,
            [Out][In][Optional][MarshalAs(UnmanagedType.BStr)] ref string sTipoLograd,
            [Out][In][Optional][MarshalAs(UnmanagedType.BStr)] ref string sBairro,
            [Out][In][Optional] ref int iCodCorreio,
            [In][Optional][DefaultParameterValue(false)] bool bPreConsulta);

        /// <summary>
        /// The count is a 16-bit short, here and in ComboSetaQtdItensHistorico. Values above 32767
        /// cannot be passed or returned.
        /// </summary>
        [DispId(1610809405)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        short ComboLeQtdItensHistorico([Optional][DefaultParameterValue("PRCombo")][MarshalAs(UnmanagedType.BStr)][In] string IDQtdItens);

        [DispId(1610809406)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ComboSetaQtdItensHistorico([In] short iQtd, [Optional][DefaultParameterValue("PRCombo")][MarshalAs(UnmanagedType.BStr)][In] string IDQtdItens);

        [DispId(1610809414)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void CarregaJanelaOrgaosPoliciaCivil([In] bool bJanelaMDIchild);

        /// <summary>
        /// Returns the component's object through the CPAuto interface.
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
        bool ForcarBotoesItensMenu { [DispId(1745027147)][MethodImpl(MethodImplOptions.InternalCall)][param: In]set; [DispId(1745027147)][MethodImpl(MethodImplOptions.InternalCall)]get; }

        [DispId(1745027146)]
        bool NaoAutoOcultarPainelCriterios { [DispId(1745027146)][MethodImpl(MethodImplOptions.InternalCall)][param: In]set; [DispId(1745027146)][MethodImpl(MethodImplOptions.InternalCall)]get; }

        /// <summary>
        /// enTpDoc is an enum, so it crosses as its underlying integer value. sDoc is passed in
        /// only, as a BSTR.
        /// </summary>
        [DispId(1610809422)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void CarregaEspelhoAR([MarshalAs(UnmanagedType.IDispatch)][Out][In] ref object oControle, [In] enTipoDocECT enTpDoc, [MarshalAs(UnmanagedType.BStr)][In] string sDoc);

        /// <summary>
        /// sCliente is a required input-only string. sSetor and sDescricao are optional and may be
        /// filled in by the callee.
        /// </summary>
        [DispId(1610809427)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool SelecionaSetor(
            [MarshalAs(UnmanagedType.BStr)][In] string sCliente,
            [Out][In][Optional][MarshalAs(UnmanagedType.BStr)] ref string sSetor,
            [Out][In][Optional][MarshalAs(UnmanagedType.BStr)] ref string sDescricao);

        /// <summary>
        /// iShowLstMsg is a 16-bit value passed in only, and the result comes back as a
        /// VARIANT_BOOL.
        /// </summary>
        [DispId(1610809430)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool CarregaListaMensagensLogon([In] short iShowLstMsg);

        [DispId(1610809433)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void CarregaListaMensagensRecebidas();

        /// <summary>
        /// The minimum width and height are VARIANTs, so callers may pass any numeric type. oForm
        /// goes by reference and may come back replaced.
        /// </summary>
        [DispId(1610809442)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void LimitaResize([MarshalAs(UnmanagedType.IDispatch)][Out][In] ref object oForm, [MarshalAs(UnmanagedType.Struct)][In] object vLarguraMinima, [MarshalAs(UnmanagedType.Struct)][In] object vAlturaMinima);

        /// <summary>
        /// Read-write flag marshaled as VARIANT_BOOL, like the other boolean properties on this
        /// interface.
        /// </summary>
        [DispId(1745027171)]
        bool MostrarTransacoes { [DispId(1745027171)][MethodImpl(MethodImplOptions.InternalCall)][param: In]set; [DispId(1745027171)][MethodImpl(MethodImplOptions.InternalCall)]get; }
    }
}
