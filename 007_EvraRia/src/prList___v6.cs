#pragma warning disable 1591

namespace EvraRia
{
    /// <summary>
    /// ComImport tells the runtime not to build this interface itself but to query the native
    /// object for the interface identified by the Guid below, so a cast of an object that lacks it
    /// throws InvalidCastException. With no InterfaceType attribute the interface is dual:
    /// early-bound calls use vtable slots in exactly the declaration order that follows, while
    /// late-bound callers use the DispId on each member. Inserting, removing or reordering members
    /// therefore shifts every later slot. TypeLibType copies flags from the type library.
    /// </summary>
    [global::System.Runtime.InteropServices.TypeLibTypeAttribute((short)16)]
    [global::System.Runtime.InteropServices.GuidAttribute("ED09A121-653B-42F3-88B1-6A534ED19B4F")]
    [global::System.Runtime.InteropServices.ComImport]
    public interface prList___v6
    {
        /// <summary>
        /// A real C# property, possible here because its setter takes the value by value; the get
        /// and set accessors share one DispId, which is how COM pairs a property get with its put.
        /// Each read or write is a separate call into the component, so a value copied into a local
        /// is not updated if the component changes it later.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1073938432)]
        bool CancelaImpressao
        {
            // InternalCall marks the accessor as having no managed body: the runtime routes it to
            // the native implementation through the COM wrapper. A failure HRESULT returned by the
            // component is turned into an exception at this call, since no member here uses
            // PreserveSig.
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispIdAttribute(1073938432)]
            get;
            // [In] on the value means it travels into the component only and nothing is copied
            // back to the caller.
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispIdAttribute(1073938432)]
            [param: global::System.Runtime.InteropServices.In()]
            set;
        }

        /// <summary>
        /// Takes and returns nothing. Its DispId is negative, unlike the positive ids of the other
        /// members, and late-bound callers invoke it by that number, so the value must stay exactly
        /// as declared.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(-552)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void About();

        /// <summary>
        /// No arguments and no result; like every other member, an error the component reports
        /// arrives as a COMException or a mapped .NET exception at the point of call.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809395)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Refresh();

        /// <summary>
        /// Declared as a method pair instead of a property because its setter below takes the value
        /// by reference. The getter and setter share one DispId so late-bound callers see a single
        /// property. SpecialName alone adds no property metadata, so C# code calls get_PodeCopiar()
        /// as an ordinary method.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027121)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName]
        bool get_PodeCopiar();

        /// <summary>
        /// The ref bool makes the runtime pass a pointer to the caller's variable and copy back
        /// whatever the component leaves there, so after set_PodeCopiar(ref flag) the variable may
        /// hold a different value. Because this is a ComImport interface, C# also accepts
        /// set_PodeCopiar(true) without ref; a temporary is then passed and any value written back
        /// is discarded.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027121)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName]
        void set_PodeCopiar([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref bool p0);

        /// <summary>
        /// A by-value bool property with the same accessor shape as CancelaImpressao. The getter
        /// and setter are two calls, so toggling it with MultiSelect = !MultiSelect makes one read
        /// and one write, with nothing preventing the component's value from changing between them.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027120)]
        bool MultiSelect
        {
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027120)]
            get;
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027120)]
            [param: global::System.Runtime.InteropServices.In()]
            set;
        }

        /// <summary>
        /// Typed as the PrTipoMenuLista enum, so interop passes its underlying integer unchanged.
        /// The interop layer performs no range check, which means a cast integer outside the enum's
        /// named members still reaches the component.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027119)]
        EvraRia.PrTipoMenuLista TipoMenu
        {
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027119)]
            get;
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027119)]
            [param: global::System.Runtime.InteropServices.In()]
            set;
        }

        /// <summary>
        /// Same enum type and accessor shape as TipoMenu but with its own DispId, so it is a
        /// distinct member that late-bound callers reach by a different number.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027118)]
        EvraRia.PrTipoMenuLista TipoMenuComPersonalizado
        {
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027118)]
            get;
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027118)]
            [param: global::System.Runtime.InteropServices.In()]
            set;
        }

        /// <summary>
        /// The only C# indexer on the interface: list[toolName] calls the getter and list[toolName]
        /// = caption the setter, both keyed by a string marshaled as a BSTR. IndexerName sets the
        /// metadata name to ItemMenuCaption, which is what reflection and other .NET languages see
        /// instead of Item. The same sToolName key is taken by the ItemMenuEnabled,
        /// ItemMenuSemPermissao, ItemMenuVisible and ItemMenuChecked pairs and by get_pItemMenu.
        /// </summary>
        [global::System.Runtime.CompilerServices.IndexerNameAttribute("ItemMenuCaption")]
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027116)]
        string this[[global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sToolName]
        {
            // The BSTR the component returns is copied into a managed string and then released by
            // the runtime, so callers get an ordinary string; a null BSTR comes back as null
            // rather than as an empty string.
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027116)]
            get;
            // The caption is handed over as a BSTR the runtime allocates for the call and frees
            // afterwards; a null string is passed as a null BSTR.
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027116)]
            [param: global::System.Runtime.InteropServices.In()]
            [param: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
            set;
        }

        /// <summary>
        /// A property with an index argument cannot be a C# property apart from the single indexer,
        /// so it is a get_/set_ method pair sharing one DispId. TypeLibFunc records the type
        /// library's function flags for this member; it is metadata and does not change how the
        /// call is dispatched.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027115)]
        [global::System.Runtime.InteropServices.TypeLibFuncAttribute((short)0x400)]
        [global::System.Runtime.CompilerServices.SpecialName]
        bool get_ItemMenuEnabled([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sToolName);

        /// <summary>
        /// The key comes first and the new value (p1) last, following the COM rule that a property
        /// put receives its index arguments before the value; reversing them would break the vtable
        /// signature the component expects.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027115)]
        [global::System.Runtime.InteropServices.TypeLibFuncAttribute((short)0x400)]
        [global::System.Runtime.CompilerServices.SpecialName]
        void set_ItemMenuEnabled([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sToolName, [global::System.Runtime.InteropServices.In()] bool p1);

        /// <summary>
        /// Same key-and-value shape as the ItemMenuEnabled pair but declared without TypeLibFunc;
        /// that difference is type library metadata only and does not affect how C# calls it.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027114)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName]
        bool get_ItemMenuSemPermissao([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sToolName);

        /// <summary>
        /// The flag is passed by value after the key, so unlike the ref setters elsewhere nothing
        /// is written back to the caller.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027114)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName]
        void set_ItemMenuSemPermissao([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sToolName, [global::System.Runtime.InteropServices.In()] bool p1);

        /// <summary>
        /// Read by the same string key as the other menu-item members; each call asks the component
        /// anew, so two reads can differ if the component changes the item in between.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027113)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.TypeLibFuncAttribute((short)0x400)]
        [global::System.Runtime.CompilerServices.SpecialName]
        bool get_ItemMenuVisible([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sToolName);

        /// <summary>
        /// Shares DispId and metadata flags with the getter above; the value argument comes last
        /// after the key, as in every keyed setter on this interface.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027113)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.TypeLibFuncAttribute((short)0x400)]
        [global::System.Runtime.CompilerServices.SpecialName]
        void set_ItemMenuVisible([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sToolName, [global::System.Runtime.InteropServices.In()] bool p1);

        /// <summary>
        /// The value crosses the boundary as an IDispatch pointer in both directions, so anything
        /// assigned must be exposable through IDispatch, and the getter returns a late-bound object
        /// that callers reach through dynamic or reflection rather than a typed interface.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027112)]
        object SmallIcons
        {
            // The return MarshalAs mirrors the setter's parameter so that get and put agree on
            // IDispatch; changing one without the other would make the two accessors disagree
            // about the type on the wire.
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)]
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027112)]
            get;
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027112)]
            [param: global::System.Runtime.InteropServices.In()]
            [param: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)]
            set;
        }

        /// <summary>
        /// oBand travels as an IDispatch pointer by reference, so after the call the caller's
        /// variable holds whatever object the component left there, which may be a different
        /// wrapper from the one passed in.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809396)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SetaMenuPersonalizadoPorBand([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object oBand);

        /// <summary>
        /// vMenu is a ref Array with no MarshalAs, unlike SetaMenuPersonalizado below; being by
        /// reference, the component can hand back a different array, so callers read the variable
        /// after the call instead of keeping a reference to the array they passed.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809397)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SetaMenuPersonalizadoPorArray([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref global::System.Array vMenu);

        /// <summary>
        /// The array is declared as a SAFEARRAY of user-defined records laid out as the
        /// PrItemMenuLista struct, so every element must be that struct and its fields must keep
        /// matching the native record. Interop copies the elements into native records for the call
        /// and, because vMenu is ref, builds a managed array from the result and stores it back in
        /// the caller's variable.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809398)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SetaMenuPersonalizado([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.SafeArray, SafeArraySubType=global::System.Runtime.InteropServices.VarEnum.VT_RECORD, SafeArrayUserDefinedSubType=typeof(EvraRia.PrItemMenuLista))] ref global::System.Array vMenu);

        /// <summary>
        /// oMenuAplicacao is an IDispatch pointer passed by reference and can be replaced by the
        /// component; sCaption is a by-value BSTR and is never written back.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809401)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void AdicionaMenuNaAplicacao([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object oMenuAplicacao, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sCaption);

        /// <summary>
        /// No arguments and no result; it has its own DispId adjacent to AdicionaMenuNaAplicacao
        /// and MostraMenuNaAplicacao, and late-bound callers depend on that number staying
        /// unchanged.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809402)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void EscondeMenuNaAplicacao();

        /// <summary>
        /// Takes nothing and returns nothing, like EscondeMenuNaAplicacao above it; any state it
        /// acts on lives inside the component, not in this interface.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809403)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void MostraMenuNaAplicacao();

        /// <summary>
        /// Returns a 32-bit count produced by the component on each call; nothing is cached on the
        /// managed side, so using it in a loop condition makes one interop call per iteration.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809404)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int ContaItensChecados();

        /// <summary>
        /// Same shape as ContaItensChecados: an int computed by the component per call, with the
        /// same cost when called repeatedly.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809405)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int ContaItensSelecionados();

        /// <summary>
        /// Returns a bool together with a ref Array. Because the array is by reference, the
        /// component can replace it with a new one sized to its content, so the indexes are read
        /// from the variable after the call; the bool result is the only value returned directly.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809406)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool RetornaIndicesSelecionados([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref global::System.Array iIndices);

        /// <summary>
        /// A by-value bool property; reads and writes go to the component each time, as with the
        /// other bool properties declared in property form.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027111)]
        bool NaoSelecionar
        {
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027111)]
            get;
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027111)]
            [param: global::System.Runtime.InteropServices.In()]
            set;
        }

        /// <summary>
        /// In this pair the setter is declared before the getter, the reverse of get_PodeCopiar.
        /// For a dual interface declaration order is vtable order, so swapping the two would send
        /// each call to the other's slot. The value is passed by reference, so the caller's
        /// variable may be changed.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027110)]
        [global::System.Runtime.InteropServices.TypeLibFuncAttribute((short)0x400)]
        [global::System.Runtime.CompilerServices.SpecialName]
        void set_EnabledAtualizaStatus([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref bool p0);

        /// <summary>
        /// Shares DispId 1745027110 with the setter above so both resolve to one property for
        /// late-bound callers; TypeLibFunc is metadata only.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027110)]
        [global::System.Runtime.InteropServices.TypeLibFuncAttribute((short)0x400)]
        [global::System.Runtime.CompilerServices.SpecialName]
        bool get_EnabledAtualizaStatus();

        /// <summary>
        /// A BSTR by reference: the runtime allocates a BSTR from the string, passes its address,
        /// and on return converts whatever BSTR is there back into the caller's variable, so a
        /// setter call can still change the string the caller holds. Without ref, C# passes a
        /// temporary and the written-back string is lost.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027109)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName]
        void set_BotaoCaption([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string p0);

        /// <summary>
        /// Returns the caption as a managed string copied from the returned BSTR; a null BSTR
        /// becomes null.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027109)]
        [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName]
        string get_BotaoCaption();

        /// <summary>
        /// A by-reference bool setter declared ahead of its getter; keeping this order keeps the
        /// vtable slots aligned with the component.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027108)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName]
        void set_BotaoVisivel([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref bool p0);

        /// <summary>
        /// Reads the same DispId as set_BotaoVisivel; the bool is converted from the COM boolean
        /// the component returns.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027108)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName]
        bool get_BotaoVisivel();

        /// <summary>
        /// By-reference setter again: set_BotaoEnabled(ref b) may leave b changed, while
        /// set_BotaoEnabled(false) without ref passes a temporary.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027107)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName]
        void set_BotaoEnabled([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref bool p0);

        /// <summary>
        /// Getter counterpart of set_BotaoEnabled, one call per read.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027107)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName]
        bool get_BotaoEnabled();

        /// <summary>
        /// Setter precedes getter as in the other Botao pairs; the bool is passed by reference.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027106)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName]
        void set_BotaoEliminar([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref bool p0);

        /// <summary>
        /// Reads the value behind DispId 1745027106, shared with set_BotaoEliminar.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027106)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName]
        bool get_BotaoEliminar();

        /// <summary>
        /// String passed by reference as a BSTR, so the caller's variable is overwritten with
        /// whatever the component returns in it, even if unchanged in content.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027105)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName]
        void set_ContadorSingular([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string p0);

        /// <summary>
        /// Returns a fresh managed string each call; comparing two results by reference says
        /// nothing, so compare with string equality.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027105)]
        [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName]
        string get_ContadorSingular();

        /// <summary>
        /// Same by-reference BSTR shape as set_ContadorSingular, with its own DispId.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027104)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName]
        void set_ContadorPlural([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string p0);

        /// <summary>
        /// Getter for the ContadorPlural value; a null BSTR from the component arrives as null.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027104)]
        [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName]
        string get_ContadorPlural();

        /// <summary>
        /// Read-only: only a getter is declared, so assigning ColunaCount does not compile. The
        /// count comes from the component on every access.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027103)]
        int ColunaCount
        {
            // TypeLibFunc on the accessor carries the type library's function flags; it is not
            // consulted when the call is made.
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027103)]
            [global::System.Runtime.InteropServices.TypeLibFuncAttribute((short)0x400)]
            get;
        }

        /// <summary>
        /// Read-only int queried from the component on every access; a loop written as i &lt;
        /// list.ListCount calls across the boundary each iteration, so callers copy it into a local
        /// when the list cannot change during the loop.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027102)]
        int ListCount
        {
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027102)]
            [global::System.Runtime.InteropServices.TypeLibFuncAttribute((short)0x400)]
            get;
        }

        /// <summary>
        /// By-reference bool setter ahead of its getter; the caller's variable may be rewritten by
        /// the component.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027101)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName]
        void set_OrdenaPorColuna([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref bool p0);

        /// <summary>
        /// Getter for the OrdenaPorColuna value, sharing DispId 1745027101 with the setter.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027101)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName]
        bool get_OrdenaPorColuna();

        /// <summary>
        /// Another by-reference bool setter; omitting ref in C# passes a temporary and drops any
        /// value written back.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027100)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName]
        void set_SelecaoPorLinha([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref bool p0);

        /// <summary>
        /// Reads the SelecaoPorLinha value by the DispId shared with its setter.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027100)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName]
        bool get_SelecaoPorLinha();

        /// <summary>
        /// Declared as a C# property because its setter is by value; both accessors are separate
        /// calls.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027099)]
        bool QuebraColunasImpressao
        {
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027099)]
            get;
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027099)]
            [param: global::System.Runtime.InteropServices.In()]
            set;
        }

        /// <summary>
        /// Setter first, by reference, as in the other plain bool pairs that use method form.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027098)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName]
        void set_GridLines([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref bool p0);

        /// <summary>
        /// Getter for GridLines.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027098)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName]
        bool get_GridLines();

        /// <summary>
        /// By-reference bool setter; keeps the same slot order as the neighbouring pairs.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027097)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName]
        void set_CheckBox([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref bool p0);

        /// <summary>
        /// Getter for CheckBox, read from the component per call.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027097)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName]
        bool get_CheckBox();

        /// <summary>
        /// An int row index followed by the flag passed by value last. Whether indexes start at 0
        /// or 1 is decided by the component; nothing in this declaration fixes it.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027096)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.TypeLibFuncAttribute((short)0x400)]
        [global::System.Runtime.CompilerServices.SpecialName]
        void set_Check([global::System.Runtime.InteropServices.In()] int iIndex, [global::System.Runtime.InteropServices.In()] bool p1);

        /// <summary>
        /// Reads the flag for one int row index; an index the component rejects surfaces as an
        /// exception from interop.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027096)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.TypeLibFuncAttribute((short)0x400)]
        [global::System.Runtime.CompilerServices.SpecialName]
        bool get_Check([global::System.Runtime.InteropServices.In()] int iIndex);

        /// <summary>
        /// The column index here is an int, whereas ListItem, ListItemForeColor and ListItemBold
        /// take their column as a short, so callers holding a short must widen it and callers
        /// holding an int must narrow it depending on the member.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027095)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.TypeLibFuncAttribute((short)0x400)]
        [global::System.Runtime.CompilerServices.SpecialName]
        void set_ColunaVisivel([global::System.Runtime.InteropServices.In()] int iIndex, [global::System.Runtime.InteropServices.In()] bool p1);

        /// <summary>
        /// Getter for one column's flag, indexed by int like its setter.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027095)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.TypeLibFuncAttribute((short)0x400)]
        [global::System.Runtime.CompilerServices.SpecialName]
        bool get_ColunaVisivel([global::System.Runtime.InteropServices.In()] int iIndex);

        /// <summary>
        /// Same int column index and by-value flag layout as set_ColunaVisivel, with no TypeLibFunc
        /// attribute.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027094)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName]
        void set_ColunaPodeOrdenar([global::System.Runtime.InteropServices.In()] int iIndex, [global::System.Runtime.InteropServices.In()] bool p1);

        /// <summary>
        /// Getter counterpart indexed by an int column.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027094)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName]
        bool get_ColunaPodeOrdenar([global::System.Runtime.InteropServices.In()] int iIndex);

        /// <summary>
        /// sLista is a ref Array, so the component can replace the caller's array; the variable is
        /// the place to read any result from after the call.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809407)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void CheckList([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref global::System.Array sLista);

        /// <summary>
        /// A BSTR by reference; the caller's string variable is updated from whatever BSTR the
        /// component leaves.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027093)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName]
        void set_InfoStatus([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string p0);

        /// <summary>
        /// Returns the InfoStatus string; a null BSTR maps to null.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027093)]
        [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName]
        string get_InfoStatus();

        /// <summary>
        /// By-reference bool setter declared before its getter.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027092)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName]
        void set_StatusBarVisible([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref bool p0);

        /// <summary>
        /// Getter for StatusBarVisible.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027092)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName]
        bool get_StatusBarVisible();

        /// <summary>
        /// The row is passed as a ref int, so the component can write a different value back into
        /// the caller's variable, for example after clamping it; a literal without ref passes a
        /// temporary.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027091)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.TypeLibFuncAttribute((short)0x400)]
        [global::System.Runtime.CompilerServices.SpecialName]
        void set_ItemSelecionado([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref int p0);

        /// <summary>
        /// Returns the int stored behind DispId 1745027091; its meaning when nothing is selected is
        /// decided by the component.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027091)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.TypeLibFuncAttribute((short)0x400)]
        [global::System.Runtime.CompilerServices.SpecialName]
        int get_ItemSelecionado();

        /// <summary>
        /// iColuna is optional with a default of 1 but sits between two required parameters, so a
        /// C# caller that skips it must name the value: set_ListItemTag(row, p2: tag) writes to
        /// column 1. The tag is a VARIANT; a null tag is sent as an empty VARIANT.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027090)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName]
        void set_ListItemTag([global::System.Runtime.InteropServices.In()] int iLinha, [global::System.Runtime.InteropServices.Optional] [global::System.Runtime.InteropServices.DefaultParameterValue((short)(1))] [global::System.Runtime.InteropServices.In()] short iColuna, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object p2);

        /// <summary>
        /// Returns the stored VARIANT converted to a managed object: numbers as boxed values of
        /// their VARIANT type, strings as string, an empty VARIANT as null and COM objects as
        /// wrappers, so callers check the type before casting.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027090)]
        [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Struct)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName]
        object get_ListItemTag([global::System.Runtime.InteropServices.In()] int iLinha, [global::System.Runtime.InteropServices.Optional] [global::System.Runtime.InteropServices.DefaultParameterValue((short)(1))] [global::System.Runtime.InteropServices.In()] short iColuna);

        /// <summary>
        /// Same layout as set_ListItemTag but with a BSTR value: set_ListItem(row, p2: "text") uses
        /// the default column 1, while set_ListItem(row, 3, "text") targets column 3.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027089)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.TypeLibFuncAttribute((short)0x400)]
        [global::System.Runtime.CompilerServices.SpecialName]
        void set_ListItem([global::System.Runtime.InteropServices.In()] int iLinha, [global::System.Runtime.InteropServices.Optional] [global::System.Runtime.InteropServices.DefaultParameterValue((short)(1))] [global::System.Runtime.InteropServices.In()] short iColuna, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string p2);

        /// <summary>
        /// get_ListItem(row) reads column 1 because of the default; any other column must be passed
        /// explicitly as a short.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027089)]
        [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.TypeLibFuncAttribute((short)0x400)]
        [global::System.Runtime.CompilerServices.SpecialName]
        string get_ListItem([global::System.Runtime.InteropServices.In()] int iLinha, [global::System.Runtime.InteropServices.Optional] [global::System.Runtime.InteropServices.DefaultParameterValue((short)(1))] [global::System.Runtime.InteropServices.In()] short iColuna);

        /// <summary>
        /// No row index: the optional column comes first, so set_ListSelected(p1: text) targets
        /// column 1 and set_ListSelected(2, text) column 2.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027088)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.TypeLibFuncAttribute((short)0x400)]
        [global::System.Runtime.CompilerServices.SpecialName]
        void set_ListSelected([global::System.Runtime.InteropServices.Optional] [global::System.Runtime.InteropServices.DefaultParameterValue((short)(1))] [global::System.Runtime.InteropServices.In()] short iColuna, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string p1);

        /// <summary>
        /// With no argument it reads column 1 through the DefaultParameterValue, like get_ListItem.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027088)]
        [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.TypeLibFuncAttribute((short)0x400)]
        [global::System.Runtime.CompilerServices.SpecialName]
        string get_ListSelected([global::System.Runtime.InteropServices.Optional] [global::System.Runtime.InteropServices.DefaultParameterValue((short)(1))] [global::System.Runtime.InteropServices.In()] short iColuna);

        /// <summary>
        /// Both row and column are VARIANTs: an int argument travels as a 4-byte integer VARIANT
        /// and a string as a BSTR VARIANT, and the component decides how to interpret each. In this
        /// pair the getter is declared before the setter.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027087)]
        [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName]
        string get_ItemPorColuna([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object vIndex, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object vColuna);

        /// <summary>
        /// The value comes last as a BSTR, after the two VARIANT indexes, following the
        /// property-put argument order.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027087)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName]
        void set_ItemPorColuna([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object vIndex, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object vColuna, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string p2);

        /// <summary>
        /// The column is a VARIANT, so it may be given as a number or as any other value the
        /// component accepts; the result is a BSTR converted to string.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027086)]
        [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName]
        string get_SelectedByColumn([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object vColuna);

        /// <summary>
        /// Setter taking the VARIANT column first and the BSTR value last.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027086)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName]
        void set_SelectedByColumn([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object vColuna, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string p1);

        /// <summary>
        /// ComAliasName only records that this uint is the stdole OLE_COLOR type; on the wire it is
        /// a plain 32-bit unsigned value. System.Drawing.ColorTranslator.ToOle returns an int, so
        /// its result needs a cast to uint before use here.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027085)]
        [return: global::System.Runtime.InteropServices.ComAliasName("stdole.OLE_COLOR")]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName]
        uint get_BackColor();

        /// <summary>
        /// The color is passed by reference, so the caller's uint variable can be rewritten by the
        /// component.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027085)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName]
        void set_BackColor([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.ComAliasName("stdole.OLE_COLOR")] ref uint p0);

        /// <summary>
        /// Same OLE_COLOR-as-uint form as get_BackColor.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027084)]
        [return: global::System.Runtime.InteropServices.ComAliasName("stdole.OLE_COLOR")]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName]
        uint get_ForeColor();

        /// <summary>
        /// By-reference uint setter, mirroring set_BackColor.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027084)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName]
        void set_ForeColor([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.ComAliasName("stdole.OLE_COLOR")] ref uint p0);

        /// <summary>
        /// Typed as the stdole StdFont interface and marshaled as an interface pointer, so a
        /// System.Drawing.Font cannot be assigned directly; it first has to be turned into a
        /// StdFont object.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027083)]
        stdole.StdFont Font
        {
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)]
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027083)]
            get;
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027083)]
            [param: global::System.Runtime.InteropServices.In()]
            [param: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)]
            set;
        }

        /// <summary>
        /// The index is a short, so rows past 32767 cannot be named through this method even though
        /// row parameters elsewhere are int; an int cast to short wraps, for example (short)40000
        /// becomes -25536.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809408)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ListRemove([global::System.Runtime.InteropServices.In()] short iIndex);

        /// <summary>
        /// No arguments and no result; it relies only on state held inside the component.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809409)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void AtualizaStatus();

        /// <summary>
        /// Takes and returns nothing; like the other parameterless methods, its only observable
        /// outcome here is success or an exception.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809410)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void AtualizaColunas();

        /// <summary>
        /// Both arguments are by reference: the Array of elements, which the component can replace,
        /// and an optional short iIndice defaulting to 0. A caller omitting iIndice gets 0 in a
        /// temporary; one passing a variable may find it changed after the call.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809411)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void AdicionaItens([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref global::System.Array sElementos, [global::System.Runtime.InteropServices.Optional] [global::System.Runtime.InteropServices.DefaultParameterValue((short)(0))] [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short iIndice);

        /// <summary>
        /// Takes an int row index, unlike ListRemove's short, plus a ref Array of elements, and
        /// returns a bool from the component.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809412)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool AlteraItens([global::System.Runtime.InteropServices.In()] int iIndex, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref global::System.Array sElementos);

        /// <summary>
        /// Every parameter is optional. iInd defaults to the short -1 inside a VARIANT; sKey,
        /// sText, iWidth, iAlign and sTAG have no default, so an omitted one reaches the component
        /// as a missing-argument VARIANT rather than an empty value. bVisivel and bPodeOrdenar
        /// default to true and are passed by reference. ColunaAdiciona(sText: "Name", iWidth: 1200)
        /// therefore sends -1, "Name", 1200, missing values for the rest, and true for both flags.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809413)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ColunaAdiciona([global::System.Runtime.InteropServices.Optional] [global::System.Runtime.InteropServices.DefaultParameterValue((short)(-1))] [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object iInd, [global::System.Runtime.InteropServices.Optional] [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object sKey, [global::System.Runtime.InteropServices.Optional] [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object sText, [global::System.Runtime.InteropServices.Optional] [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object iWidth, [global::System.Runtime.InteropServices.Optional] [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object iAlign, [global::System.Runtime.InteropServices.Optional] [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object sTAG, [global::System.Runtime.InteropServices.Optional] [global::System.Runtime.InteropServices.DefaultParameterValue(true)] [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref bool bVisivel, [global::System.Runtime.InteropServices.Optional] [global::System.Runtime.InteropServices.DefaultParameterValue(true)] [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref bool bPodeOrdenar);

        /// <summary>
        /// Same parameters as ColunaAdiciona except that iInd is required and bVisivel is passed by
        /// value, so a variable given for bVisivel is never written back here while one given for
        /// bPodeOrdenar can be.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809414)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ColunaAltera([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object iInd, [global::System.Runtime.InteropServices.Optional] [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object sKey, [global::System.Runtime.InteropServices.Optional] [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object sText, [global::System.Runtime.InteropServices.Optional] [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object iWidth, [global::System.Runtime.InteropServices.Optional] [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object iAlign, [global::System.Runtime.InteropServices.Optional] [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object sTAG, [global::System.Runtime.InteropServices.Optional] [global::System.Runtime.InteropServices.DefaultParameterValue(true)] [global::System.Runtime.InteropServices.In()] bool bVisivel, [global::System.Runtime.InteropServices.Optional] [global::System.Runtime.InteropServices.DefaultParameterValue(true)] [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref bool bPodeOrdenar);

        /// <summary>
        /// Every argument after iInd is a ref VARIANT or ref bool, which lets the component write
        /// into the caller's variables. To receive a value the caller passes a variable, for
        /// example object text = null; ColunaInfo(2, sText: ref text). bVisivel has no
        /// DefaultParameterValue, while bPodeOrdenar defaults to true.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809415)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ColunaInfo([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object iInd, [global::System.Runtime.InteropServices.Optional] [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Struct)] ref object sKey, [global::System.Runtime.InteropServices.Optional] [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Struct)] ref object sText, [global::System.Runtime.InteropServices.Optional] [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Struct)] ref object iWidth, [global::System.Runtime.InteropServices.Optional] [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Struct)] ref object iAlign, [global::System.Runtime.InteropServices.Optional] [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Struct)] ref object sTAG, [global::System.Runtime.InteropServices.Optional] [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref bool bVisivel, [global::System.Runtime.InteropServices.Optional] [global::System.Runtime.InteropServices.DefaultParameterValue(true)] [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref bool bPodeOrdenar);

        /// <summary>
        /// bAscendente is a VARIANT, not a bool, passed by reference and optional without a
        /// default; an omitted value therefore arrives as a missing-argument VARIANT, which differs
        /// from a boxed false.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809416)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void OrdenarColuna([global::System.Runtime.InteropServices.In()] short iIndex, [global::System.Runtime.InteropServices.Optional] [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Struct)] ref object bAscendente);

        /// <summary>
        /// Takes only a short column index, so columns are limited to the short range here, as in
        /// OrdenarColuna.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809417)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ColunaOrdena([global::System.Runtime.InteropServices.In()] short iIndex);

        /// <summary>
        /// The column is identified by a VARIANT, so the same method accepts an integer or string
        /// argument; which forms are valid is decided by the component.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809418)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ColunaRemove([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object iInd);

        /// <summary>
        /// bBotaoEnabled is optional and by reference but, unlike the other optional bools, has no
        /// DefaultParameterValue.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809419)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ListClear([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Optional] [global::System.Runtime.InteropServices.Out()] ref bool bBotaoEnabled);

        /// <summary>
        /// No arguments and no result; any data it uses comes from the component's own state.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809433)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void CopiarComotexto();

        /// <summary>
        /// Parameterless, with a DispId next to CopiarComotexto; errors arrive only as exceptions.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809434)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void CopiarComoPlanilha();

        /// <summary>
        /// By-reference bool setter placed before its getter.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027082)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName]
        void set_BotaoImprimirVisivel([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref bool p0);

        /// <summary>
        /// Getter sharing DispId 1745027082 with the setter above.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027082)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName]
        bool get_BotaoImprimirVisivel();

        /// <summary>
        /// Setter by reference; set_BotaoImprimirEnabled(true) without ref passes a temporary.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027081)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName]
        void set_BotaoImprimirEnabled([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref bool p0);

        /// <summary>
        /// Getter for BotaoImprimirEnabled.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027081)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName]
        bool get_BotaoImprimirEnabled();

        /// <summary>
        /// A ref int setter, so the component can write a different count back into the caller's
        /// variable.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027080)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName]
        void set_NumeroMaximoLinhas([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref int p0);

        /// <summary>
        /// Returns the int stored behind DispId 1745027080.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027080)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName]
        int get_NumeroMaximoLinhas();

        /// <summary>
        /// Geral is an IDispatch pointer by reference; the caller's variable can end up holding a
        /// different object after the call.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809450)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SetaClasseGeral([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object Geral);

        /// <summary>
        /// No arguments and no result.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809451)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SetaFimDeConsulta();

        /// <summary>
        /// BSTR by reference; the caller's string may be replaced with what the component leaves.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027079)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName]
        void set_CabecalhoImpressao([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string p0);

        /// <summary>
        /// Getter returning the CabecalhoImpressao string, null for a null BSTR.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027079)]
        [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName]
        string get_CabecalhoImpressao();

        /// <summary>
        /// Same by-reference BSTR form as set_CabecalhoImpressao with its own DispId.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027078)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName]
        void set_CabecalhoCriterio([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string p0);

        /// <summary>
        /// Getter for CabecalhoCriterio.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027078)]
        [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName]
        string get_CabecalhoCriterio();

        /// <summary>
        /// The value is a short passed by reference, so it is limited to -32768..32767 and the
        /// caller's variable may be rewritten.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027077)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName]
        void set_CaracteresPorLinha([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short p0);

        /// <summary>
        /// Returns the short stored behind DispId 1745027077.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027077)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName]
        short get_CaracteresPorLinha();

        /// <summary>
        /// Parameterless method with its own DispId; despite the name it is a method, not a
        /// property.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809452)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void BotaoImprimir();

        /// <summary>
        /// The enumSaidaImpressao value is passed by reference as its underlying integer, with no
        /// range check by interop.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027076)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName]
        void set_SaidaImpressao([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref EvraRia.enumSaidaImpressao p0);

        /// <summary>
        /// Returns the value as enumSaidaImpressao; an integer outside its named members still
        /// arrives as that enum type.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027076)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName]
        EvraRia.enumSaidaImpressao get_SaidaImpressao();

        /// <summary>
        /// Takes an int row index by value; the component decides what an out-of-range index does.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809455)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void PosicionaListaNoItem([global::System.Runtime.InteropServices.In()] int iIndex);

        /// <summary>
        /// No arguments; it works from whatever selection the component currently holds.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809456)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void PosicionaListaNoItemSelecionado();

        /// <summary>
        /// A by-value bool property; each access is a separate call to the component.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027075)]
        bool Enabled
        {
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027075)]
            get;
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027075)]
            [param: global::System.Runtime.InteropServices.In()]
            set;
        }

        /// <summary>
        /// Both row and column are required here, unlike get_ListItem where the column defaults to
        /// 1; the color comes back as an OLE_COLOR uint.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027074)]
        [return: global::System.Runtime.InteropServices.ComAliasName("stdole.OLE_COLOR")]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName]
        uint get_ListItemForeColor([global::System.Runtime.InteropServices.In()] int iLinha, [global::System.Runtime.InteropServices.In()] short iColuna);

        /// <summary>
        /// Row, short column, then the color by value last.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027074)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName]
        void set_ListItemForeColor([global::System.Runtime.InteropServices.In()] int iLinha, [global::System.Runtime.InteropServices.In()] short iColuna, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.ComAliasName("stdole.OLE_COLOR")] uint p2);

        /// <summary>
        /// Takes a row and a color with no column argument; the color is an OLE_COLOR uint passed
        /// by value.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809457)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SetForeColorLinha([global::System.Runtime.InteropServices.In()] int iLinha, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.ComAliasName("stdole.OLE_COLOR")] uint vColor);

        /// <summary>
        /// Row and short column are both required; the result is a bool.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027073)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName]
        bool get_ListItemBold([global::System.Runtime.InteropServices.In()] int iLinha, [global::System.Runtime.InteropServices.In()] short iColuna);

        /// <summary>
        /// Setter taking row, column and the bool last, by value.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027073)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName]
        void set_ListItemBold([global::System.Runtime.InteropServices.In()] int iLinha, [global::System.Runtime.InteropServices.In()] short iColuna, [global::System.Runtime.InteropServices.In()] bool p2);

        /// <summary>
        /// Row plus one bool by value, with no column argument.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809458)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SetBoldLinha([global::System.Runtime.InteropServices.In()] int iLinha, [global::System.Runtime.InteropServices.In()] bool bValor);

        /// <summary>
        /// Enum-typed property passed as its underlying integer in both directions.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027072)]
        EvraRia.enumBotoesMovimentoItens BotoesMovimentoItens
        {
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027072)]
            get;
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027072)]
            [param: global::System.Runtime.InteropServices.In()]
            set;
        }

        /// <summary>
        /// Parameterless method.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809461)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void EscondeJanelaProcuraLista();

        /// <summary>
        /// vKey is a VARIANT, so the icon can be identified by whatever value type the component
        /// accepts for it.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809462)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SetaIcone([global::System.Runtime.InteropServices.In()] int iLinha, [global::System.Runtime.InteropServices.In()] short iColuna, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object vKey);

        /// <summary>
        /// Same row and short column as SetaIcone, but the icon is an enumIconesPreDefinidosPRList
        /// value passed as its integer.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809463)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SetaIconePreDefinido([global::System.Runtime.InteropServices.In()] int iLinha, [global::System.Runtime.InteropServices.In()] short iColuna, [global::System.Runtime.InteropServices.In()] EvraRia.enumIconesPreDefinidosPRList iIcone);

        /// <summary>
        /// Every argument after the search value is optional: column 0, both flags false and
        /// iApartirItem 0. The fifth position is iApartirItem, whereas in SelecionarItem2 it is
        /// bConsideraAcentos, so SelecionarItem(v, 2, false, true, 10) has no positional equivalent
        /// there; named arguments keep calls portable between the two.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809464)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int SelecionarItem([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object vProcurarConteudo, [global::System.Runtime.InteropServices.Optional] [global::System.Runtime.InteropServices.DefaultParameterValue((short)(0))] [global::System.Runtime.InteropServices.In()] short iColuna, [global::System.Runtime.InteropServices.Optional] [global::System.Runtime.InteropServices.DefaultParameterValue(false)] [global::System.Runtime.InteropServices.In()] bool bDiferenciarMaiuscMinusc, [global::System.Runtime.InteropServices.Optional] [global::System.Runtime.InteropServices.DefaultParameterValue(false)] [global::System.Runtime.InteropServices.In()] bool bProcurarConteudoInteiro, [global::System.Runtime.InteropServices.Optional] [global::System.Runtime.InteropServices.DefaultParameterValue(0)] [global::System.Runtime.InteropServices.In()] int iApartirItem);

        /// <summary>
        /// No arguments and no result.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809465)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ListaItensMenuImmediate();

        /// <summary>
        /// Read-only, returned as an IDispatch wrapper, so callers use it late-bound; get_pItemMenu
        /// below returns a typed interface instead.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027194)]
        object pMenuLista
        {
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)]
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027194)]
            get;
        }

        /// <summary>
        /// Indexed by an int column and returns a BSTR string.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027197)]
        [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName]
        string get_ColunaHistorico([global::System.Runtime.InteropServices.In()] int iIndex);

        /// <summary>
        /// Int column first and the BSTR value last, as in the other indexed setters.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027197)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName]
        void set_ColunaHistorico([global::System.Runtime.InteropServices.In()] int iIndex, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string p1);

        /// <summary>
        /// Returned as a VARIANT rather than an IntPtr, so the managed value is a boxed integer of
        /// whatever type the component stores; unboxing with a direct cast throws when that type
        /// differs, so convert with Convert.ToInt64 before building an IntPtr.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027201)]
        object hWnd
        {
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Struct)]
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027201)]
            get;
        }

        /// <summary>
        /// Getter declared before the setter in this pair, the reverse of most method-form pairs,
        /// and that order must stay as is.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027200)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName]
        short get_MousePointer();

        /// <summary>
        /// The short is passed by reference, so the caller's variable may be changed by the
        /// component.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027200)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName]
        void set_MousePointer([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short p0);

        /// <summary>
        /// Keyed by the same sToolName string as the other menu-item members; the bool is read per
        /// call.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027204)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName]
        bool get_ItemMenuChecked([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sToolName);

        /// <summary>
        /// Key first, value last by value, matching the other keyed menu-item setters.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027204)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName]
        void set_ItemMenuChecked([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sToolName, [global::System.Runtime.InteropServices.In()] bool p1);

        /// <summary>
        /// Takes single-precision coordinates and returns an int computed by the component; the
        /// coordinate unit is set there, not here.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809515)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int HitTest([global::System.Runtime.InteropServices.In()] float x, [global::System.Runtime.InteropServices.In()] float Y);

        /// <summary>
        /// oObjImpressao is an IDispatch pointer by reference, so the component can place an object
        /// in the caller's variable; bSomenteSelecionados defaults to false and the call returns a
        /// bool.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809553)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool ObterImpressao([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object oObjImpressao, [global::System.Runtime.InteropServices.Optional] [global::System.Runtime.InteropServices.DefaultParameterValue(false)] [global::System.Runtime.InteropServices.In()] bool bSomenteSelecionados);

        /// <summary>
        /// Optional column 0 and two flags defaulting to false, all by value; SelecionarAgrupando2
        /// takes the same arguments in the same order with one more at the end, so four-argument
        /// positional calls work with both.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809600)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int SelecionarAgrupando([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sTexto, [global::System.Runtime.InteropServices.Optional] [global::System.Runtime.InteropServices.DefaultParameterValue((short)(0))] [global::System.Runtime.InteropServices.In()] short iColuna, [global::System.Runtime.InteropServices.Optional] [global::System.Runtime.InteropServices.DefaultParameterValue(false)] [global::System.Runtime.InteropServices.In()] bool bDifMaiuscMinusc, [global::System.Runtime.InteropServices.Optional] [global::System.Runtime.InteropServices.DefaultParameterValue(false)] [global::System.Runtime.InteropServices.In()] bool bPalavraInteira);

        /// <summary>
        /// The key is a VARIANT and there is no result, so a failure shows only as an exception.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809614)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SelecionarByKey([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object Index);

        /// <summary>
        /// No setter is declared for Item, so it is read-only here. The index is a VARIANT and
        /// iColuna defaults to 1: get_Item(5) sends an integer VARIANT and get_Item("k") a string
        /// VARIANT, both reading column 1.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027337)]
        [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName]
        string get_Item([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object Index, [global::System.Runtime.InteropServices.Optional] [global::System.Runtime.InteropServices.DefaultParameterValue((short)(1))] [global::System.Runtime.InteropServices.In()] short iColuna);

        /// <summary>
        /// Parameterless method.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809615)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ListRemoveSelecionados();

        /// <summary>
        /// Unlike AdicionaItens, iIndice here is by value with a default of 0, and aChaves is an
        /// optional ref VARIANT that arrives as a missing-argument VARIANT when omitted.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809616)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void AdicionaItens2([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref global::System.Array aElementos, [global::System.Runtime.InteropServices.Optional] [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Struct)] ref object aChaves, [global::System.Runtime.InteropServices.Optional] [global::System.Runtime.InteropServices.DefaultParameterValue((short)(0))] [global::System.Runtime.InteropServices.In()] short iIndice);

        /// <summary>
        /// A getter with no setter, taking a column name as a BSTR and returning a short index.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027336)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName]
        short get_GetColumnIndex([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sColuna);

        /// <summary>
        /// Same record-array marshaling as SetaMenuPersonalizado but with PrItemMenuListaEx as the
        /// element struct, so arrays of the two struct types are not interchangeable.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809626)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SetaMenuPersonalizadoEx([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.SafeArray, SafeArraySubType=global::System.Runtime.InteropServices.VarEnum.VT_RECORD, SafeArrayUserDefinedSubType=typeof(EvraRia.PrItemMenuListaEx))] ref global::System.Array vMenu);

        /// <summary>
        /// No arguments and no result.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809669)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void AjustaTamanhoColunas();

        /// <summary>
        /// By-value bool property.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027405)]
        bool ShowInfoMouse
        {
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027405)]
            get;
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027405)]
            [param: global::System.Runtime.InteropServices.In()]
            set;
        }

        /// <summary>
        /// Adds bConsideraAcentos after the four arguments of SelecionarAgrupando, defaulting to
        /// false, so existing calls of that shape compile unchanged against this method.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809726)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int SelecionarAgrupando2([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sTexto, [global::System.Runtime.InteropServices.Optional] [global::System.Runtime.InteropServices.DefaultParameterValue((short)(0))] [global::System.Runtime.InteropServices.In()] short iColuna, [global::System.Runtime.InteropServices.Optional] [global::System.Runtime.InteropServices.DefaultParameterValue(false)] [global::System.Runtime.InteropServices.In()] bool bDifMaiuscMinusc, [global::System.Runtime.InteropServices.Optional] [global::System.Runtime.InteropServices.DefaultParameterValue(false)] [global::System.Runtime.InteropServices.In()] bool bPalavraInteira, [global::System.Runtime.InteropServices.Optional] [global::System.Runtime.InteropServices.DefaultParameterValue(false)] [global::System.Runtime.InteropServices.In()] bool bConsideraAcentos);

        /// <summary>
        /// Returns a VARIANT converted to object instead of an int, so callers check its runtime
        /// type before casting. bConsideraAcentos sits before iApartirItem; SelecionarItem2(v, 0,
        /// false, false, true) sets bConsideraAcentos, not the starting item.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809727)]
        [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Struct)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        object SelecionarItem2([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object vProcurarConteudo, [global::System.Runtime.InteropServices.Optional] [global::System.Runtime.InteropServices.DefaultParameterValue((short)(0))] [global::System.Runtime.InteropServices.In()] short iColuna, [global::System.Runtime.InteropServices.Optional] [global::System.Runtime.InteropServices.DefaultParameterValue(false)] [global::System.Runtime.InteropServices.In()] bool bDiferenciarMaiuscMinusc, [global::System.Runtime.InteropServices.Optional] [global::System.Runtime.InteropServices.DefaultParameterValue(false)] [global::System.Runtime.InteropServices.In()] bool bProcurarConteudoInteiro, [global::System.Runtime.InteropServices.Optional] [global::System.Runtime.InteropServices.DefaultParameterValue(false)] [global::System.Runtime.InteropServices.In()] bool bConsideraAcentos, [global::System.Runtime.InteropServices.Optional] [global::System.Runtime.InteropServices.DefaultParameterValue(0)] [global::System.Runtime.InteropServices.In()] int iApartirItem);

        /// <summary>
        /// By-value bool property.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027468)]
        bool BarraCriteriosAtiva
        {
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027468)]
            get;
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027468)]
            [param: global::System.Runtime.InteropServices.In()]
            set;
        }

        /// <summary>
        /// By-value bool property with its own DispId.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027467)]
        bool BarraCriteriosAutoOcultar
        {
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027467)]
            get;
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027467)]
            [param: global::System.Runtime.InteropServices.In()]
            set;
        }

        /// <summary>
        /// A float property; interop passes it as a 4-byte single both ways.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027466)]
        float BarraCriteriosAltura
        {
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027466)]
            get;
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027466)]
            [param: global::System.Runtime.InteropServices.In()]
            set;
        }

        /// <summary>
        /// A string property in C# property form; both accessors carry BStr marshaling and
        /// TypeLibFunc metadata, and the setter is by value so nothing is written back.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027465)]
        string BarraCriteriosInfoMsg
        {
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027465)]
            [global::System.Runtime.InteropServices.TypeLibFuncAttribute((short)0x400)]
            get;
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027465)]
            [global::System.Runtime.InteropServices.TypeLibFuncAttribute((short)0x400)]
            [param: global::System.Runtime.InteropServices.In()]
            [param: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
            set;
        }

        /// <summary>
        /// By-value bool property.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027464)]
        bool AncorarAoForm
        {
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027464)]
            get;
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027464)]
            [param: global::System.Runtime.InteropServices.In()]
            set;
        }

        /// <summary>
        /// vKey is a ref VARIANT and bPreDefinido a ref bool, both written back by the component
        /// into the caller's variables; callers pass variables to receive them.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809796)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void PegaIcone([global::System.Runtime.InteropServices.In()] int iLinha, [global::System.Runtime.InteropServices.In()] short iColuna, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Struct)] ref object vKey, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref bool bPreDefinido);

        /// <summary>
        /// Parameterless method.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809865)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ExecutaBotaoLocalizar();

        /// <summary>
        /// Takes and returns nothing.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809866)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void EscondeBarraCriterios();

        /// <summary>
        /// Unlike the other SetaMenuPersonalizado methods, oItens is a single VARIANT passed by
        /// value, so nothing is written back to the caller.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809877)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SetaMenuPersonalizadoEx2([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object oItens);

        /// <summary>
        /// oControle is an IDispatch pointer by reference and bEscondeListView a by-value bool.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809940)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SubstituiListView([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object oControle, [global::System.Runtime.InteropServices.In()] bool bEscondeListView);

        /// <summary>
        /// By-value bool property.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027678)]
        bool BarraCriteriosSemLocalizar
        {
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027678)]
            get;
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027678)]
            [param: global::System.Runtime.InteropServices.In()]
            set;
        }

        /// <summary>
        /// By-value bool property.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027677)]
        bool BotoesLaterais
        {
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027677)]
            get;
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027677)]
            [param: global::System.Runtime.InteropServices.In()]
            set;
        }

        /// <summary>
        /// Returns a typed interface: the runtime wraps the returned pointer and queries it for
        /// CItemMenuLista, so an object lacking that interface makes the call fail with
        /// InvalidCastException. Keyed by sToolName like the other menu-item members.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027688)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName]
        [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)]
        EvraRia.CItemMenuLista get_pItemMenu([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sToolName);

        /// <summary>
        /// Enum-typed property, passed as its underlying integer.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027687)]
        EvraRia.PrCtrlBorderStyle BarraCriteriosBorderStyle
        {
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027687)]
            get;
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027687)]
            [param: global::System.Runtime.InteropServices.In()]
            set;
        }

        /// <summary>
        /// By-value bool property.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027697)]
        bool ColumnHeadersVisible
        {
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027697)]
            get;
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027697)]
            [param: global::System.Runtime.InteropServices.In()]
            set;
        }

        /// <summary>
        /// By-value bool property.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027706)]
        bool BotoesFecharAjuda
        {
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027706)]
            get;
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027706)]
            [param: global::System.Runtime.InteropServices.In()]
            set;
        }

        /// <summary>
        /// The title is a by-value BSTR, so the caller's string is never altered.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610810052)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void AlteraTituloBotaoFechar([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sTitulo);

        /// <summary>
        /// Getter returning an IDispatch wrapper; it comes before the setter in this pair.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027789)]
        [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName]
        object get_BarraCriteriosSSTab();

        /// <summary>
        /// The object is passed by reference as IDispatch, so the caller's variable may be replaced
        /// with another object.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027789)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName]
        void set_BarraCriteriosSSTab([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object p0);

        /// <summary>
        /// Parameterless method.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610810098)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void HabilitaFmTabs();

        /// <summary>
        /// Returns a bool computed by the component on each call.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610810174)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool OrdenacaoAtualCrescente();

        /// <summary>
        /// Extends AdicionaItens2 with an optional ref VARIANT aIcones before iIndice, so iIndice
        /// moves from third to fourth position; named arguments avoid passing it into aIcones.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610810191)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void AdicionaItens3([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref global::System.Array aElementos, [global::System.Runtime.InteropServices.Optional] [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Struct)] ref object aChaves, [global::System.Runtime.InteropServices.Optional] [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Struct)] ref object aIcones, [global::System.Runtime.InteropServices.Optional] [global::System.Runtime.InteropServices.DefaultParameterValue((short)(0))] [global::System.Runtime.InteropServices.In()] short iIndice);

        /// <summary>
        /// bAcionaExcel is an optional ref bool defaulting to false, so an omitted value passes a
        /// temporary holding false.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610810229)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void MenuCopiarPlanilha([global::System.Runtime.InteropServices.Optional] [global::System.Runtime.InteropServices.DefaultParameterValue(false)] [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref bool bAcionaExcel);

        /// <summary>
        /// Parameterless method; nothing here requires calling it before or after any other member.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610810312)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Finaliza();

        /// <summary>
        /// Takes a value as a BSTR and an optional column defaulting to 1, and returns a short, so
        /// the row index it reports is limited to the short range.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745028049)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName]
        short get_GetRowIndex([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sValor, [global::System.Runtime.InteropServices.Optional] [global::System.Runtime.InteropServices.DefaultParameterValue((short)(1))] [global::System.Runtime.InteropServices.In()] short iColuna);

        /// <summary>
        /// Getter declared before its setter.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745028058)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName]
        bool get_ForcarBotoesItensMenu();

        /// <summary>
        /// By-reference bool setter.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745028058)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName]
        void set_ForcarBotoesItensMenu([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref bool p0);

        /// <summary>
        /// No arguments and no result.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610810421)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void AtualizaResize();

        /// <summary>
        /// By-value bool property.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745028150)]
        bool TotalizacaoAtiva
        {
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispIdAttribute(1745028150)]
            get;
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispIdAttribute(1745028150)]
            [param: global::System.Runtime.InteropServices.In()]
            set;
        }

        /// <summary>
        /// By-value bool property; last in declaration order and so last in the vtable.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745028151)]
        bool Dialogo
        {
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispIdAttribute(1745028151)]
            get;
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispIdAttribute(1745028151)]
            [param: global::System.Runtime.InteropServices.In()]
            set;
        }
    }
}
#pragma warning restore 1591
