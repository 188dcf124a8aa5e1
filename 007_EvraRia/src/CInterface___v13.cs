/*
 * Declares a COM interface through which managed code calls an external component, with the
 * runtime supplying every member body and marshaling each argument and result across the COM
 * boundary. Values cross as IDispatch pointers, BSTR strings, VARIANTs, SAFEARRAYs, enums and
 * 16-bit shorts. Many members take ref parameters that the component may overwrite, so results
 * come back through arguments as well as through return values. Because the interface is not
 * marked dispatch-only, early-bound calls go through vtable slots, so the order of the member
 * declarations is part of the contract.
 */
namespace EvraRia
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    
    
    /// <summary>
    /// The GUID is the interface identifier the runtime asks the COM object for when it is cast to
    /// this type. If the object does not answer to it, the cast throws InvalidCastException.
    /// ComImport means no managed class implements the interface, and FHidden only hides it from
    /// type-library browsers.
    /// </summary>
    [Guid("A0746B66-F44C-4A9E-A607-F36D668B48EE")]
    [ComImport()]
    [TypeLibType(TypeLibTypeFlags.FHidden)]
    public interface CInterface___v13
    {
        
        /// <summary>
        /// InternalCall with MethodCodeType.Runtime tells the CLR that the runtime generates the
        /// body as a COM call stub, which is why no member has code. Both arguments are IDispatch
        /// pointers passed in and out: the component receives the caller's objects, and any
        /// reference it writes back replaces the caller's variable.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809345)]
        void InicializaInfo(
                    [In] [Out] [MarshalAs(UnmanagedType.IDispatch)] ref object oGDDtrataBDapp, 
                    [In] [Out] [MarshalAs(UnmanagedType.IDispatch)] ref object oFormMDIapp);
        
        /// <summary>
        /// MarshalAs(UnmanagedType.Interface) makes the returned native pointer arrive wrapped as
        /// the declared interface type, and a null pointer arrives as null; the same holds for each
        /// Create method.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.Interface)]
        [DispId(1610809346)]
        CPEndereco CreateCPEndereco();
        
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.Interface)]
        [DispId(1610809347)]
        CPFisJur CreateCPFisJur();
        
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.Interface)]
        [DispId(1610809348)]
        CPMarca CreateCPMarca();
        
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.Interface)]
        [DispId(1610809349)]
        CRelatorios CreateCRelatorios();
        
        /// <summary>
        /// Only a getter is declared, so the property fills one vtable slot and C# code cannot
        /// assign it.
        /// </summary>
        [DispId(1745027072)]
        ObveTra.GDDtrataBD pTrataBD
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [DispId(1745027072)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
        
        /// <summary>
        /// Both vValor and the result are VARIANTs (UnmanagedType.Struct on object), so a boxed
        /// number, a string, a COM object or null can be passed, and null goes as an empty VARIANT.
        /// vModo crosses as the enum's underlying integer.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.Struct)]
        [DispId(1610809351)]
        object ProgressBar(
                    [In] EvraRia.ModoProgressBar vModo, 
                    [MarshalAs(UnmanagedType.Struct)] [In] object vValor);
        
        /// <summary>
        /// In COM interop, a bool result is marshaled as VARIANT_BOOL by default, and any non-zero
        /// value arrives as true.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809352)]
        bool ProgressBarCancelado();
        
        /// <summary>
        /// bPodeDepurar is optional with a default of false, so a caller can omit it; oCAutoMod can
        /// be swapped by the component before the call returns.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809353)]
        void CarregaRegistroAutomodulos(
                    [In] [Out] [MarshalAs(UnmanagedType.IDispatch)] ref object oCAutoMod, 
                    [DefaultParameterValue(false)] [Optional] [In] bool bPodeDepurar);
        
        /// <summary>
        /// The result is a VARIANT, so its runtime type is whatever the component stores in it, and
        /// objNothing goes both ways as IDispatch.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.Struct)]
        [DispId(1610809354)]
        object CarregaManutencaoMDB([In] [Out] [MarshalAs(UnmanagedType.IDispatch)] ref object objNothing);
        
        /// <summary>
        /// oAutoModulos is in/out, so after the call the caller's variable holds whatever object
        /// the component left there, which may differ from the one passed in.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809355)]
        void CarregaJanelaAtualizacaoTabelas(
                    [In] bool bJanelaMDIchild, 
                    [In] [Out] [MarshalAs(UnmanagedType.IDispatch)] ref object oAutoModulos);
        
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809356)]
        void CarregaConsultaTabelaDominios(
                    [In] bool bJanelaMDIchild, 
                    [In] [Out] [MarshalAs(UnmanagedType.IDispatch)] ref object oAutoModulos);
        
        /// <summary>
        /// sVersaoApp crosses as an input-only BSTR, and a null string is sent as a null BSTR. Both
        /// flags cross as VARIANT_BOOL.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809357)]
        void CarregaJanelaAlteracoesSistema(
                    [In] bool bJanelaMDIchild, 
                    [MarshalAs(UnmanagedType.BStr)] [In] string sVersaoApp, 
                    [In] bool bForcaAbertura);
        
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809358)]
        void CarregaJanelaTabelaMunicipiosCEP([In] bool bJanelaMDIchild);
        
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809359)]
        void CarregaJanelaTabelaMunicipiosRENAVAM([In] bool bJanelaMDIchild);
        
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809360)]
        void CarregaJanelaTabelaPaises([In] bool bJanelaMDIchild);
        
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809361)]
        void CarregaJanelaTabelaLogradouros([In] bool bJanelaMDIchild);
        
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809362)]
        void CarregaJanelaTabelaMarcasVeiculo([In] bool bJanelaMDIchild);
        
        /// <summary>
        /// oActBar is passed by reference as IDispatch, so the component may replace the caller's
        /// reference on return.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809363)]
        void InicializaMenuObjetosNaAPP([In] [Out] [MarshalAs(UnmanagedType.IDispatch)] ref object oActBar);
        
        /// <summary>
        /// Every parameter is optional and passed by reference: strings as BSTRs and integers as
        /// 32-bit values. The component can read what the caller supplied and write values back.
        /// The bool result is returned separately from those written-back values.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809364)]
        bool SelectionaLogradouro(
                    [MarshalAs(UnmanagedType.BStr)] [In] [Out] [Optional] ref string sUF, 
                    [Optional] [In] [Out] ref int iCodMunic, 
                    [MarshalAs(UnmanagedType.BStr)] [In] [Out] [Optional] ref string sNomeMunic, 
                    [Optional] [In] [Out] ref int iCodLograd, 
                    [MarshalAs(UnmanagedType.BStr)] [In] [Out] [Optional] ref string sNomeLograd, 
                    [MarshalAs(UnmanagedType.BStr)] [In] [Out] [Optional] ref string sCEP, 
                    [MarshalAs(UnmanagedType.BStr)] [In] [Out] [Optional] ref string sTipoLograd, 
                    [MarshalAs(UnmanagedType.BStr)] [In] [Out] [Optional] ref string sBairro, 
                    [Optional] [In] [Out] ref int iCodCorreio);
        
        /// <summary>
        /// sUF is the only parameter here with an explicit default, an empty string; the other
        /// three are optional with no declared default.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809365)]
        bool SelecionaMunicipio(
                    [Optional] [In] [Out] ref int iCodMunic, 
                    [MarshalAs(UnmanagedType.BStr)] [In] [Out] [Optional] ref string sDescrMunic, 
                    [Optional] [In] [Out] ref int iCodRENAVAM, 
                    [DefaultParameterValue("")] [Optional] [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string sUF);
        
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809366)]
        bool SelecionaMunicipioRENAVAM(
                    [Optional] [In] [Out] ref int iCodRENAVAM, 
                    [MarshalAs(UnmanagedType.BStr)] [In] [Out] [Optional] ref string sDescrMunic, 
                    [DefaultParameterValue("")] [Optional] [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string sUF);
        
        /// <summary>
        /// All three parameters are optional and in/out, so each one can carry a value in and bring
        /// a value back.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809367)]
        bool SelecionaPais(
                    [Optional] [In] [Out] ref int iCodPais, 
                    [MarshalAs(UnmanagedType.BStr)] [In] [Out] [Optional] ref string sDescrPais, 
                    [MarshalAs(UnmanagedType.BStr)] [In] [Out] [Optional] ref string sCodRENACH);
        
        /// <summary>
        /// Returned as IDispatch, so C# sees a plain object and must use late binding, such as
        /// dynamic or reflection, to reach its members.
        /// </summary>
        [DispId(1745027096)]
        object pMDI
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [DispId(1745027096)]
            [return: MarshalAs(UnmanagedType.IDispatch)]
            get;
        }
        
        /// <summary>
        /// bMODAL and bDepurando default to false. oParent and oPRListPriForm carry
        /// IDispatchConstant, which makes an omitted argument go as a null dispatch pointer rather
        /// than a missing VARIANT. C# may omit the ref keyword and these optional arguments on COM
        /// interface calls.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809372)]
        void ShowForm(
                    [In] [Out] [MarshalAs(UnmanagedType.IDispatch)] ref object oForm, 
                    [DefaultParameterValue(false)] [Optional] [In] bool bMODAL, 
                    [Optional] [In] [Out] [IDispatchConstant] [MarshalAs(UnmanagedType.IDispatch)] ref object oParent, 
                    [DefaultParameterValue(false)] [Optional] [In] bool bDepurando, 
                    [Optional] [In] [Out] [IDispatchConstant] [MarshalAs(UnmanagedType.IDispatch)] ref object oPRListPriForm);
        
        /// <summary>
        /// The result is a VARIANT, so the caller gets back an object whose type depends on what
        /// the component returns.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.Struct)]
        [DispId(1610809377)]
        object FinalizaClasse();
        
        /// <summary>
        /// With both accessors declared, the property fills two vtable slots, getter first and then
        /// setter, and the setter's value is input only; the same holds for each read/write bool
        /// property below.
        /// </summary>
        [DispId(1745027101)]
        bool DepurarandoJanelas
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [DispId(1745027101)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [DispId(1745027101)]
            [param: In()]
            set;
        }
        
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809378)]
        void FecharJanelas();
        
        /// <summary>
        /// Read-only, and its value arrives wrapped as the CRelatorios interface, like the result
        /// of CreateCRelatorios.
        /// </summary>
        [DispId(1745027108)]
        EvraRia.CRelatorios pRelatorios
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [DispId(1745027108)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
        
        /// <summary>
        /// Like pMDI, this arrives as a late-bound IDispatch object.
        /// </summary>
        [DispId(1745027107)]
        object pMenu
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [DispId(1745027107)]
            [return: MarshalAs(UnmanagedType.IDispatch)]
            get;
        }
        
        /// <summary>
        /// This factory sits after several properties rather than with the other Create methods.
        /// Its position fixes its vtable slot, so it must not be moved to join them.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.Interface)]
        [DispId(1610809382)]
        CPVeiculo CreateCPVeiculo();
        
        [DispId(1745027111)]
        bool ForcarShowInfoMousePRList
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [DispId(1745027111)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [DispId(1745027111)]
            [param: In()]
            set;
        }
        
        [DispId(1745027112)]
        bool UsarTipoEMailCRDprProtocolo
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [DispId(1745027112)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [DispId(1745027112)]
            [param: In()]
            set;
        }
        
        /// <summary>
        /// IDQtdItens defaults to "PRCombo" here and in ComboCarregaHistorico,
        /// ComboLeQtdItensHistorico and ComboSetaQtdItensHistorico. Calls that omit it in any of
        /// the four therefore pass the same identifier to the component.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809392)]
        void ComboAtualizaHistorico(
                    [MarshalAs(UnmanagedType.BStr)] [In] string sChaveHISTORICO, 
                    [MarshalAs(UnmanagedType.BStr)] [In] string sItemHistorico, 
                    [DefaultParameterValue("PRCombo")] [Optional] [MarshalAs(UnmanagedType.BStr)] [In] string IDQtdItens);
        
        /// <summary>
        /// sListaHistorico crosses as a SAFEARRAY passed in and out. Because it is typed as
        /// System.Array rather than a typed array, what comes back can have any element type and
        /// lower bound, so read its bounds from the returned array.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809393)]
        void ComboCarregaHistorico(
                    [MarshalAs(UnmanagedType.BStr)] [In] string sCHAVEdoHistorico, 
                    [In] [Out] ref System.Array sListaHistorico, 
                    [DefaultParameterValue("PRCombo")] [Optional] [MarshalAs(UnmanagedType.BStr)] [In] string IDQtdItens);
        
        /// <summary>
        /// Takes the same nine in/out parameters as SelectionaLogradouro, plus an input-only
        /// bPreConsulta defaulting to false. Each method has its own DispId and vtable slot, so
        /// both stay callable.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809397)]
        bool SelectionaLogradouro2(
                    [MarshalAs(UnmanagedType.BStr)] [In] [Out] [Optional] ref string sUF, 
                    [Optional] [In] [Out] ref int iCodMunic, 
                    [MarshalAs(UnmanagedType.BStr)] [In] [Out] [Optional] ref string sNomeMunic, 
                    [Optional] [In] [Out] ref int iCodLograd, 
                    [MarshalAs(UnmanagedType.BStr)] [In] [Out] [Optional] ref string sNomeLograd, 
                    [MarshalAs(UnmanagedType.BStr)] [In] [Out] [Optional] ref string sCEP, 
                    [MarshalAs(UnmanagedType.BStr)] [In] [Out] [Optional] ref string sTipoLograd, 
                    [MarshalAs(UnmanagedType.BStr)] [In] [Out] [Optional] ref string sBairro, 
                    [Optional] [In] [Out] ref int iCodCorreio, 
                    [DefaultParameterValue(false)] [Optional] [In] bool bPreConsulta);
        
        /// <summary>
        /// The count crosses as a 16-bit short, so it lies between -32768 and 32767. This matches
        /// the type that ComboSetaQtdItensHistorico accepts.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809405)]
        short ComboLeQtdItensHistorico([DefaultParameterValue("PRCombo")] [Optional] [MarshalAs(UnmanagedType.BStr)] [In] string IDQtdItens);
        
        /// <summary>
        /// iQtd is a short, so an int count must be narrowed by the caller; for example, 40000 does
        /// not fit and wraps to a negative value under an unchecked cast.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809406)]
        void ComboSetaQtdItensHistorico(
                    [In] short iQtd, 
                    [DefaultParameterValue("PRCombo")] [Optional] [MarshalAs(UnmanagedType.BStr)] [In] string IDQtdItens);
        
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809414)]
        void CarregaJanelaOrgaosPoliciaCivil([In] bool bJanelaMDIchild);
        
        /// <summary>
        /// Like the other Create methods, this returns the native pointer wrapped as the declared
        /// interface, or null.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.Interface)]
        [DispId(1610809416)]
        CPAuto CreateCPAuto();
        
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.Interface)]
        [DispId(1610809417)]
        CPCondutor CreateCPCondutor();
        
        [DispId(1745027147)]
        bool ForcarBotoesItensMenu
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [DispId(1745027147)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [DispId(1745027147)]
            [param: In()]
            set;
        }
        
        [DispId(1745027146)]
        bool NaoAutoOcultarPainelCriterios
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [DispId(1745027146)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [DispId(1745027146)]
            [param: In()]
            set;
        }
        
        /// <summary>
        /// enTpDoc crosses as its underlying integer and sDoc as an input-only BSTR. oControle is
        /// in/out, so the component may replace it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809422)]
        void CarregaEspelhoAR(
                    [In] [Out] [MarshalAs(UnmanagedType.IDispatch)] ref object oControle, 
                    [In] EvraRia.enTipoDocECT enTpDoc, 
                    [MarshalAs(UnmanagedType.BStr)] [In] string sDoc);
        
        /// <summary>
        /// sCliente is input only, while sSetor and sDescricao are optional in/out BSTRs that the
        /// component can overwrite. The bool result reports separately from them.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809427)]
        bool SelecionaSetor(
                    [MarshalAs(UnmanagedType.BStr)] [In] string sCliente, 
                    [MarshalAs(UnmanagedType.BStr)] [In] [Out] [Optional] ref string sSetor, 
                    [MarshalAs(UnmanagedType.BStr)] [In] [Out] [Optional] ref string sDescricao);
        
        /// <summary>
        /// iShowLstMsg is a 16-bit short, and the bool result crosses as VARIANT_BOOL.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809430)]
        bool CarregaListaMensagensLogon([In] short iShowLstMsg);
        
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809433)]
        void CarregaListaMensagensRecebidas();
        
        /// <summary>
        /// vLarguraMinima and vAlturaMinima are VARIANTs, so an int, a double, a string or null can
        /// be passed for either. oForm is passed by reference as IDispatch.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809442)]
        void LimitaResize(
                    [In] [Out] [MarshalAs(UnmanagedType.IDispatch)] ref object oForm, 
                    [MarshalAs(UnmanagedType.Struct)] [In] object vLarguraMinima, 
                    [MarshalAs(UnmanagedType.Struct)] [In] object vAlturaMinima);
        
        /// <summary>
        /// The last member declared, so its getter and setter take the final two vtable slots; any
        /// new member must go after it to keep earlier slots unchanged.
        /// </summary>
        [DispId(1745027171)]
        bool MostrarTransacoes
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [DispId(1745027171)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [DispId(1745027171)]
            [param: In()]
            set;
        }
    }
}
