/*
 * Declares the managed view of an existing COM interface so .NET code can call an unmanaged
 * component. No member has a body: each is flagged InternalCall and the runtime forwards the call
 * to the COM object, by vtable slot for early-bound callers or by DispId for late-bound ones. The
 * members form a few groups: an initializer that takes two IDispatch objects, factory methods that
 * return other interfaces of this namespace, window-opening calls keyed by a bool, selection calls
 * that return a bool and fill ref parameters, combo-history helpers keyed by strings, and bool or
 * object properties. All state lives in the COM object, and the declarations themselves impose no
 * call order.
 */
namespace EvraRia {
    /// <summary>
    /// ComImport with this Guid tells the runtime that the type is an existing COM interface with
    /// that IID. Casting a runtime callable wrapper to it triggers QueryInterface for that IID, and
    /// an object lacking it makes the cast throw InvalidCastException. Early-bound calls go through
    /// vtable slots taken from declaration order, so inserting, removing or reordering members
    /// shifts every later slot and silently calls the wrong method. FHidden only hides the type in
    /// type-library browsers.
    /// </summary>
    [System.Runtime.InteropServices.ComImport()]
    [System.Runtime.InteropServices.Guid("1E1ED5E6-DD85-479D-9632-C75EF1B5005D")]
    [System.Runtime.InteropServices.TypeLibType(System.Runtime.InteropServices.TypeLibTypeFlags.FHidden)]
    public interface CInterface___v2 {
        
        /// <summary>
        /// Both arguments are ref IDispatch, so the component receives the caller's objects and may
        /// write a different reference back into the same variables. Callers should reread the
        /// variables after the call rather than keep earlier copies. A null argument travels as a
        /// null dispatch pointer.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809345)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void InicializaInfo([System.Runtime.InteropServices.In] [System.Runtime.InteropServices.Out] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object oGDDtrataBDapp, [System.Runtime.InteropServices.In] [System.Runtime.InteropServices.Out] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object oFormMDIapp);
        
        /// <summary>
        /// The result is an interface pointer wrapped as a typed EvraRia.CPEndereco runtime
        /// callable wrapper. Its lifetime follows COM reference counting through that wrapper: it
        /// is released when the wrapper is collected or passed to Marshal.ReleaseComObject.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809346)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
        EvraRia.CPEndereco CreateCPEndereco();
        
        /// <summary>
        /// Marshaled exactly like CreateCPEndereco, but the wrapper is typed as CPFisJur.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809347)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
        EvraRia.CPFisJur CreateCPFisJur();
        
        /// <summary>
        /// Same factory pattern; the returned pointer is exposed as a CPMarca wrapper.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809348)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
        EvraRia.CPMarca CreateCPMarca();
        
        /// <summary>
        /// Same factory pattern for CRelatorios; compare with the read-only pRelatorios property
        /// further down, which has the same type.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809349)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
        EvraRia.CRelatorios CreateCRelatorios();
        
