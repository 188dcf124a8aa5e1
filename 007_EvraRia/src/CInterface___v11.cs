/*
 * Declares a COM interface that managed code uses to call a component outside .NET. The runtime
 * forwards each call to the COM object and converts the arguments to COM types: BSTR for strings,
 * VARIANT for object values marked Struct, IDispatch or interface pointers for objects, and in/out
 * references that the callee may overwrite. The interface has factory methods that return further
 * COM interfaces (CPEndereco, CPFisJur, CPMarca, CRelatorios, CPVeiculo, CPAuto, CPCondutor).
 * Methods whose names start with Carrega take a bJanelaMDIchild flag or dispatch objects.
 * Selection methods return bool and hand their results back through ref parameters. Combo history
 * methods share a string key, and read/write bool properties hold options on the COM side.
 */
namespace EvraRia {
    
    
    /// <summary>
    /// ComImport plus the Guid below let a runtime callable wrapper be cast to this interface. The
    /// cast runs QueryInterface with this exact GUID, so changing it makes every cast fail with
    /// InvalidCastException. No InterfaceTypeAttribute is given, so the interface defaults to dual.
    /// Its vtable slots therefore follow declaration order, and inserting, removing or reordering
    /// members shifts every later slot and misroutes early-bound calls.
    /// </summary>
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.GuidAttribute("148E5D59-A533-4274-8734-8B872614FADD")]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FHidden)]
    public interface CInterface___v11 {
        
        /// <summary>
        /// Both arguments travel as IDispatch pointers in both directions. Each must be an
        /// assignable variable, and on return it holds whatever object the callee left there, which
        /// may differ from the one passed in. A managed object passed here is exposed to COM
        /// through a COM-callable wrapper.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809345)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void InicializaInfo([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object oGDDtrataBDapp, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object oFormMDIapp);
        
        /// <summary>
        /// The factory methods return an interface pointer that the runtime wraps in a runtime
        /// callable wrapper of the declared type. That wrapper keeps a COM reference until it is
        /// garbage-collected or released with Marshal.ReleaseComObject.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809346)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        CPEndereco CreateCPEndereco();
        
        [System.Runtime.InteropServices.DispIdAttribute(1610809347)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        CPFisJur CreateCPFisJur();
        
        [System.Runtime.InteropServices.DispIdAttribute(1610809348)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        CPMarca CreateCPMarca();
        
        /// <summary>
        /// CRelatorios can also be read through the pRelatorios property further down. Whether the
        /// two hand back the same instance is decided by the COM side, not by this declaration.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809349)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        CRelatorios CreateCRelatorios();
        
        /// <summary>
        /// Only a getter is declared, so the property is read-only from .NET and any assignment
        /// fails to compile. The property and its getter carry the same DispId so that IDispatch
        /// callers and early-bound callers reach the same member.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027072)]
        ObveTra.GDDtrataBD pTrataBD {
            [System.Runtime.InteropServices.DispIdAttribute(1745027072)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// vModo is an enum and is marshaled as its underlying integer value. vValor and the return
        /// value are VARIANTs, so a caller may pass any boxed primitive, string or null. The caller
        /// must check the runtime type of the returned object before casting it, because a VARIANT
        /// can come back as several CLR types or as null.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809351)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        object ProgressBar([System.Runtime.InteropServices.In()] ModoProgressBar vModo, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] object vValor);
        
        /// <summary>
        /// In COM interop a bool return is marshaled as a VARIANT_BOOL by default, and the runtime
        /// converts any nonzero value to true.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809352)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool ProgressBarCancelado();
        
        /// <summary>
        /// oCAutoMod goes in and out as an IDispatch pointer. The default of false for bPodeDepurar
        /// is copied into each caller's call site at compile time, so changing it here has no
        /// effect on callers until they are recompiled.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809353)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void CarregaRegistroAutomodulos([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object oCAutoMod, [System.Runtime.InteropServices.In()] bool bPodeDepurar = false);
        
        /// <summary>
        /// Although the parameter is an in/out reference, it must still be a variable; a null
        /// reference is marshaled as a null dispatch pointer. The result is a VARIANT and needs a
        /// type check before any cast.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809354)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        object CarregaManutencaoMDB([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object objNothing);
        
        /// <summary>
        /// bJanelaMDIchild is a plain bool marshaled as VARIANT_BOOL. oAutoModulos is passed by
        /// reference as an IDispatch, so the caller's variable can be replaced by the callee.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809355)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void CarregaJanelaAtualizacaoTabelas([System.Runtime.InteropServices.In()] bool bJanelaMDIchild, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object oAutoModulos);
        
        /// <summary>
        /// Has the same parameter shape as CarregaJanelaAtualizacaoTabelas but a distinct DispId,
        /// so the two are separate entries in both the vtable and the dispatch table.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809356)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void CarregaConsultaTabelaDominios([System.Runtime.InteropServices.In()] bool bJanelaMDIchild, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object oAutoModulos);
        
        /// <summary>
        /// sVersaoApp is converted to a BSTR for the call; a null string reaches the callee as a
        /// null BSTR rather than an empty one.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809357)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void CarregaJanelaAlteracoesSistema([System.Runtime.InteropServices.In()] bool bJanelaMDIchild, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string sVersaoApp, [System.Runtime.InteropServices.In()] bool bForcaAbertura);
        
        /// <summary>
        /// This method and the three after it each take only the bJanelaMDIchild flag and return
        /// nothing. Any outcome is visible only through side effects on the COM side or through a
        /// COMException raised from a failing HRESULT.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809358)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void CarregaJanelaTabelaMunicipiosCEP([System.Runtime.InteropServices.In()] bool bJanelaMDIchild);
        
        [System.Runtime.InteropServices.DispIdAttribute(1610809359)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void CarregaJanelaTabelaMunicipiosRENAVAM([System.Runtime.InteropServices.In()] bool bJanelaMDIchild);
        
        [System.Runtime.InteropServices.DispIdAttribute(1610809360)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void CarregaJanelaTabelaPaises([System.Runtime.InteropServices.In()] bool bJanelaMDIchild);
        
        [System.Runtime.InteropServices.DispIdAttribute(1610809361)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void CarregaJanelaTabelaLogradouros([System.Runtime.InteropServices.In()] bool bJanelaMDIchild);
        
        /// <summary>
        /// Keeps the same bool-only signature as the preceding table windows; its DispId follows
        /// theirs in the sequence and must stay unchanged.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809362)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void CarregaJanelaTabelaMarcasVeiculo([System.Runtime.InteropServices.In()] bool bJanelaMDIchild);
        
        /// <summary>
        /// oActBar is passed in and out as IDispatch, so the argument must be an assignable
        /// variable holding a dispatch-capable object or null.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809363)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void InicializaMenuObjetosNaAPP([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object oActBar);
        
        /// <summary>
        /// Every one of the nine parameters is in/out and marked Optional. The caller's values are
        /// sent to the callee, and whatever the callee writes replaces them on return. The strings
        /// travel as BSTRs and the ints as 32-bit values. The bool result is separate from the
        /// returned fields, so read the fields only when it makes sense from that result.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809364)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool SelectionaLogradouro([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sUF, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] ref int iCodMunic, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sNomeMunic, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] ref int iCodLograd, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sNomeLograd, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sCEP, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sTipoLograd, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sBairro, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] ref int iCodCorreio);
        
        /// <summary>
        /// sUF combines Optional with a DefaultParameterValue of an empty string. A caller that
        /// honors parameter defaults therefore sends "" rather than null, and the other three
        /// parameters have no declared default value.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809365)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool SelecionaMunicipio([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] ref int iCodMunic, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sDescrMunic, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] ref int iCodRENAVAM, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.DefaultParameterValueAttribute("")] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sUF);
        
        /// <summary>
        /// Has the same pattern as SelecionaMunicipio with the integer code first. sUF again
        /// defaults to an empty string, and all three parameters are returned by reference.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809366)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool SelecionaMunicipioRENAVAM([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] ref int iCodRENAVAM, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sDescrMunic, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.DefaultParameterValueAttribute("")] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sUF);
        
        /// <summary>
        /// All three parameters are optional in/out references. sDescrPais and sCodRENACH are BSTRs
        /// and iCodPais is a 32-bit int; the bool result comes back as a VARIANT_BOOL.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809367)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool SelecionaPais([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] ref int iCodPais, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sDescrPais, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sCodRENACH);
        
        /// <summary>
        /// This read-only property returns a raw IDispatch typed as object, so its members can only
        /// be reached through late binding, such as dynamic or reflection-based IDispatch calls.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027096)]
        object pMDI {
            [System.Runtime.InteropServices.DispIdAttribute(1745027096)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// bMODAL and bDepurando default to false through DefaultParameterValue. oParent and
        /// oPRListPriForm carry IDispatchConstantAttribute, which marks their default as a null
        /// dispatch pointer. oForm is required, and because it is in/out the callee may hand back a
        /// different object in the caller's variable.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809372)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ShowForm([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object oForm, [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.DefaultParameterValueAttribute(false)] [System.Runtime.InteropServices.In()] bool bMODAL, [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)] [System.Runtime.CompilerServices.IDispatchConstantAttribute()] ref object oParent, [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.DefaultParameterValueAttribute(false)] [System.Runtime.InteropServices.In()] bool bDepurando, [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)] [System.Runtime.CompilerServices.IDispatchConstantAttribute()] ref object oPRListPriForm);
        
        /// <summary>
        /// Takes no arguments and returns a VARIANT. Callers that use the result must test its
        /// runtime type, because it may be null or any boxed value.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809377)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        object FinalizaClasse();
        
        /// <summary>
        /// The getter and setter share one DispId; IDispatch tells a read from a write by the
        /// property-get versus property-put invocation flag, not by the id.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027101)]
        bool DepurarandoJanelas {
            [System.Runtime.InteropServices.DispIdAttribute(1745027101)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(1745027101)]
            [param: System.Runtime.InteropServices.In()]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Takes no arguments and returns nothing, so failure is visible only as a COMException
        /// thrown from a failing HRESULT.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809378)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void FecharJanelas();
        
        /// <summary>
        /// Only a getter is declared, and its result is marshaled as a COM interface pointer
        /// wrapped as CRelatorios.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027108)]
        CRelatorios pRelatorios {
            [System.Runtime.InteropServices.DispIdAttribute(1745027108)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Like pMDI, this returns an untyped IDispatch as object, so callers need late binding to
        /// use it.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027107)]
        object pMenu {
            [System.Runtime.InteropServices.DispIdAttribute(1745027107)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }

        /// <summary>
        /// This factory sits after pMenu in the declaration order. Its vtable slot depends on that
        /// position, so it must stay here even though the other Create methods are grouped near the
        /// top.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809382)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        CPVeiculo CreateCPVeiculo();
        
        /// <summary>
        /// This bool property can be read and written. Both accessors use the same DispId, and the
        /// value crosses the boundary as a VARIANT_BOOL.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027111)]
        bool ForcarShowInfoMousePRList {
            [System.Runtime.InteropServices.DispIdAttribute(1745027111)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(1745027111)]
            [param: System.Runtime.InteropServices.In()]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }
        
        /// <summary>
        /// This bool property can be read and written. Its setter's In attribute means the value
        /// only travels from caller to callee.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027112)]
        bool UsarTipoEMailCRDprProtocolo {
            [System.Runtime.InteropServices.DispIdAttribute(1745027112)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(1745027112)]
            [param: System.Runtime.InteropServices.In()]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// IDQtdItens defaults to "PRCombo", the same default used by ComboCarregaHistorico,
        /// ComboLeQtdItensHistorico and ComboSetaQtdItensHistorico. Callers that omit it in all
        /// four calls therefore pass an identical string. As with the other defaults, the value is
        /// compiled into call sites.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809392)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ComboAtualizaHistorico([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string sChaveHISTORICO, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string sItemHistorico, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string IDQtdItens = "PRCombo");
        
        /// <summary>
        /// sListaHistorico is an in/out System.Array. The callee may return a different array, so
        /// the caller must check its element type and bounds rather than assume those of the array
        /// passed in. The key parameters travel as BSTRs.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809393)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ComboCarregaHistorico([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string sCHAVEdoHistorico, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref System.Array sListaHistorico, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string IDQtdItens = "PRCombo");

        /// <summary>
        /// Takes the same nine in/out fields as SelectionaLogradouro plus an in-only bPreConsulta
        /// that defaults to false. It has its own DispId and vtable slot, so the two methods
        /// coexist and neither replaces the other.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809397)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool SelectionaLogradouro2([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sUF, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] ref int iCodMunic, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sNomeMunic, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] ref int iCodLograd, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sNomeLograd, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sCEP, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sTipoLograd, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sBairro, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] ref int iCodCorreio, [System.Runtime.InteropServices.In()] bool bPreConsulta = false);
        
        /// <summary>
        /// Returns a 16-bit short, so the count it reports is limited to -32768 through 32767.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809405)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        short ComboLeQtdItensHistorico([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string IDQtdItens = "PRCombo");
        
        /// <summary>
        /// iQtd is a 16-bit short, so larger counts cannot be expressed here. A C# caller holding
        /// an int must cast it, and an unchecked cast wraps: for example, 40000 becomes -25536.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809406)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ComboSetaQtdItensHistorico([System.Runtime.InteropServices.In()] short iQtd, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string IDQtdItens = "PRCombo");
        
        /// <summary>
        /// This method matches the other table-window calls: a single bJanelaMDIchild flag and no
        /// return value.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809414)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void CarregaJanelaOrgaosPoliciaCivil([System.Runtime.InteropServices.In()] bool bJanelaMDIchild);
        
        /// <summary>
        /// Returns a new interface pointer wrapped as CPAuto, held by its runtime callable wrapper
        /// until that wrapper is collected or released.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809416)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        CPAuto CreateCPAuto();
        
        [System.Runtime.InteropServices.DispIdAttribute(1610809417)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        CPCondutor CreateCPCondutor();
        
        /// <summary>
        /// The DispId of this property is one greater than that of NaoAutoOcultarPainelCriterios
        /// below, so declaration order and DispId order differ here. Vtable calls follow the order,
        /// and dispatch calls follow the ids.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027147)]
        bool ForcarBotoesItensMenu {
            [System.Runtime.InteropServices.DispIdAttribute(1745027147)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(1745027147)]
            [param: System.Runtime.InteropServices.In()]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }
        
        /// <summary>
        /// Both accessors use the same DispId; the In attribute on the setter parameter means the
        /// value only flows into the COM object.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027146)]
        bool NaoAutoOcultarPainelCriterios {
            [System.Runtime.InteropServices.DispIdAttribute(1745027146)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(1745027146)]
            [param: System.Runtime.InteropServices.In()]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }
        
        /// <summary>
        /// oControle is an in/out IDispatch. enTpDoc is an enum marshaled as its underlying
        /// integer, and sDoc is sent as an in-only BSTR.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809422)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void CarregaEspelhoAR([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object oControle, [System.Runtime.InteropServices.In()] enTipoDocECT enTpDoc, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string sDoc);
        
        /// <summary>
        /// sCliente is in-only, while sSetor and sDescricao are optional in/out BSTRs. Their values
        /// on return come from the callee and replace what the caller passed.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809427)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool SelecionaSetor([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string sCliente, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sSetor, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sDescricao);
        
        /// <summary>
        /// iShowLstMsg is a 16-bit short, so callers holding an int must cast it. The bool result
        /// is marshaled as a VARIANT_BOOL.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809430)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool CarregaListaMensagensLogon([System.Runtime.InteropServices.In()] short iShowLstMsg);
        
        [System.Runtime.InteropServices.DispIdAttribute(1610809433)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void CarregaListaMensagensRecebidas();
        
        /// <summary>
        /// The two minimum sizes are VARIANTs, so the caller can pass any boxed numeric value or
        /// null. How those values are interpreted happens on the COM side. oForm is passed by
        /// reference and may be replaced by the callee.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809442)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void LimitaResize([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object oForm, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] object vLarguraMinima, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] object vAlturaMinima);
        
        /// <summary>
        /// This read/write bool property is the last member of the interface, and the vtable ends
        /// with its two accessors. New members can only be appended after it without shifting
        /// existing slots.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027171)]
        bool MostrarTransacoes {
            [System.Runtime.InteropServices.DispIdAttribute(1745027171)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(1745027171)]
            [param: System.Runtime.InteropServices.In()]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }
    }
}
