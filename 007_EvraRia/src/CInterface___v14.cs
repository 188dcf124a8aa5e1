/*
 * Declares a .NET view of a COM interface so managed code can drive an unmanaged component through
 * a runtime callable wrapper. The interface has no managed implementation: a COM object is cast to
 * it and each call crosses into native code, with the marshaling attributes choosing how each
 * argument and result is converted. Objects travel as IDispatch or interface pointers, scalar
 * payloads as VARIANTs, text as BSTRs and bools by COM default rules. The properties that have
 * setters keep values inside the COM object between calls, so any member may read values another
 * member stored earlier.
 */
namespace EvraRia {
    using System;
    using System.Runtime.InteropServices;
    
    
    /// <summary>
    /// ComImport means the runtime never builds a managed implementation; a cast of a COM object to
    /// this interface makes the runtime query for the Guid below and throw InvalidCastException if
    /// the object does not support it. No InterfaceType attribute is given, so the runtime treats
    /// it as dual and early-bound calls use vtable slots in declaration order: reordering,
    /// inserting or removing members shifts every later slot and calls the wrong native method. The
    /// TypeLibType value must stay as imported.
    /// </summary>
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.GuidAttribute("9D9F5CA5-5887-464C-A4FB-704CF4A67312")]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(16)))]
    public interface CInterface___v14 {
        
        /// <summary>
        /// Both arguments are in/out IDispatch pointers: the caller's objects go in as IDispatch
        /// and whatever the callee leaves in each slot comes back and replaces the caller's
        /// variable. A managed object passed here must be COM-visible through IDispatch or
        /// marshaling fails before the call. DispId values such as this one are what late-bound
        /// IDispatch callers use, so they must match the component's type library even though
        /// early-bound C# calls ignore them.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809345)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void InicializaInfo(
                [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object oGDDtrataBDapp, 
                [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object oFormMDIapp);
        
        /// <summary>
        /// The result is marshaled as a COM interface pointer and wrapped in a runtime callable
        /// wrapper typed as CPEndereco. The wrapper keeps the native object alive until it is
        /// released or collected.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809346)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        CPEndereco CreateCPEndereco();
        
        /// <summary>
        /// Returns a CPFisJur interface pointer wrapped for managed use. The returned object is
        /// separate from this interface's own wrapper, so releasing one does not release the other.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809347)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        CPFisJur CreateCPFisJur();
        
        /// <summary>
        /// Returns a CPMarca interface pointer, marshaled as an interface rather than as IDispatch,
        /// so the runtime queries the returned object for that interface's IID.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809348)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        CPMarca CreateCPMarca();
        
        /// <summary>
        /// Returns a CRelatorios interface pointer. The pRelatorios property further down also
        /// yields that type; this interface does not show whether the two share an instance.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809349)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        CRelatorios CreateCRelatorios();
        
        /// <summary>
        /// Read-only property typed with an interface from the ObveTra namespace, which must also
        /// be a COM-visible interface declaration for the marshaler to wrap the returned pointer.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027072)]
        ObveTra.GDDtrataBD pTrataBD {
            // The getter takes its own vtable slot and repeats the property's DispId; its result
            // is marshaled as an interface pointer of the declared type.
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1745027072)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }
        
        /// <summary>
        /// vModo is passed by value only, so the callee cannot change the caller's value. vValor is
        /// marshaled as a VARIANT: a boxed int, double or string becomes the matching VARIANT type
        /// and a null reference becomes VT_EMPTY. The return is a VARIANT converted back to a boxed
        /// managed value, or null when the callee returns VT_EMPTY.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809351)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        object ProgressBar(
                [System.Runtime.InteropServices.InAttribute()] ModoProgressBar vModo, 
                [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] object vValor);
        
        /// <summary>
        /// With no MarshalAs attribute, the bool result follows the COM interface default and
        /// travels as a VARIANT_BOOL, where any nonzero native value becomes true.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809352)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool ProgressBarCancelado();
        
        /// <summary>
        /// oCAutoMod is exchanged in both directions as IDispatch. bPodeDepurar carries a default
        /// of false in metadata, so C# callers may omit it and the compiler passes false.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809353)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void CarregaRegistroAutomodulos(
                [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object oCAutoMod, 
                [System.Runtime.InteropServices.InAttribute()] bool bPodeDepurar = false);
        
        /// <summary>
        /// objNothing is an in/out IDispatch pointer like other object parameters here, so a null
        /// reference goes in as a null pointer and any object the callee stores replaces the
        /// caller's variable. The result comes back as a VARIANT converted to a boxed managed
        /// value.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809354)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        object CarregaManutencaoMDB([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object objNothing);
        
        /// <summary>
        /// bJanelaMDIchild is passed by value; oAutoModulos is in/out, so the caller must pass a
        /// variable rather than a property or expression in C#, and may see it replaced after the
        /// call.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809355)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void CarregaJanelaAtualizacaoTabelas(
                [System.Runtime.InteropServices.InAttribute()] bool bJanelaMDIchild, 
                [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object oAutoModulos);
        
        /// <summary>
        /// Same signature shape as the method above: one by-value bool followed by an in/out
        /// IDispatch slot. Only the vtable position and DispId distinguish them at the native
        /// level.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809356)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void CarregaConsultaTabelaDominios(
                [System.Runtime.InteropServices.InAttribute()] bool bJanelaMDIchild, 
                [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object oAutoModulos);
        
        /// <summary>
        /// sVersaoApp is sent as a BSTR and is in-only, so any change the callee makes to its copy
        /// is not returned. A null string goes across as a null BSTR.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809357)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void CarregaJanelaAlteracoesSistema(
                [System.Runtime.InteropServices.InAttribute()] bool bJanelaMDIchild, 
                [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string sVersaoApp, 
                [System.Runtime.InteropServices.InAttribute()] bool bForcaAbertura);
        
        /// <summary>
        /// Takes a single by-value bool, marshaled as a VARIANT_BOOL by the COM default for
        /// interfaces.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809358)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void CarregaJanelaTabelaMunicipiosCEP([System.Runtime.InteropServices.InAttribute()] bool bJanelaMDIchild);
        
        /// <summary>
        /// Single bool argument by value; nothing comes back to the caller.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809359)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void CarregaJanelaTabelaMunicipiosRENAVAM([System.Runtime.InteropServices.InAttribute()] bool bJanelaMDIchild);
        
        /// <summary>
        /// Single bool argument by value; nothing comes back to the caller.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809360)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void CarregaJanelaTabelaPaises([System.Runtime.InteropServices.InAttribute()] bool bJanelaMDIchild);
        
        /// <summary>
        /// Single bool argument by value; nothing comes back to the caller.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809361)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void CarregaJanelaTabelaLogradouros([System.Runtime.InteropServices.InAttribute()] bool bJanelaMDIchild);
        
        /// <summary>
        /// Single bool argument by value; nothing comes back to the caller.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809362)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void CarregaJanelaTabelaMarcasVeiculo([System.Runtime.InteropServices.InAttribute()] bool bJanelaMDIchild);
        
        /// <summary>
        /// oActBar is passed as an in/out IDispatch pointer, so the object handed in must expose
        /// IDispatch, and the callee may replace the caller's reference.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809363)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void InicializaMenuObjetosNaAPP([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object oActBar);
        
        /// <summary>
        /// Each of the nine parameters is in/out: the current values are sent to the callee and its
        /// final values are copied back into the caller's variables after the call returns. Strings
        /// cross as BSTRs and the ints as 32-bit values. The Optional marks allow them to be left
        /// out of COM-aware calls, but when given they must be variables. The bool result is a
        /// VARIANT_BOOL.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809364)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool SelectionaLogradouro(
                [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sUF, 
                [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] ref int iCodMunic, 
                [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sNomeMunic, 
                [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] ref int iCodLograd, 
                [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sNomeLograd, 
                [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sCEP, 
                [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sTipoLograd, 
                [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sBairro, 
                [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] ref int iCodCorreio);
        
        /// <summary>
        /// Same in/out pattern as the method above: values go in and the callee's values come back.
        /// sUF also records a default value in metadata for calls that omit it.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809365)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool SelecionaMunicipio(
                [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] ref int iCodMunic, 
                [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sDescrMunic, 
                [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] ref int iCodRENAVAM, 
                [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute("")] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sUF);
        
        /// <summary>
        /// Three in/out optional parameters; the int travels as a 32-bit value and both strings as
        /// BSTRs. sUF records a metadata default like the method above.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809366)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool SelecionaMunicipioRENAVAM(
                [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] ref int iCodRENAVAM, 
                [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sDescrMunic, 
                [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute("")] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sUF);
        
        /// <summary>
        /// All three parameters are in/out and optional: an int code and two BSTR strings that the
        /// callee may overwrite. The bool result is a VARIANT_BOOL.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809367)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool SelecionaPais(
                [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] ref int iCodPais, 
                [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sDescrPais, 
                [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sCodRENACH);
        
        /// <summary>
        /// Read-only property returning an IDispatch pointer as a plain object. Callers can reach
        /// its members only through late binding, such as dynamic or reflection, because no
        /// interface type is declared for it.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027096)]
        object pMDI {
            // The getter shares the property's DispId and marshals its result as IDispatch,
            // wrapped by the runtime in a generic COM object wrapper.
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1745027096)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)]
            get;
        }
        
        /// <summary>
        /// oForm is an in/out IDispatch slot and is required. bMODAL and bDepurando default to
        /// false. oParent and oPRListPriForm are optional and carry IDispatchConstant, which marks
        /// their default as a null IDispatch so the compiler can supply one when they are omitted.
        /// The last two object slots are also in/out.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809372)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ShowForm(
                [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object oForm, 
                [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute(false)] bool bMODAL, 
                [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)] [System.Runtime.CompilerServices.IDispatchConstantAttribute()] ref object oParent, 
                [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute(false)] bool bDepurando, 
                [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)] [System.Runtime.CompilerServices.IDispatchConstantAttribute()] ref object oPRListPriForm);
        
        /// <summary>
        /// Takes no arguments and returns a VARIANT converted to a boxed managed value, or null for
        /// VT_EMPTY.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809377)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        object FinalizaClasse();
        
        /// <summary>
        /// Read/write bool property. Its getter and setter occupy two consecutive vtable slots,
        /// getter first, and both use the same DispId, as IDispatch property get and put do.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027101)]
        bool DepurarandoJanelas {
            // The getter returns a VARIANT_BOOL converted to a managed bool.
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1745027101)]
            get;
            // The setter's value is in-only; whatever was stored last is what the getter reports,
            // unless the component changes it.
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1745027101)]
            [param: System.Runtime.InteropServices.InAttribute()]
            set;
        }
        
        /// <summary>
        /// Takes no arguments and returns nothing, so any failure reaches the caller only as a COM
        /// exception mapped from a failing HRESULT.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809378)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void FecharJanelas();
        
        /// <summary>
        /// Read-only property marshaled as a CRelatorios interface pointer rather than IDispatch,
        /// so the returned wrapper supports early-bound calls on that interface.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027108)]
        CRelatorios pRelatorios {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1745027108)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }
        
        /// <summary>
        /// Read-only property returning a bare IDispatch object, like pMDI, usable only through
        /// late binding.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027107)]
        object pMenu {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1745027107)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)]
            get;
        }
        
        /// <summary>
        /// Returns a CPVeiculo interface pointer wrapped for managed use; it occupies the vtable
        /// slot after pMenu's getter.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809382)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        CPVeiculo CreateCPVeiculo();
        
        /// <summary>
        /// Read/write bool property stored in the COM object; two vtable slots, getter then setter.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027111)]
        bool ForcarShowInfoMousePRList {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1745027111)]
            get;
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1745027111)]
            [param: System.Runtime.InteropServices.InAttribute()]
            set;
        }
        
        /// <summary>
        /// Read/write bool property with the same two-slot layout; the setter takes its value
        /// in-only.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027112)]
        bool UsarTipoEMailCRDprProtocolo {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1745027112)]
            get;
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1745027112)]
            [param: System.Runtime.InteropServices.InAttribute()]
            set;
        }
        
        /// <summary>
        /// Both key strings are BSTRs passed in only. IDQtdItens defaults to "PRCombo", the same
        /// default as the other Combo...Historico methods, so calls that omit it all pass that same
        /// value.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809392)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ComboAtualizaHistorico(
                [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string sChaveHISTORICO, 
                [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string sItemHistorico, 
                [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string IDQtdItens = "PRCombo");
        
        /// <summary>
        /// sListaHistorico is a System.Array without MarshalAs, so it crosses as a SAFEARRAY. Being
        /// in/out, the callee can replace it with an array of a different length or element type,
        /// and the caller gets the new array back. IDQtdItens defaults to "PRCombo".
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809393)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ComboCarregaHistorico(
                [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string sCHAVEdoHistorico, 
                [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] ref System.Array sListaHistorico, 
                [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string IDQtdItens = "PRCombo");
        
        /// <summary>
        /// Takes the same nine in/out optional parameters in the same order as
        /// SelectionaLogradouro, plus a trailing by-value bPreConsulta that defaults to false. It
        /// has its own vtable slot and DispId, so the two are separate native methods.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809397)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool SelectionaLogradouro2(
                [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sUF, 
                [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] ref int iCodMunic, 
                [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sNomeMunic, 
                [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] ref int iCodLograd, 
                [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sNomeLograd, 
                [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sCEP, 
                [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sTipoLograd, 
                [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sBairro, 
                [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] ref int iCodCorreio, 
                [System.Runtime.InteropServices.InAttribute()] bool bPreConsulta = false);
        
        /// <summary>
        /// Returns a 16-bit short, so the value lies in the range -32768 to 32767. IDQtdItens
        /// defaults to "PRCombo".
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809405)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        short ComboLeQtdItensHistorico([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string IDQtdItens = "PRCombo");
        
        /// <summary>
        /// iQtd is a 16-bit short passed by value; an int argument needs an explicit cast and is
        /// truncated if out of range in an unchecked context. IDQtdItens defaults to "PRCombo" like
        /// the getter above.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809406)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ComboSetaQtdItensHistorico(
                [System.Runtime.InteropServices.InAttribute()] short iQtd, 
                [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string IDQtdItens = "PRCombo");
        
        /// <summary>
        /// Single by-value bool argument, marshaled as a VARIANT_BOOL; no result.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809414)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void CarregaJanelaOrgaosPoliciaCivil([System.Runtime.InteropServices.InAttribute()] bool bJanelaMDIchild);
        
        /// <summary>
        /// Returns a CPAuto interface pointer wrapped for managed use.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809416)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        CPAuto CreateCPAuto();
        
        /// <summary>
        /// Returns a CPCondutor interface pointer wrapped for managed use.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809417)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        CPCondutor CreateCPCondutor();
        
        /// <summary>
        /// Read/write bool property. Its DispId is one higher than the next property's, but vtable
        /// order follows declaration order, not DispId order, so these declarations must stay in
        /// this sequence.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027147)]
        bool ForcarBotoesItensMenu {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1745027147)]
            get;
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1745027147)]
            [param: System.Runtime.InteropServices.InAttribute()]
            set;
        }
        
        /// <summary>
        /// Read/write bool property whose getter and setter follow the previous property's two
        /// slots.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027146)]
        bool NaoAutoOcultarPainelCriterios {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1745027146)]
            get;
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1745027146)]
            [param: System.Runtime.InteropServices.InAttribute()]
            set;
        }
        
        /// <summary>
        /// oControle is an in/out IDispatch slot. enTpDoc is an enum passed by value as its
        /// underlying integer. sDoc is an in-only BSTR.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809422)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void CarregaEspelhoAR(
                [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object oControle, 
                [System.Runtime.InteropServices.InAttribute()] enTipoDocECT enTpDoc, 
                [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string sDoc);
        
        /// <summary>
        /// sCliente is an in-only BSTR. sSetor and sDescricao are in/out optional BSTRs whose
        /// values the callee may replace. The bool result is a VARIANT_BOOL.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809427)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool SelecionaSetor(
                [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string sCliente, 
                [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sSetor, 
                [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sDescricao);
        
        /// <summary>
        /// iShowLstMsg is a 16-bit short passed by value; the bool result is a VARIANT_BOOL.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809430)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool CarregaListaMensagensLogon([System.Runtime.InteropServices.InAttribute()] short iShowLstMsg);
        
        /// <summary>
        /// Takes no arguments and returns nothing; errors surface only as COM exceptions.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809433)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void CarregaListaMensagensRecebidas();
        
        /// <summary>
        /// oForm is exchanged as an in/out IDispatch. Both size values are marshaled as VARIANTs,
        /// so any boxed numeric or string value is accepted by the marshaler, and a null reference
        /// becomes VT_EMPTY.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809442)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void LimitaResize(
                [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object oForm, 
                [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] object vLarguraMinima, 
                [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] object vAlturaMinima);
        
        /// <summary>
        /// Read/write bool property and the last member, so its getter and setter fill the final
        /// two vtable slots of this interface.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027171)]
        bool MostrarTransacoes {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1745027171)]
            get;
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1745027171)]
            [param: System.Runtime.InteropServices.InAttribute()]
            set;
        }
    }
}