        /// <summary>
        /// Only a getter is declared, so assigning pTrataBD from managed code does not compile. Its
        /// type comes from the ObveTra namespace, so this interop assembly depends on that one.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1745027072)]
        ObveTra.GDDtrataBD pTrataBD {
            // The accessor repeats the property's DispId so IDispatch callers reach it as a
            // property get.
            [System.Runtime.InteropServices.DispId(1745027072)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }
        
        /// <summary>
        /// The value argument and the result are both VARIANTs (UnmanagedType.Struct on object).
        /// The boxed managed type of the result depends on the variant type the component sets: a
        /// VT_I4 arrives as int, a VT_BSTR as string and VT_EMPTY as null. Callers must check the
        /// type before unboxing.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809351)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
        object  ProgressBar([System.Runtime.InteropServices.In()] EvraRia.ModoProgressBar vModo, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object vValor);
        
        /// <summary>
        /// On a COM interface a bool return defaults to VARIANT_BOOL, so 0 maps to false and any
        /// nonzero value, normally -1, maps to true.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809352)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool  ProgressBarCancelado();
        
        /// <summary>
        /// bPodeDepurar has a C# default of false and may be omitted. oCAutoMod is passed in/out as
        /// IDispatch and may come back replaced.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809353)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void  CarregaRegistroAutomodulos([System.Runtime.InteropServices.In] [System.Runtime.InteropServices.Out] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object oCAutoMod, [System.Runtime.InteropServices.In()] bool bPodeDepurar = false);
        
        /// <summary>
        /// Takes one in/out dispatch reference and returns a VARIANT, so the result needs the same
        /// type check as ProgressBar's.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809354)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
        object  CarregaManutencaoMDB([System.Runtime.InteropServices.In] [System.Runtime.InteropServices.Out] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object objNothing);
        
        /// <summary>
        /// bJanelaMDIchild is passed by value as VARIANT_BOOL; oAutoModulos is in/out and may be
        /// replaced by the component.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809355)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void  CarregaJanelaAtualizacaoTabelas([System.Runtime.InteropServices.In()] bool bJanelaMDIchild, [System.Runtime.InteropServices.In] [System.Runtime.InteropServices.Out] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object oAutoModulos);
        
        /// <summary>
        /// Same parameter shape and marshaling as CarregaJanelaAtualizacaoTabelas, under its own
        /// DispId and slot.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809356)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void  CarregaConsultaTabelaDominios([System.Runtime.InteropServices.In()] bool bJanelaMDIchild, [System.Runtime.InteropServices.In] [System.Runtime.InteropServices.Out] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object oAutoModulos);
        
        /// <summary>
        /// sVersaoApp travels as a BSTR, and a null managed string is sent as a null BSTR. The two
        /// bools are independent by-value flags.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809357)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void  CarregaJanelaAlteracoesSistema([System.Runtime.InteropServices.In()] bool bJanelaMDIchild, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sVersaoApp, [System.Runtime.InteropServices.In()] bool bForcaAbertura);
        
        /// <summary>
        /// This and the following window loaders take a single by-value bool and return nothing, so
        /// the component reports no status back through the call.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809358)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void  CarregaJanelaTabelaMunicipiosCEP([System.Runtime.InteropServices.In()] bool bJanelaMDIchild);
        
        /// <summary>
        /// Same one-bool shape as CarregaJanelaTabelaMunicipiosCEP.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809359)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void  CarregaJanelaTabelaMunicipiosRENAVAM([System.Runtime.InteropServices.In()] bool bJanelaMDIchild);
        
        /// <summary>
        /// Same one-bool shape; only the DispId and vtable slot differ.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809360)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void  CarregaJanelaTabelaPaises([System.Runtime.InteropServices.In()] bool bJanelaMDIchild);
        
        /// <summary>
        /// Same one-bool shape as the loaders above.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809361)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void  CarregaJanelaTabelaLogradouros([System.Runtime.InteropServices.In()] bool bJanelaMDIchild);
        
        /// <summary>
        /// Last loader in this run with the single-bool signature.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809362)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void  CarregaJanelaTabelaMarcasVeiculo([System.Runtime.InteropServices.In()] bool bJanelaMDIchild);
        
        /// <summary>
        /// oActBar is in/out IDispatch, so the component can read it and may replace the caller's
        /// reference.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809363)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void  InicializaMenuObjetosNaAPP([System.Runtime.InteropServices.In] [System.Runtime.InteropServices.Out] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object oActBar);
        
        /// <summary>
        /// All nine parameters are in/out and marked Optional. The component can read whatever
        /// values are passed in and write new ones back into the caller's variables. The BSTR
        /// strings and int codes are copied back only after the call returns, and the bool result
        /// is the call's only status.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809364)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool  SelectionaLogradouro([System.Runtime.InteropServices.In] [System.Runtime.InteropServices.Out] [System.Runtime.InteropServices.Optional] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sUF, [System.Runtime.InteropServices.In] [System.Runtime.InteropServices.Out] [System.Runtime.InteropServices.Optional] ref int iCodMunic, [System.Runtime.InteropServices.In] [System.Runtime.InteropServices.Out] [System.Runtime.InteropServices.Optional] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sNomeMunic, [System.Runtime.InteropServices.In] [System.Runtime.InteropServices.Out] [System.Runtime.InteropServices.Optional] ref int iCodLograd, [System.Runtime.InteropServices.In] [System.Runtime.InteropServices.Out] [System.Runtime.InteropServices.Optional] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sNomeLograd, [System.Runtime.InteropServices.In] [System.Runtime.InteropServices.Out] [System.Runtime.InteropServices.Optional] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sCEP, [System.Runtime.InteropServices.In] [System.Runtime.InteropServices.Out] [System.Runtime.InteropServices.Optional] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sTipoLograd, [System.Runtime.InteropServices.In] [System.Runtime.InteropServices.Out] [System.Runtime.InteropServices.Optional] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sBairro, [System.Runtime.InteropServices.In] [System.Runtime.InteropServices.Out] [System.Runtime.InteropServices.Optional] ref int iCodCorreio);
        
        /// <summary>
        /// Unlike the other ref parameters, sUF carries DefaultParameterValue(""), so a caller that
        /// omits it sends an empty BSTR rather than a missing argument.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809365)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool  SelecionaMunicipio([System.Runtime.InteropServices.In] [System.Runtime.InteropServices.Out] [System.Runtime.InteropServices.Optional] ref int iCodMunic, [System.Runtime.InteropServices.In] [System.Runtime.InteropServices.Out] [System.Runtime.InteropServices.Optional] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sDescrMunic, [System.Runtime.InteropServices.In] [System.Runtime.InteropServices.Out] [System.Runtime.InteropServices.Optional] ref int iCodRENAVAM, [System.Runtime.InteropServices.In] [System.Runtime.InteropServices.Out] [System.Runtime.InteropServices.Optional] [System.Runtime.InteropServices.DefaultParameterValue("")] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sUF);
        
        /// <summary>
        /// Same pattern as SelecionaMunicipio minus the municipality code, again with an
        /// empty-string default for sUF.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809366)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool  SelecionaMunicipioRENAVAM([System.Runtime.InteropServices.In] [System.Runtime.InteropServices.Out] [System.Runtime.InteropServices.Optional] ref int iCodRENAVAM, [System.Runtime.InteropServices.In] [System.Runtime.InteropServices.Out] [System.Runtime.InteropServices.Optional] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sDescrMunic, [System.Runtime.InteropServices.In] [System.Runtime.InteropServices.Out] [System.Runtime.InteropServices.Optional] [System.Runtime.InteropServices.DefaultParameterValue("")] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sUF);
        
        /// <summary>
        /// Three in/out optional parameters, an int and two BSTRs, with no declared defaults.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809367)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool  SelecionaPais([System.Runtime.InteropServices.In] [System.Runtime.InteropServices.Out] [System.Runtime.InteropServices.Optional] ref int iCodPais, [System.Runtime.InteropServices.In] [System.Runtime.InteropServices.Out] [System.Runtime.InteropServices.Optional] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sDescrPais, [System.Runtime.InteropServices.In] [System.Runtime.InteropServices.Out] [System.Runtime.InteropServices.Optional] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sCodRENACH);
        
        /// <summary>
        /// Read-only and returned as a plain IDispatch object, so members of the result can only be
        /// reached late-bound, through dynamic or reflection.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1745027096)]
        object pMDI {
            // The getter shares the property's DispId so IDispatch property-get calls resolve to
            // it.
            [System.Runtime.InteropServices.DispId(1745027096)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)]
            get;
        }
        
