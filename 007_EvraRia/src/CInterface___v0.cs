/*
 * Declares how .NET code calls an existing COM component through one dual interface, identified by
 * the GUID below. No member has a managed body, so every call goes from the caller, through the
 * runtime's COM stub, into the component. Arguments cross the boundary as COM types: strings
 * marked BStr travel as BSTR copies, objects marked Struct as VARIANTs, objects marked IDispatch
 * as dispatch pointers, and bool as VARIANT_BOOL. Each ref parameter that also carries
 * OutAttribute is written back into the caller's variable when the call returns. The component
 * keeps all state behind the getters and setters declared here.
 */
namespace EvraRia {


    /// <summary>
    /// ComImport means instances are never constructed in managed code: they come from the
    /// component as runtime-callable wrappers, and casting one to this interface makes the runtime
    /// query it for the GUID below. There is no InterfaceTypeAttribute, so the runtime treats the
    /// interface as dual. Early-bound calls use vtable slots in declaration order, so reordering,
    /// inserting or removing a member shifts every later slot and sends calls to the wrong method.
    /// TypeLibType 16 is the TypeLibTypeFlags.FHidden value.
    /// </summary>
    [global::System.Runtime.InteropServices.ComImportAttribute()]
    [global::System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(16)))]
    [global::System.Runtime.InteropServices.GuidAttribute("4FD2139E-3472-11D7-ADFC-0040A70482AC")]
    public interface _CInterface {

        /// <summary>
        /// Both arguments are in/out dispatch pointers. The runtime hands the component a COM
        /// pointer for each object, giving a managed object a COM-callable wrapper, and then copies
        /// back whatever pointer the component leaves in each slot. The caller's two variables may
        /// therefore refer to different objects after the call. A null reference crosses as a null
        /// pointer.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809345)]
        void InicializaInfo([global::System.Runtime.InteropServices.InAttribute(), global::System.Runtime.InteropServices.OutAttribute(), global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object oGDDtrataBDapp, [global::System.Runtime.InteropServices.InAttribute(), global::System.Runtime.InteropServices.OutAttribute(), global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object oFormMDIapp);

        /// <summary>
        /// The result is marshaled as a typed interface, so the runtime wraps the returned pointer
        /// and queries it for EvraRia.CPEndereco. A null pointer comes back as null. A returned
        /// object that lacks the interface raises InvalidCastException rather than yielding null.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809346)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)]
        EvraRia.CPEndereco CreateCPEndereco();

        /// <summary>
        /// Marshaled the same way as CreateCPEndereco, but queried for EvraRia.CPFisJur.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809347)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)]
        EvraRia.CPFisJur CreateCPFisJur();

        /// <summary>
        /// Same typed-interface return as the other Create methods. The caller receives an
        /// EvraRia.CPMarca wrapper or an exception, never an untyped object.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809348)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)]
        EvraRia.CPMarca CreateCPMarca();

        /// <summary>
        /// Returns the same interface type as the pRelatorios getter. Whether the two yield one
        /// shared instance is decided inside the component.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809349)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)]
        EvraRia.CRelatorios CreateCRelatorios();

        /// <summary>
        /// Read-only, marshaled as a typed interface rather than IDispatch, so the consumer needs
        /// the ObveTra interop types to use it.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027072)]
        ObveTra.GDDtrataBD pTrataBD {
            // The getter repeats the property's DispId so that late-bound calls and the vtable
            // entry name the same member. The property has no setter, so assigning to it does not
            // compile.
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027072)]
            [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)]
            get; }

        /// <summary>
        /// vModo crosses as the enum's numeric value and vValor as a VARIANT whose type tag follows
        /// the boxed value. For example, passing 50 sends a 4-byte integer VARIANT, 50.0 sends a
        /// double, and null sends an empty VARIANT. The result comes back as a VARIANT unboxed by
        /// its tag, so callers should check its runtime type before casting.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809351)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)]
        object ProgressBar([global::System.Runtime.InteropServices.InAttribute()] EvraRia.ModoProgressBar vModo, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object vValor);

        /// <summary>
        /// The component returns a VARIANT_BOOL, where true is -1 and false is 0. The runtime
        /// converts it, so callers see an ordinary bool.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809352)]
        bool ProgressBarCancelado();

        /// <summary>
        /// oCAutoMod is in/out, so the caller's reference may be replaced by the component.
        /// bPodeDepurar defaults to false when omitted. A C# default is compiled into each calling
        /// site, so changing it here only affects callers compiled afterwards.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809353)]
        void CarregaRegistroAutomodulos([global::System.Runtime.InteropServices.InAttribute(), global::System.Runtime.InteropServices.OutAttribute(), global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object oCAutoMod, [global::System.Runtime.InteropServices.InAttribute()] bool bPodeDepurar = false);

        /// <summary>
        /// objNothing is passed by reference as a dispatch pointer even when the caller's variable
        /// holds null. In that case a null pointer goes in, and any object the component assigns
        /// comes back in the same variable. The VARIANT result is unboxed by its type tag, and an
        /// empty VARIANT becomes null.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809354)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)]
        object CarregaManutencaoMDB([global::System.Runtime.InteropServices.InAttribute(), global::System.Runtime.InteropServices.OutAttribute(), global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object objNothing);

        /// <summary>
        /// The flag is in-only, so oAutoModulos is the only argument that can carry a changed value
        /// back to the caller.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809355)]
        void CarregaJanelaAtualizacaoTabelas([global::System.Runtime.InteropServices.InAttribute()] bool bJanelaMDIchild, [global::System.Runtime.InteropServices.InAttribute(), global::System.Runtime.InteropServices.OutAttribute(), global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object oAutoModulos);

        /// <summary>
        /// Same parameter shape as CarregaJanelaAtualizacaoTabelas: an in-only flag, then an in/out
        /// dispatch reference. Swapping the two at a call site fails to compile because the types
        /// differ.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809356)]
        void CarregaConsultaTabelaDominios([global::System.Runtime.InteropServices.InAttribute()] bool bJanelaMDIchild, [global::System.Runtime.InteropServices.InAttribute(), global::System.Runtime.InteropServices.OutAttribute(), global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object oAutoModulos);

        /// <summary>
        /// sVersaoApp is in-only and crosses as a BSTR copy, so nothing the component does to its
        /// copy reaches the caller's string. A null string is sent as a null BSTR. bForcaAbertura
        /// comes after the string, so positional calls must keep the two flags apart.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809357)]
        void CarregaJanelaAlteracoesSistema([global::System.Runtime.InteropServices.InAttribute()] bool bJanelaMDIchild, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sVersaoApp, [global::System.Runtime.InteropServices.InAttribute()] bool bForcaAbertura);

        /// <summary>
        /// This method and the four CarregaJanelaTabela methods after it each take only one in-only
        /// flag, so the caller gets nothing back but the call itself. A failure HRESULT from the
        /// component is thrown as an exception by the runtime.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809358)]
        void CarregaJanelaTabelaMunicipiosCEP([global::System.Runtime.InteropServices.InAttribute()] bool bJanelaMDIchild);

        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809359)]
        void CarregaJanelaTabelaMunicipiosRENAVAM([global::System.Runtime.InteropServices.InAttribute()] bool bJanelaMDIchild);

        /// <summary>
        /// Declared between the two municipality methods and the logradouro method; its position
        /// fixes its vtable slot, so it must not be moved to group similar names.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809360)]
        void CarregaJanelaTabelaPaises([global::System.Runtime.InteropServices.InAttribute()] bool bJanelaMDIchild);

        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809361)]
        void CarregaJanelaTabelaLogradouros([global::System.Runtime.InteropServices.InAttribute()] bool bJanelaMDIchild);

        /// <summary>
        /// The last method with the single-flag shape before InicializaMenuObjetosNaAPP. Its slot
        /// follows the four methods above it.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809362)]
        void CarregaJanelaTabelaMarcasVeiculo([global::System.Runtime.InteropServices.InAttribute()] bool bJanelaMDIchild);

        /// <summary>
        /// oActBar is in/out, so the caller's variable receives whatever dispatch pointer the
        /// component leaves in it. A caller that still needs the original object should keep a
        /// separate reference to it before the call.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809363)]
        void InicializaMenuObjetosNaAPP([global::System.Runtime.InteropServices.InAttribute(), global::System.Runtime.InteropServices.OutAttribute(), global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object oActBar);

        /// <summary>
        /// All nine parameters are in/out and optional, so a C# caller may omit any of them, and
        /// may also omit the ref keyword because the interface is a COM import. Integers cross as
        /// 4-byte values and strings as BSTR copies in both directions. A string variable is
        /// therefore reassigned to a new string on return rather than changed in place. The boolean
        /// return is the only result not carried through a parameter.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809364)]
        bool SelectionaLogradouro([global::System.Runtime.InteropServices.InAttribute(), global::System.Runtime.InteropServices.OutAttribute(), global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr), global::System.Runtime.InteropServices.OptionalAttribute()] ref string sUF, [global::System.Runtime.InteropServices.InAttribute(), global::System.Runtime.InteropServices.OutAttribute(), global::System.Runtime.InteropServices.OptionalAttribute()] ref int iCodMunic, [global::System.Runtime.InteropServices.InAttribute(), global::System.Runtime.InteropServices.OutAttribute(), global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr), global::System.Runtime.InteropServices.OptionalAttribute()] ref string sNomeMunic, [global::System.Runtime.InteropServices.InAttribute(), global::System.Runtime.InteropServices.OutAttribute(), global::System.Runtime.InteropServices.OptionalAttribute()] ref int iCodLograd, [global::System.Runtime.InteropServices.InAttribute(), global::System.Runtime.InteropServices.OutAttribute(), global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr), global::System.Runtime.InteropServices.OptionalAttribute()] ref string sNomeLograd, [global::System.Runtime.InteropServices.InAttribute(), global::System.Runtime.InteropServices.OutAttribute(), global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr), global::System.Runtime.InteropServices.OptionalAttribute()] ref string sCEP, [global::System.Runtime.InteropServices.InAttribute(), global::System.Runtime.InteropServices.OutAttribute(), global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr), global::System.Runtime.InteropServices.OptionalAttribute()] ref string sTipoLograd, [global::System.Runtime.InteropServices.InAttribute(), global::System.Runtime.InteropServices.OutAttribute(), global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr), global::System.Runtime.InteropServices.OptionalAttribute()] ref string sBairro, [global::System.Runtime.InteropServices.InAttribute(), global::System.Runtime.InteropServices.OutAttribute(), global::System.Runtime.InteropServices.OptionalAttribute()] ref int iCodCorreio);

        /// <summary>
        /// The order is municipality code, description, RENAVAM code, then UF. sUF is the only one
        /// of the four whose default value is written in metadata; the others are optional without
        /// a stated default. Every parameter is in/out, so any value the component selects
        /// overwrites the caller's variables.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809365)]
        bool SelecionaMunicipio([global::System.Runtime.InteropServices.InAttribute(), global::System.Runtime.InteropServices.OutAttribute(), global::System.Runtime.InteropServices.OptionalAttribute()] ref int iCodMunic, [global::System.Runtime.InteropServices.InAttribute(), global::System.Runtime.InteropServices.OutAttribute(), global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr), global::System.Runtime.InteropServices.OptionalAttribute()] ref string sDescrMunic, [global::System.Runtime.InteropServices.InAttribute(), global::System.Runtime.InteropServices.OutAttribute(), global::System.Runtime.InteropServices.OptionalAttribute()] ref int iCodRENAVAM, [global::System.Runtime.InteropServices.InAttribute(), global::System.Runtime.InteropServices.OutAttribute(), global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr), global::System.Runtime.InteropServices.OptionalAttribute(), global::System.Runtime.InteropServices.DefaultParameterValue("")] ref string sUF);

        /// <summary>
        /// Has three parameters instead of SelecionaMunicipio's four. iCodRENAVAM comes first here
        /// but third there, so positional calls cannot be copied between the two, and named
        /// arguments keep both readable.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809366)]
        bool SelecionaMunicipioRENAVAM([global::System.Runtime.InteropServices.InAttribute(), global::System.Runtime.InteropServices.OutAttribute(), global::System.Runtime.InteropServices.OptionalAttribute()] ref int iCodRENAVAM, [global::System.Runtime.InteropServices.InAttribute(), global::System.Runtime.InteropServices.OutAttribute(), global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr), global::System.Runtime.InteropServices.OptionalAttribute()] ref string sDescrMunic, [global::System.Runtime.InteropServices.InAttribute(), global::System.Runtime.InteropServices.OutAttribute(), global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr), global::System.Runtime.InteropServices.OptionalAttribute(), global::System.Runtime.InteropServices.DefaultParameterValue("")] ref string sUF);

        /// <summary>
        /// sCodRENACH is a string while iCodPais is an integer, so the two codes come back in
        /// different types even though both are in/out and optional.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809367)]
        bool SelecionaPais([global::System.Runtime.InteropServices.InAttribute(), global::System.Runtime.InteropServices.OutAttribute(), global::System.Runtime.InteropServices.OptionalAttribute()] ref int iCodPais, [global::System.Runtime.InteropServices.InAttribute(), global::System.Runtime.InteropServices.OutAttribute(), global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr), global::System.Runtime.InteropServices.OptionalAttribute()] ref string sDescrPais, [global::System.Runtime.InteropServices.InAttribute(), global::System.Runtime.InteropServices.OutAttribute(), global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr), global::System.Runtime.InteropServices.OptionalAttribute()] ref string sCodRENACH);

        /// <summary>
        /// Typed as object and marshaled as a raw dispatch pointer. Callers reach its members only
        /// through late binding, such as dynamic, or by casting to an interop interface the object
        /// actually implements; a failed cast throws InvalidCastException.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027096)]
        object pMDI {
            // Read-only; the getter repeats the property's DispId like every other accessor in
            // this interface.
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027096)]
            [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)]
            get; }

        /// <summary>
        /// oForm is the only parameter without OptionalAttribute and the only one that must be
        /// given. bMODAL and bDepurando default to false. oParent and oPRListPriForm are optional
        /// in/out dispatch references whose default is marked as an IDispatch constant, so omitting
        /// them passes a dispatch-typed default rather than a missing-argument VARIANT. Because
        /// oForm is in/out, the caller's form reference may point elsewhere after the call.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809372)]
        void ShowForm([global::System.Runtime.InteropServices.InAttribute(), global::System.Runtime.InteropServices.OutAttribute(), global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object oForm, [global::System.Runtime.InteropServices.InAttribute(), global::System.Runtime.InteropServices.OptionalAttribute(), global::System.Runtime.InteropServices.DefaultParameterValue(false)] bool bMODAL, [global::System.Runtime.InteropServices.InAttribute(), global::System.Runtime.InteropServices.OutAttribute(), global::System.Runtime.InteropServices.OptionalAttribute(), global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.IDispatch), global::System.Runtime.CompilerServices.IDispatchConstantAttribute()] ref object oParent, [global::System.Runtime.InteropServices.InAttribute(), global::System.Runtime.InteropServices.OptionalAttribute(), global::System.Runtime.InteropServices.DefaultParameterValue(false)] bool bDepurando, [global::System.Runtime.InteropServices.InAttribute(), global::System.Runtime.InteropServices.OutAttribute(), global::System.Runtime.InteropServices.OptionalAttribute(), global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.IDispatch), global::System.Runtime.CompilerServices.IDispatchConstantAttribute()] ref object oPRListPriForm);

        /// <summary>
        /// Takes no arguments and returns a VARIANT. It is unboxed according to its type tag, and
        /// an empty VARIANT comes back as null.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809377)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)]
        object FinalizaClasse();

        /// <summary>
        /// Read-write. The getter and setter share one DispId but occupy two separate vtable slots
        /// in declaration order, getter first, so the accessor order inside each property is fixed
        /// too.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027101)]
        bool DepurarandoJanelas {
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027101)]
            get;
            // The value goes in as a VARIANT_BOOL; the runtime converts true to -1 and false to 0.
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027101)]
            [param: global::System.Runtime.InteropServices.InAttribute()] set; }

        /// <summary>
        /// Takes and returns nothing. A failure inside the component reaches the caller only as an
        /// exception raised from its HRESULT.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809378)]
        void FecharJanelas();

        /// <summary>
        /// Read-only and typed like the result of CreateCRelatorios. The typed-interface marshaling
        /// means a wrong object type fails at the call, not at first use.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027108)]
        EvraRia.CRelatorios pRelatorios {
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027108)]
            [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)]
            get; }

        /// <summary>
        /// Late-bound like pMDI. Its DispId is one lower than pRelatorios even though it is
        /// declared later, so DispIds do not follow declaration order. Late-bound calls go by
        /// DispId and early-bound calls by slot, so both must stay exactly as declared.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027107)]
        object pMenu {
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027107)]
            [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)]
            get; }

        /// <summary>
        /// Same typed-interface return as the other Create methods, queried for EvraRia.CPVeiculo.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809382)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)]
        EvraRia.CPVeiculo CreateCPVeiculo();

        /// <summary>
        /// A read-write flag held by the component. Setting it changes only the component's own
        /// state; nothing is stored in managed code.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027111)]
        bool ForcarShowInfoMousePRList {
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027111)]
            get;
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027111)]
            [param: global::System.Runtime.InteropServices.InAttribute()] set; }

        /// <summary>
        /// Another read-write flag, with the getter declared before the setter like the other
        /// properties, which keeps the slot order.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027112)]
        bool UsarTipoEMailCRDprProtocolo {
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027112)]
            get;
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027112)]
            [param: global::System.Runtime.InteropServices.InAttribute()] set; }

        /// <summary>
        /// IDQtdItens defaults to "PRCombo" in all four Combo methods, so every call that omits it
        /// passes the same identifier. A caller that works with another identifier must pass it
        /// explicitly to each related call. Both history strings are in-only BSTR copies.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809392)]
        void ComboAtualizaHistorico([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sChaveHISTORICO, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sItemHistorico, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string IDQtdItens = "PRCombo");

        /// <summary>
        /// sListaHistorico is an in/out System.Array, which the marshaler passes as a SAFEARRAY.
        /// The component may hand back a different array with its own length and bounds. Callers
        /// should read Length, GetLowerBound and GetUpperBound from the returned array rather than
        /// assume the size or zero base they passed in.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809393)]
        void ComboCarregaHistorico([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sCHAVEdoHistorico, [global::System.Runtime.InteropServices.InAttribute(), global::System.Runtime.InteropServices.OutAttribute()] ref System.Array sListaHistorico, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string IDQtdItens = "PRCombo");

        /// <summary>
        /// The first nine parameters match SelectionaLogradouro in order, type and direction. The
        /// added bPreConsulta is in-only and defaults to false, so it cannot report anything back;
        /// results still come only from the boolean return and the ref parameters.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809397)]
        bool SelectionaLogradouro2([global::System.Runtime.InteropServices.InAttribute(), global::System.Runtime.InteropServices.OutAttribute(), global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr), global::System.Runtime.InteropServices.OptionalAttribute()] ref string sUF, [global::System.Runtime.InteropServices.InAttribute(), global::System.Runtime.InteropServices.OutAttribute(), global::System.Runtime.InteropServices.OptionalAttribute()] ref int iCodMunic, [global::System.Runtime.InteropServices.InAttribute(), global::System.Runtime.InteropServices.OutAttribute(), global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr), global::System.Runtime.InteropServices.OptionalAttribute()] ref string sNomeMunic, [global::System.Runtime.InteropServices.InAttribute(), global::System.Runtime.InteropServices.OutAttribute(), global::System.Runtime.InteropServices.OptionalAttribute()] ref int iCodLograd, [global::System.Runtime.InteropServices.InAttribute(), global::System.Runtime.InteropServices.OutAttribute(), global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr), global::System.Runtime.InteropServices.OptionalAttribute()] ref string sNomeLograd, [global::System.Runtime.InteropServices.InAttribute(), global::System.Runtime.InteropServices.OutAttribute(), global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr), global::System.Runtime.InteropServices.OptionalAttribute()] ref string sCEP, [global::System.Runtime.InteropServices.InAttribute(), global::System.Runtime.InteropServices.OutAttribute(), global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr), global::System.Runtime.InteropServices.OptionalAttribute()] ref string sTipoLograd, [global::System.Runtime.InteropServices.InAttribute(), global::System.Runtime.InteropServices.OutAttribute(), global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr), global::System.Runtime.InteropServices.OptionalAttribute()] ref string sBairro, [global::System.Runtime.InteropServices.InAttribute(), global::System.Runtime.InteropServices.OutAttribute(), global::System.Runtime.InteropServices.OptionalAttribute()] ref int iCodCorreio, [global::System.Runtime.InteropServices.InAttribute()] bool bPreConsulta = false);

        /// <summary>
        /// Returns a 16-bit short, so the count lies in -32768..32767. Assigning it to an int
        /// widens without loss, while an int going the other way needs an explicit cast.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809405)]
        short ComboLeQtdItensHistorico([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string IDQtdItens = "PRCombo");

        /// <summary>
        /// For example, ComboSetaQtdItensHistorico(10) sends 10 with the default "PRCombo", the
        /// same identifier that ComboLeQtdItensHistorico() sends when called with no arguments.
        /// iQtd is a short, so a value above 32767 cannot be passed without first being narrowed.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809406)]
        void ComboSetaQtdItensHistorico([global::System.Runtime.InteropServices.InAttribute()] short iQtd, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string IDQtdItens = "PRCombo");

        /// <summary>
        /// Uses the same single in-only flag as the CarregaJanelaTabela methods, but sits much
        /// later in the declaration order, and that position fixes its slot.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809414)]
        void CarregaJanelaOrgaosPoliciaCivil([global::System.Runtime.InteropServices.InAttribute()] bool bJanelaMDIchild);

        /// <summary>
        /// Typed-interface return queried for EvraRia.CPAuto; a null pointer from the component
        /// comes back as null.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809416)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)]
        EvraRia.CPAuto CreateCPAuto();

        /// <summary>
        /// Marshaled like CreateCPAuto, but queried for EvraRia.CPCondutor.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809417)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)]
        EvraRia.CPCondutor CreateCPCondutor();

        /// <summary>
        /// A read-write flag. It is declared before NaoAutoOcultarPainelCriterios even though its
        /// DispId is one higher, and that declared order must be kept for the vtable.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027147)]
        bool ForcarBotoesItensMenu {
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027147)]
            get;
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027147)]
            [param: global::System.Runtime.InteropServices.InAttribute()] set; }

        /// <summary>
        /// Read-write like the other flags. The getter and setter both carry the property's DispId.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027146)]
        bool NaoAutoOcultarPainelCriterios {
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027146)]
            get;
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027146)]
            [param: global::System.Runtime.InteropServices.InAttribute()] set; }

        /// <summary>
        /// oControle is an in/out dispatch reference. enTpDoc crosses as its numeric value, and
        /// sDoc as an in-only BSTR. A C# enum accepts any value of its underlying type, so an
        /// integer cast to enTipoDocECT compiles and is sent unchanged.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809422)]
        void CarregaEspelhoAR([global::System.Runtime.InteropServices.InAttribute(), global::System.Runtime.InteropServices.OutAttribute(), global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object oControle, [global::System.Runtime.InteropServices.InAttribute()] EvraRia.enTipoDocECT enTpDoc, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sDoc);

        /// <summary>
        /// sCliente is in-only, while sSetor and sDescricao are optional and in/out. The client
        /// value is therefore the only one the component cannot change in the caller's variables.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809427)]
        bool SelecionaSetor([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sCliente, [global::System.Runtime.InteropServices.InAttribute(), global::System.Runtime.InteropServices.OutAttribute(), global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr), global::System.Runtime.InteropServices.OptionalAttribute()] ref string sSetor, [global::System.Runtime.InteropServices.InAttribute(), global::System.Runtime.InteropServices.OutAttribute(), global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr), global::System.Runtime.InteropServices.OptionalAttribute()] ref string sDescricao);

        /// <summary>
        /// iShowLstMsg is a 16-bit short, so an int argument needs an explicit cast. The boolean
        /// result arrives as a VARIANT_BOOL that the runtime converts.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809430)]
        bool CarregaListaMensagensLogon([global::System.Runtime.InteropServices.InAttribute()] short iShowLstMsg);

        /// <summary>
        /// Takes no arguments and returns nothing; any failure reaches the caller only as an
        /// exception.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809433)]
        void CarregaListaMensagensRecebidas();

        /// <summary>
        /// vLarguraMinima and vAlturaMinima are in-only VARIANTs, so each keeps the type of the
        /// boxed value. For example, passing 400 and 300 sends two 4-byte integers, 400.0 sends a
        /// double, and null sends an empty VARIANT. oForm is in/out, so the caller's form reference
        /// may be replaced on return.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809442)]
        void LimitaResize([global::System.Runtime.InteropServices.InAttribute(), global::System.Runtime.InteropServices.OutAttribute(), global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object oForm, [global::System.Runtime.InteropServices.InAttribute(), global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object vLarguraMinima, [global::System.Runtime.InteropServices.InAttribute(), global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object vAlturaMinima);

        /// <summary>
        /// The last read-write flag before CreateInstanceFrmParent. Its two accessors take the two
        /// vtable slots just ahead of that method.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027171)]
        bool MostrarTransacoes {
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027171)]
            get;
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027171)]
            [param: global::System.Runtime.InteropServices.InAttribute()] set; }

        /// <summary>
        /// Returns the helper object whose frmParent the caller sets to a .NET MDI child, so a form
        /// of the component can take that child as its parent.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809443)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)]
        object CreateInstanceFrmParent();
    }
}
