/*
 * Declares the managed face of a COM automation object so .NET code can call it through the
 * runtime's COM interop. The object's members come in a few shapes: factories that return other
 * COM interfaces, window loaders that take a single MDI-child flag, pickers that hand their
 * results back through in/out reference parameters and report the outcome as a bool,
 * string-history helpers keyed by a text identifier, and boolean flag properties read and written
 * on the same object. None of the members has a managed body. Each call is marshaled across COM:
 * strings as BSTRs, `object` as VARIANT or IDispatch depending on its MarshalAs, and `bool` as
 * VARIANT_BOOL. The object behind the interface holds whatever state the properties expose, so a
 * value set through one property is read back from that object rather than from any managed field.
 */
namespace EvraRia
{


    // TypeLib: EvraRia
    // Version: 1.91
    [System.Runtime.InteropServices.ComImport]
    [System.Runtime.InteropServices.TypeLibType((short)16)]
    [System.Runtime.InteropServices.Guid("E5B04A2C-26C5-4D8B-81F9-4F642F847739")]
    public interface CInterface___v18
    {
        /// <summary>
        /// Both arguments cross as IDispatch pointers passed by reference with In and Out. The COM
        /// side therefore receives the caller's objects and may hand back a different reference,
        /// which the caller's variables hold once the call returns. InternalCall here, as on every
        /// member, means the runtime supplies the call stub from the ComImport declaration. The
        /// DispId must equal the one in the type library, because late-bound callers invoke the
        /// member by that number.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(0x60030001)]
        void InicializaInfo([System.Runtime.InteropServices.In][System.Runtime.InteropServices.Out][System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)]ref object oGDDtrataBDapp, [System.Runtime.InteropServices.In][System.Runtime.InteropServices.Out][System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)]ref object oFormMDIapp);

        /// <summary>
        /// Returns an interface pointer wrapped by the runtime as the managed CPEndereco interface.
        /// The COM object behind it stays alive until that wrapper is released or collected.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(0x60030002)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
        CPEndereco CreateCPEndereco();

        /// <summary>
        /// Same factory shape as the one above. The four factories carry consecutive DispIds,
        /// 0x60030002 through 0x60030005, in the order they are declared here.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(0x60030003)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
        CPFisJur CreateCPFisJur();

        /// <summary>
        /// No InterfaceType attribute is given, so the runtime treats this interface as dual.
        /// Besides its DispId, each member's position in this declaration therefore fixes its
        /// vtable slot, and inserting or moving a member shifts the slot of every member after it.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(0x60030004)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
        CPMarca CreateCPMarca();

        /// <summary>
        /// Returns a CRelatorios reference on each call. pRelatorios further down also exposes a
        /// CRelatorios; whether the two yield one shared object is decided by the COM object, not
        /// by this declaration.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(0x60030005)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
        CRelatorios CreateCRelatorios();

        /// <summary>
        /// This is a read-only property whose type comes from the separate ObveTra type library.
        /// </summary>
        [System.Runtime.InteropServices.DispId(0x68030000)]
        ObveTra.GDDtrataBD pTrataBD { [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(0x68030000)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
        		get; }

        /// <summary>
        /// vValor is marshaled as a VARIANT, so it may carry any automation type, such as a number,
        /// a string or null, which becomes Empty. The result is also a VARIANT, which the runtime
        /// unpacks into a boxed managed value, or into null for Empty.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(0x60030007)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
        object ProgressBar([System.Runtime.InteropServices.In] ModoProgressBar vModo, [System.Runtime.InteropServices.In][System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]object vValor);

        /// <summary>
        /// The bool result crosses as a VARIANT_BOOL, the default for bool on COM interface
        /// members, and any non-zero value reads back as true.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(0x60030008)]
        bool ProgressBarCancelado();

        /// <summary>
        /// bPodeDepurar has a C# default of false. That default is compiled into each calling
        /// assembly, so changing it here affects callers only after they are rebuilt. oCAutoMod is
        /// an in/out IDispatch reference like the arguments of InicializaInfo.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(0x60030009)]
        void CarregaRegistroAutomodulos([System.Runtime.InteropServices.In][System.Runtime.InteropServices.Out][System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)]ref object oCAutoMod, [System.Runtime.InteropServices.In] bool bPodeDepurar = false);

        /// <summary>
        /// The single argument is an in/out IDispatch reference and the result a VARIANT. Passing
        /// null sends a null IDispatch pointer across, and the variable may hold a different object
        /// afterwards.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(0x6003000A)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
        object CarregaManutencaoMDB([System.Runtime.InteropServices.In][System.Runtime.InteropServices.Out][System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)]ref object objNothing);

        /// <summary>
        /// The parameters are the flag first, then the in/out IDispatch reference.
        /// CarregaConsultaTabelaDominios below has exactly the same parameter list, so calling one
        /// in place of the other still compiles.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(0x6003000B)]
        void CarregaJanelaAtualizacaoTabelas([System.Runtime.InteropServices.In] bool bJanelaMDIchild, [System.Runtime.InteropServices.In][System.Runtime.InteropServices.Out][System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)]ref object oAutoModulos);

        /// <summary>
        /// Differs from the method above only by DispId, 0x6003000C against 0x6003000B, and by
        /// vtable position.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(0x6003000C)]
        void CarregaConsultaTabelaDominios([System.Runtime.InteropServices.In] bool bJanelaMDIchild, [System.Runtime.InteropServices.In][System.Runtime.InteropServices.Out][System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)]ref object oAutoModulos);

        /// <summary>
        /// sVersaoApp goes by value as a BSTR, so the COM side gets its own copy and nothing it
        /// changes reaches the caller; a null string crosses as a null BSTR. The two bools sit on
        /// either side of the string, so bJanelaMDIchild and bForcaAbertura cannot be swapped by
        /// mistake without a compile error only if named arguments are used.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(0x6003000D)]
        void CarregaJanelaAlteracoesSistema([System.Runtime.InteropServices.In] bool bJanelaMDIchild, [System.Runtime.InteropServices.In][System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]string sVersaoApp, [System.Runtime.InteropServices.In] bool bForcaAbertura);

        /// <summary>
        /// This loader and the four after it take only the bJanelaMDIchild flag, passed In as a
        /// VARIANT_BOOL, and return void. They give the caller no result to inspect.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(0x6003000E)]
        void CarregaJanelaTabelaMunicipiosCEP([System.Runtime.InteropServices.In] bool bJanelaMDIchild);

        /// <summary>
        /// These loaders run on consecutive DispIds from 0x6003000E to 0x60030012, in the same
        /// order as they are declared.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(0x6003000F)]
        void CarregaJanelaTabelaMunicipiosRENAVAM([System.Runtime.InteropServices.In] bool bJanelaMDIchild);

        /// <summary>
        /// Same one-flag signature as the loaders around it. Only the DispId and the vtable
        /// position tell it apart from its neighbours.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(0x60030010)]
        void CarregaJanelaTabelaPaises([System.Runtime.InteropServices.In] bool bJanelaMDIchild);

        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(0x60030011)]
        void CarregaJanelaTabelaLogradouros([System.Runtime.InteropServices.In] bool bJanelaMDIchild);

        /// <summary>
        /// Last of the consecutive loader block, at DispId 0x60030012.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(0x60030012)]
        void CarregaJanelaTabelaMarcasVeiculo([System.Runtime.InteropServices.In] bool bJanelaMDIchild);

        /// <summary>
        /// oActBar goes as an in/out IDispatch reference, so the call may replace the object the
        /// caller's variable points to.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(0x60030013)]
        void InicializaMenuObjetosNaAPP([System.Runtime.InteropServices.In][System.Runtime.InteropServices.Out][System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)]ref object oActBar);

        /// <summary>
        /// All nine parameters are in/out and marked Optional. The values passed in reach the COM
        /// side, and whatever it writes back lands in the caller's variables. The bool result, a
        /// VARIANT_BOOL, is the only outcome signal. Strings travel as BSTRs and the int codes as
        /// 32-bit integers.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(0x60030014)]
        bool SelectionaLogradouro([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)][System.Runtime.InteropServices.In][System.Runtime.InteropServices.Out][System.Runtime.InteropServices.Optional]ref string sUF, [System.Runtime.InteropServices.In][System.Runtime.InteropServices.Out][System.Runtime.InteropServices.Optional]ref int iCodMunic, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)][System.Runtime.InteropServices.In][System.Runtime.InteropServices.Out][System.Runtime.InteropServices.Optional]ref string sNomeMunic, [System.Runtime.InteropServices.In][System.Runtime.InteropServices.Out][System.Runtime.InteropServices.Optional]ref int iCodLograd, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)][System.Runtime.InteropServices.In][System.Runtime.InteropServices.Out][System.Runtime.InteropServices.Optional]ref string sNomeLograd, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)][System.Runtime.InteropServices.In][System.Runtime.InteropServices.Out][System.Runtime.InteropServices.Optional]ref string sCEP, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)][System.Runtime.InteropServices.In][System.Runtime.InteropServices.Out][System.Runtime.InteropServices.Optional]ref string sTipoLograd, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)][System.Runtime.InteropServices.In][System.Runtime.InteropServices.Out][System.Runtime.InteropServices.Optional]ref string sBairro, [System.Runtime.InteropServices.In][System.Runtime.InteropServices.Out][System.Runtime.InteropServices.Optional]ref int iCodCorreio);

        /// <summary>
        /// Same in/out pattern with four parameters, in the order int, string, int, string. Only
        /// sUF also carries a DefaultParameterValue.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(0x60030015)]
        bool SelecionaMunicipio([System.Runtime.InteropServices.In][System.Runtime.InteropServices.Out][System.Runtime.InteropServices.Optional]ref int iCodMunic, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)][System.Runtime.InteropServices.In][System.Runtime.InteropServices.Out][System.Runtime.InteropServices.Optional]ref string sDescrMunic, [System.Runtime.InteropServices.In][System.Runtime.InteropServices.Out][System.Runtime.InteropServices.Optional]ref int iCodRENAVAM, [System.Runtime.InteropServices.DefaultParameterValue("")][System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)][System.Runtime.InteropServices.In][System.Runtime.InteropServices.Out][System.Runtime.InteropServices.Optional]ref string sUF);

        /// <summary>
        /// The first int here is iCodRENAVAM, whereas the first int of SelecionaMunicipio is
        /// iCodMunic. Arguments copied positionally from that method would bind a municipality code
        /// to the wrong meaning even though the types match.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(0x60030016)]
        bool SelecionaMunicipioRENAVAM([System.Runtime.InteropServices.In][System.Runtime.InteropServices.Out][System.Runtime.InteropServices.Optional]ref int iCodRENAVAM, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)][System.Runtime.InteropServices.In][System.Runtime.InteropServices.Out][System.Runtime.InteropServices.Optional]ref string sDescrMunic, [System.Runtime.InteropServices.DefaultParameterValue("")][System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)][System.Runtime.InteropServices.In][System.Runtime.InteropServices.Out][System.Runtime.InteropServices.Optional]ref string sUF);

        /// <summary>
        /// Returns one int and two strings through in/out references. sDescrPais and sCodRENACH
        /// share a type, so only named arguments keep them from being swapped silently.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(0x60030017)]
        bool SelecionaPais([System.Runtime.InteropServices.In][System.Runtime.InteropServices.Out][System.Runtime.InteropServices.Optional]ref int iCodPais, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)][System.Runtime.InteropServices.In][System.Runtime.InteropServices.Out][System.Runtime.InteropServices.Optional]ref string sDescrPais, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)][System.Runtime.InteropServices.In][System.Runtime.InteropServices.Out][System.Runtime.InteropServices.Optional]ref string sCodRENACH);

        /// <summary>
        /// This read-only property returns an IDispatch pointer typed as plain object. Its members
        /// can be reached only by late binding, for example through dynamic or reflection.
        /// </summary>
        [System.Runtime.InteropServices.DispId(0x68030018)]
        object pMDI { [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(0x68030018)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)]
        		get; }

        /// <summary>
        /// Parameters alternate between in/out IDispatch references and by-value bools whose
        /// DefaultParameterValue is false. oParent and oPRListPriForm carry IDispatchConstant,
        /// which marks their default as a dispatch constant that the C# compiler supplies when the
        /// argument is left out. oForm has no default and must always be passed.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(0x6003001C)]
        void ShowForm([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)][System.Runtime.InteropServices.In][System.Runtime.InteropServices.Out]ref object oForm, [System.Runtime.InteropServices.Optional][System.Runtime.InteropServices.DefaultParameterValue(false)][System.Runtime.InteropServices.In]bool bMODAL, 
                          [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)][System.Runtime.CompilerServices.IDispatchConstant][System.Runtime.InteropServices.Optional][System.Runtime.InteropServices.In][System.Runtime.InteropServices.Out]ref object oParent, 
                          [System.Runtime.InteropServices.Optional][System.Runtime.InteropServices.DefaultParameterValue(false)][System.Runtime.InteropServices.In]bool bDepurando, 
                          [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)][System.Runtime.CompilerServices.IDispatchConstant][System.Runtime.InteropServices.Optional][System.Runtime.InteropServices.In][System.Runtime.InteropServices.Out]ref object oPRListPriForm);

        /// <summary>
        /// Returns a VARIANT, unpacked into a boxed value or null. This call does not release the
        /// managed wrapper of the COM object; only Marshal.ReleaseComObject or garbage collection
        /// does that.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(0x60030021)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
        object FinalizaClasse();

        /// <summary>
        /// The getter and setter share one DispId. COM tells them apart by the property-get and
        /// property-put invoke flags, so both accessors must keep the same number.
        /// </summary>
        [System.Runtime.InteropServices.DispId(0x6803001D)]
        bool DepurarandoJanelas { [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(0x6803001D)]
        		get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(0x6803001D)]
        [param: System.Runtime.InteropServices.In]
        		set; }

        /// <summary>
        /// Takes and returns nothing, so the call itself cannot tell the caller whether any window
        /// was closed.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(0x60030022)]
        void FecharJanelas();

        /// <summary>
        /// Declared before pMenu although its DispId, 0x68030024, is higher than pMenu's
        /// 0x68030023. The vtable follows declaration order, not DispId order, so these two must
        /// stay in this order.
        /// </summary>
        [System.Runtime.InteropServices.DispId(0x68030024)]
        CRelatorios pRelatorios { [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(0x68030024)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
        		get; }

        /// <summary>
        /// Like pMDI, returns IDispatch as plain object, so its members need late binding.
        /// </summary>
        [System.Runtime.InteropServices.DispId(0x68030023)]
        object pMenu { [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(0x68030023)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)]
        		get; }

        /// <summary>
        /// Same factory shape as CreateCPEndereco but placed after the properties. Its vtable slot
        /// depends on this position, not on where the other factories sit.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(0x60030026)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
        CPVeiculo CreateCPVeiculo();

        /// <summary>
        /// The setter's value carries only In, so it flows one way into the COM object. Reading it
        /// back goes through the getter on the same DispId.
        /// </summary>
        [System.Runtime.InteropServices.DispId(0x68030027)]
        bool ForcarShowInfoMousePRList { [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(0x68030027)]
        		get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(0x68030027)]
        [param: System.Runtime.InteropServices.In]
        		set; }

        /// <summary>
        /// Another VARIANT_BOOL flag with a paired get and set on one DispId. The stored value
        /// lives in the COM object, not in this interface.
        /// </summary>
        [System.Runtime.InteropServices.DispId(0x68030028)]
        bool UsarTipoEMailCRDprProtocolo { [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(0x68030028)]
        		get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(0x68030028)]
        [param: System.Runtime.InteropServices.In]
        		set; }

        /// <summary>
        /// Three BSTR strings passed by value. IDQtdItens defaults to "PRCombo", the same literal
        /// used by ComboCarregaHistorico, ComboLeQtdItensHistorico and ComboSetaQtdItensHistorico.
        /// Callers that omit it therefore pass one identical key to all four.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(0x60030030)]
        void ComboAtualizaHistorico([System.Runtime.InteropServices.In][System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]string sChaveHISTORICO, [System.Runtime.InteropServices.In][System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]string sItemHistorico, [System.Runtime.InteropServices.In][System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]string IDQtdItens = "PRCombo");

        /// <summary>
        /// sListaHistorico is a System.Array passed in and out, which crosses as a SAFEARRAY. On
        /// return the runtime may hand back a different array, so the caller should read the
        /// variable after the call rather than keep the array it passed in.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(0x60030031)]
        void ComboCarregaHistorico([System.Runtime.InteropServices.In][System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]string sCHAVEdoHistorico, [System.Runtime.InteropServices.In][System.Runtime.InteropServices.Out]ref System.Array sListaHistorico, [System.Runtime.InteropServices.In][System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]string IDQtdItens = "PRCombo");

        /// <summary>
        /// Takes the same nine in/out parameters as SelectionaLogradouro, in the same order, plus a
        /// trailing by-value bPreConsulta defaulting to false. Its DispId, 0x60030035, differs from
        /// the earlier method's 0x60030014, so the COM side sees two separate entries.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(0x60030035)]
        bool SelectionaLogradouro2([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)][System.Runtime.InteropServices.In][System.Runtime.InteropServices.Out][System.Runtime.InteropServices.Optional]ref string sUF, [System.Runtime.InteropServices.In][System.Runtime.InteropServices.Out][System.Runtime.InteropServices.Optional]ref int iCodMunic, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)][System.Runtime.InteropServices.In][System.Runtime.InteropServices.Out][System.Runtime.InteropServices.Optional]ref string sNomeMunic, [System.Runtime.InteropServices.In][System.Runtime.InteropServices.Out][System.Runtime.InteropServices.Optional]ref int iCodLograd, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)][System.Runtime.InteropServices.In][System.Runtime.InteropServices.Out][System.Runtime.InteropServices.Optional]ref string sNomeLograd, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)][System.Runtime.InteropServices.In][System.Runtime.InteropServices.Out][System.Runtime.InteropServices.Optional]ref string sCEP, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)][System.Runtime.InteropServices.In][System.Runtime.InteropServices.Out][System.Runtime.InteropServices.Optional]ref string sTipoLograd, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)][System.Runtime.InteropServices.In][System.Runtime.InteropServices.Out][System.Runtime.InteropServices.Optional]ref string sBairro, [System.Runtime.InteropServices.In][System.Runtime.InteropServices.Out][System.Runtime.InteropServices.Optional]ref int iCodCorreio, [System.Runtime.InteropServices.In]bool bPreConsulta = false);

        /// <summary>
        /// Returns a short, a 16-bit value in the range -32768 to 32767, for the key given in
        /// IDQtdItens.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(0x6003003D)]
        short ComboLeQtdItensHistorico([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)][System.Runtime.InteropServices.In]string IDQtdItens = "PRCombo");

        /// <summary>
        /// iQtd is a short, so a caller holding an int must cast it. For example, 40000 does not
        /// fit: a checked cast throws OverflowException, while an unchecked cast wraps it to 40000
        /// - 65536 = -25536.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(0x6003003E)]
        void ComboSetaQtdItensHistorico([System.Runtime.InteropServices.In] short iQtd, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)][System.Runtime.InteropServices.In]string IDQtdItens = "PRCombo");

        /// <summary>
        /// Same single-flag, void shape as the other window loaders, at DispId 0x60030046.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(0x60030046)]
        void CarregaJanelaOrgaosPoliciaCivil([System.Runtime.InteropServices.In] bool bJanelaMDIchild);

        /// <summary>
        /// Returns an interface pointer wrapped as CPAuto. As with the other factories, the wrapper
        /// keeps the COM object alive until it is released.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(0x60030048)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
        CPAuto CreateCPAuto();

        /// <summary>
        /// Factory at DispId 0x60030049, right after CreateCPAuto at 0x60030048. Declaration order
        /// and DispId order agree here.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(0x60030049)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
        CPCondutor CreateCPCondutor();

        /// <summary>
        /// DispId 0x6803004B is declared ahead of NaoAutoOcultarPainelCriterios at 0x6803004A. As
        /// with pRelatorios and pMenu, the declaration order must be kept because it fixes the
        /// vtable layout.
        /// </summary>
        [System.Runtime.InteropServices.DispId(0x6803004B)]
        bool ForcarBotoesItensMenu { [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(0x6803004B)]
        		get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(0x6803004B)]
        [param: System.Runtime.InteropServices.In]
        		set; }

        /// <summary>
        /// Boolean flag with get and set on the shared DispId 0x6803004A, marshaled as
        /// VARIANT_BOOL.
        /// </summary>
        [System.Runtime.InteropServices.DispId(0x6803004A)]
        bool NaoAutoOcultarPainelCriterios { [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(0x6803004A)]
        		get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(0x6803004A)]
        [param: System.Runtime.InteropServices.In]
        		set; }

        /// <summary>
        /// oControle goes as an in/out IDispatch reference, enTpDoc as an enTipoDocECT value that
        /// crosses as its underlying integer, and sDoc as a by-value BSTR.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(0x6003004E)]
        void CarregaEspelhoAR([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)][System.Runtime.InteropServices.In][System.Runtime.InteropServices.Out]ref object oControle, [System.Runtime.InteropServices.In] enTipoDocECT enTpDoc, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)][System.Runtime.InteropServices.In]string sDoc);

        /// <summary>
        /// sCliente is input only. sSetor and sDescricao are optional in/out BSTRs that carry
        /// values back, and the bool result reports the outcome.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(0x60030053)]
        bool SelecionaSetor([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)][System.Runtime.InteropServices.In]string sCliente, [System.Runtime.InteropServices.In][System.Runtime.InteropServices.Out][System.Runtime.InteropServices.Optional][System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]ref string sSetor, [System.Runtime.InteropServices.In][System.Runtime.InteropServices.Out][System.Runtime.InteropServices.Optional][System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]ref string sDescricao);

        /// <summary>
        /// iShowLstMsg is a 16-bit short passed In. The bool result comes back as a VARIANT_BOOL.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(0x60030056)]
        bool CarregaListaMensagensLogon([System.Runtime.InteropServices.In] short iShowLstMsg);

        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(0x60030059)]
        void CarregaListaMensagensRecebidas();

        /// <summary>
        /// The minimum width and height are VARIANTs, so callers may pass an int, a double or
        /// another boxed value. The runtime converts each to the matching VARIANT type, and null
        /// crosses as Empty. oForm is in/out and may come back replaced.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(0x60030062)]
        void LimitaResize([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)][System.Runtime.InteropServices.In][System.Runtime.InteropServices.Out]ref object oForm, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)][System.Runtime.InteropServices.In]object vLarguraMinima, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)][System.Runtime.InteropServices.In]object vAlturaMinima);

        /// <summary>
        /// The getter and setter share DispId 0x68030063 and marshal the value as a VARIANT_BOOL.
        /// This is the last member, so adding a member below it shifts no existing vtable slot.
        /// </summary>
        [System.Runtime.InteropServices.DispId(0x68030063)]
        bool MostrarTransacoes { [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(0x68030063)]
        		get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(0x68030063)]
        [param: System.Runtime.InteropServices.In]
        		set; }
    }
}