        /// <summary>
        /// bMODAL and bDepurando default to false. oParent and oPRListPriForm carry
        /// IDispatchConstant, so when omitted the default is a DispatchWrapper around null, which
        /// is sent as a null dispatch pointer. oForm and the two optional objects are in/out and
        /// may be replaced on return.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809372)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void  ShowForm([System.Runtime.InteropServices.In] [System.Runtime.InteropServices.Out] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object oForm, [System.Runtime.InteropServices.In] [System.Runtime.InteropServices.Optional] [System.Runtime.InteropServices.DefaultParameterValue(false)] bool bMODAL, [System.Runtime.InteropServices.In] [System.Runtime.InteropServices.Out] [System.Runtime.InteropServices.Optional] [System.Runtime.CompilerServices.IDispatchConstant()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object oParent, [System.Runtime.InteropServices.In] [System.Runtime.InteropServices.Optional] [System.Runtime.InteropServices.DefaultParameterValue(false)] bool bDepurando, [System.Runtime.InteropServices.In] [System.Runtime.InteropServices.Out] [System.Runtime.InteropServices.Optional] [System.Runtime.CompilerServices.IDispatchConstant()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object oPRListPriForm);
        
        /// <summary>
        /// Returns a VARIANT and takes no arguments.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809377)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
        object  FinalizaClasse();
        
