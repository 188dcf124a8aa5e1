/*
 * Lets .NET code call a COM component through this interface. Arguments and results cross the
 * boundary as dispatch objects, BSTR strings, VARIANTs, safe arrays and other COM interfaces. No
 * member has a managed body: the runtime builds each call stub. A failing HRESULT comes back as an
 * exception, and a declared return value is filled from the hidden retval slot. Some members hand
 * back further interfaces or dispatch objects, and many take dispatch objects by reference, which
 * the component may replace.
 */
namespace EvraRia
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    using ObveTra;

    /// <summary>
    /// ComImport and the Guid make a cast of a COM object to this type run QueryInterface for this
    /// IID. FHidden only hides the interface from type-library browsers. There is no InterfaceType
    /// attribute, so the default dual layout applies: after the IDispatch slots, each method and
    /// each property accessor takes the next vtable slot in declaration order. Reordering members
    /// would therefore call the wrong entry.
    /// </summary>
    [ComImport, TypeLibType(TypeLibTypeFlags.FHidden), Guid("E2E058FB-42E7-45C4-A33C-D4C736EA90F0")]
    public interface CInterface___v6
    {
        /// <summary>
        /// Both parameters are in/out IDispatch references, so after the call the caller's
        /// variables may hold objects other than the ones passed in.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60020001)]
        void InicializaInfo([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oGDDtrataBDapp, [In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oFormMDIapp);
        /// <summary>
        /// Each Create method returns a COM interface pointer, which the runtime wraps so the
        /// result can be used directly as the declared managed interface.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60020002)] [return: MarshalAs(UnmanagedType.Interface)]
        CPEndereco CreateCPEndereco();
        [return: MarshalAs(UnmanagedType.Interface)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60020003)]
        CPFisJur CreateCPFisJur();
        [return: MarshalAs(UnmanagedType.Interface)]
        [DispId(0x60020004), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        CPMarca CreateCPMarca();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60020005)] [return: MarshalAs(UnmanagedType.Interface)]
        CRelatorios CreateCRelatorios();
        /// <summary>
        /// Read-only property whose getter takes one slot here. Properties use DispIds in the
        /// 0x6803 range and methods use the 0x6002 range.
        /// </summary>
        [DispId(0x68030000)]
        GDDtrataBD pTrataBD { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x68030000)] [return: MarshalAs(UnmanagedType.Interface)] get; }
        /// <summary>
        /// The value goes in, and the result comes back, as a VARIANT boxed in object, so any type
        /// the component accepts can be passed; the mode travels as a plain enum value.
        /// </summary>
        [DispId(0x60020007)] [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        object ProgressBar([In] ModoProgressBar vModo, [MarshalAs(UnmanagedType.Struct), In] object vValor);
        [DispId(0x60020008), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool ProgressBarCancelado();
        /// <summary>
        /// Omitting bPodeDepurar from C# passes false, taken from DefaultParameterValue.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60020009)]
        void CarregaRegistroAutomodulos([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oCAutoMod, [In, Optional, DefaultParameterValue(false)] bool bPodeDepurar);
        /// <summary>
        /// Returns a VARIANT, so the caller has to check the runtime type of the returned object
        /// before using it.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6002000a)]
        object CarregaManutencaoMDB([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object objNothing);
        /// <summary>
        /// The bool is marshalled as a VARIANT_BOOL, the default for COM interop, and the dispatch
        /// argument is passed by reference in both directions.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6002000b)]
        void CarregaJanelaAtualizacaoTabelas([In] bool bJanelaMDIchild, [In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oAutoModulos);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6002000c)]
        void CarregaConsultaTabelaDominios([In] bool bJanelaMDIchild, [In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oAutoModulos);
        /// <summary>
        /// sVersaoApp travels in only, as a BSTR copy, so nothing the component does to it reaches
        /// the caller's string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6002000d)]
        void CarregaJanelaAlteracoesSistema([In] bool bJanelaMDIchild, [In, MarshalAs(UnmanagedType.BStr)] string sVersaoApp, [In] bool bForcaAbertura);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6002000e)]
        void CarregaJanelaTabelaMunicipiosCEP([In] bool bJanelaMDIchild);
        [DispId(0x6002000f), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void CarregaJanelaTabelaMunicipiosRENAVAM([In] bool bJanelaMDIchild);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60020010)]
        void CarregaJanelaTabelaPaises([In] bool bJanelaMDIchild);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60020011)]
        void CarregaJanelaTabelaLogradouros([In] bool bJanelaMDIchild);
        [DispId(0x60020012), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void CarregaJanelaTabelaMarcasVeiculo([In] bool bJanelaMDIchild);
        [DispId(0x60020013), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void InicializaMenuObjetosNaAPP([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oActBar);
        /// <summary>
        /// All nine parameters are optional and in/out, so the component can write a value back
        /// into any of them. The caller reads results from its own variables after a true return.
        /// When C# omits an argument, the compiler supplies a temporary, and anything written to it
        /// is lost.
        /// </summary>
        [DispId(0x60020014), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool SelectionaLogradouro([In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sUF, [In, Out, Optional] ref int iCodMunic, [In, Optional, Out, MarshalAs(UnmanagedType.BStr)] ref string sNomeMunic, [In, Out, Optional] ref int iCodLograd, [In, Optional, Out, MarshalAs(UnmanagedType.BStr)] ref string sNomeLograd, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sCEP, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sTipoLograd, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string sBairro, [Optional, In, Out] ref int iCodCorreio);
        /// <summary>
        /// sUF carries a declared default, while the three other parameters use the language
        /// default for their type when omitted.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60020015)]
        bool SelecionaMunicipio([In, Out, Optional] ref int iCodMunic, [MarshalAs(UnmanagedType.BStr), In, Out, Optional] ref string sDescrMunic, [Optional, In, Out] ref int iCodRENAVAM, [MarshalAs(UnmanagedType.BStr), In, Out, Optional, DefaultParameterValue("")] ref string sUF);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60020016)]
        bool SelecionaMunicipioRENAVAM([In, Out, Optional] ref int iCodRENAVAM, [MarshalAs(UnmanagedType.BStr), In, Out, Optional] ref string sDescrMunic, [Optional, In, Out, MarshalAs(UnmanagedType.BStr), DefaultParameterValue("")] ref string sUF);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60020017)]
        bool SelecionaPais([Optional, In, Out] ref int iCodPais, [MarshalAs(UnmanagedType.BStr), In, Out, Optional] ref string sDescrPais, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sCodRENACH);
        /// <summary>
        /// Returned only as IDispatch boxed in object, so members are reachable only through late
        /// binding.
        /// </summary>
        [DispId(0x68030018)]
        object pMDI { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x68030018)] [return: MarshalAs(UnmanagedType.IDispatch)] get; }
        /// <summary>
        /// oParent and oPRListPriForm are marked IDispatchConstant. When omitted from C#, a null
        /// dispatch wrapper is passed in their place rather than Type.Missing, and the two bool
        /// flags default to false.
        /// </summary>
        [DispId(0x6002001c), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void ShowForm([MarshalAs(UnmanagedType.IDispatch), In, Out] ref object oForm, [In, Optional, DefaultParameterValue(false)] bool bMODAL, [In, Out, MarshalAs(UnmanagedType.IDispatch), Optional, IDispatchConstant] ref object oParent, [Optional, DefaultParameterValue(false), In] bool bDepurando, [Optional, IDispatchConstant, In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oPRListPriForm);
        /// <summary>
        /// Returns a VARIANT; a failure still surfaces as an exception rather than through this
        /// value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60020021)] [return: MarshalAs(UnmanagedType.Struct)]
        object FinalizaClasse();
        /// <summary>
        /// Read-write property; the getter and setter share one DispId but take two consecutive
        /// vtable slots, getter first.
        /// </summary>
        [DispId(0x6803001d)]
        bool DepurarandoJanelas { [DispId(0x6803001d), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; [DispId(0x6803001d), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [param: In] set; }
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60020022)]
        void FecharJanelas();
        /// <summary>
        /// Declared before pMenu even though its DispId is higher. Vtable position follows
        /// declaration order, not DispId, so this order has to stay as it is.
        /// </summary>
        [DispId(0x68030024)]
        CRelatorios pRelatorios { [DispId(0x68030024), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [return: MarshalAs(UnmanagedType.Interface)] get; }
        [DispId(0x68030023)]
        object pMenu { [DispId(0x68030023), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [return: MarshalAs(UnmanagedType.IDispatch)] get; }
        [DispId(0x60020026)] [return: MarshalAs(UnmanagedType.Interface)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        CPVeiculo CreateCPVeiculo();
        [DispId(0x68030027)]
        bool ForcarShowInfoMousePRList { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x68030027)] get; [DispId(0x68030027), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [param: In] set; }
        [DispId(0x68030028)]
        bool UsarTipoEMailCRDprProtocolo { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x68030028)] get; [DispId(0x68030028), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [param: In] set; }
        /// <summary>
        /// IDQtdItens defaults to "PRCombo" here and in the three other history members. Calls that
        /// omit it in all four therefore read and write under the same key.
        /// </summary>
        [DispId(0x60020030), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void ComboAtualizaHistorico([In, MarshalAs(UnmanagedType.BStr)] string sChaveHISTORICO, [In, MarshalAs(UnmanagedType.BStr)] string sItemHistorico, [MarshalAs(UnmanagedType.BStr), In, Optional, DefaultParameterValue("PRCombo")] string IDQtdItens);
        /// <summary>
        /// The array is passed by reference as a SAFEARRAY. The component may replace it, so after
        /// the call the caller's variable can refer to a different Array.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60020031)]
        void ComboCarregaHistorico([In, MarshalAs(UnmanagedType.BStr)] string sCHAVEdoHistorico, [In, Out] ref Array sListaHistorico, [MarshalAs(UnmanagedType.BStr), In, Optional, DefaultParameterValue("PRCombo")] string IDQtdItens);
        /// <summary>
        /// Same nine in/out parameters as SelectionaLogradouro plus bPreConsulta, which defaults to
        /// false. It is a separate slot, so the two methods cannot be merged into one declaration.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60020035)]
        bool SelectionaLogradouro2([In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sUF, [In, Out, Optional] ref int iCodMunic, [MarshalAs(UnmanagedType.BStr), In, Out, Optional] ref string sNomeMunic, [Optional, In, Out] ref int iCodLograd, [MarshalAs(UnmanagedType.BStr), In, Out, Optional] ref string sNomeLograd, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string sCEP, [Optional, In, MarshalAs(UnmanagedType.BStr), Out] ref string sTipoLograd, [Out, In, Optional, MarshalAs(UnmanagedType.BStr)] ref string sBairro, [In, Optional, Out] ref int iCodCorreio, [In, Optional, DefaultParameterValue(false)] bool bPreConsulta);
        /// <summary>
        /// Returns a 16-bit count, so values run from -32768 to 32767. ComboSetaQtdItensHistorico
        /// takes the same type for writing it back.
        /// </summary>
        [DispId(0x6002003d), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        short ComboLeQtdItensHistorico([In, MarshalAs(UnmanagedType.BStr), Optional, DefaultParameterValue("PRCombo")] string IDQtdItens);
        [DispId(0x6002003e), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void ComboSetaQtdItensHistorico([In] short iQtd, [MarshalAs(UnmanagedType.BStr), In, Optional, DefaultParameterValue("PRCombo")] string IDQtdItens);
        /// <summary>
        /// Like the other window-loading methods, it takes only a by-value VARIANT_BOOL and returns
        /// nothing beyond the HRESULT.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60020046)]
        void CarregaJanelaOrgaosPoliciaCivil([In] bool bJanelaMDIchild);
        /// <summary>
        /// The component creates the returned object; the managed side only holds a wrapper around
        /// it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60020048)] [return: MarshalAs(UnmanagedType.Interface)]
        CPAuto CreateCPAuto();
        [DispId(0x60020049), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [return: MarshalAs(UnmanagedType.Interface)]
        CPCondutor CreateCPCondutor();
        /// <summary>
        /// Read-write bool property with getter and setter slots under the same DispId.
        /// </summary>
        [DispId(0x6803004b)]
        bool ForcarBotoesItensMenu { [DispId(0x6803004b), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; [DispId(0x6803004b), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [param: In] set; }
        [DispId(0x6803004a)]
        bool NaoAutoOcultarPainelCriterios { [DispId(0x6803004a), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; [DispId(0x6803004a), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [param: In] set; }
        /// <summary>
        /// The enum value and the BSTR go in by value, while the control is passed by reference as
        /// IDispatch and may be replaced.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6002004e)]
        void CarregaEspelhoAR([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oControle, [In] enTipoDocECT enTpDoc, [In, MarshalAs(UnmanagedType.BStr)] string sDoc);
        /// <summary>
        /// sCliente is in-only. sSetor and sDescricao are optional in/out values the component can
        /// fill, with the bool result telling the caller whether to read them.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60020053)]
        bool SelecionaSetor([In, MarshalAs(UnmanagedType.BStr)] string sCliente, [MarshalAs(UnmanagedType.BStr), Optional, In, Out] ref string sSetor, [Optional, MarshalAs(UnmanagedType.BStr), In, Out] ref string sDescricao);
        /// <summary>
        /// The 16-bit argument is passed by value; the bool result comes from the retval slot.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60020056)]
        bool CarregaListaMensagensLogon([In] short iShowLstMsg);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60020059)]
        void CarregaListaMensagensRecebidas();
        /// <summary>
        /// The two minimum sizes are VARIANTs, so any boxed value can be passed and its conversion
        /// happens in the component. The form reference is in/out.
        /// </summary>
        [DispId(0x60020062), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void LimitaResize([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oForm, [MarshalAs(UnmanagedType.Struct), In] object vLarguraMinima, [In, MarshalAs(UnmanagedType.Struct)] object vAlturaMinima);
        /// <summary>
        /// Last slot in the declared layout. Any member added here must sit at the same slot
        /// position the component's vtable uses.
        /// </summary>
        [DispId(0x68030063)]
        bool MostrarTransacoes { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x68030063)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x68030063)] [param: In] set; }
    }
}
