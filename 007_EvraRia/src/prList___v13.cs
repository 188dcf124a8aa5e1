/*
 * Declares, for managed code, the COM contract of a list component, as one imported interface with
 * no managed bodies. Its members read and write cells addressed by a row int and a column short,
 * and they manage columns, menu items keyed by a tool-name string, buttons, colors, fonts and
 * print settings. Whole sets of rows and menu entries pass in and out as SAFEARRAYs. Every call
 * crosses the runtime callable wrapper into the COM object, so all state these members touch lives
 * in that object and is shared by every holder of a reference to it. With no InterfaceType
 * attribute the interface is treated as dual, so the member order here must match the object's
 * vtable slot order.
 */
namespace EvraRia {
    /// <summary>
    /// The GUID is the IID the runtime passes to QueryInterface when a COM object is cast to this
    /// interface, so it must equal the IID the object implements; otherwise the cast throws
    /// InvalidCastException. TypeLibType 16 is TypeLibTypeFlags.FHidden, which only hides the
    /// interface from type-library browsers and does not change how calls are made. InternalCall on
    /// every member tells the runtime to supply the body, which forwards the call to the COM
    /// object. Inserting, removing or reordering members shifts the vtable slots of everything
    /// after them and makes early-bound calls reach the wrong method.
    /// </summary>
    [global::System.Runtime.InteropServices.ComImportAttribute()]
    [global::System.Runtime.InteropServices.GuidAttribute("E6A9C4C4-DFD9-4E17-8ECD-403ED4088AA2")]
    [global::System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(16)))]
    public interface prList___v13 {
        
        /// <summary>
        /// Plain bool property. Both accessors repeat the property's DispId, which is how COM pairs
        /// a get and a put into one property, so a late-bound caller and an early-bound caller
        /// reach the same value. The setter's In attribute marks the value as flowing only into the
        /// object, never back.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1073938432)]
        bool CancelaImpressao {
            [global::System.Runtime.InteropServices.DispIdAttribute(1073938432)]
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [global::System.Runtime.InteropServices.DispIdAttribute(1073938432)]
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: global::System.Runtime.InteropServices.InAttribute()]
            set;
        }
        
        /// <summary>
        /// DispId -552 is the standard OLE DISPID_ABOUTBOX, the identifier a container uses to ask
        /// a control for its About box. The method takes no arguments and returns nothing, so any
        /// failure can only surface as a COMException raised from the HRESULT.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(-552)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void About();
        
        /// <summary>
        /// No-argument call with no result. The caller learns nothing back except through an
        /// exception, so any state it changes has to be read afterwards through the getters below.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809395)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Refresh();
        
        /// <summary>
        /// Read half of a COM property whose write half, set_PodeCopiar below, takes its value by
        /// reference. C# cannot declare a property with a by-reference setter, so the pair appears
        /// as two methods that share DispId 1745027121 and are still one property on the COM side.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027121)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool get_PodeCopiar();
        
        /// <summary>
        /// The value is In and Out by reference, so the object may write back into the caller's
        /// variable after reading it. Because this is a COM interface, C# lets a caller drop the
        /// ref keyword and pass a literal such as true; the compiler then uses a hidden temporary,
        /// and any written-back value is lost. The same rule applies to every ref bool, ref int,
        /// ref short and ref string setter in this interface.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027121)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void set_PodeCopiar([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref bool p0);
        
        /// <summary>
        /// Ordinary bool property with an In-only setter, unlike the by-reference get_/set_ pairs
        /// around it. Assigning it from C# is a normal property assignment that becomes one put
        /// call on the COM object.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027120)]
        bool MultiSelect {
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027120)]
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027120)]
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: global::System.Runtime.InteropServices.InAttribute()]
            set;
        }
        
        /// <summary>
        /// PrTipoMenuLista is an enum type, so the value crosses as its integer. Casting an integer
        /// to it that is not one of the enum's members still compiles and is passed through
        /// unchanged.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027119)]
        PrTipoMenuLista TipoMenu {
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027119)]
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027119)]
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: global::System.Runtime.InteropServices.InAttribute()]
            set;
        }
        
        /// <summary>
        /// Shares the enum type of TipoMenu but has its own DispId 1745027118, so the two are
        /// separate values in the object and setting one does not set the other through this
        /// declaration.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027118)]
        PrTipoMenuLista TipoMenuComPersonalizado {
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027118)]
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027118)]
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: global::System.Runtime.InteropServices.InAttribute()]
            set;
        }

        /// <summary>
        /// The only indexer in the interface. C# allows every indexer of a type to have just one
        /// metadata name, so IndexerName gives this one the name ItemMenuCaption, and every other
        /// parameterized property here has to appear as get_/set_ methods instead. C# callers write
        /// list["someTool"] to read it and list["someTool"] = "text" to write it. Both key and
        /// value are marshaled as BSTRs, and the key uses the same sToolName string that the
        /// ItemMenu* members below use.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027116)]
        [global::System.Runtime.CompilerServices.IndexerNameAttribute("ItemMenuCaption")]
        string this[[global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] 
        [global::System.Runtime.InteropServices.InAttribute()] string sToolName] {
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027116)]
            [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027116)]
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: global::System.Runtime.InteropServices.InAttribute()]
            [param: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
            set;
        }

        /// <summary>
        /// TypeLibFunc 1024 is TypeLibFuncFlags.FNonBrowsable. It hides the member from property
        /// browsers but leaves it callable as usual. This is the get half of an indexed bool
        /// property keyed by a BSTR tool name, and it shares DispId 1745027115 with
        /// set_ItemMenuEnabled below.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027115)]
        [global::System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(1024)))]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool get_ItemMenuEnabled([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sToolName);

        /// <summary>
        /// In a COM indexed property put, the index arguments come first and the new value comes
        /// last. Here sToolName is the index and p1 is the value, so set_ItemMenuEnabled("x",
        /// false) writes false for key "x". Unlike the by-reference setters elsewhere, p1 is passed
        /// by value and never written back.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027115)]
        [global::System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(1024)))]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void set_ItemMenuEnabled([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sToolName, [global::System.Runtime.InteropServices.In()] bool p1);
        
        /// <summary>
        /// Same key-then-value shape as the ItemMenuEnabled pair, but without the FNonBrowsable
        /// flag, so browsers list it. It uses its own DispId 1745027114 for both halves.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027114)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool get_ItemMenuSemPermissao([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sToolName);

        /// <summary>
        /// Put half of the pair above. p1 is passed by value after the key and is never written
        /// back.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027114)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void set_ItemMenuSemPermissao([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sToolName, [global::System.Runtime.InteropServices.In()] bool p1);
        
        /// <summary>
        /// Non-browsable indexed bool keyed by tool name, with the same calling shape as
        /// ItemMenuEnabled. The value lives under DispId 1745027113, separate from the enabled and
        /// permission values stored for the same key.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027113)]
        [global::System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(1024)))]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool get_ItemMenuVisible([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sToolName);

        /// <summary>
        /// Writes the value for one key only. Other keys keep whatever the object holds for them,
        /// so callers set each tool name separately.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027113)]
        [global::System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(1024)))]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void set_ItemMenuVisible([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sToolName, [global::System.Runtime.InteropServices.In()] bool p1);
        
        /// <summary>
        /// Typed as object but marshaled as an IDispatch pointer in both directions. A value
        /// assigned here must be something the marshaler can expose through IDispatch. What the
        /// getter returns is a COM object, which the caller uses late-bound with dynamic or casts
        /// to a known interface.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027112)]
        object SmallIcons {
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027112)]
            [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)]
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027112)]
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: global::System.Runtime.InteropServices.InAttribute()]
            [param: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)]
            set;
        }

        /// <summary>
        /// The band object travels In and Out by reference as an IDispatch pointer. The caller's
        /// variable may therefore hold a different COM object, or the same one, when the call
        /// returns.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809396)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SetaMenuPersonalizadoPorBand([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object oBand);
        
        /// <summary>
        /// Takes an untyped System.Array by reference with no MarshalAs. This declaration does not
        /// fix the element type, unlike SetaMenuPersonalizado and SetaMenuPersonalizadoEx, which
        /// pin theirs to record structs.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809397)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SetaMenuPersonalizadoPorArray([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref global::System.Array vMenu);
        
        /// <summary>
        /// Marshaled as a SAFEARRAY of VT_RECORD elements whose layout comes from PrItemMenuLista,
        /// so the managed array passed should be a PrItemMenuLista[]. Because the parameter is ref,
        /// the array is copied back after the call, and the caller should read the entries from its
        /// variable again rather than from a saved copy of the old reference.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809398)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SetaMenuPersonalizado([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.SafeArray, SafeArraySubType=global::System.Runtime.InteropServices.VarEnum.VT_RECORD, SafeArrayUserDefinedSubType=typeof(global::EvraRia.PrItemMenuLista))] ref global::System.Array vMenu);
        
        /// <summary>
        /// Takes a menu object as a by-reference IDispatch and a caption as a BSTR. Only the first
        /// argument can come back changed; sCaption is In only.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809401)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void AdicionaMenuNaAplicacao([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object oMenuAplicacao, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sCaption);
        
        /// <summary>
        /// No-argument call that pairs with MostraMenuNaAplicacao below. These two calls carry no
        /// argument saying which menu they act on, so they can only act on state the object already
        /// holds, such as what an earlier AdicionaMenuNaAplicacao call stored.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809402)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void EscondeMenuNaAplicacao();
        
        /// <summary>
        /// Counterpart of EscondeMenuNaAplicacao. It also takes no arguments and returns nothing.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809403)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void MostraMenuNaAplicacao();
        
        /// <summary>
        /// Returns a 32-bit count from the object. Nothing here caches it, so each call crosses
        /// into the COM object again, and a loop that calls it on every pass pays that cost each
        /// time.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809404)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int ContaItensChecados();
        
        /// <summary>
        /// Same shape as ContaItensChecados but with its own DispId. The two counts are separate
        /// values held by the object.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809405)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int ContaItensSelecionados();
        
        /// <summary>
        /// Returns a bool and also hands back an array through the by-reference iIndices. The
        /// object may replace the array, so the caller reads the indexes from its variable after
        /// the call, not from the instance it passed in.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809406)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool RetornaIndicesSelecionados([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref global::System.Array iIndices);
        
        /// <summary>
        /// Plain bool property with an In-only setter. Unlike the get_/set_ by-reference pairs,
        /// assigning it from C# is ordinary property syntax.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027111)]
        bool NaoSelecionar {
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027111)]
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027111)]
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: global::System.Runtime.InteropServices.InAttribute()]
            set;
        }

        /// <summary>
        /// Non-browsable by-reference setter. In this pair the set method is declared before the
        /// get method, and that order is part of the vtable layout, so it must stay as written.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027110)]
        [global::System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(1024)))]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void set_EnabledAtualizaStatus([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref bool p0);

        /// <summary>
        /// Get half of EnabledAtualizaStatus. It shares DispId 1745027110 with the setter above and
        /// is also marked FNonBrowsable.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027110)]
        [global::System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(1024)))]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool get_EnabledAtualizaStatus();
        
        /// <summary>
        /// The string goes in as a BSTR and comes back out as one. On return, the marshaler builds
        /// a new managed string from whatever BSTR the object left, and the caller's variable is
        /// replaced with it.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027109)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void set_BotaoCaption([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string p0);

        /// <summary>
        /// Return value marshaled from a BSTR into a new managed string. A null BSTR from the
        /// object comes back as null.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027109)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string get_BotaoCaption();
        
        /// <summary>
        /// By-reference bool setter. A literal argument is allowed because this is a COM interface,
        /// but any value written back is then discarded.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027108)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void set_BotaoVisivel([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref bool p0);

        /// <summary>
        /// Get half of BotaoVisivel, sharing DispId 1745027108 with set_BotaoVisivel.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027108)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool get_BotaoVisivel();
        
        /// <summary>
        /// By-reference bool setter with its own DispId 1745027107. This value is held separately
        /// from BotaoVisivel.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027107)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void set_BotaoEnabled([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref bool p0);

        /// <summary>
        /// Get half of BotaoEnabled.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027107)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool get_BotaoEnabled();
        
        /// <summary>
        /// By-reference bool setter under DispId 1745027106.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027106)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void set_BotaoEliminar([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref bool p0);

        /// <summary>
        /// Get half of BotaoEliminar.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027106)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool get_BotaoEliminar();

        /// <summary>
        /// BSTR setter by reference, so the caller's string variable may be replaced on return, as
        /// with set_BotaoCaption.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027105)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void set_ContadorSingular([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string p0);

        /// <summary>
        /// Get half of ContadorSingular, returned as a new managed string.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027105)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string get_ContadorSingular();
        
        /// <summary>
        /// By-reference BSTR setter under DispId 1745027104. It is independent of ContadorSingular.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027104)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void set_ContadorPlural([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string p0);

        /// <summary>
        /// Get half of ContadorPlural.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027104)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string get_ContadorPlural();
        
        /// <summary>
        /// Read-only property: only a get accessor exists, so C# code that assigns it does not
        /// compile. The accessor is marked FNonBrowsable and returns a 32-bit int.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027103)]
        int ColunaCount {
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027103)]
            [global::System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(1024)))]
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }

        /// <summary>
        /// Read-only int, non-browsable, like ColunaCount. Its value comes from the object on every
        /// read.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027102)]
        int ListCount {
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027102)]
            [global::System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(1024)))]
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }

        /// <summary>
        /// By-reference bool setter. This property uses the get_/set_ form with the setter declared
        /// first.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027101)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void set_OrdenaPorColuna([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref bool p0);

        /// <summary>
        /// Get half of OrdenaPorColuna.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027101)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool get_OrdenaPorColuna();

        /// <summary>
        /// By-reference bool setter under DispId 1745027100.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027100)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void set_SelecaoPorLinha([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref bool p0);

        /// <summary>
        /// Get half of SelecaoPorLinha.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027100)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool get_SelecaoPorLinha();
        
        /// <summary>
        /// Plain bool property with In-only setter. This is the ordinary property form, not a
        /// by-reference pair.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027099)]
        bool QuebraColunasImpressao {
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027099)]
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027099)]
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: global::System.Runtime.InteropServices.InAttribute()]
            set;
        }

        /// <summary>
        /// By-reference bool setter under DispId 1745027098.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027098)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void set_GridLines([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref bool p0);

        /// <summary>
        /// Get half of GridLines.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027098)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool get_GridLines();

        /// <summary>
        /// By-reference bool setter under DispId 1745027097.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027097)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void set_CheckBox([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref bool p0);

        /// <summary>
        /// Get half of CheckBox.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027097)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool get_CheckBox();

        /// <summary>
        /// Indexed non-browsable put: iIndex selects the entry and p1 is the new value, passed by
        /// value. For example, set_Check(4, true) writes true for index 4 and leaves the other
        /// indexes untouched. The index is a 32-bit int, unlike the short indexes taken by
        /// ListRemove and ColunaOrdena.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027096)]
        [global::System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(1024)))]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void set_Check([global::System.Runtime.InteropServices.In()] int iIndex, [global::System.Runtime.InteropServices.In()] bool p1);

        /// <summary>
        /// Reads the bool for one int index under the same DispId as set_Check.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027096)]
        [global::System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(1024)))]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool get_Check([global::System.Runtime.InteropServices.In()] int iIndex);

        /// <summary>
        /// Indexed put keyed by an int column index, with the value passed by value last. It is
        /// non-browsable like set_Check.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027095)]
        [global::System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(1024)))]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void set_ColunaVisivel([global::System.Runtime.InteropServices.In()] int iIndex, [global::System.Runtime.InteropServices.In()] bool p1);

        /// <summary>
        /// Get half of ColunaVisivel for one int index.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027095)]
        [global::System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(1024)))]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool get_ColunaVisivel([global::System.Runtime.InteropServices.In()] int iIndex);

        /// <summary>
        /// Same index-then-value shape as set_ColunaVisivel, but without FNonBrowsable. It uses its
        /// own DispId 1745027094.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027094)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void set_ColunaPodeOrdenar([global::System.Runtime.InteropServices.In()] int iIndex, [global::System.Runtime.InteropServices.In()] bool p1);

        /// <summary>
        /// Get half of ColunaPodeOrdenar for one int index.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027094)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool get_ColunaPodeOrdenar([global::System.Runtime.InteropServices.In()] int iIndex);

        /// <summary>
        /// Takes an untyped array by reference, so the object may replace it, and the caller should
        /// read the result from its variable after the call.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809407)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void CheckList([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref global::System.Array sLista);
        
        /// <summary>
        /// By-reference BSTR setter under DispId 1745027093. The caller's string variable may be
        /// replaced on return.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027093)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void set_InfoStatus([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string p0);

        /// <summary>
        /// Get half of InfoStatus.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027093)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string get_InfoStatus();

        /// <summary>
        /// By-reference bool setter under DispId 1745027092.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027092)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void set_StatusBarVisible([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref bool p0);

        /// <summary>
        /// Get half of StatusBarVisible.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027092)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool get_StatusBarVisible();

        /// <summary>
        /// By-reference int setter, marked non-browsable. A literal can be passed because this is a
        /// COM interface, but any value written back is then dropped.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027091)]
        [global::System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(1024)))]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void set_ItemSelecionado([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref int p0);

        /// <summary>
        /// Get half of ItemSelecionado, returning a 32-bit int.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027091)]
        [global::System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(1024)))]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int get_ItemSelecionado();

        /// <summary>
        /// Indexed put addressed by iLinha and iColuna, with the new value p2 last. iColuna is
        /// optional and defaults to 1, but p2 after it is required, so a C# caller can skip iColuna
        /// only by naming the value, as in set_ListItemTag(7, p2: tag), which passes column 1. p2
        /// is marshaled as a VARIANT, so any boxable value that converts to a VARIANT is accepted.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027090)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void set_ListItemTag([global::System.Runtime.InteropServices.In()] int iLinha, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Optional()] [global::System.Runtime.InteropServices.DefaultParameterValue(((short)(1)))] short iColuna, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object p2);

        /// <summary>
        /// Returns a VARIANT as a boxed object. get_ListItemTag(5) passes iLinha 5 and the default
        /// iColuna 1. The boxed type depends on what the object stored, so an unboxing cast to the
        /// wrong type throws InvalidCastException.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027090)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        object get_ListItemTag([global::System.Runtime.InteropServices.In()] int iLinha, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Optional()] [global::System.Runtime.InteropServices.DefaultParameterValue(((short)(1)))] short iColuna);

        /// <summary>
        /// Cell text put. It has the same row, optional-column and value order as set_ListItemTag,
        /// but the value is a BSTR rather than a VARIANT. set_ListItem(2, p2: "a") writes "a" with
        /// iColuna 1.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027089)]
        [global::System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(1024)))]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void set_ListItem([global::System.Runtime.InteropServices.In()] int iLinha, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Optional()] [global::System.Runtime.InteropServices.DefaultParameterValue(((short)(1)))] short iColuna, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string p2);

        /// <summary>
        /// Non-browsable cell text read. get_ListItem(3) passes row 3 and column 1, while
        /// get_ListItem(3, 4) passes column 4 explicitly.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027089)]
        [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        [global::System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(1024)))]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string get_ListItem([global::System.Runtime.InteropServices.In()] int iLinha, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Optional()] [global::System.Runtime.InteropServices.DefaultParameterValue(((short)(1)))] short iColuna);

        /// <summary>
        /// Indexed put with no row argument: only the optional column and the BSTR value. As in
        /// set_ListItemTag, skipping iColuna requires naming p1, as in set_ListSelected(p1: "x"),
        /// which passes column 1.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027088)]
        [global::System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(1024)))]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void set_ListSelected([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Optional()] [global::System.Runtime.InteropServices.DefaultParameterValue(((short)(1)))] short iColuna, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string p1);

        /// <summary>
        /// Returns a BSTR for the given column. Calling get_ListSelected() passes column 1.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027088)]
        [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        [global::System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(1024)))]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string get_ListSelected([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Optional()] [global::System.Runtime.InteropServices.DefaultParameterValue(((short)(1)))] short iColuna);

        /// <summary>
        /// Both vIndex and vColuna are VARIANTs, so the declaration accepts numbers or strings for
        /// either. This differs from get_ListItem, which fixes an int row and a short column. Which
        /// VARIANT types the object accepts is decided on the COM side.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027087)]
        [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string get_ItemPorColuna([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object vIndex, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object vColuna);

        /// <summary>
        /// Put half of ItemPorColuna: the two VARIANT indexes first, then the BSTR value.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027087)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void set_ItemPorColuna([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object vIndex, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object vColuna, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string p2);
        
        /// <summary>
        /// Takes the column as a VARIANT and returns a BSTR. It has its own DispId and is not an
        /// overload of get_ListSelected, which takes a short column.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027086)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string get_SelectedByColumn([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object vColuna);

        /// <summary>
        /// Put half of SelectedByColumn: the VARIANT column first, then the BSTR value.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027086)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void set_SelectedByColumn([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object vColuna, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string p1);

        /// <summary>
        /// ComAliasName only records that the type library calls this stdole.OLE_COLOR. At run time
        /// the value is a plain 32-bit uint, so managed Color values need an explicit conversion,
        /// for example with ColorTranslator.ToOle, before passing.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027085)]
        [return: global::System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        uint get_BackColor();

        /// <summary>
        /// By-reference color setter. Passing a uint variable lets any written-back value land in
        /// it.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027085)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void set_BackColor([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")] ref uint p0);
        
        /// <summary>
        /// Get half of ForeColor, also typed as OLE_COLOR in the type library and uint at run time.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027084)]
        [return: global::System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        uint get_ForeColor();

        /// <summary>
        /// By-reference setter for ForeColor.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027084)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void set_ForeColor([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")] ref uint p0);
        
        /// <summary>
        /// Uses the stdole StdFont interop type, marshaled as an interface pointer both ways. A
        /// font assigned here is a COM font object, and the getter returns one.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027083)]
        stdole.StdFont Font {
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027083)]
            [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)]
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027083)]
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: global::System.Runtime.InteropServices.InAttribute()]
            [param: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)]
            set;
        }

        /// <summary>
        /// Takes a 16-bit short, so only -32768 to 32767 can be passed, while other row indexes in
        /// this interface are int. An int needs an explicit cast, and in unchecked code 40000
        /// becomes -25536 because 40000 - 65536 = -25536.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809408)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ListRemove([global::System.Runtime.InteropServices.In()] short iIndex);
        
        /// <summary>
        /// No-argument call with no result. Its effect can only be observed through other members,
        /// such as get_InfoStatus.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809409)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void AtualizaStatus();
        
        /// <summary>
        /// No-argument call with no result, under DispId 1610809410.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809410)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void AtualizaColunas();
        
        /// <summary>
        /// Both parameters are by reference. iIndice is optional with default 0, and because this
        /// is a COM interface C# may omit it, passing a temporary 0. The rows array may be replaced
        /// by the object on return.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809411)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void AdicionaItens([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref global::System.Array sElementos, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.Optional()] [global::System.Runtime.InteropServices.DefaultParameterValue(((short)(0)))] ref short iIndice);
        
        /// <summary>
        /// Takes an int index and an array by reference, and returns a bool. Unlike AdicionaItens,
        /// the index here is a 32-bit int passed by value.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809412)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool AlteraItens([global::System.Runtime.InteropServices.In()] int iIndex, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref global::System.Array sElementos);
        
        /// <summary>
        /// Every parameter is optional. When iInd is omitted, C# passes a VARIANT holding the short
        /// -1. When sKey, sText, iWidth, iAlign or sTAG is omitted, C# passes Type.Missing, which
        /// crosses as the standard COM missing-parameter marker. bVisivel and bPodeOrdenar are
        /// by-reference bools that default to true. ColunaAdiciona(sText: "Name") therefore sends
        /// iInd -1, Missing in four VARIANT slots, and true, true.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809413)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ColunaAdiciona([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Optional()] [global::System.Runtime.InteropServices.DefaultParameterValue(((short)(-1)))] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object iInd, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Optional()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object sKey, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Optional()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object sText, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Optional()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object iWidth, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Optional()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object iAlign, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Optional()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object sTAG, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.Optional()] [global::System.Runtime.InteropServices.DefaultParameterValue(true)] ref bool bVisivel, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.Optional()] [global::System.Runtime.InteropServices.DefaultParameterValue(true)] ref bool bPodeOrdenar);
        
        /// <summary>
        /// Differs from ColunaAdiciona in three ways: iInd is required, bVisivel is passed by value
        /// rather than by reference, and only bPodeOrdenar is by reference. Omitted VARIANT
        /// arguments again arrive as the COM missing-parameter marker.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809414)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ColunaAltera([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object iInd, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Optional()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object sKey, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Optional()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object sText, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Optional()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object iWidth, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Optional()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object iAlign, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Optional()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object sTAG, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Optional()] [global::System.Runtime.InteropServices.DefaultParameterValue(true)] bool bVisivel, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.Optional()] [global::System.Runtime.InteropServices.DefaultParameterValue(true)] ref bool bPodeOrdenar);

        /// <summary>
        /// All slots after iInd are by reference so the object can fill them. bVisivel has no
        /// declared default, so omitting it passes false in a temporary, while an omitted
        /// bPodeOrdenar passes true. Omitted VARIANT slots arrive as Missing, and anything written
        /// into them is dropped because the temporary is not returned to the caller.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809415)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ColunaInfo([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object iInd, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.Optional()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] ref object sKey, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.Optional()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] ref object sText, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.Optional()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] ref object iWidth, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.Optional()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] ref object iAlign, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.Optional()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] ref object sTAG, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.Optional()] ref bool bVisivel, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.Optional()] [global::System.Runtime.InteropServices.DefaultParameterValue(true)] ref bool bPodeOrdenar);
        
        /// <summary>
        /// The index is a short. bAscendente is an optional by-reference VARIANT, so omitting it
        /// sends the COM missing-parameter marker rather than a bool.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809416)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void OrdenarColuna([global::System.Runtime.InteropServices.In()] short iIndex, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.Optional()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] ref object bAscendente);
        
        /// <summary>
        /// Takes only a short column index. Unlike OrdenarColuna, it has no direction argument.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809417)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ColunaOrdena([global::System.Runtime.InteropServices.In()] short iIndex);
        
        /// <summary>
        /// Takes the column as a VARIANT, the same loose form that ColunaAdiciona and ColunaAltera
        /// use for iInd.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809418)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ColunaRemove([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object iInd);
        
        /// <summary>
        /// The optional by-reference bool has no declared default, so ListClear() passes false in a
        /// hidden temporary.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809419)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ListClear([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.Optional()] ref bool bBotaoEnabled);
        
        /// <summary>
        /// No-argument call with no result.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809433)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void CopiarComotexto();
        
        /// <summary>
        /// No-argument call with no result. Compare MenuCopiarPlanilha, which takes an optional
        /// bool.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809434)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void CopiarComoPlanilha();

        /// <summary>
        /// By-reference bool setter under DispId 1745027082.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027082)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void set_BotaoImprimirVisivel([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref bool p0);

        /// <summary>
        /// Get half of BotaoImprimirVisivel.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027082)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool get_BotaoImprimirVisivel();

        /// <summary>
        /// By-reference bool setter under DispId 1745027081.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027081)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void set_BotaoImprimirEnabled([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref bool p0);

        /// <summary>
        /// Get half of BotaoImprimirEnabled.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027081)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool get_BotaoImprimirEnabled();

        /// <summary>
        /// By-reference 32-bit int setter.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027080)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void set_NumeroMaximoLinhas([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref int p0);

        /// <summary>
        /// Get half of NumeroMaximoLinhas.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027080)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int get_NumeroMaximoLinhas();

        /// <summary>
        /// Passes an object as a by-reference IDispatch pointer, so the caller's variable may hold
        /// a different object afterwards.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809450)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SetaClasseGeral([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object Geral);
        
        /// <summary>
        /// No-argument call with no result.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809451)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SetaFimDeConsulta();

        /// <summary>
        /// By-reference BSTR setter under DispId 1745027079.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027079)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void set_CabecalhoImpressao([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string p0);

        /// <summary>
        /// Get half of CabecalhoImpressao.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027079)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string get_CabecalhoImpressao();

        /// <summary>
        /// By-reference BSTR setter under DispId 1745027078. It is separate from
        /// CabecalhoImpressao.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027078)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void set_CabecalhoCriterio([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string p0);

        /// <summary>
        /// Get half of CabecalhoCriterio.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027078)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string get_CabecalhoCriterio();

        /// <summary>
        /// By-reference 16-bit setter, so values outside -32768 to 32767 cannot be passed.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027077)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void set_CaracteresPorLinha([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short p0);

        /// <summary>
        /// Get half of CaracteresPorLinha, returned as a short.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027077)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        short get_CaracteresPorLinha();

        /// <summary>
        /// A method, not a property accessor. It has its own DispId and is distinct from the
        /// BotaoImprimirVisivel and BotaoImprimirEnabled properties.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809452)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void BotaoImprimir();

        /// <summary>
        /// The enumSaidaImpressao value crosses by reference as its integer, so the object can
        /// write a different member back into the caller's variable.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027076)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void set_SaidaImpressao([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref enumSaidaImpressao p0);

        /// <summary>
        /// Get half of SaidaImpressao.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027076)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        enumSaidaImpressao get_SaidaImpressao();

        /// <summary>
        /// Takes a 32-bit row index and returns nothing.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809455)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void PosicionaListaNoItem([global::System.Runtime.InteropServices.In()] int iIndex);
        
        /// <summary>
        /// No-argument counterpart of PosicionaListaNoItem. It takes no index, so the row it acts
        /// on is whatever the object holds as the current selection.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809456)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void PosicionaListaNoItemSelecionado();

        /// <summary>
        /// Plain bool property with an In-only setter, declared in ordinary property form.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027075)]
        bool Enabled {
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027075)]
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027075)]
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: global::System.Runtime.InteropServices.InAttribute()]
            set;
        }

        /// <summary>
        /// Both row and column are required here, unlike get_ListItem, where the column defaults to
        /// 1. The color returns as a uint carrying the OLE_COLOR alias.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027074)]
        [return: global::System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        uint get_ListItemForeColor([global::System.Runtime.InteropServices.In()] int iLinha, [global::System.Runtime.InteropServices.In()] short iColuna);

        /// <summary>
        /// Indexed put: iLinha and iColuna come first, then the uint color passed by value.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027074)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void set_ListItemForeColor([global::System.Runtime.InteropServices.In()] int iLinha, [global::System.Runtime.InteropServices.In()] short iColuna, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")] uint p2);
        
        /// <summary>
        /// Takes a row and a color but no column, so it addresses a whole row, while
        /// set_ListItemForeColor addresses one cell.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809457)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SetForeColorLinha([global::System.Runtime.InteropServices.In()] int iLinha, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")] uint vColor);

        /// <summary>
        /// Both indexes are required. It returns the bool stored for that cell.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027073)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool get_ListItemBold([global::System.Runtime.InteropServices.In()] int iLinha, [global::System.Runtime.InteropServices.In()] short iColuna);

        /// <summary>
        /// Put half of ListItemBold, with row, column, then value.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027073)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void set_ListItemBold([global::System.Runtime.InteropServices.In()] int iLinha, [global::System.Runtime.InteropServices.In()] short iColuna, [global::System.Runtime.InteropServices.In()] bool p2);
        
        /// <summary>
        /// Row-wide counterpart of set_ListItemBold: no column argument, the value last.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809458)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SetBoldLinha([global::System.Runtime.InteropServices.In()] int iLinha, [global::System.Runtime.InteropServices.In()] bool bValor);
        
        /// <summary>
        /// Enum property, crossing as its integer, declared in ordinary property form.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027072)]
        enumBotoesMovimentoItens BotoesMovimentoItens {
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027072)]
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027072)]
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: global::System.Runtime.InteropServices.InAttribute()]
            set;
        }

        /// <summary>
        /// No-argument call with no result.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809461)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void EscondeJanelaProcuraLista();

        /// <summary>
        /// Addresses a cell by row and column. The key is a VARIANT, so it may be a number or a
        /// string depending on what the object accepts.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809462)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SetaIcone([global::System.Runtime.InteropServices.In()] int iLinha, [global::System.Runtime.InteropServices.In()] short iColuna, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object vKey);
        
        /// <summary>
        /// Same cell address as SetaIcone, but the icon is an enumIconesPreDefinidosPRList member,
        /// passed as its integer.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809463)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SetaIconePreDefinido([global::System.Runtime.InteropServices.In()] int iLinha, [global::System.Runtime.InteropServices.In()] short iColuna, [global::System.Runtime.InteropServices.In()] enumIconesPreDefinidosPRList iIcone);
        
        /// <summary>
        /// The defaults are written in C# syntax, so SelecionarItem("abc") passes iColuna 0, both
        /// flags false and iApartirItem 0. Note that the column default here is 0, while the cell
        /// accessors above default to 1. The result is a 32-bit int.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809464)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int SelecionarItem([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object vProcurarConteudo, [global::System.Runtime.InteropServices.In()] short iColuna = ((short)(0)), [global::System.Runtime.InteropServices.In()] bool bDiferenciarMaiuscMinusc = false, [global::System.Runtime.InteropServices.In()] bool bProcurarConteudoInteiro = false, [global::System.Runtime.InteropServices.In()] int iApartirItem = 0);
        
        /// <summary>
        /// No-argument call with no result.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809465)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ListaItensMenuImmediate();

        /// <summary>
        /// Read-only IDispatch property. The getter returns a COM object to be used late-bound or
        /// cast, and no setter exists.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027194)]
        object pMenuLista {
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027194)]
            [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)]
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }

        /// <summary>
        /// Returns a BSTR for an int index.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027197)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string get_ColunaHistorico([global::System.Runtime.InteropServices.In()] int iIndex);

        /// <summary>
        /// Put half of ColunaHistorico: the index, then the BSTR value by value.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027197)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void set_ColunaHistorico([global::System.Runtime.InteropServices.In()] int iIndex, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string p1);

        /// <summary>
        /// Read-only, returned as a VARIANT boxed into object. The boxed integer type depends on
        /// the VARIANT type the object returns, so an unboxing cast to one integer type can throw
        /// InvalidCastException; Convert.ToInt64 avoids that.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027201)]
        object hWnd {
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027201)]
            [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)]
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }

        /// <summary>
        /// Returns a short. In this pair the get is declared before the by-reference set, the
        /// reverse of most pairs above, and the vtable relies on that order.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027200)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        short get_MousePointer();

        /// <summary>
        /// By-reference short setter for MousePointer.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027200)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void set_MousePointer([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short p0);

        /// <summary>
        /// Indexed bool keyed by tool name, with the same key form as the indexer and the other
        /// ItemMenu pairs.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027204)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool get_ItemMenuChecked([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sToolName);

        /// <summary>
        /// Put half of ItemMenuChecked: the key, then the value by value.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027204)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void set_ItemMenuChecked([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sToolName, [global::System.Runtime.InteropServices.In()] bool p1);
        
        /// <summary>
        /// Takes two single-precision coordinates and returns an int.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809515)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int HitTest([global::System.Runtime.InteropServices.In()] float x, [global::System.Runtime.InteropServices.In()] float Y);
        
        /// <summary>
        /// Returns a bool and can also replace the caller's object through the by-reference
        /// IDispatch argument. bSomenteSelecionados defaults to false, so ObterImpressao(ref o)
        /// passes false.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809553)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool ObterImpressao([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object oObjImpressao, [global::System.Runtime.InteropServices.In()] bool bSomenteSelecionados = false);
        
        /// <summary>
        /// SelecionarAgrupando("x") passes iColuna 0, bDifMaiuscMinusc false and bPalavraInteira
        /// false. Unlike SelecionarItem, the text is typed as a BSTR rather than a VARIANT, and
        /// there is no start-item argument.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809600)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int SelecionarAgrupando([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sTexto, [global::System.Runtime.InteropServices.In()] short iColuna = ((short)(0)), [global::System.Runtime.InteropServices.In()] bool bDifMaiuscMinusc = false, [global::System.Runtime.InteropServices.In()] bool bPalavraInteira = false);
        
        /// <summary>
        /// Takes a single VARIANT and returns nothing.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809614)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SelecionarByKey([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object Index);

        /// <summary>
        /// An ordinary read-only method with no set counterpart, separate from the ItemMenuCaption
        /// indexer. Index is a VARIANT, and iColuna defaults to 1, so get_Item(k) passes column 1.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027337)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        string get_Item([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object Index, [global::System.Runtime.InteropServices.In()] short iColuna = ((short)(1)));
        
        /// <summary>
        /// No-argument call with no result.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809615)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ListRemoveSelecionados();
        
        /// <summary>
        /// Compared with AdicionaItens, iIndice is passed by value here, and an optional
        /// by-reference VARIANT for keys is added. Omitting aChaves sends the COM missing-parameter
        /// marker in a temporary.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809616)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void AdicionaItens2([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref global::System.Array aElementos, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.Optional()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] ref object aChaves, [global::System.Runtime.InteropServices.In()] short iIndice = ((short)(0)));

        /// <summary>
        /// Read-only indexed property keyed by a column name. The result is a short, so it fits the
        /// short column parameters used elsewhere without a cast.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027336)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        short get_GetColumnIndex([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sColuna);

        /// <summary>
        /// Same shape as SetaMenuPersonalizado, but the SAFEARRAY element record type is
        /// PrItemMenuListaEx. The managed array passed should therefore be a PrItemMenuListaEx[],
        /// not a PrItemMenuLista[].
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809626)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SetaMenuPersonalizadoEx([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.SafeArray, SafeArraySubType=global::System.Runtime.InteropServices.VarEnum.VT_RECORD, SafeArrayUserDefinedSubType=typeof(global::EvraRia.PrItemMenuListaEx))] ref global::System.Array vMenu);
        
        /// <summary>
        /// No-argument call with no result.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809669)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void AjustaTamanhoColunas();

        /// <summary>
        /// Plain bool property, declared in ordinary property form.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027405)]
        bool ShowInfoMouse {
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027405)]
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027405)]
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: global::System.Runtime.InteropServices.InAttribute()]
            set;
        }
        
        /// <summary>
        /// Same as SelecionarAgrupando plus a fifth bool, bConsideraAcentos, which defaults to
        /// false. It has its own DispId, so the two are separate methods, not overloads on the COM
        /// side.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809726)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int SelecionarAgrupando2([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sTexto, [global::System.Runtime.InteropServices.In()] short iColuna = ((short)(0)), [global::System.Runtime.InteropServices.In()] bool bDifMaiuscMinusc = false, [global::System.Runtime.InteropServices.In()] bool bPalavraInteira = false, [global::System.Runtime.InteropServices.In()] bool bConsideraAcentos = false);
        
        /// <summary>
        /// Returns a VARIANT instead of an int. bConsideraAcentos sits before iApartirItem, so a
        /// positional call copied from SelecionarItem, such as (v, 0, false, false, 10), must
        /// become (v, 0, false, false, false, 10). Otherwise the 10 lands in a bool slot and does
        /// not compile.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809727)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        object SelecionarItem2([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object vProcurarConteudo, [global::System.Runtime.InteropServices.In()] short iColuna = ((short)(0)), [global::System.Runtime.InteropServices.In()] bool bDiferenciarMaiuscMinusc = false, [global::System.Runtime.InteropServices.In()] bool bProcurarConteudoInteiro = false, [global::System.Runtime.InteropServices.In()] bool bConsideraAcentos = false, [global::System.Runtime.InteropServices.In()] int iApartirItem = 0);
        
        /// <summary>
        /// Plain bool property.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027468)]
        bool BarraCriteriosAtiva {
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027468)]
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027468)]
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: global::System.Runtime.InteropServices.InAttribute()]
            set;
        }

        /// <summary>
        /// Plain bool property.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027467)]
        bool BarraCriteriosAutoOcultar {
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027467)]
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027467)]
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: global::System.Runtime.InteropServices.InAttribute()]
            set;
        }

        /// <summary>
        /// Single-precision float property.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027466)]
        float BarraCriteriosAltura {
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027466)]
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027466)]
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: global::System.Runtime.InteropServices.InAttribute()]
            set;
        }

        /// <summary>
        /// BSTR string property. Both accessors are marked FNonBrowsable.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027465)]
        string BarraCriteriosInfoMsg {
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027465)]
            [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
            [global::System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(1024)))]
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027465)]
            [global::System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(1024)))]
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: global::System.Runtime.InteropServices.InAttribute()]
            [param: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
            set;
        }

        /// <summary>
        /// Plain bool property.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027464)]
        bool AncorarAoForm {
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027464)]
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027464)]
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: global::System.Runtime.InteropServices.InAttribute()]
            set;
        }
        
        /// <summary>
        /// Reads back what SetaIcone or SetaIconePreDefinido address. Both vKey and bPreDefinido
        /// are by reference, so the caller passes variables and reads the results from them after
        /// the call.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809796)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void PegaIcone([global::System.Runtime.InteropServices.In()] int iLinha, [global::System.Runtime.InteropServices.In()] short iColuna, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] ref object vKey, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref bool bPreDefinido);
        
        /// <summary>
        /// No-argument call with no result.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809865)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ExecutaBotaoLocalizar();
        
        /// <summary>
        /// No-argument call with no result.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809866)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void EscondeBarraCriterios();
        
        /// <summary>
        /// Unlike the two earlier SetaMenuPersonalizado variants, this takes a VARIANT by value, so
        /// this declaration puts no fixed element type or array shape on oItens.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809877)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SetaMenuPersonalizadoEx2([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object oItens);
        
        /// <summary>
        /// The control goes in and may come back by reference as IDispatch. The bool flag is passed
        /// by value.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809940)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SubstituiListView([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object oControle, [global::System.Runtime.InteropServices.In()] bool bEscondeListView);

        /// <summary>
        /// Plain bool property.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027678)]
        bool BarraCriteriosSemLocalizar {
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027678)]
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027678)]
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: global::System.Runtime.InteropServices.InAttribute()]
            set;
        }

        /// <summary>
        /// Plain bool property.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027677)]
        bool BotoesLaterais {
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027677)]
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027677)]
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: global::System.Runtime.InteropServices.InAttribute()]
            set;
        }
        
        /// <summary>
        /// Returns a CItemMenuLista interface pointer wrapped by the runtime for the given tool
        /// name. This is the same key the ItemMenu* members use.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027688)]
        [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        CItemMenuLista get_pItemMenu([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sToolName);
        
        /// <summary>
        /// Enum property of type PrCtrlBorderStyle, crossing as its integer.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027687)]
        PrCtrlBorderStyle BarraCriteriosBorderStyle {
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027687)]
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027687)]
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: global::System.Runtime.InteropServices.InAttribute()]
            set;
        }

        /// <summary>
        /// Plain bool property.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027697)]
        bool ColumnHeadersVisible {
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027697)]
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027697)]
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: global::System.Runtime.InteropServices.InAttribute()]
            set;
        }

        /// <summary>
        /// Plain bool property.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027706)]
        bool BotoesFecharAjuda {
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027706)]
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027706)]
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: global::System.Runtime.InteropServices.InAttribute()]
            set;
        }
        
        /// <summary>
        /// Takes a BSTR passed by value and returns nothing.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610810052)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void AlteraTituloBotaoFechar([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sTitulo);

        /// <summary>
        /// Returns an IDispatch object. The matching setter below takes its value by reference.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027789)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        object get_BarraCriteriosSSTab();

        /// <summary>
        /// By-reference IDispatch setter, so the caller's variable may hold a different object when
        /// the call returns.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027789)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void set_BarraCriteriosSSTab([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object p0);
        
        /// <summary>
        /// No-argument call with no result.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610810098)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void HabilitaFmTabs();
        
        /// <summary>
        /// A method returning bool, not a property, so each call is a fresh call into the object.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610810174)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool OrdenacaoAtualCrescente();
        
        /// <summary>
        /// Extends AdicionaItens2 with a second optional by-reference VARIANT, aIcones, placed
        /// before iIndice. iIndice still defaults to 0 and is passed by value.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610810191)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void AdicionaItens3([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref global::System.Array aElementos, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.Optional()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] ref object aChaves, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.Optional()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] ref object aIcones, [global::System.Runtime.InteropServices.In()] short iIndice = ((short)(0)));
        
        /// <summary>
        /// The optional by-reference bool defaults to false, so MenuCopiarPlanilha() passes false
        /// in a hidden temporary.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610810229)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void MenuCopiarPlanilha([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.Optional()] [global::System.Runtime.InteropServices.DefaultParameterValue(false)] ref bool bAcionaExcel);
        
        /// <summary>
        /// No-argument call with no result.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610810312)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Finaliza();

        /// <summary>
        /// Read-only indexed property returning a short. get_GetRowIndex("v") passes iColuna 1.
        /// Because the result is 16-bit, it can only represent rows in the short range, unlike the
        /// int row indexes taken by the cell accessors.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745028049)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        short get_GetRowIndex([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sValor, [global::System.Runtime.InteropServices.In()] short iColuna = ((short)(1)));

        /// <summary>
        /// Returns a bool. It is the get half of a by-reference pair under DispId 1745028058.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745028058)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool get_ForcarBotoesItensMenu();

        /// <summary>
        /// By-reference bool setter for ForcarBotoesItensMenu.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745028058)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void set_ForcarBotoesItensMenu([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref bool p0);
        
        /// <summary>
        /// No-argument call with no result.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610810421)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void AtualizaResize();

        /// <summary>
        /// Plain bool property.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745028150)]
        bool TotalizacaoAtiva {
            [global::System.Runtime.InteropServices.DispIdAttribute(1745028150)]
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [global::System.Runtime.InteropServices.DispIdAttribute(1745028150)]
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: global::System.Runtime.InteropServices.InAttribute()]
            set;
        }

        /// <summary>
        /// Plain bool property. It is the last vtable slot of the interface, so new members can
        /// only be appended after it without shifting existing slots.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745028151)]
        bool Dialogo {
            [global::System.Runtime.InteropServices.DispIdAttribute(1745028151)]
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [global::System.Runtime.InteropServices.DispIdAttribute(1745028151)]
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: global::System.Runtime.InteropServices.InAttribute()]
            set;
        }
    }
}