        /// <summary>
        /// Read-write bool; the getter and setter both reuse the property's DispId so late-bound
        /// get and put reach the same member.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1745027101)]
        bool DepurarandoJanelas {
            // Getter returns VARIANT_BOOL converted to bool.
            [System.Runtime.InteropServices.DispId(1745027101)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            // [param: In] makes the setter's value one-way, so nothing is copied back to the
            // caller.
            [System.Runtime.InteropServices.DispId(1745027101)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In()]
            set;
        }
        
        /// <summary>
        /// Takes no arguments and returns nothing; any effect is visible only through the
        /// component's later behaviour.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809378)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void  FecharJanelas();
        
        /// <summary>
        /// Read-only, typed as CRelatorios like the result of CreateCRelatorios. Nothing in the
        /// declaration says whether the two return the same object.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1745027108)]
        EvraRia.CRelatorios pRelatorios {
            // Marshaled as a typed interface, so the caller receives a CRelatorios wrapper, not a
            // bare IDispatch.
            [System.Runtime.InteropServices.DispId(1745027108)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }
        
        /// <summary>
        /// Read-only and untyped like pMDI, so only late-bound access is possible.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1745027107)]
        object pMenu {
            // Getter shares the property's DispId and returns IDispatch.
            [System.Runtime.InteropServices.DispId(1745027107)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)]
            get;
        }
        
        /// <summary>
        /// This factory is declared after several properties, so its vtable slot falls after
        /// theirs. Moving it up beside the other Create methods would shift the slots of every
        /// member in between.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809382)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
        EvraRia.CPVeiculo CreateCPVeiculo();
        
        /// <summary>
        /// Read-write bool property with a shared DispId for get and set.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1745027111)]
        bool ForcarShowInfoMousePRList {
            // Getter returns the flag as VARIANT_BOOL.
            [System.Runtime.InteropServices.DispId(1745027111)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            // Setter value is in-only.
            [System.Runtime.InteropServices.DispId(1745027111)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In()]
            set;
        }
        
        /// <summary>
        /// Another read-write bool flag with the same accessor pattern.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1745027112)]
        bool UsarTipoEMailCRDprProtocolo {
            // Getter shares DispId with the setter below.
            [System.Runtime.InteropServices.DispId(1745027112)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            // Setter value is passed one-way.
            [System.Runtime.InteropServices.DispId(1745027112)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In()]
            set;
        }
        
        /// <summary>
        /// All three strings are BSTRs. IDQtdItens defaults to "PRCombo", the same default used by
        /// ComboCarregaHistorico, ComboLeQtdItensHistorico and ComboSetaQtdItensHistorico, so
        /// omitting it in all four calls addresses the same key.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809392)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void  ComboAtualizaHistorico([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sChaveHISTORICO, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sItemHistorico, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string IDQtdItens = "PRCombo");
        
        /// <summary>
        /// sListaHistorico is a ref System.Array, marshaled by default as a SAFEARRAY. The
        /// component may replace the array, so its rank, element type and length after the call are
        /// whatever the component returns, and the caller's original array may no longer be
        /// referenced.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809393)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void  ComboCarregaHistorico([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sCHAVEdoHistorico, [System.Runtime.InteropServices.In] [System.Runtime.InteropServices.Out] ref System.Array sListaHistorico, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string IDQtdItens = "PRCombo");
        
        /// <summary>
        /// Same nine in/out optional parameters as SelectionaLogradouro plus a trailing by-value
        /// bPreConsulta defaulting to false. It has its own DispId and slot, so the two methods are
        /// not interchangeable at the binary level.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809397)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool  SelectionaLogradouro2([System.Runtime.InteropServices.In] [System.Runtime.InteropServices.Out] [System.Runtime.InteropServices.Optional] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sUF, [System.Runtime.InteropServices.In] [System.Runtime.InteropServices.Out] [System.Runtime.InteropServices.Optional] ref int iCodMunic, [System.Runtime.InteropServices.In] [System.Runtime.InteropServices.Out] [System.Runtime.InteropServices.Optional] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sNomeMunic, [System.Runtime.InteropServices.In] [System.Runtime.InteropServices.Out] [System.Runtime.InteropServices.Optional] ref int iCodLograd, [System.Runtime.InteropServices.In] [System.Runtime.InteropServices.Out] [System.Runtime.InteropServices.Optional] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sNomeLograd, [System.Runtime.InteropServices.In] [System.Runtime.InteropServices.Out] [System.Runtime.InteropServices.Optional] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sCEP, [System.Runtime.InteropServices.In] [System.Runtime.InteropServices.Out] [System.Runtime.InteropServices.Optional] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sTipoLograd, [System.Runtime.InteropServices.In] [System.Runtime.InteropServices.Out] [System.Runtime.InteropServices.Optional] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sBairro, [System.Runtime.InteropServices.In] [System.Runtime.InteropServices.Out] [System.Runtime.InteropServices.Optional] ref int iCodCorreio, [System.Runtime.InteropServices.In()] bool bPreConsulta = false);
        
        /// <summary>
        /// Returns a 16-bit short, so any count is limited to -32768 through 32767.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809405)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        short  ComboLeQtdItensHistorico([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string IDQtdItens = "PRCombo");
        
        /// <summary>
        /// iQtd is a short. Passing a larger int needs an explicit cast, which wraps in an
        /// unchecked context: (short)40000 becomes 40000 - 65536 = -25536. Callers should
        /// range-check first.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809406)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void  ComboSetaQtdItensHistorico([System.Runtime.InteropServices.In()] short iQtd, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string IDQtdItens = "PRCombo");
        
        /// <summary>
        /// Single by-value bool, the same shape as the table-window loaders above.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809414)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void  CarregaJanelaOrgaosPoliciaCivil([System.Runtime.InteropServices.In()] bool bJanelaMDIchild);
        
        /// <summary>
        /// Factory returning a CPAuto wrapper, with the same lifetime rules as the other Create
        /// methods.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809416)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
        EvraRia.CPAuto CreateCPAuto();
        
        /// <summary>
        /// Factory returning a CPCondutor wrapper.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809417)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
        EvraRia.CPCondutor CreateCPCondutor();
        
        /// <summary>
        /// Read-write bool flag; get and set share DispId.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1745027147)]
        bool ForcarBotoesItensMenu {
            // Getter returns VARIANT_BOOL mapped to bool.
            [System.Runtime.InteropServices.DispId(1745027147)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            // Setter takes the new value in-only.
            [System.Runtime.InteropServices.DispId(1745027147)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In()]
            set;
        }
        
        /// <summary>
        /// Read-write bool flag with the same accessor pattern as ForcarBotoesItensMenu.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1745027146)]
        bool NaoAutoOcultarPainelCriterios {
            // Getter reuses the property's DispId.
            [System.Runtime.InteropServices.DispId(1745027146)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            // Setter value is one-way.
            [System.Runtime.InteropServices.DispId(1745027146)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In()]
            set;
        }
        
        /// <summary>
        /// oControle is in/out IDispatch and may be replaced. enTpDoc is an enum passed by value as
        /// its underlying integer, so an undefined numeric value is still sent unchanged. sDoc
        /// travels as a BSTR.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809422)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void  CarregaEspelhoAR([System.Runtime.InteropServices.In] [System.Runtime.InteropServices.Out] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object oControle, [System.Runtime.InteropServices.In()] EvraRia.enTipoDocECT enTpDoc, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sDoc);
        
        /// <summary>
        /// sCliente is in-only. sSetor and sDescricao are in/out optional BSTRs that the component
        /// may overwrite, and the bool result is the only status.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809427)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool  SelecionaSetor([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sCliente, [System.Runtime.InteropServices.In] [System.Runtime.InteropServices.Out] [System.Runtime.InteropServices.Optional] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sSetor, [System.Runtime.InteropServices.In] [System.Runtime.InteropServices.Out] [System.Runtime.InteropServices.Optional] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sDescricao);
        
        /// <summary>
        /// iShowLstMsg is a 16-bit short passed by value; the result is a VARIANT_BOOL mapped to
        /// bool.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809430)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool  CarregaListaMensagensLogon([System.Runtime.InteropServices.In()] short iShowLstMsg);
        
        /// <summary>
        /// Takes no arguments and returns nothing.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809433)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void  CarregaListaMensagensRecebidas();
        
        /// <summary>
        /// oForm is in/out IDispatch. Both size limits are VARIANTs, so whatever boxed value is
        /// passed keeps its variant type: an int 300 travels as VT_I4, a double 300.0 as VT_R8. Any
        /// conversion between them happens inside the component.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809442)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void  LimitaResize([System.Runtime.InteropServices.In] [System.Runtime.InteropServices.Out] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object oForm, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object vLarguraMinima, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object vAlturaMinima);
        
        /// <summary>
        /// Read-write bool flag, the last member, so its accessors occupy the final vtable slots.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1745027171)]
        bool MostrarTransacoes {
            // Getter shares the property's DispId.
            [System.Runtime.InteropServices.DispId(1745027171)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            // Setter value is in-only and not copied back.
            [System.Runtime.InteropServices.DispId(1745027171)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In()]
            set;
        }
    }
}
