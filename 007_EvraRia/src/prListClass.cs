/*
 * Declares a COM-imported ActiveX control class whose members are all extern methods with no
 * managed body. The runtime forwards each call through COM, by its DispId, to the registered
 * object named by the class GUID. Properties appear as get_ and set_ method pairs that share one
 * DispId, and that shared id is what joins the two halves into one COM property. Values cross the
 * boundary under explicit marshalling rules: strings as BSTR, object parameters as VARIANT
 * (UnmanagedType.Struct) or IDispatch, System.Array as SAFEARRAY, and colours as unsigned
 * OLE_COLOR integers. All state lives inside the COM object, so the managed side caches nothing
 * and every read makes a fresh call. Warning 1591, about public members without XML documentation,
 * is off for the whole namespace block and restored after it.
 */
#pragma warning disable 1591

namespace EvraRia
{

    /// <summary>
    /// Creating the class with new makes the runtime instantiate the registered COM object for this
    /// GUID, because ComImport together with Guid says so. TypeLibType 32 is the FControl flag,
    /// marking it as a control. ClassInterfaceType.None means no class interface is generated, so
    /// COM reaches it only through the interfaces listed after the colon. ComSourceInterfaces names
    /// the event source interface as a double-null-terminated list. The About method just below
    /// uses DispId -552, the standard about-box dispatch id.
    /// </summary>
    [global::System.Runtime.InteropServices.ComImportAttribute()]
    [global::System.Runtime.InteropServices.GuidAttribute("4FD213AA-3472-11D7-ADFC-0040A70482AC")]
    [global::System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(32)))]
    [global::System.Runtime.InteropServices.ClassInterfaceAttribute(global::System.Runtime.InteropServices.ClassInterfaceType.None)]
    [global::System.Runtime.InteropServices.ComSourceInterfacesAttribute("EvraRia.__prList\0\0")]
    public class prListClass : _prList, prList, __prList_Event
    {
        
        // Methods
        
        [global::System.Runtime.InteropServices.DispIdAttribute(-552)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void About();
        /// <summary>
        /// Takes no arguments and returns nothing. Like every member here, InternalCall and extern
        /// mean the runtime supplies the body, and a failure HRESULT from the COM object comes back
        /// to the caller as a managed exception.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809395)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void Refresh();
        /// <summary>
        /// Getter half of a bool property. Its DispId matches the setter that follows, which is how
        /// COM pairs the two, and the bool crosses as a VARIANT_BOOL under default COM marshalling.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027121)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName()]
        public virtual extern bool get_PodeCopiar();
        /// <summary>
        /// The value goes by ref with both In and Out. C# callers must therefore pass a variable,
        /// not a literal, and the COM side may write into that variable before the call returns.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027121)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName()]
        public virtual extern void set_PodeCopiar([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] ref bool p0);
        /// <summary>
        /// Indexed getter keyed by a tool name, which is marshalled as a BSTR. TypeLibFunc 1024 is
        /// FNonBrowsable, which hides the property from property browsers without changing how code
        /// calls it.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027115)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(1024)))]
        [global::System.Runtime.CompilerServices.SpecialName()]
        public virtual extern bool get_ItemMenuEnabled([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sToolName);
        /// <summary>
        /// Indexed setter: the key comes first and the new value last as p1. Unlike the setters of
        /// plain properties, the value is passed by value here, so a literal such as true is
        /// accepted.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027115)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(1024)))]
        [global::System.Runtime.CompilerServices.SpecialName()]
        public virtual extern void set_ItemMenuEnabled([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sToolName, [global::System.Runtime.InteropServices.InAttribute()] bool p1);
        /// <summary>
        /// Uses the same string-keyed bool shape as the pair above, but carries no TypeLibFunc
        /// flag, so this property stays browsable.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027114)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName()]
        public virtual extern bool get_ItemMenuSemPermissao([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sToolName);
        /// <summary>
        /// Both the key and the value are In-only, so nothing is copied back to the caller. A null
        /// sToolName is marshalled as a null BSTR.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027114)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName()]
        public virtual extern void set_ItemMenuSemPermissao([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sToolName, [global::System.Runtime.InteropServices.InAttribute()] bool p1);
        /// <summary>
        /// String-keyed bool getter, non-browsable like the enabled pair. It is joined to the
        /// setter below through their shared DispId.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027113)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(1024)))]
        [global::System.Runtime.CompilerServices.SpecialName()]
        public virtual extern bool get_ItemMenuVisible([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sToolName);
        /// <summary>
        /// Writes the flag for the named entry. The key and value order matches the other
        /// string-keyed setters in this class, so calls can be written in the same way.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027113)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(1024)))]
        [global::System.Runtime.CompilerServices.SpecialName()]
        public virtual extern void set_ItemMenuVisible([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sToolName, [global::System.Runtime.InteropServices.InAttribute()] bool p1);
        /// <summary>
        /// The object goes by ref, marshalled as IDispatch, so the argument must expose IDispatch:
        /// either a COM object or a COM-visible managed object. After the call, the variable may
        /// refer to a different object placed there by the COM side.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809396)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void SetaMenuPersonalizadoPorBand([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object oBand);
        /// <summary>
        /// The array goes by ref with no MarshalAs. Default SAFEARRAY rules therefore apply, with
        /// the element type taken from the array actually passed, unlike the record-typed overload
        /// below.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809397)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void SetaMenuPersonalizadoPorArray([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] ref System.Array vMenu);
        /// <summary>
        /// The array crosses as a SAFEARRAY of VT_RECORD whose records are PrItemMenuLista structs,
        /// so its elements must be that struct type. Because of the Out flag, the caller's array
        /// variable can come back replaced.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809398)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void SetaMenuPersonalizado([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.SafeArray, SafeArraySubType=global::System.Runtime.InteropServices.VarEnum.VT_RECORD, SafeArrayUserDefinedSubType=typeof(PrItemMenuLista))] ref System.Array vMenu);
        /// <summary>
        /// Pairs an IDispatch object passed by ref with a caption passed by value as a BSTR. Only
        /// the object reference can be written back to the caller.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809401)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void AdicionaMenuNaAplicacao([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object oMenuAplicacao, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sCaption);
        /// <summary>
        /// Takes no arguments and returns no result. The managed class holds no state linking it to
        /// MostraMenuNaAplicacao below, so any required order between the two is kept by the COM
        /// object.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809402)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void EscondeMenuNaAplicacao();
        /// <summary>
        /// Argumentless call with no result, relying entirely on state kept inside the COM object.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809403)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void MostraMenuNaAplicacao();
        /// <summary>
        /// Returns a 32-bit count straight from COM. No value is cached on the managed side, so
        /// each call asks the COM object again.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809404)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern int ContaItensChecados();
        /// <summary>
        /// Same int-returning, argumentless shape as the method above, under its own DispId.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809405)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern int ContaItensSelecionados();
        /// <summary>
        /// Returns a bool and hands data back through the by-ref SAFEARRAY. The array the caller
        /// passed in may be replaced, so read the variable after the call rather than an earlier
        /// copy of it.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809406)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern bool RetornaIndicesSelecionados([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] ref System.Array iIndices);
        /// <summary>
        /// The setter is listed before its getter. Order in the class does not matter, because COM
        /// pairs them by DispId. Both halves carry the non-browsable flag.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027110)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(1024)))]
        [global::System.Runtime.CompilerServices.SpecialName()]
        public virtual extern void set_EnabledAtualizaStatus([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] ref bool p0);
        /// <summary>
        /// Getter side of the pair above, returning the flag as a bool converted from VARIANT_BOOL.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027110)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(1024)))]
        [global::System.Runtime.CompilerServices.SpecialName()]
        public virtual extern bool get_EnabledAtualizaStatus();
        /// <summary>
        /// String setter passed by ref as a BSTR, so the caller's string variable can be replaced
        /// by whatever COM writes back. Pass a variable, not a literal.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027109)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName()]
        public virtual extern void set_BotaoCaption([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string p0);
        /// <summary>
        /// The BSTR result is copied into a new managed string, and a null BSTR comes back as null.
        /// The return-value MarshalAs makes the BSTR format explicit.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027109)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        [global::System.Runtime.CompilerServices.SpecialName()]
        public virtual extern string get_BotaoCaption();
        /// <summary>
        /// Every non-indexed bool setter in this class uses this by-ref In/Out form, while the
        /// indexed bool setters take their value by value.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027108)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName()]
        public virtual extern void set_BotaoVisivel([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] ref bool p0);
        /// <summary>
        /// Plain bool getter, matched to the setter above by their common DispId.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027108)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName()]
        public virtual extern bool get_BotaoVisivel();
        /// <summary>
        /// By-ref bool setter. Because the variable is In/Out, read it again after the call if its
        /// value matters afterwards.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027107)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName()]
        public virtual extern void set_BotaoEnabled([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] ref bool p0);
        /// <summary>
        /// Getter of the pair above. It has no parameters and returns the current flag from the COM
        /// object.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027107)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName()]
        public virtual extern bool get_BotaoEnabled();
        /// <summary>
        /// Another by-ref bool setter with the same marshalling as the other plain flags.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027106)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName()]
        public virtual extern void set_BotaoEliminar([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] ref bool p0);
        /// <summary>
        /// Getter counterpart of the setter above, sharing its DispId.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027106)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName()]
        public virtual extern bool get_BotaoEliminar();
        /// <summary>
        /// BSTR setter by ref. The string the caller passes may be overwritten on return through
        /// the In/Out flags.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027105)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName()]
        public virtual extern void set_ContadorSingular([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string p0);
        /// <summary>
        /// Returns the stored text as a new managed string converted from the BSTR result.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027105)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        [global::System.Runtime.CompilerServices.SpecialName()]
        public virtual extern string get_ContadorSingular();
        /// <summary>
        /// Follows the same by-ref BSTR pattern as the setter pair just above, under its own
        /// DispId.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027104)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName()]
        public virtual extern void set_ContadorPlural([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string p0);
        /// <summary>
        /// Getter side of the pair above, returning a managed string.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027104)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        [global::System.Runtime.CompilerServices.SpecialName()]
        public virtual extern string get_ContadorPlural();
        /// <summary>
        /// By-ref bool setter, browsable because it has no TypeLibFunc flag.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027101)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName()]
        public virtual extern void set_OrdenaPorColuna([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] ref bool p0);
        /// <summary>
        /// Reads the flag set above and returns it as a bool.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027101)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName()]
        public virtual extern bool get_OrdenaPorColuna();
        /// <summary>
        /// Plain bool setter in the shared by-ref form. It needs a bool variable as its argument.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027100)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName()]
        public virtual extern void set_SelecaoPorLinha([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] ref bool p0);
        /// <summary>
        /// Getter joined to the setter above through the same DispId.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027100)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName()]
        public virtual extern bool get_SelecaoPorLinha();
        /// <summary>
        /// By-ref bool setter. As with the other flags, the value is read and written only on the
        /// COM side.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027098)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName()]
        public virtual extern void set_GridLines([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] ref bool p0);
        /// <summary>
        /// Returns the current flag from COM, which is never cached locally.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027098)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName()]
        public virtual extern bool get_GridLines();
        /// <summary>
        /// By-ref bool setter for a class-wide flag, as distinct from the per-row indexed Check
        /// property below.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027097)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName()]
        public virtual extern void set_CheckBox([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] ref bool p0);
        /// <summary>
        /// Getter for the class-wide flag above.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027097)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName()]
        public virtual extern bool get_CheckBox();
        /// <summary>
        /// Indexed by a 32-bit row position, with the value passed by value, and non-browsable.
        /// iIndex is passed through unchanged; no range check happens on the managed side.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027096)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(1024)))]
        [global::System.Runtime.CompilerServices.SpecialName()]
        public virtual extern void set_Check([global::System.Runtime.InteropServices.InAttribute()] int iIndex, [global::System.Runtime.InteropServices.InAttribute()] bool p1);
        /// <summary>
        /// Reads the per-row flag for iIndex, sharing its DispId with the setter above.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027096)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(1024)))]
        [global::System.Runtime.CompilerServices.SpecialName()]
        public virtual extern bool get_Check([global::System.Runtime.InteropServices.InAttribute()] int iIndex);
        /// <summary>
        /// Per-column indexed setter. The column position is a 32-bit int here, while several
        /// column parameters further down use a 16-bit short.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027095)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(1024)))]
        [global::System.Runtime.CompilerServices.SpecialName()]
        public virtual extern void set_ColunaVisivel([global::System.Runtime.InteropServices.InAttribute()] int iIndex, [global::System.Runtime.InteropServices.InAttribute()] bool p1);
        /// <summary>
        /// Reads the per-column flag for iIndex. The getter and setter are both non-browsable.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027095)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(1024)))]
        [global::System.Runtime.CompilerServices.SpecialName()]
        public virtual extern bool get_ColunaVisivel([global::System.Runtime.InteropServices.InAttribute()] int iIndex);
        /// <summary>
        /// Per-column bool setter with its value by value. It has no TypeLibFunc flag, so unlike
        /// the column pair above it stays browsable.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027094)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName()]
        public virtual extern void set_ColunaPodeOrdenar([global::System.Runtime.InteropServices.InAttribute()] int iIndex, [global::System.Runtime.InteropServices.InAttribute()] bool p1);
        /// <summary>
        /// Getter paired with the setter above, taking only the column index.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027094)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName()]
        public virtual extern bool get_ColunaPodeOrdenar([global::System.Runtime.InteropServices.InAttribute()] int iIndex);
        /// <summary>
        /// Sends an array by ref under default SAFEARRAY marshalling. The variable may come back
        /// holding a different array.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809407)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void CheckList([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] ref System.Array sLista);
        /// <summary>
        /// By-ref BSTR setter. The caller's string variable can be replaced on return.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027093)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName()]
        public virtual extern void set_InfoStatus([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string p0);
        /// <summary>
        /// Returns the text as a managed string, or null if COM returns a null BSTR.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027093)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        [global::System.Runtime.CompilerServices.SpecialName()]
        public virtual extern string get_InfoStatus();
        /// <summary>
        /// By-ref bool setter in the class-wide flag pattern.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027092)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName()]
        public virtual extern void set_StatusBarVisible([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] ref bool p0);
        /// <summary>
        /// Getter for the flag above.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027092)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName()]
        public virtual extern bool get_StatusBarVisible();
        /// <summary>
        /// Setter taking an int by ref and marked non-browsable. A variable must be passed, and it
        /// may be rewritten when the call returns.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027091)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(1024)))]
        [global::System.Runtime.CompilerServices.SpecialName()]
        public virtual extern void set_ItemSelecionado([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] ref int p0);
        /// <summary>
        /// Returns the current value as a 32-bit int. The getter is non-browsable like its setter.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027091)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(1024)))]
        [global::System.Runtime.CompilerServices.SpecialName()]
        public virtual extern int get_ItemSelecionado();
        /// <summary>
        /// Two-key setter: a row iLinha as int, a column iColuna as a 16-bit short that defaults to
        /// 1 when omitted, and the value p2 as a VARIANT, so any boxable value fits. Because the
        /// optional column comes before the required value, rely on the default by naming the
        /// value: set_ListItemTag(5, p2: x) writes row 5, column 1.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027090)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName()]
        public virtual extern void set_ListItemTag([global::System.Runtime.InteropServices.InAttribute()] int iLinha, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.DefaultParameterValueAttribute(((short)(1)))] short iColuna, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object p2);
        /// <summary>
        /// Returns the stored VARIANT converted to object. If the column is omitted it is 1, so
        /// get_ListItemTag(5) reads row 5, column 1.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027090)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)]
        [global::System.Runtime.CompilerServices.SpecialName()]
        public virtual extern object get_ListItemTag([global::System.Runtime.InteropServices.InAttribute()] int iLinha, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.DefaultParameterValueAttribute(((short)(1)))] short iColuna);
        /// <summary>
        /// Text setter using the same row and column keys as the tag setter, but its value crosses
        /// as a BSTR rather than a VARIANT. It is non-browsable.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027089)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(1024)))]
        [global::System.Runtime.CompilerServices.SpecialName()]
        public virtual extern void set_ListItem([global::System.Runtime.InteropServices.InAttribute()] int iLinha, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.DefaultParameterValueAttribute(((short)(1)))] short iColuna, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string p2);
        /// <summary>
        /// Returns the BSTR cell text as a managed string. Example: get_ListItem(3) reads row 3 at
        /// the default column 1.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027089)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(1024)))]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        [global::System.Runtime.CompilerServices.SpecialName()]
        public virtual extern string get_ListItem([global::System.Runtime.InteropServices.InAttribute()] int iLinha, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.DefaultParameterValueAttribute(((short)(1)))] short iColuna);
        /// <summary>
        /// Keyed only by column, with a default of 1. The value p1 follows the optional column, so
        /// use a named argument to keep the default.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027088)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(1024)))]
        [global::System.Runtime.CompilerServices.SpecialName()]
        public virtual extern void set_ListSelected([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.DefaultParameterValueAttribute(((short)(1)))] short iColuna, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string p1);
        /// <summary>
        /// Reads by column alone. When called with no argument the column is 1.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027088)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(1024)))]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        [global::System.Runtime.CompilerServices.SpecialName()]
        public virtual extern string get_ListSelected([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.DefaultParameterValueAttribute(((short)(1)))] short iColuna);
        /// <summary>
        /// Both keys are VARIANTs, so the index and column can be given as numbers or strings. How
        /// each is read is decided by the COM object, not here.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027087)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        [global::System.Runtime.CompilerServices.SpecialName()]
        public virtual extern string get_ItemPorColuna([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object vIndex, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object vColuna);
        /// <summary>
        /// Setter for the pair above, taking VARIANT keys and a BSTR value, all In-only.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027087)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName()]
        public virtual extern void set_ItemPorColuna([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object vIndex, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object vColuna, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string p2);
        /// <summary>
        /// Keyed by a VARIANT column and returning a BSTR converted to string.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027086)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        [global::System.Runtime.CompilerServices.SpecialName()]
        public virtual extern string get_SelectedByColumn([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object vColuna);
        /// <summary>
        /// Takes a VARIANT column key and a BSTR value, both passed by value.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027086)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName()]
        public virtual extern void set_SelectedByColumn([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object vColuna, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string p1);
        /// <summary>
        /// ComAliasName records the stdole.OLE_COLOR alias, but managed code sees a plain uint in
        /// BGR order. Example: ColorTranslator.ToOle(Color.Red) yields 255 (0x0000FF), which must
        /// be cast to uint before use.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027085)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: global::System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")]
        [global::System.Runtime.CompilerServices.SpecialName()]
        public virtual extern uint get_BackColor();
        /// <summary>
        /// Colour setter taking the uint by ref, so pass a uint variable rather than a converted
        /// expression.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027085)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName()]
        public virtual extern void set_BackColor([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")] ref uint p0);
        /// <summary>
        /// Same OLE_COLOR-as-uint return as the colour getter above, under its own DispId.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027084)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: global::System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")]
        [global::System.Runtime.CompilerServices.SpecialName()]
        public virtual extern uint get_ForeColor();
        /// <summary>
        /// By-ref uint setter matching the getter above.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027084)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName()]
        public virtual extern void set_ForeColor([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")] ref uint p0);
        /// <summary>
        /// iIndex is a 16-bit short, so only positions from -32768 to 32767 can be named here,
        /// while the row-based properties above take a 32-bit int.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809408)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void ListRemove([global::System.Runtime.InteropServices.InAttribute()] short iIndex);
        /// <summary>
        /// Argumentless call. No managed state changes, so the effect is entirely inside the COM
        /// object.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809409)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void AtualizaStatus();
        /// <summary>
        /// Argumentless call with no result, dispatched by its own DispId.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809410)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void AtualizaColunas();
        /// <summary>
        /// Adds rows from an array passed by ref, with an optional by-ref short iIndice that
        /// defaults to 0. Both the array and the index variable may be rewritten on return.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809411)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void AdicionaItens([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] ref System.Array sElementos, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.DefaultParameterValueAttribute(((short)(0)))] ref short iIndice);
        /// <summary>
        /// Takes a 32-bit row index and a by-ref array and returns a bool. Check the result, since
        /// the call reports its outcome only through that value or an exception.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809412)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern bool AlteraItens([global::System.Runtime.InteropServices.InAttribute()] int iIndex, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] ref System.Array sElementos);
        /// <summary>
        /// Every descriptive argument is an optional VARIANT, so any subset may be supplied. iInd
        /// defaults to a boxed short -1, and the two trailing by-ref bools default to true.
        /// Example: ColunaAdiciona() with no arguments sends iInd = -1, bVisivel = true and
        /// bPodeOrdenar = true.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809413)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void ColunaAdiciona([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.DefaultParameterValueAttribute(((short)(-1)))] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object iInd, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object sKey, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object sText, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object iWidth, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object iAlign, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object sTAG, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.DefaultParameterValueAttribute(true)] ref bool bVisivel, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.DefaultParameterValueAttribute(true)] ref bool bPodeOrdenar);
        /// <summary>
        /// Unlike the method above, iInd is required here, and bVisivel is passed by value with a
        /// default of true. bPodeOrdenar is still by ref with a default of true.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809414)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void ColunaAltera([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object iInd, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object sKey, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object sText, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object iWidth, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object iAlign, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object sTAG, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.DefaultParameterValueAttribute(true)] bool bVisivel, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.DefaultParameterValueAttribute(true)] ref bool bPodeOrdenar);
        /// <summary>
        /// Read-style counterpart: iInd selects the column, and every other parameter is a by-ref
        /// In/Out slot that COM can fill. bVisivel is optional with no declared default value,
        /// while bPodeOrdenar defaults to true.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809415)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void ColunaInfo([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object iInd, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] ref object sKey, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] ref object sText, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] ref object iWidth, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] ref object iAlign, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] ref object sTAG, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] ref bool bVisivel, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.DefaultParameterValueAttribute(true)] ref bool bPodeOrdenar);
        /// <summary>
        /// The column is a short, and the optional bAscendente is a by-ref VARIANT, so the caller
        /// can leave it out or pass a variable of any type.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809416)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void OrdenarColuna([global::System.Runtime.InteropServices.InAttribute()] short iIndex, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] ref object bAscendente);
        /// <summary>
        /// Takes only a 16-bit column index and returns nothing.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809417)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void ColunaOrdena([global::System.Runtime.InteropServices.InAttribute()] short iIndex);
        /// <summary>
        /// The column key is a VARIANT, so a number or a string can be passed.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809418)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void ColunaRemove([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object iInd);
        /// <summary>
        /// The optional flag goes by ref with no declared default value, so the variable supplied
        /// may be written back.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809419)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void ListClear([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] ref bool bBotaoEnabled);
        /// <summary>
        /// Argumentless call with no result.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809433)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void CopiarComotexto();
        /// <summary>
        /// Argumentless call with no result, under the next DispId after the method above.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809434)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void CopiarComoPlanilha();
        /// <summary>
        /// By-ref bool setter in the shared flag pattern.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027082)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName()]
        public virtual extern void set_BotaoImprimirVisivel([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] ref bool p0);
        /// <summary>
        /// Getter joined to the setter above by DispId.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027082)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName()]
        public virtual extern bool get_BotaoImprimirVisivel();
        /// <summary>
        /// By-ref bool setter for a second flag with the same prefix.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027081)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName()]
        public virtual extern void set_BotaoImprimirEnabled([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] ref bool p0);
        /// <summary>
        /// Returns the flag set above.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027081)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName()]
        public virtual extern bool get_BotaoImprimirEnabled();
        /// <summary>
        /// Setter taking an int by ref. Pass an int variable, which may be rewritten on return.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027080)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName()]
        public virtual extern void set_NumeroMaximoLinhas([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] ref int p0);
        /// <summary>
        /// Returns the stored 32-bit value.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027080)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName()]
        public virtual extern int get_NumeroMaximoLinhas();
        /// <summary>
        /// Hands over an IDispatch object by ref. The argument must expose IDispatch, and the
        /// variable can come back changed.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809450)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void SetaClasseGeral([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object Geral);
        /// <summary>
        /// Argumentless call with no result.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809451)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void SetaFimDeConsulta();
        /// <summary>
        /// By-ref BSTR setter. The caller's string variable may be replaced.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027079)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName()]
        public virtual extern void set_CabecalhoImpressao([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string p0);
        /// <summary>
        /// Returns the stored BSTR as a managed string.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027079)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        [global::System.Runtime.CompilerServices.SpecialName()]
        public virtual extern string get_CabecalhoImpressao();
        /// <summary>
        /// Same by-ref BSTR setter form as the pair above, under its own DispId.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027078)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName()]
        public virtual extern void set_CabecalhoCriterio([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string p0);
        /// <summary>
        /// Getter for the string set above.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027078)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        [global::System.Runtime.CompilerServices.SpecialName()]
        public virtual extern string get_CabecalhoCriterio();
        /// <summary>
        /// Setter taking a 16-bit short by ref, so values must fit from -32768 to 32767.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027077)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName()]
        public virtual extern void set_CaracteresPorLinha([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] ref short p0);
        /// <summary>
        /// Returns the stored value as a short.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027077)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName()]
        public virtual extern short get_CaracteresPorLinha();
        /// <summary>
        /// A plain method with no SpecialName, unlike the similarly prefixed properties above. It
        /// takes no arguments.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809452)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void BotaoImprimir();
        /// <summary>
        /// The enum goes by ref with In/Out and crosses as its underlying integer value, so an enum
        /// variable is required.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027076)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName()]
        public virtual extern void set_SaidaImpressao([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] ref enumSaidaImpressao p0);
        /// <summary>
        /// Returns the enum value from COM.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027076)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName()]
        public virtual extern enumSaidaImpressao get_SaidaImpressao();
        /// <summary>
        /// Takes a 32-bit row position, which is passed through without a managed range check.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809455)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void PosicionaListaNoItem([global::System.Runtime.InteropServices.InAttribute()] int iIndex);
        /// <summary>
        /// Argumentless variant of the method above that works from the current selection held in
        /// COM.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809456)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void PosicionaListaNoItemSelecionado();
        /// <summary>
        /// Row int and column short are both required here, with no defaults, unlike the text and
        /// tag accessors. The result is an OLE_COLOR uint.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027074)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: global::System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")]
        [global::System.Runtime.CompilerServices.SpecialName()]
        public virtual extern uint get_ListItemForeColor([global::System.Runtime.InteropServices.InAttribute()] int iLinha, [global::System.Runtime.InteropServices.InAttribute()] short iColuna);
        /// <summary>
        /// Takes the colour as uint by value, so ColorTranslator.ToOle output needs only a cast to
        /// uint.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027074)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName()]
        public virtual extern void set_ListItemForeColor([global::System.Runtime.InteropServices.InAttribute()] int iLinha, [global::System.Runtime.InteropServices.InAttribute()] short iColuna, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")] uint p2);
        /// <summary>
        /// Whole-row form: a row index plus an OLE_COLOR uint, with no column argument.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809457)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void SetForeColorLinha([global::System.Runtime.InteropServices.InAttribute()] int iLinha, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")] uint vColor);
        /// <summary>
        /// Per-cell bool getter with both keys required.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027073)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName()]
        public virtual extern bool get_ListItemBold([global::System.Runtime.InteropServices.InAttribute()] int iLinha, [global::System.Runtime.InteropServices.InAttribute()] short iColuna);
        /// <summary>
        /// Per-cell bool setter taking its value by value.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027073)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName()]
        public virtual extern void set_ListItemBold([global::System.Runtime.InteropServices.InAttribute()] int iLinha, [global::System.Runtime.InteropServices.InAttribute()] short iColuna, [global::System.Runtime.InteropServices.InAttribute()] bool p2);
        /// <summary>
        /// Whole-row form taking a row int and a bool, both by value.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809458)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void SetBoldLinha([global::System.Runtime.InteropServices.InAttribute()] int iLinha, [global::System.Runtime.InteropServices.InAttribute()] bool bValor);
        /// <summary>
        /// Argumentless call with no result.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809461)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void EscondeJanelaProcuraLista();
        /// <summary>
        /// The icon key is a VARIANT, so a number or a string can be passed. Row and column follow
        /// the same int and short typing as the per-cell accessors.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809462)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void SetaIcone([global::System.Runtime.InteropServices.InAttribute()] int iLinha, [global::System.Runtime.InteropServices.InAttribute()] short iColuna, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object vKey);
        /// <summary>
        /// Same row and column keys as the method above, but the icon is chosen from an enum passed
        /// by value.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809463)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void SetaIconePreDefinido([global::System.Runtime.InteropServices.InAttribute()] int iLinha, [global::System.Runtime.InteropServices.InAttribute()] short iColuna, [global::System.Runtime.InteropServices.InAttribute()] enumIconesPreDefinidosPRList iIcone);
        /// <summary>
        /// Search with defaults: column 0, both bools false, start item 0. SelecionarItem("abc")
        /// therefore sends ("abc", 0, false, false, 0). The default column is 0 here, but 1 in the
        /// text accessors.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809464)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern int SelecionarItem([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object vProcurarConteudo, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.DefaultParameterValueAttribute(((short)(0)))] short iColuna, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.DefaultParameterValueAttribute(false)] bool bDiferenciarMaiuscMinusc, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.DefaultParameterValueAttribute(false)] bool bProcurarConteudoInteiro, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.DefaultParameterValueAttribute(0)] int iApartirItem);
        /// <summary>
        /// Argumentless call with no result.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809465)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void ListaItensMenuImmediate();
        /// <summary>
        /// Indexed by a 32-bit int and returns a BSTR converted to string.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027197)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        [global::System.Runtime.CompilerServices.SpecialName()]
        public virtual extern string get_ColunaHistorico([global::System.Runtime.InteropServices.InAttribute()] int iIndex);
        /// <summary>
        /// Setter taking an int key and a BSTR value, both by value.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027197)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName()]
        public virtual extern void set_ColunaHistorico([global::System.Runtime.InteropServices.InAttribute()] int iIndex, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string p1);
        /// <summary>
        /// Returns a 16-bit short.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027200)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName()]
        public virtual extern short get_MousePointer();
        /// <summary>
        /// Setter taking a short by ref, so a short variable must be passed.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027200)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName()]
        public virtual extern void set_MousePointer([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] ref short p0);
        /// <summary>
        /// String-keyed bool getter. Unlike most string-keyed pairs above, it carries no
        /// non-browsable flag.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027204)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName()]
        public virtual extern bool get_ItemMenuChecked([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sToolName);
        /// <summary>
        /// Takes the key and the value by value, so a literal is allowed.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027204)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName()]
        public virtual extern void set_ItemMenuChecked([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sToolName, [global::System.Runtime.InteropServices.InAttribute()] bool p1);
        /// <summary>
        /// Takes two floats, x and Y, and returns an int computed by the COM object.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809515)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern int HitTest([global::System.Runtime.InteropServices.InAttribute()] float x, [global::System.Runtime.InteropServices.InAttribute()] float Y);
        /// <summary>
        /// Returns a bool and passes an IDispatch object by ref that COM may replace.
        /// bSomenteSelecionados defaults to false.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809553)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern bool ObterImpressao([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object oObjImpressao, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.DefaultParameterValueAttribute(false)] bool bSomenteSelecionados);
        /// <summary>
        /// Takes BSTR text with defaults: column 0, both bools false. It returns an int.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809600)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern int SelecionarAgrupando([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sTexto, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.DefaultParameterValueAttribute(((short)(0)))] short iColuna, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.DefaultParameterValueAttribute(false)] bool bDifMaiuscMinusc, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.DefaultParameterValueAttribute(false)] bool bPalavraInteira);
        /// <summary>
        /// The key is a VARIANT, so a number or a string can be passed.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809614)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void SelecionarByKey([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object Index);
        /// <summary>
        /// Index as a VARIANT and column as a short that defaults to 1. get_Item(k) reads column 1
        /// of the entry selected by k.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027337)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        [global::System.Runtime.CompilerServices.SpecialName()]
        public virtual extern string get_Item([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object Index, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.DefaultParameterValueAttribute(((short)(1)))] short iColuna);
        /// <summary>
        /// Argumentless call with no result.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809615)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void ListRemoveSelecionados();
        /// <summary>
        /// Unlike AdicionaItens, iIndice is by value here, so a literal is fine. aChaves is an
        /// optional by-ref VARIANT.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809616)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void AdicionaItens2([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] ref System.Array aElementos, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] ref object aChaves, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.DefaultParameterValueAttribute(((short)(0)))] short iIndice);
        /// <summary>
        /// Looks up by a BSTR name and returns a 16-bit short.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027336)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName()]
        public virtual extern short get_GetColumnIndex([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sColuna);
        /// <summary>
        /// Same VT_RECORD SAFEARRAY marshalling as SetaMenuPersonalizado, but its elements must be
        /// PrItemMenuListaEx structs.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809626)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void SetaMenuPersonalizadoEx([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.SafeArray, SafeArraySubType=global::System.Runtime.InteropServices.VarEnum.VT_RECORD, SafeArrayUserDefinedSubType=typeof(PrItemMenuListaEx))] ref System.Array vMenu);
        /// <summary>
        /// Argumentless call with no result.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809669)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void AjustaTamanhoColunas();
        /// <summary>
        /// Same parameters as SelecionarAgrupando, plus a trailing bConsideraAcentos that defaults
        /// to false. With that flag omitted, both methods receive identical arguments.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809726)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern int SelecionarAgrupando2([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sTexto, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.DefaultParameterValueAttribute(((short)(0)))] short iColuna, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.DefaultParameterValueAttribute(false)] bool bDifMaiuscMinusc, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.DefaultParameterValueAttribute(false)] bool bPalavraInteira, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.DefaultParameterValueAttribute(false)] bool bConsideraAcentos);
        /// <summary>
        /// Returns a VARIANT as object, not an int. bConsideraAcentos sits before iApartirItem, so
        /// SelecionarItem2(v, 0, false, false, 10) fails to compile, because an int cannot convert
        /// to bool. It does not silently bind 10 to the wrong parameter.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809727)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)]
        public virtual extern object SelecionarItem2([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object vProcurarConteudo, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.DefaultParameterValueAttribute(((short)(0)))] short iColuna, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.DefaultParameterValueAttribute(false)] bool bDiferenciarMaiuscMinusc, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.DefaultParameterValueAttribute(false)] bool bProcurarConteudoInteiro, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.DefaultParameterValueAttribute(false)] bool bConsideraAcentos, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.DefaultParameterValueAttribute(0)] int iApartirItem);
        /// <summary>
        /// vKey and bPreDefinido are both by-ref In/Out, so COM hands results back through the
        /// variables passed.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809796)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void PegaIcone([global::System.Runtime.InteropServices.InAttribute()] int iLinha, [global::System.Runtime.InteropServices.InAttribute()] short iColuna, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] ref object vKey, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] ref bool bPreDefinido);
        /// <summary>
        /// Argumentless call with no result.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809865)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void ExecutaBotaoLocalizar();
        /// <summary>
        /// Argumentless call with no result.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809866)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void EscondeBarraCriterios();
        /// <summary>
        /// Takes a single VARIANT by value, so nothing is written back. Contrast the array-based
        /// menu methods above.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809877)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void SetaMenuPersonalizadoEx2([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object oItens);
        /// <summary>
        /// The control is passed by ref as IDispatch and can come back replaced. The bool is passed
        /// by value.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809940)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void SubstituiListView([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object oControle, [global::System.Runtime.InteropServices.InAttribute()] bool bEscondeListView);
        /// <summary>
        /// Returns a CItemMenuLista marshalled as a COM interface pointer, which reaches managed
        /// code wrapped as a runtime callable wrapper.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027688)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)]
        [global::System.Runtime.CompilerServices.SpecialName()]
        public virtual extern CItemMenuLista get_pItemMenu([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sToolName);
        /// <summary>
        /// Takes one BSTR by value and returns nothing.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610810052)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void AlteraTituloBotaoFechar([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sTitulo);
        /// <summary>
        /// Returns an IDispatch object as object. Its members can be reached through late binding,
        /// such as dynamic.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027789)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)]
        [global::System.Runtime.CompilerServices.SpecialName()]
        public virtual extern object get_BarraCriteriosSSTab();
        /// <summary>
        /// Setter taking an IDispatch object by ref, so an object variable must be passed.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027789)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName()]
        public virtual extern void set_BarraCriteriosSSTab([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object p0);
        /// <summary>
        /// Argumentless call with no result.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610810098)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void HabilitaFmTabs();
        /// <summary>
        /// Returns a bool from COM with no arguments.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610810174)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern bool OrdenacaoAtualCrescente();
        /// <summary>
        /// Extends AdicionaItens2 with an optional by-ref VARIANT aIcones. iIndice stays by value
        /// with a default of 0.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610810191)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void AdicionaItens3([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] ref System.Array aElementos, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] ref object aChaves, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] ref object aIcones, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.DefaultParameterValueAttribute(((short)(0)))] short iIndice);
        /// <summary>
        /// The optional flag goes by ref and defaults to false. A variable passed in may be
        /// rewritten.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610810229)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void MenuCopiarPlanilha([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.DefaultParameterValueAttribute(false)] ref bool bAcionaExcel);
        /// <summary>
        /// Argumentless call with no result.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610810312)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void Finaliza();
        /// <summary>
        /// Looks up by a BSTR value in a column that defaults to 1, and returns a short.
        /// get_GetRowIndex("x") searches column 1.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745028049)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName()]
        public virtual extern short get_GetRowIndex([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sValor, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.DefaultParameterValueAttribute(((short)(1)))] short iColuna);
        /// <summary>
        /// Plain bool getter.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745028058)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName()]
        public virtual extern bool get_ForcarBotoesItensMenu();
        /// <summary>
        /// By-ref bool setter in the shared flag pattern.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745028058)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName()]
        public virtual extern void set_ForcarBotoesItensMenu([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] ref bool p0);
        /// <summary>
        /// Last member of the class. It takes no arguments, and warning 1591 is restored after the
        /// namespace closes.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610810421)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void AtualizaResize();
    }
}
#pragma warning restore 1591
