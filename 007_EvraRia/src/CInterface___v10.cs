#pragma warning disable 1591

namespace EvraRia
{

    /// <summary>
    /// ComImport tells the runtime that the interface is already defined in COM. The Guid is the
    /// IID sent in QueryInterface when a wrapper is cast to this type, and if it differs from the
    /// component's IID the cast throws InvalidCastException. The TypeLibType value is a raw short
    /// cast of TypeLibTypeFlags carried over from the type library. Members map to vtable slots by
    /// position, so inserting, removing or reordering them breaks early-bound calls even when every
    /// DispId stays the same.
    /// </summary>
    [global::System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(16)))]
    [global::System.Runtime.InteropServices.GuidAttribute("6D1F2515-C9E4-4098-9FFE-4A299F84292C")]
    [global::System.Runtime.InteropServices.ComImportAttribute()]
    public interface CInterface___v10
    {        
        /// <summary>
        /// Both arguments travel by reference as IDispatch pointers marked In and Out, so the
        /// component receives the caller's objects and may replace them, and the caller's variables
        /// hold whatever reference it leaves there. A managed object passed here must be exposable
        /// through IDispatch. Method DispIds rise in declaration order across the interface, and
        /// each must keep matching the component's value, or late-bound calls will reach the wrong
        /// member or fail.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809345)]
        void InicializaInfo([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object oGDDtrataBDapp, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object oFormMDIapp);
        
        /// <summary>
        /// Each Create member returns an early-bound interface pointer, which the runtime wraps in
        /// a runtime callable wrapper typed as the named ObveTra interface. A null pointer from the
        /// component arrives as null, so callers should check before use.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809346)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)]
        ObveTra.CPEndereco CreateCPEndereco();
        
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809347)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)]
        ObveTra.CPFisJur CreateCPFisJur();
        
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809348)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)]
        ObveTra.CPMarca CreateCPMarca();
        
        /// <summary>
        /// The result has the same interface type as the pRelatorios property, but nothing in this
        /// declaration says whether both give the same instance.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809349)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)]
        ObveTra.CRelatorios CreateCRelatorios();
        
        /// <summary>
        /// This property is get-only. Its getter repeats the property's DispId because COM
        /// identifies a property's accessors by one shared DISPID and tells them apart by invoke
        /// kind. Giving the getter a different value would break late-bound reads.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027072)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)]
        ObveTra.GDDtrataBD pTrataBD
        {
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027072)]
            [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }
        
        /// <summary>
        /// vModo is an ObveTra enum passed by value as its underlying integer. vValor and the
        /// result are VARIANTs, so any boxed primitive, string or null can be sent: a boxed int 50
        /// goes across as VT_I4 and null as VT_EMPTY. The result comes back as whatever CLR type
        /// the runtime maps the returned VARIANT to, so callers must cast it.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809351)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)]
        object ProgressBar([global::System.Runtime.InteropServices.InAttribute()] ObveTra.ModoProgressBar vModo, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object vValor);
        
        /// <summary>
        /// In COM interfaces a bool maps to VARIANT_BOOL by default, and the runtime converts it to
        /// a CLR bool, so any nonzero value reads as true.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809352)]
        bool ProgressBarCancelado();
        
        /// <summary>
        /// The C# default of false compiles into an optional parameter, so callers may leave
        /// bPodeDepurar out. oCAutoMod behaves like the InicializaInfo arguments, as an IDispatch
        /// reference passed in both directions.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809353)]
        void CarregaRegistroAutomodulos([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object oCAutoMod, [global::System.Runtime.InteropServices.InAttribute()] bool bPodeDepurar = false);
        
        /// <summary>
        /// Passing null for objNothing sends a null IDispatch pointer. The VARIANT result has to be
        /// cast, like the ProgressBar result.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809354)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)]
        object CarregaManutencaoMDB([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object objNothing);
        
        /// <summary>
        /// This method and CarregaConsultaTabelaDominios share one shape: a by-value flag sent as
        /// VARIANT_BOOL and a by-reference IDispatch that the component may replace before
        /// returning.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809355)]
        void CarregaJanelaAtualizacaoTabelas([global::System.Runtime.InteropServices.InAttribute()] bool bJanelaMDIchild, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object oAutoModulos);
        
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809356)]
        void CarregaConsultaTabelaDominios([global::System.Runtime.InteropServices.InAttribute()] bool bJanelaMDIchild, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object oAutoModulos);
        
        /// <summary>
        /// sVersaoApp is marshaled as a BSTR. The runtime allocates a copy for the call and frees
        /// it afterwards, and a null string crosses as a null BSTR. Both flags are required, since
        /// neither has a default.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809357)]
        void CarregaJanelaAlteracoesSistema([global::System.Runtime.InteropServices.InAttribute()] bool bJanelaMDIchild, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sVersaoApp, [global::System.Runtime.InteropServices.InAttribute()] bool bForcaAbertura);
        
        /// <summary>
        /// Each CarregaJanelaTabela member takes only a by-value flag and returns nothing. Failures
        /// reported by the component as HRESULTs are thrown to the caller as exceptions rather than
        /// returned.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809358)]
        void CarregaJanelaTabelaMunicipiosCEP([global::System.Runtime.InteropServices.InAttribute()] bool bJanelaMDIchild);
        
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809359)]
        void CarregaJanelaTabelaMunicipiosRENAVAM([global::System.Runtime.InteropServices.InAttribute()] bool bJanelaMDIchild);
        
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809360)]
        void CarregaJanelaTabelaPaises([global::System.Runtime.InteropServices.InAttribute()] bool bJanelaMDIchild);
        
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809361)]
        void CarregaJanelaTabelaLogradouros([global::System.Runtime.InteropServices.InAttribute()] bool bJanelaMDIchild);
        
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809362)]
        void CarregaJanelaTabelaMarcasVeiculo([global::System.Runtime.InteropServices.InAttribute()] bool bJanelaMDIchild);
        
        /// <summary>
        /// oActBar is passed by reference as IDispatch, so the caller's variable may hold a
        /// different object after the call.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809363)]
        void InicializaMenuObjetosNaAPP([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object oActBar);
        
        /// <summary>
        /// Every parameter is optional and passed by reference In and Out: the caller's values go
        /// in, and the component's values, possibly changed, are copied back. The ints cross as
        /// 32-bit integers and the strings as BSTRs reallocated for the returned values. Omitting a
        /// parameter in C# passes the type's default, 0 or null, because none of them carries a
        /// DefaultParameterValue.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809364)]
        bool SelectionaLogradouro([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sUF, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] ref int iCodMunic, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sNomeMunic, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] ref int iCodLograd, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sNomeLograd, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sCEP, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sTipoLograd, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sBairro, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] ref int iCodCorreio);
        
        /// <summary>
        /// sUF is the only parameter here with DefaultParameterValue, so when it is omitted it is
        /// sent as the declared value and not as null. The other three fall back to the type
        /// default, as in SelectionaLogradouro.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809365)]
        bool SelecionaMunicipio([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] ref int iCodMunic, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sDescrMunic, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] ref int iCodRENAVAM, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.DefaultParameterValueAttribute("")] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sUF);
        
        /// <summary>
        /// This follows the SelecionaMunicipio pattern with iCodRENAVAM first: sUF again has a
        /// declared default, and the other two are optional without one.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809366)]
        bool SelecionaMunicipioRENAVAM([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] ref int iCodRENAVAM, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sDescrMunic, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.DefaultParameterValueAttribute("")] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sUF);
        
        /// <summary>
        /// All three parameters are optional In/Out references with no declared default, so
        /// omitting sCodRENACH sends a null BSTR.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809367)]
        bool SelecionaPais([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] ref int iCodPais, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sDescrPais, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sCodRENACH);
        
        /// <summary>
        /// The value is returned as an IDispatch typed only as object, so members of the returned
        /// object can only be reached late-bound, through dynamic or reflection, and not through a
        /// compile-time interface.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027096)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)]
        object pMDI
        {
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027096)]
            [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)]
            get;
        }
        
        /// <summary>
        /// oForm is required. bMODAL and bDepurando default to false. oParent and oPRListPriForm
        /// carry IDispatchConstant, so when they are omitted the C# compiler sends a null dispatch
        /// pointer wrapped in DispatchWrapper. Any object passed for them is by reference, so the
        /// caller may find it replaced afterwards.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809372)]
        void ShowForm([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object oForm, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.DefaultParameterValueAttribute(false)] bool bMODAL, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)] [System.Runtime.CompilerServices.IDispatchConstantAttribute()] ref object oParent, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.DefaultParameterValueAttribute(false)] bool bDepurando, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)] [System.Runtime.CompilerServices.IDispatchConstantAttribute()] ref object oPRListPriForm);
        
        /// <summary>
        /// This takes no arguments and returns a VARIANT, which the runtime converts to a CLR
        /// object, or to null for VT_EMPTY, before the caller can test it.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809377)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)]
        object FinalizaClasse();
        
        /// <summary>
        /// The property is read/write, and getter and setter share one DispId. Writing true from C#
        /// sends VARIANT_BOOL -1 and false sends 0, and on reading back any nonzero value becomes
        /// true.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027101)]
        bool DepurarandoJanelas
        {
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027101)]
            get;
            // The setter's value is marked In only, so the component cannot hand a changed value
            // back through the assignment.
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027101)]
            [param: global::System.Runtime.InteropServices.InAttribute()]
            set;
        }
        
        /// <summary>
        /// This takes no arguments and returns nothing, so the only way it can report a failure is
        /// through an HRESULT, which the runtime raises as an exception.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809378)]
        void FecharJanelas();
        
        /// <summary>
        /// Like pTrataBD, this property is get-only and returns an early-bound ObveTra interface
        /// whose getter repeats the property's DispId.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027108)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)]
        ObveTra.CRelatorios pRelatorios
        {
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027108)]
            [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }
        
        /// <summary>
        /// pMenu's DispId is lower than pRelatorios' even though pMenu is declared later. Property
        /// DispIds do not follow vtable order, so each must be copied exactly and never renumbered
        /// to look sequential.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027107)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)]
        object pMenu
        {
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027107)]
            [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)]
            get;
        }
        
        /// <summary>
        /// Like the other Create members, this returns a wrapped early-bound interface, or null if
        /// the component returns no pointer.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809382)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)]
        ObveTra.CPVeiculo CreateCPVeiculo();
        
        /// <summary>
        /// This is a read/write flag with one shared DispId for get and set. Its value lives in the
        /// component, so setting it affects whatever the component does with it and nothing in the
        /// wrapper.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027111)]
        bool ForcarShowInfoMousePRList
        {
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027111)]
            get;
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027111)]
            [param: global::System.Runtime.InteropServices.InAttribute()]
            set;
        }
        
        /// <summary>
        /// This is another read/write VARIANT_BOOL flag with the same shared DispId rule as the
        /// other boolean properties.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027112)]
        bool UsarTipoEMailCRDprProtocolo
        {
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027112)]
            get;
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027112)]
            [param: global::System.Runtime.InteropServices.InAttribute()]
            set;
        }
        
        /// <summary>
        /// The three strings are sent in as BSTRs. IDQtdItens defaults to "PRCombo", and
        /// ComboCarregaHistorico, ComboLeQtdItensHistorico and ComboSetaQtdItensHistorico declare
        /// the same default, so leaving it out of all four calls passes one identical value to
        /// each.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809392)]
        void ComboAtualizaHistorico([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sChaveHISTORICO, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sItemHistorico, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string IDQtdItens = "PRCombo");
        
        /// <summary>
        /// sListaHistorico is a SAFEARRAY passed by reference in both directions, and the component
        /// may return a different array. Since it is typed as System.Array rather than a vector,
        /// the returned array can have a lower bound other than zero, so read GetLowerBound and
        /// GetUpperBound instead of assuming indexes start at 0.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809393)]
        void ComboCarregaHistorico([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sCHAVEdoHistorico, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] ref global::System.Array sListaHistorico, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string IDQtdItens = "PRCombo");
        
        /// <summary>
        /// The nine optional In/Out parameters match SelectionaLogradouro in order and marshaling,
        /// and bPreConsulta is added last with a default of false. Callers that omit it send false.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809397)]
        bool SelectionaLogradouro2([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sUF, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] ref int iCodMunic, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sNomeMunic, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] ref int iCodLograd, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sNomeLograd, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sCEP, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sTipoLograd, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sBairro, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] ref int iCodCorreio, [global::System.Runtime.InteropServices.InAttribute()] bool bPreConsulta = false);
        
        /// <summary>
        /// The count comes back as a 16-bit short, and ComboSetaQtdItensHistorico takes a short
        /// too, so values outside -32768 to 32767 cannot be set or read through either method.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809405)]
        short ComboLeQtdItensHistorico([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string IDQtdItens = "PRCombo");
        
        /// <summary>
        /// iQtd is by value and In only. Passing a value above 32767 from an int needs an explicit
        /// cast, which wraps it: 40000 becomes -25536.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809406)]
        void ComboSetaQtdItensHistorico([global::System.Runtime.InteropServices.InAttribute()] short iQtd, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string IDQtdItens = "PRCombo");
        
        /// <summary>
        /// This has the same single-flag shape as the CarregaJanelaTabela members: a VARIANT_BOOL
        /// by value and no result.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809414)]
        void CarregaJanelaOrgaosPoliciaCivil([global::System.Runtime.InteropServices.InAttribute()] bool bJanelaMDIchild);
        
        /// <summary>
        /// This returns a wrapped ObveTra interface pointer, which may be null, and is marshaled as
        /// UnmanagedType.Interface like every other Create member.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809416)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)]
        ObveTra.CPAuto CreateCPAuto();
        
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809417)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)]
        ObveTra.CPCondutor CreateCPCondutor();
        
        /// <summary>
        /// ForcarBotoesItensMenu's DispId is one above NaoAutoOcultarPainelCriterios', although it
        /// is declared first. Keep both values and the declaration order exactly as they are.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027147)]
        bool ForcarBotoesItensMenu
        {
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027147)]
            get;
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027147)]
            [param: global::System.Runtime.InteropServices.InAttribute()]
            set;
        }
        
        /// <summary>
        /// This is a read/write flag whose getter and setter share the DispId. The setter's value
        /// is In only.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027146)]
        bool NaoAutoOcultarPainelCriterios
        {
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027146)]
            get;
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027146)]
            [param: global::System.Runtime.InteropServices.InAttribute()]
            set;
        }
        
        /// <summary>
        /// oControle is a by-reference IDispatch that may be replaced. enTpDoc is an ObveTra enum
        /// passed by value as its underlying integer. sDoc is an In-only BSTR, so changes the
        /// component makes to it never reach the caller.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809422)]
        void CarregaEspelhoAR([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object oControle, [global::System.Runtime.InteropServices.InAttribute()] ObveTra.enTipoDocECT enTpDoc, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sDoc);
        
        /// <summary>
        /// sCliente is required and In only, while sSetor and sDescricao are optional In/Out BSTRs
        /// without declared defaults, so omitting them sends null and the caller cannot see any
        /// values the component writes there.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809427)]
        bool SelecionaSetor([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sCliente, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sSetor, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sDescricao);
        
        /// <summary>
        /// iShowLstMsg is a 16-bit short passed by value, and the result comes back as a
        /// VARIANT_BOOL converted to bool.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809430)]
        bool CarregaListaMensagensLogon([global::System.Runtime.InteropServices.InAttribute()] short iShowLstMsg);
        
        /// <summary>
        /// This takes no arguments and gives no result, so the call changes only state inside the
        /// component, and failures surface as exceptions.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809433)]
        void CarregaListaMensagensRecebidas();
        
        /// <summary>
        /// oForm is passed by reference as IDispatch. Both minimums are VARIANTs, so the CLR type
        /// chosen sets the variant type: a boxed int 4800 goes as VT_I4, 4800.0 as VT_R8 and null
        /// as VT_EMPTY, and the component alone decides how each is interpreted.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809442)]
        void LimitaResize([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object oForm, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object vLarguraMinima, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object vAlturaMinima);
        
        /// <summary>
        /// This is the last read/write flag, with one DispId for get and set. As the final member
        /// it also holds the final vtable slot, so new members must be added after it if
        /// early-bound calls are to keep working.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027171)]
        bool MostrarTransacoes
        {
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027171)]
            get;
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027171)]
            [param: global::System.Runtime.InteropServices.InAttribute()]
            set;
        }
    }
}
#pragma warning restore 1591
