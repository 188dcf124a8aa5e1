/*
 * Declares a COM interface through which managed code drives an unmanaged list component: rows and
 * columns of text, per-cell tags, colours, bold and icons, check and selection state, named menu
 * items, and a set of Barra* and Botao* settings. No member has a managed body. The caller gets a
 * runtime-callable wrapper for the native object and casts it to this interface, and every read,
 * write or call then crosses into COM. A failing HRESULT comes back as an exception. With no
 * InterfaceType attribute the interface is treated as dual, so early-bound calls use vtable slots
 * in declaration order and DispIds serve IDispatch callers.
 */
namespace EvraRia {
    /// <summary>
    /// ComImport tells the runtime never to look for a managed implementation. Casting a COM object
    /// to this type sends the Guid below as the interface ID to QueryInterface, so a native object
    /// that does not answer for that ID makes the cast throw InvalidCastException. TypeLibType 16
    /// is TypeLibTypeFlags.FHidden, which hides the interface in type-library browsers and does not
    /// change how calls behave. Each member carries MethodImpl InternalCall, so the interop layer
    /// supplies the body. Member order fixes vtable slots: inserting, removing or reordering a
    /// member makes early-bound calls land on the wrong native function.
    /// </summary>
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(16)))]
    [System.Runtime.InteropServices.GuidAttribute("56AB5559-D3BC-11D7-AE48-0040A70482AC")]
    public interface prList___v5 {
        
        /// <summary>
        /// Plain read-write bool property. A bool on a COM interface marshals as VARIANT_BOOL by
        /// default, so true crosses as -1 and false as 0. Each accessor repeats the property's
        /// DispId, so IDispatch callers reach both through one ID, told apart by the invoke kind
        /// (get or put).
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1073938432)]
        bool CancelaImpressao {
            // The getter takes its own vtable slot ahead of the setter. If the set were moved
            // above the get, the two slots would swap and an early-bound read would call the
            // native setter.
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1073938432)]
            get;
            // [param: In] marks the assigned value as input only, so nothing the native side does
            // to it is copied back to the caller.
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1073938432)]
            [param: System.Runtime.InteropServices.InAttribute()]
            set;
        }
        
        /// <summary>
        /// DispId -552 is the standard DISPID_ABOUTBOX that containers invoke for a control's About
        /// command. The call takes no arguments and returns nothing, so success shows only as the
        /// absence of a COMException.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(-552)]
        void About();
        
        /// <summary>
        /// Parameterless call with no return value. Whatever it does on the native side, the
        /// managed caller learns of a failure only through the exception raised from the HRESULT.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809395)]
        void Refresh();
        
        /// <summary>
        /// This member is split into explicit get_/set_ methods marked SpecialName because its
        /// setter takes the value by ref, which a C# property setter cannot do. C# callers
        /// therefore call get_PodeCopiar() and set_PodeCopiar(ref v) as ordinary methods, not as
        /// property syntax.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(1745027121)]
        bool get_PodeCopiar();
        
        /// <summary>
        /// [In, Out] ref bool marshals the value to the native side and reads it back after the
        /// call. The caller must pass an assignable variable, and that variable may hold a
        /// different value afterwards if the callee wrote to it.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(1745027121)]
        void set_PodeCopiar(
                        [System.Runtime.InteropServices.InAttribute()] 
                        [System.Runtime.InteropServices.OutAttribute()] 
                        ref bool p0);
        
        /// <summary>
        /// Unlike PodeCopiar, this setter takes its value by value, so it can be a normal C#
        /// property. Each read and each assignment is a separate COM round trip, and the wrapper
        /// does not cache the value on the managed side.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027120)]
        bool MultiSelect {
            // Getter slot, declared before the setter like the other full properties in this
            // interface.
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1745027120)]
            get;
            // Setter with an In-only bool, so the caller's expression is never written back.
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1745027120)]
            [param: System.Runtime.InteropServices.InAttribute()]
            set;
        }
        
        /// <summary>
        /// Typed with PrTipoMenuLista, which is declared outside this file.
        /// TipoMenuComPersonalizado below uses the same type, so a value read from one can be
        /// assigned to the other without conversion.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027119)]
        PrTipoMenuLista TipoMenu {
            // Reading returns the PrTipoMenuLista value as the native side reports it, converted
            // by the default marshaling for that type.
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1745027119)]
            get;
            // Writing passes the value In-only, so the caller's variable is left untouched.
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1745027119)]
            [param: System.Runtime.InteropServices.InAttribute()]
            set;
        }
        
        /// <summary>
        /// A separate member from TipoMenu with its own DispId. Nothing in this interface links the
        /// two values, so setting one does not go through the other's accessors.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027118)]
        PrTipoMenuLista TipoMenuComPersonalizado {
            // Getter for the separate value, reached through its own vtable slot.
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1745027118)]
            get;
            // Setter for the separate value, with the same In-only marshaling as TipoMenu's
            // setter.
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1745027118)]
            [param: System.Runtime.InteropServices.InAttribute()]
            set;
        }
        
        /// <summary>
        /// IndexerName makes this C# indexer appear in metadata as a property named ItemMenuCaption
        /// that takes sToolName, which is how IDispatch and other language callers see it. C# code
        /// reads or assigns a caption as list["name"]. Both the key and the value travel as BSTRs.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027116)]
        [System.Runtime.CompilerServices.IndexerName("ItemMenuCaption")]
        string this[
        [System.Runtime.InteropServices.InAttribute()]
        [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] 
        string sToolName] {
            // The returned BSTR is converted to a managed string and freed by the marshaler, so
            // the caller gets an ordinary string and has nothing to release.
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1745027116)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
            // Key and new caption are both In-only BSTRs that the marshaler allocates before the
            // call and frees after it. The key comes first and the value last, following the COM
            // convention for parameterised property puts.
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1745027116)]
            [param: System.Runtime.InteropServices.InAttribute()]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            set;
        }
        
        /// <summary>
        /// String-keyed like the indexer, but exposed as get_/set_ methods. TypeLibFunc 1024 is
        /// TypeLibFuncFlags.FNonBrowsable, which hides the member from property browsers without
        /// changing how it is called.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(1024)))]
        [System.Runtime.InteropServices.DispIdAttribute(1745027115)]
        bool get_ItemMenuEnabled(
                        [System.Runtime.InteropServices.InAttribute()] 
                        [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                        string sToolName);
        
        /// <summary>
        /// The new value p1 comes after the key, so a call reads set_ItemMenuEnabled(name, true).
        /// Both arguments are In-only, so nothing comes back to the caller.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(1024)))]
        [System.Runtime.InteropServices.DispIdAttribute(1745027115)]
        void set_ItemMenuEnabled(
                        [System.Runtime.InteropServices.InAttribute()] 
                        [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                        string sToolName, 
                        [System.Runtime.InteropServices.InAttribute()] 
                        bool p1);
        
        /// <summary>
        /// Same string-keyed bool shape as ItemMenuEnabled but without the TypeLibFunc flag, so
        /// browsers show it. What happens for an sToolName with no matching item is decided
        /// entirely by the native object.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(1745027114)]
        bool get_ItemMenuSemPermissao(
                        [System.Runtime.InteropServices.InAttribute()] 
                        [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                        string sToolName);
        
        /// <summary>
        /// Setter for the per-name flag; the key is a BSTR and the bool crosses as VARIANT_BOOL.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(1745027114)]
        void set_ItemMenuSemPermissao(
                        [System.Runtime.InteropServices.InAttribute()] 
                        [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                        string sToolName, 
                        [System.Runtime.InteropServices.InAttribute()] 
                        bool p1);
        
        /// <summary>
        /// Third string-keyed bool pair. Like ItemMenuEnabled, ItemMenuSemPermissao and
        /// ItemMenuChecked, each call handles one item name, so changing a flag on several items
        /// costs one COM round trip per item.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(1024)))]
        [System.Runtime.InteropServices.DispIdAttribute(1745027113)]
        bool get_ItemMenuVisible(
                        [System.Runtime.InteropServices.InAttribute()] 
                        [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                        string sToolName);
        
        /// <summary>
        /// Nonbrowsable setter, taking the key first and the flag last like its siblings.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(1024)))]
        [System.Runtime.InteropServices.DispIdAttribute(1745027113)]
        void set_ItemMenuVisible(
                        [System.Runtime.InteropServices.InAttribute()] 
                        [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                        string sToolName, 
                        [System.Runtime.InteropServices.InAttribute()] 
                        bool p1);
        
        /// <summary>
        /// Object marshaled as IDispatch. Getting it returns a runtime-callable wrapper for
        /// whatever dispatch object the native side holds. Setting it requires an object that can
        /// be exposed through IDispatch, and assigning null passes a null interface pointer.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027112)]
        object SmallIcons {
            // The return value is wrapped as a COM object, so the caller uses it through late
            // binding or a cast to a matching interface.
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1745027112)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)]
            get;
            // The assigned object is passed In-only as an IDispatch pointer; the native side
            // receives a reference, not a copy.
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1745027112)]
            [param: System.Runtime.InteropServices.InAttribute()]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)]
            set;
        }
        
        /// <summary>
        /// oBand is an IDispatch passed by ref with In and Out, so the callee may replace the
        /// reference. After the call, the caller's variable holds whatever object came back, which
        /// may not be the one passed in.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809396)]
        void SetaMenuPersonalizadoPorBand(
                        [System.Runtime.InteropServices.InAttribute()] 
                        [System.Runtime.InteropServices.OutAttribute()] 
                        [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)] 
                        ref object oBand);
        
        /// <summary>
        /// vMenu is a ref System.Array with no MarshalAs, so default array marshaling applies.
        /// Contrast SetaMenuPersonalizado below, whose MarshalAs fixes the element type to a
        /// record.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809397)]
        void SetaMenuPersonalizadoPorArray(
                        [System.Runtime.InteropServices.InAttribute()] 
                        [System.Runtime.InteropServices.OutAttribute()] 
                        ref System.Array vMenu);
        
        /// <summary>
        /// MarshalAs SafeArray with VT_RECORD and SafeArrayUserDefinedSubType PrItemMenuLista means
        /// vMenu must be an array of PrItemMenuLista values. Each element is copied as a
        /// user-defined record in both directions, so changes the callee makes appear in the
        /// caller's array after return.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809398)]
        void SetaMenuPersonalizado(
                        [System.Runtime.InteropServices.InAttribute()] 
                        [System.Runtime.InteropServices.OutAttribute()] 
                        [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.SafeArray, SafeArraySubType=System.Runtime.InteropServices.VarEnum.VT_RECORD, SafeArrayUserDefinedSubType=typeof(EvraRia.PrItemMenuLista))] 
                        ref System.Array vMenu);
        
        /// <summary>
        /// Takes an IDispatch object by ref and a BSTR caption. The caption is In-only, so
        /// oMenuAplicacao is the only argument the call can change for the caller.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809401)]
        void AdicionaMenuNaAplicacao(
                        [System.Runtime.InteropServices.InAttribute()] 
                        [System.Runtime.InteropServices.OutAttribute()] 
                        [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)] 
                        ref object oMenuAplicacao, 
                        [System.Runtime.InteropServices.InAttribute()] 
                        [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                        string sCaption);
        
        /// <summary>
        /// Parameterless, with the DispId right after AdicionaMenuNaAplicacao. This interface does
        /// not force AdicionaMenuNaAplicacao to run first, so the result of calling this earlier
        /// rests on the native object.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809402)]
        void EscondeMenuNaAplicacao();
        
        /// <summary>
        /// Counterpart to EscondeMenuNaAplicacao with the next DispId. The call passes no
        /// identifier, so it acts on whatever the native object holds from earlier calls.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809403)]
        void MostraMenuNaAplicacao();
        
        /// <summary>
        /// Returns a 32-bit count, with a fresh COM round trip on every call because nothing is
        /// cached on the managed side.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809404)]
        int ContaItensChecados();
        
        /// <summary>
        /// Reads the count with one call, while RetornaIndicesSelecionados reads the indices with
        /// another. If the list changes between the two calls, the count and the array length can
        /// disagree.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809405)]
        int ContaItensSelecionados();
        
        /// <summary>
        /// Returns a bool and fills iIndices through an In/Out ref array. Because the array is ref,
        /// the callee can hand back a new array of another length, so take the length from the
        /// array after the call, not from the one passed in.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809406)]
        bool RetornaIndicesSelecionados(
                        [System.Runtime.InteropServices.InAttribute()] 
                        [System.Runtime.InteropServices.OutAttribute()] 
                        ref System.Array iIndices);
        
        /// <summary>
        /// Plain read-write bool property with the same VARIANT_BOOL marshaling as the others.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027111)]
        bool NaoSelecionar {
            // Getter, declared before the setter, so it takes the lower of the two vtable slots.
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1745027111)]
            get;
            // Setter with an In-only value.
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1745027111)]
            [param: System.Runtime.InteropServices.InAttribute()]
            set;
        }
        
        /// <summary>
        /// Here the setter is declared before the getter, the reverse of most pairs in this file.
        /// That order fixes which vtable slot each one takes, so swapping them would send
        /// early-bound set calls to the native get. The value goes by [In, Out] ref, so the caller
        /// passes a variable.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(1024)))]
        [System.Runtime.InteropServices.DispIdAttribute(1745027110)]
        void set_EnabledAtualizaStatus(
                        [System.Runtime.InteropServices.InAttribute()] 
                        [System.Runtime.InteropServices.OutAttribute()] 
                        ref bool p0);
        
        /// <summary>
        /// The getter shares DispId and the nonbrowsable flag with set_EnabledAtualizaStatus and
        /// sits in the slot after it.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(1024)))]
        [System.Runtime.InteropServices.DispIdAttribute(1745027110)]
        bool get_EnabledAtualizaStatus();
        
        /// <summary>
        /// The caption goes in and comes back as a ref BSTR. The marshaler frees the original BSTR
        /// and converts whatever the callee leaves in its place, so the caller's string variable
        /// can be replaced by the call.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(1745027109)]
        void set_BotaoCaption(
                        [System.Runtime.InteropServices.InAttribute()] 
                        [System.Runtime.InteropServices.OutAttribute()] 
                        [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                        ref string p0);
        
        /// <summary>
        /// Returns the caption as a managed string built from the returned BSTR.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(1745027109)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string get_BotaoCaption();
        
        /// <summary>
        /// Setter-first ordering again. p0 is a ref bool, so a literal cannot be passed; assign
        /// true or false to a local and pass that local.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(1745027108)]
        void set_BotaoVisivel(
                        [System.Runtime.InteropServices.InAttribute()] 
                        [System.Runtime.InteropServices.OutAttribute()] 
                        ref bool p0);
        
        /// <summary>
        /// Getter paired with set_BotaoVisivel under the same DispId.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(1745027108)]
        bool get_BotaoVisivel();
        
        /// <summary>
        /// Same ref bool setter pattern as BotaoVisivel, with its own DispId, so the two flags are
        /// set independently.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(1745027107)]
        void set_BotaoEnabled(
                        [System.Runtime.InteropServices.InAttribute()] 
                        [System.Runtime.InteropServices.OutAttribute()] 
                        ref bool p0);
        
        /// <summary>
        /// Getter paired with set_BotaoEnabled.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(1745027107)]
        bool get_BotaoEnabled();
        
        /// <summary>
        /// Ref bool setter. As with every [In, Out] bool here, the caller's variable should be read
        /// again after the call if its value matters.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(1745027106)]
        void set_BotaoEliminar(
                        [System.Runtime.InteropServices.InAttribute()] 
                        [System.Runtime.InteropServices.OutAttribute()] 
                        ref bool p0);
        
        /// <summary>
        /// Getter paired with set_BotaoEliminar.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(1745027106)]
        bool get_BotaoEliminar();
        
        /// <summary>
        /// Singular and plural strings are separate members with adjacent DispIds. Nothing in this
        /// interface builds one from the other, so both have to be set for each to take effect.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(1745027105)]
        void set_ContadorSingular(
                        [System.Runtime.InteropServices.InAttribute()] 
                        [System.Runtime.InteropServices.OutAttribute()] 
                        [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                        ref string p0);
        
        /// <summary>
        /// Returns the singular string converted from BSTR.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(1745027105)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string get_ContadorSingular();
        
        /// <summary>
        /// Plural counterpart taking a ref BSTR. The caller's string may come back changed, like
        /// set_ContadorSingular's argument.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(1745027104)]
        void set_ContadorPlural(
                        [System.Runtime.InteropServices.InAttribute()] 
                        [System.Runtime.InteropServices.OutAttribute()] 
                        [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                        ref string p0);
        
        /// <summary>
        /// Returns the plural string converted from BSTR.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(1745027104)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string get_ContadorPlural();
        
        /// <summary>
        /// Read-only, with no setter, so callers cannot assign the column count directly. Being an
        /// int, it is wider than the short column index that ColunaOrdena and OrdenarColuna take.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027103)]
        int ColunaCount {
            // Nonbrowsable getter. TypeLibFunc sits on the accessor itself because the property
            // has no other members to carry it.
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(1024)))]
            [System.Runtime.InteropServices.DispIdAttribute(1745027103)]
            get;
        }
        
        /// <summary>
        /// The row count is an int, but ListRemove, AdicionaItens and get_GetRowIndex use short, so
        /// rows beyond 32767 can be counted here but not reached through those parameters. For
        /// example, with ListCount at 40000, (short)40000 wraps to -25536, so the last row cannot
        /// be passed to ListRemove.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027102)]
        int ListCount {
            // Nonbrowsable getter. The attribute order differs from ColunaCount's, which has no
            // effect on binding.
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1745027102)]
            [System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(1024)))]
            get;
        }
        
        /// <summary>
        /// Ref bool setter declared before its getter, in the same setter-first layout as the
        /// Botao* flags.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(1745027101)]
        void set_OrdenaPorColuna(
                        [System.Runtime.InteropServices.InAttribute()] 
                        [System.Runtime.InteropServices.OutAttribute()] 
                        ref bool p0);
        
        /// <summary>
        /// Getter paired with set_OrdenaPorColuna.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(1745027101)]
        bool get_OrdenaPorColuna();
        
        /// <summary>
        /// Ref bool setter. The value round-trips through the call, so the caller's variable is
        /// overwritten with whatever the callee leaves in it.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(1745027100)]
        void set_SelecaoPorLinha(
                        [System.Runtime.InteropServices.InAttribute()] 
                        [System.Runtime.InteropServices.OutAttribute()] 
                        ref bool p0);
        
        /// <summary>
        /// Getter paired with set_SelecaoPorLinha.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(1745027100)]
        bool get_SelecaoPorLinha();
        
        /// <summary>
        /// Plain read-write bool property; its setter takes the value In-only, unlike the ref
        /// setters around it.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027099)]
        bool QuebraColunasImpressao {
            // Getter slot placed before the setter.
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1745027099)]
            get;
            // Setter with an In-only value.
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1745027099)]
            [param: System.Runtime.InteropServices.InAttribute()]
            set;
        }
        
        /// <summary>
        /// Ref bool setter for GridLines, declared before its getter.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(1745027098)]
        void set_GridLines(
                        [System.Runtime.InteropServices.InAttribute()] 
                        [System.Runtime.InteropServices.OutAttribute()] 
                        ref bool p0);
        
        /// <summary>
        /// Getter paired with set_GridLines.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(1745027098)]
        bool get_GridLines();
        
        /// <summary>
        /// Ref bool setter for CheckBox, declared setter-first.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(1745027097)]
        void set_CheckBox(
                        [System.Runtime.InteropServices.InAttribute()] 
                        [System.Runtime.InteropServices.OutAttribute()] 
                        ref bool p0);
        
        /// <summary>
        /// Getter paired with set_CheckBox.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(1745027097)]
        bool get_CheckBox();
        
        /// <summary>
        /// Per-row check state, indexed by an int iIndex with the new value last. It is
        /// nonbrowsable through TypeLibFunc 1024 like the other flagged members. Whether iIndex
        /// counts from 0 or 1 is not stated here.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(1024)))]
        [System.Runtime.InteropServices.DispIdAttribute(1745027096)]
        void set_Check(
                        [System.Runtime.InteropServices.InAttribute()] 
                        int iIndex, 
                        [System.Runtime.InteropServices.InAttribute()] 
                        bool p1);
        
        /// <summary>
        /// Reads one row's check state; each row costs a separate call, so scanning many rows this
        /// way means one COM round trip per row.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(1024)))]
        [System.Runtime.InteropServices.DispIdAttribute(1745027096)]
        bool get_Check(
                        [System.Runtime.InteropServices.InAttribute()] 
                        int iIndex);
        
        /// <summary>
        /// The column index is an int here, while OrdenarColuna and ColunaOrdena take a short and
        /// ColunaAdiciona a VARIANT. The same column is therefore addressed with values of three
        /// different types across this interface.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(1024)))]
        [System.Runtime.InteropServices.DispIdAttribute(1745027095)]
        void set_ColunaVisivel(
                        [System.Runtime.InteropServices.InAttribute()] 
                        int iIndex, 
                        [System.Runtime.InteropServices.InAttribute()] 
                        bool p1);
        
        /// <summary>
        /// Getter for one column's visibility, taking the same int index as the setter.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(1024)))]
        [System.Runtime.InteropServices.DispIdAttribute(1745027095)]
        bool get_ColunaVisivel(
                        [System.Runtime.InteropServices.InAttribute()] 
                        int iIndex);
        
        /// <summary>
        /// Per-column sort permission. It has the same shape as the bPodeOrdenar argument of
        /// ColunaAdiciona and ColunaAltera, but here it is by value and indexed by int.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(1745027094)]
        void set_ColunaPodeOrdenar(
                        [System.Runtime.InteropServices.InAttribute()] 
                        int iIndex, 
                        [System.Runtime.InteropServices.InAttribute()] 
                        bool p1);
        
        /// <summary>
        /// Reads one column's sort permission by int index.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(1745027094)]
        bool get_ColunaPodeOrdenar(
                        [System.Runtime.InteropServices.InAttribute()] 
                        int iIndex);
        
        /// <summary>
        /// sLista is an In/Out ref array, so the callee can read it and also return a changed or
        /// replaced array to the caller.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809407)]
        void CheckList(
                        [System.Runtime.InteropServices.InAttribute()] 
                        [System.Runtime.InteropServices.OutAttribute()] 
                        ref System.Array sLista);
        
        /// <summary>
        /// Ref BSTR setter declared before its getter. The caller's string can come back changed.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(1745027093)]
        void set_InfoStatus(
                        [System.Runtime.InteropServices.InAttribute()] 
                        [System.Runtime.InteropServices.OutAttribute()] 
                        [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                        ref string p0);
        
        /// <summary>
        /// Returns the current string from the native side.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(1745027093)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string get_InfoStatus();
        
        /// <summary>
        /// Ref bool setter declared setter-first.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(1745027092)]
        void set_StatusBarVisible(
                        [System.Runtime.InteropServices.InAttribute()] 
                        [System.Runtime.InteropServices.OutAttribute()] 
                        ref bool p0);
        
        /// <summary>
        /// Getter paired with set_StatusBarVisible.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(1745027092)]
        bool get_StatusBarVisible();
        
        /// <summary>
        /// Nonbrowsable ref int setter. An int allows row numbers past the short range used
        /// elsewhere, but the caller must pass a variable and may find it changed.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(1024)))]
        [System.Runtime.InteropServices.DispIdAttribute(1745027091)]
        void set_ItemSelecionado(
                        [System.Runtime.InteropServices.InAttribute()] 
                        [System.Runtime.InteropServices.OutAttribute()] 
                        ref int p0);
        
        /// <summary>
        /// Nonbrowsable getter returning the int value.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(1024)))]
        [System.Runtime.InteropServices.DispIdAttribute(1745027091)]
        int get_ItemSelecionado();
        
        /// <summary>
        /// iColuna is Optional with default short 1. Because p2 follows it, C# callers can leave it
        /// out only by naming p2, for example set_ListItemTag(row, p2: tag). p2 is marshaled as a
        /// VARIANT (UnmanagedType.Struct), so a boxed number, string or COM object can be stored,
        /// and null crosses as VT_EMPTY.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(1745027090)]
        void set_ListItemTag(
                        [System.Runtime.InteropServices.InAttribute()] 
                        int iLinha, 
                        [System.Runtime.InteropServices.InAttribute()] 
                        [System.Runtime.InteropServices.OptionalAttribute()] 
                        [System.Runtime.InteropServices.DefaultParameterValueAttribute(((short)(1)))] 
                        short iColuna, 
                        [System.Runtime.InteropServices.InAttribute()] 
                        [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] 
                        object p2);
        
        /// <summary>
        /// Returns a VARIANT converted to object: VT_EMPTY comes back as null, numbers as boxed
        /// primitives and strings as string. The caller must cast to the type it stored. iColuna
        /// again defaults to 1.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(1745027090)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
        object get_ListItemTag(
                        [System.Runtime.InteropServices.InAttribute()] 
                        int iLinha, 
                        [System.Runtime.InteropServices.InAttribute()] 
                        [System.Runtime.InteropServices.OptionalAttribute()] 
                        [System.Runtime.InteropServices.DefaultParameterValueAttribute(((short)(1)))] 
                        short iColuna);
        
        /// <summary>
        /// Writes cell text by int row and short column, the column defaulting to 1. The int/short
        /// split allows rows up to 2147483647 but columns only up to 32767 in a single call.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(1024)))]
        [System.Runtime.InteropServices.DispIdAttribute(1745027089)]
        void set_ListItem(
                        [System.Runtime.InteropServices.InAttribute()] 
                        int iLinha, 
                        [System.Runtime.InteropServices.InAttribute()] 
                        [System.Runtime.InteropServices.OptionalAttribute()] 
                        [System.Runtime.InteropServices.DefaultParameterValueAttribute(((short)(1)))] 
                        short iColuna, 
                        [System.Runtime.InteropServices.InAttribute()] 
                        [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                        string p2);
        
        /// <summary>
        /// Reads cell text. Omitting iColuna reads column 1, the same default the setter uses, so a
        /// get and a set without the column address the same cell.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(1024)))]
        [System.Runtime.InteropServices.DispIdAttribute(1745027089)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string get_ListItem(
                        [System.Runtime.InteropServices.InAttribute()] 
                        int iLinha, 
                        [System.Runtime.InteropServices.InAttribute()] 
                        [System.Runtime.InteropServices.OptionalAttribute()] 
                        [System.Runtime.InteropServices.DefaultParameterValueAttribute(((short)(1)))] 
                        short iColuna);
        
        /// <summary>
        /// Takes no row index, only an optional column (default 1) and the text. The call cannot
        /// name a row, so which row receives p1 is decided by the native object.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(1024)))]
        [System.Runtime.InteropServices.DispIdAttribute(1745027088)]
        void set_ListSelected(
                        [System.Runtime.InteropServices.InAttribute()] 
                        [System.Runtime.InteropServices.OptionalAttribute()] 
                        [System.Runtime.InteropServices.DefaultParameterValueAttribute(((short)(1)))] 
                        short iColuna, 
                        [System.Runtime.InteropServices.InAttribute()] 
                        [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                        string p1);
        
        /// <summary>
        /// Reads text by column alone, with the same default column 1 as set_ListSelected.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(1024)))]
        [System.Runtime.InteropServices.DispIdAttribute(1745027088)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string get_ListSelected(
                        [System.Runtime.InteropServices.InAttribute()] 
                        [System.Runtime.InteropServices.OptionalAttribute()] 
                        [System.Runtime.InteropServices.DefaultParameterValueAttribute(((short)(1)))] 
                        short iColuna);
        
        /// <summary>
        /// vIndex and vColuna are both VARIANTs, so the caller may pass an int, a string or another
        /// value, and the native side decides how to read each one. Compare get_ListItem, whose int
        /// and short types fix the meaning.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(1745027087)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string get_ItemPorColuna(
                        [System.Runtime.InteropServices.InAttribute()] 
                        [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] 
                        object vIndex, 
                        [System.Runtime.InteropServices.InAttribute()] 
                        [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] 
                        object vColuna);
        
        /// <summary>
        /// Setter counterpart that takes the same two VARIANT keys first and the BSTR text last.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(1745027087)]
        void set_ItemPorColuna(
                        [System.Runtime.InteropServices.InAttribute()] 
                        [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] 
                        object vIndex, 
                        [System.Runtime.InteropServices.InAttribute()] 
                        [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] 
                        object vColuna, 
                        [System.Runtime.InteropServices.InAttribute()] 
                        [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                        string p2);
        
        /// <summary>
        /// Like get_ListSelected but the column is a VARIANT with no default, so the caller must
        /// always pass one.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(1745027086)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string get_SelectedByColumn(
                        [System.Runtime.InteropServices.InAttribute()] 
                        [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] 
                        object vColuna);
        
        /// <summary>
        /// Writes by VARIANT column, with the BSTR value last as usual for parameterised puts.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(1745027086)]
        void set_SelectedByColumn(
                        [System.Runtime.InteropServices.InAttribute()] 
                        [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] 
                        object vColuna, 
                        [System.Runtime.InteropServices.InAttribute()] 
                        [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                        string p1);
        
        /// <summary>
        /// OLE_COLOR alias on a uint. The value is a COLORREF laid out as 0x00BBGGRR, or a
        /// system-colour index when the high byte is 0x80. For example, pure red is 0x000000FF
        /// (255) and pure blue is 0x00FF0000.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(1745027085)]
        [return: System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")]
        uint get_BackColor();
        
        /// <summary>
        /// Ref uint setter, so a colour constant must first be put into a variable. The OLE_COLOR
        /// alias records the intended COM type and does not change marshaling.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(1745027085)]
        void set_BackColor(
                        [System.Runtime.InteropServices.InAttribute()] 
                        [System.Runtime.InteropServices.OutAttribute()] 
                        [System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")] 
                        ref uint p0);
        
        /// <summary>
        /// Foreground colour in the same OLE_COLOR uint layout as BackColor.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(1745027084)]
        [return: System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")]
        uint get_ForeColor();
        
        /// <summary>
        /// Ref uint setter for the foreground colour, declared after its getter, unlike the
        /// setter-first bool pairs.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(1745027084)]
        void set_ForeColor(
                        [System.Runtime.InteropServices.InAttribute()] 
                        [System.Runtime.InteropServices.OutAttribute()] 
                        [System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")] 
                        ref uint p0);
        
        /// <summary>
        /// stdole.StdFont marshaled as a COM interface, so the getter returns a wrapper around the
        /// native font object rather than a managed Font.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027083)]
        stdole.StdFont Font {
            // Because the result is a live COM interface, changes made through the returned
            // StdFont act on the native font object.
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1745027083)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
            // Assigning passes the interface pointer In-only; the caller keeps its own reference.
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1745027083)]
            [param: System.Runtime.InteropServices.InAttribute()]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            set;
        }
        
        /// <summary>
        /// Takes the row index by value as a short, unlike AdicionaItens' ref short.
        /// ListRemoveSelecionados further down removes rows without any index.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809408)]
        void ListRemove(
                        [System.Runtime.InteropServices.InAttribute()] 
                        short iIndex);
        
        /// <summary>
        /// Parameterless. EnabledAtualizaStatus is a separate member, and this interface does not
        /// tie the two together.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809409)]
        void AtualizaStatus();
        
        /// <summary>
        /// Parameterless call with the DispId after AtualizaStatus; it takes no column identifier,
        /// so it applies to whatever columns the native object holds.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809410)]
        void AtualizaColunas();
        
        /// <summary>
        /// sElementos is an In/Out ref array and iIndice an optional ref short that defaults to 0.
        /// Both are ref, so the callee can write back into either. Note that iIndice's short type
        /// caps it at 32767 even though ListCount is an int.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809411)]
        void AdicionaItens(
                        [System.Runtime.InteropServices.InAttribute()] 
                        [System.Runtime.InteropServices.OutAttribute()] 
                        ref System.Array sElementos, 
                        [System.Runtime.InteropServices.InAttribute()] 
                        [System.Runtime.InteropServices.OutAttribute()] 
                        [System.Runtime.InteropServices.OptionalAttribute()] 
                        [System.Runtime.InteropServices.DefaultParameterValueAttribute(((short)(0)))] 
                        ref short iIndice);
        
        /// <summary>
        /// Returns a bool and takes an int row index, not the short that AdicionaItens and
        /// ListRemove use. The In/Out array lets the callee return changed elements.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809412)]
        bool AlteraItens(
                        [System.Runtime.InteropServices.InAttribute()] 
                        int iIndex, 
                        [System.Runtime.InteropServices.InAttribute()] 
                        [System.Runtime.InteropServices.OutAttribute()] 
                        ref System.Array sElementos);
        
        /// <summary>
        /// Every descriptive argument is an optional VARIANT. In C#, an omitted one is passed as
        /// Type.Missing, which the marshaler sends as a missing-parameter VARIANT. iInd instead
        /// defaults to short -1 boxed in a VARIANT. bVisivel and bPodeOrdenar are optional ref
        /// bools defaulting to true, so the callee can write back into them.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809413)]
        void ColunaAdiciona(
                        [System.Runtime.InteropServices.InAttribute()] 
                        [System.Runtime.InteropServices.OptionalAttribute()] 
                        [System.Runtime.InteropServices.DefaultParameterValueAttribute(((short)(-1)))] 
                        [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] 
                        object iInd, 
                        [System.Runtime.InteropServices.InAttribute()] 
                        [System.Runtime.InteropServices.OptionalAttribute()] 
                        [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] 
                        object sKey, 
                        [System.Runtime.InteropServices.InAttribute()] 
                        [System.Runtime.InteropServices.OptionalAttribute()] 
                        [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] 
                        object sText, 
                        [System.Runtime.InteropServices.InAttribute()] 
                        [System.Runtime.InteropServices.OptionalAttribute()] 
                        [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] 
                        object iWidth, 
                        [System.Runtime.InteropServices.InAttribute()] 
                        [System.Runtime.InteropServices.OptionalAttribute()] 
                        [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] 
                        object iAlign, 
                        [System.Runtime.InteropServices.InAttribute()] 
                        [System.Runtime.InteropServices.OptionalAttribute()] 
                        [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] 
                        object sTAG, 
                        [System.Runtime.InteropServices.InAttribute()] 
                        [System.Runtime.InteropServices.OutAttribute()] 
                        [System.Runtime.InteropServices.OptionalAttribute()] 
                        [System.Runtime.InteropServices.DefaultParameterValueAttribute(true)] 
                        ref bool bVisivel, 
                        [System.Runtime.InteropServices.InAttribute()] 
                        [System.Runtime.InteropServices.OutAttribute()] 
                        [System.Runtime.InteropServices.OptionalAttribute()] 
                        [System.Runtime.InteropServices.DefaultParameterValueAttribute(true)] 
                        ref bool bPodeOrdenar);
        
        /// <summary>
        /// iInd is required here, unlike in ColunaAdiciona. bVisivel is passed by value and only
        /// bPodeOrdenar is ref, so bPodeOrdenar is the only flag the callee can return changed.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809414)]
        void ColunaAltera(
                        [System.Runtime.InteropServices.InAttribute()] 
                        [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] 
                        object iInd, 
                        [System.Runtime.InteropServices.InAttribute()] 
                        [System.Runtime.InteropServices.OptionalAttribute()] 
                        [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] 
                        object sKey, 
                        [System.Runtime.InteropServices.InAttribute()] 
                        [System.Runtime.InteropServices.OptionalAttribute()] 
                        [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] 
                        object sText, 
                        [System.Runtime.InteropServices.InAttribute()] 
                        [System.Runtime.InteropServices.OptionalAttribute()] 
                        [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] 
                        object iWidth, 
                        [System.Runtime.InteropServices.InAttribute()] 
                        [System.Runtime.InteropServices.OptionalAttribute()] 
                        [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] 
                        object iAlign, 
                        [System.Runtime.InteropServices.InAttribute()] 
                        [System.Runtime.InteropServices.OptionalAttribute()] 
                        [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] 
                        object sTAG, 
                        [System.Runtime.InteropServices.InAttribute()] 
                        [System.Runtime.InteropServices.OptionalAttribute()] 
                        [System.Runtime.InteropServices.DefaultParameterValueAttribute(true)] 
                        bool bVisivel, 
                        [System.Runtime.InteropServices.InAttribute()] 
                        [System.Runtime.InteropServices.OutAttribute()] 
                        [System.Runtime.InteropServices.OptionalAttribute()] 
                        [System.Runtime.InteropServices.DefaultParameterValueAttribute(true)] 
                        ref bool bPodeOrdenar);
        
        /// <summary>
        /// Every descriptive parameter after iInd is In/Out ref, so the caller passes variables and
        /// sees whatever the callee writes into them once the call returns. sKey, sText, iWidth,
        /// iAlign and sTAG come back as boxed VARIANT contents and must be cast. bVisivel is
        /// optional with no default value given.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809415)]
        void ColunaInfo(
                        [System.Runtime.InteropServices.InAttribute()] 
                        [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] 
                        object iInd, 
                        [System.Runtime.InteropServices.InAttribute()] 
                        [System.Runtime.InteropServices.OutAttribute()] 
                        [System.Runtime.InteropServices.OptionalAttribute()] 
                        [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] 
                        ref object sKey, 
                        [System.Runtime.InteropServices.InAttribute()] 
                        [System.Runtime.InteropServices.OutAttribute()] 
                        [System.Runtime.InteropServices.OptionalAttribute()] 
                        [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] 
                        ref object sText, 
                        [System.Runtime.InteropServices.InAttribute()] 
                        [System.Runtime.InteropServices.OutAttribute()] 
                        [System.Runtime.InteropServices.OptionalAttribute()] 
                        [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] 
                        ref object iWidth, 
                        [System.Runtime.InteropServices.InAttribute()] 
                        [System.Runtime.InteropServices.OutAttribute()] 
                        [System.Runtime.InteropServices.OptionalAttribute()] 
                        [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] 
                        ref object iAlign, 
                        [System.Runtime.InteropServices.InAttribute()] 
                        [System.Runtime.InteropServices.OutAttribute()] 
                        [System.Runtime.InteropServices.OptionalAttribute()] 
                        [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] 
                        ref object sTAG, 
                        [System.Runtime.InteropServices.InAttribute()] 
                        [System.Runtime.InteropServices.OutAttribute()] 
                        [System.Runtime.InteropServices.OptionalAttribute()] 
                        ref bool bVisivel, 
                        [System.Runtime.InteropServices.InAttribute()] 
                        [System.Runtime.InteropServices.OutAttribute()] 
                        [System.Runtime.InteropServices.OptionalAttribute()] 
                        [System.Runtime.InteropServices.DefaultParameterValueAttribute(true)] 
                        ref bool bPodeOrdenar);
        
        /// <summary>
        /// iIndex is a short. bAscendente is an optional ref VARIANT, so C# may omit it (sent as
        /// missing), or pass a boxed bool that the callee can overwrite.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809416)]
        void OrdenarColuna(
                        [System.Runtime.InteropServices.InAttribute()] 
                        short iIndex, 
                        [System.Runtime.InteropServices.InAttribute()] 
                        [System.Runtime.InteropServices.OutAttribute()] 
                        [System.Runtime.InteropServices.OptionalAttribute()] 
                        [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] 
                        ref object bAscendente);
        
        /// <summary>
        /// Takes only a short column index, with no direction argument, unlike OrdenarColuna.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809417)]
        void ColunaOrdena(
                        [System.Runtime.InteropServices.InAttribute()] 
                        short iIndex);
        
        /// <summary>
        /// The column is a VARIANT, so it may be given as a number or as a key string. The
        /// interface does not say which kinds the native side accepts.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809418)]
        void ColunaRemove(
                        [System.Runtime.InteropServices.InAttribute()] 
                        [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] 
                        object iInd);
        
        /// <summary>
        /// bBotaoEnabled is an optional ref bool with no default value. Passing a variable lets the
        /// callee read it and write it back.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809419)]
        void ListClear(
                        [System.Runtime.InteropServices.InAttribute()] 
                        [System.Runtime.InteropServices.OutAttribute()] 
                        [System.Runtime.InteropServices.OptionalAttribute()] 
                        ref bool bBotaoEnabled);
        
        /// <summary>
        /// Parameterless. Whether it acts depends on native state, for example PodeCopiar; the
        /// interface checks nothing.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809433)]
        void CopiarComotexto();
        
        /// <summary>
        /// Parameterless sibling of CopiarComotexto with the next DispId. MenuCopiarPlanilha
        /// further down takes a bool as well.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809434)]
        void CopiarComoPlanilha();
        
        /// <summary>
        /// Ref bool setter declared before its getter, like the other Botao* flags.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(1745027082)]
        void set_BotaoImprimirVisivel(
                        [System.Runtime.InteropServices.InAttribute()] 
                        [System.Runtime.InteropServices.OutAttribute()] 
                        ref bool p0);
        
        /// <summary>
        /// Getter paired with set_BotaoImprimirVisivel.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(1745027082)]
        bool get_BotaoImprimirVisivel();
        
        /// <summary>
        /// Ref bool setter for the enabled state, separate from the visible flag above.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(1745027081)]
        void set_BotaoImprimirEnabled(
                        [System.Runtime.InteropServices.InAttribute()] 
                        [System.Runtime.InteropServices.OutAttribute()] 
                        ref bool p0);
        
        /// <summary>
        /// Getter paired with set_BotaoImprimirEnabled.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(1745027081)]
        bool get_BotaoImprimirEnabled();
        
        /// <summary>
        /// Ref int setter. An int permits limits beyond the short range, but the value is still
        /// passed through a caller variable.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(1745027080)]
        void set_NumeroMaximoLinhas(
                        [System.Runtime.InteropServices.InAttribute()] 
                        [System.Runtime.InteropServices.OutAttribute()] 
                        ref int p0);
        
        /// <summary>
        /// Returns the int value as the native side reports it.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(1745027080)]
        int get_NumeroMaximoLinhas();
        
        /// <summary>
        /// Passes an IDispatch object by ref, so the callee may keep it and may also replace the
        /// caller's reference.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809450)]
        void SetaClasseGeral(
                        [System.Runtime.InteropServices.InAttribute()] 
                        [System.Runtime.InteropServices.OutAttribute()] 
                        [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)] 
                        ref object Geral);
        
        /// <summary>
        /// Parameterless. Any link to other calls in a sequence is kept on the native side, not by
        /// this interface.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809451)]
        void SetaFimDeConsulta();
        
        /// <summary>
        /// Ref BSTR setter, declared setter-first.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(1745027079)]
        void set_CabecalhoImpressao(
                        [System.Runtime.InteropServices.InAttribute()] 
                        [System.Runtime.InteropServices.OutAttribute()] 
                        [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                        ref string p0);
        
        /// <summary>
        /// Returns the string from the native side as a managed string.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(1745027079)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string get_CabecalhoImpressao();
        
        /// <summary>
        /// Ref BSTR setter with the same round-trip behaviour as set_CabecalhoImpressao.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(1745027078)]
        void set_CabecalhoCriterio(
                        [System.Runtime.InteropServices.InAttribute()] 
                        [System.Runtime.InteropServices.OutAttribute()] 
                        [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                        ref string p0);
        
        /// <summary>
        /// Getter paired with set_CabecalhoCriterio.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(1745027078)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string get_CabecalhoCriterio();
        
        /// <summary>
        /// Ref short setter, so values are limited to -32768..32767; a larger int must be
        /// range-checked before it is cast.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(1745027077)]
        void set_CaracteresPorLinha(
                        [System.Runtime.InteropServices.InAttribute()] 
                        [System.Runtime.InteropServices.OutAttribute()] 
                        ref short p0);
        
        /// <summary>
        /// Returns the short value.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(1745027077)]
        short get_CaracteresPorLinha();
        
        /// <summary>
        /// A method, not one of the Botao* properties, despite sharing their prefix. It takes
        /// nothing and returns nothing.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809452)]
        void BotaoImprimir();
        
        /// <summary>
        /// Ref enumSaidaImpressao setter. The enum crosses as its underlying integer, so a value
        /// cast from an integer outside the declared members is not rejected on the managed side.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(1745027076)]
        void set_SaidaImpressao(
                        [System.Runtime.InteropServices.InAttribute()] 
                        [System.Runtime.InteropServices.OutAttribute()] 
                        ref EvraRia.enumSaidaImpressao p0);
        
        /// <summary>
        /// Returns the enumSaidaImpressao value reported by the native side.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(1745027076)]
        EvraRia.enumSaidaImpressao get_SaidaImpressao();
        
        /// <summary>
        /// Takes an int row index, so every row counted by ListCount can be passed, unlike the
        /// short-indexed methods.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809455)]
        void PosicionaListaNoItem(
                        [System.Runtime.InteropServices.InAttribute()] 
                        int iIndex);
        
        /// <summary>
        /// Parameterless companion to PosicionaListaNoItem that takes its target from the native
        /// selection rather than from an argument.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809456)]
        void PosicionaListaNoItemSelecionado();
        
        /// <summary>
        /// A normal bool property on this interface. Assigning it is a COM call and does not affect
        /// any managed wrapper control that might host the object.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027075)]
        bool Enabled {
            // Getter slot, before the setter.
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1745027075)]
            get;
            // Setter with an In-only value.
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1745027075)]
            [param: System.Runtime.InteropServices.InAttribute()]
            set;
        }
        
        /// <summary>
        /// Per-cell colour by int row and short column. Unlike ListItem, iColuna is required here,
        /// so it has no default of 1. The result is an OLE_COLOR uint.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(1745027074)]
        [return: System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")]
        uint get_ListItemForeColor(
                        [System.Runtime.InteropServices.InAttribute()] 
                        int iLinha, 
                        [System.Runtime.InteropServices.InAttribute()] 
                        short iColuna);
        
        /// <summary>
        /// Sets one cell's colour, with p2 In-only and last. Colouring a whole row is a single call
        /// through SetForeColorLinha below.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(1745027074)]
        void set_ListItemForeColor(
                        [System.Runtime.InteropServices.InAttribute()] 
                        int iLinha, 
                        [System.Runtime.InteropServices.InAttribute()] 
                        short iColuna, 
                        [System.Runtime.InteropServices.InAttribute()] 
                        [System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")] 
                        uint p2);
        
        /// <summary>
        /// Row-wide colour by int row and an OLE_COLOR vColor passed by value. One call replaces as
        /// many set_ListItemForeColor calls as there are columns.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809457)]
        void SetForeColorLinha(
                        [System.Runtime.InteropServices.InAttribute()] 
                        int iLinha, 
                        [System.Runtime.InteropServices.InAttribute()] 
                        [System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")] 
                        uint vColor);
        
        /// <summary>
        /// Per-cell bold flag with the same required int row and short column as ListItemForeColor.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(1745027073)]
        bool get_ListItemBold(
                        [System.Runtime.InteropServices.InAttribute()] 
                        int iLinha, 
                        [System.Runtime.InteropServices.InAttribute()] 
                        short iColuna);
        
        /// <summary>
        /// Sets one cell's bold flag, with the value In-only and last.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(1745027073)]
        void set_ListItemBold(
                        [System.Runtime.InteropServices.InAttribute()] 
                        int iLinha, 
                        [System.Runtime.InteropServices.InAttribute()] 
                        short iColuna, 
                        [System.Runtime.InteropServices.InAttribute()] 
                        bool p2);
        
        /// <summary>
        /// Row-wide bold flag by int row, the counterpart of SetForeColorLinha for the bold state.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809458)]
        void SetBoldLinha(
                        [System.Runtime.InteropServices.InAttribute()] 
                        int iLinha, 
                        [System.Runtime.InteropServices.InAttribute()] 
                        bool bValor);
        
        /// <summary>
        /// Typed with enumBotoesMovimentoItens, a type declared elsewhere in this namespace. The
        /// property syntax works because the setter takes its value by value.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027072)]
        EvraRia.enumBotoesMovimentoItens BotoesMovimentoItens {
            // Getter slot for the enum value.
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1745027072)]
            get;
            // Setter with an In-only enum value.
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1745027072)]
            [param: System.Runtime.InteropServices.InAttribute()]
            set;
        }
        
        /// <summary>
        /// Parameterless; it takes no state and returns none.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809461)]
        void EscondeJanelaProcuraLista();
        
        /// <summary>
        /// Sets a cell's icon by int row, short column and a VARIANT key. The key may be a number
        /// or a string, depending on what the native side accepts. PegaIcone reads this back.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809462)]
        void SetaIcone(
                        [System.Runtime.InteropServices.InAttribute()] 
                        int iLinha, 
                        [System.Runtime.InteropServices.InAttribute()] 
                        short iColuna, 
                        [System.Runtime.InteropServices.InAttribute()] 
                        [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] 
                        object vKey);
        
        /// <summary>
        /// Same cell addressing as SetaIcone, but the icon is an enumIconesPreDefinidosPRList value
        /// instead of a free VARIANT key. PegaIcone's bPreDefinido flag reports which of the two
        /// kinds a cell holds.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809463)]
        void SetaIconePreDefinido(
                        [System.Runtime.InteropServices.InAttribute()] 
                        int iLinha, 
                        [System.Runtime.InteropServices.InAttribute()] 
                        short iColuna, 
                        [System.Runtime.InteropServices.InAttribute()] 
                        EvraRia.enumIconesPreDefinidosPRList iIcone);
        
        /// <summary>
        /// Returns an int. The search value is a VARIANT and everything else is optional. iColuna
        /// defaults to 0 here, whereas the cell accessors default to 1. Both bool flags default to
        /// false, and iApartirItem to int 0. SelecionarItem2 below adds bConsideraAcentos and
        /// returns a VARIANT.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809464)]
        int SelecionarItem(
                        [System.Runtime.InteropServices.InAttribute()] 
                        [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] 
                        object vProcurarConteudo, 
                        [System.Runtime.InteropServices.InAttribute()] 
                        [System.Runtime.InteropServices.OptionalAttribute()] 
                        [System.Runtime.InteropServices.DefaultParameterValueAttribute(((short)(0)))] 
                        short iColuna, 
                        [System.Runtime.InteropServices.InAttribute()] 
                        [System.Runtime.InteropServices.OptionalAttribute()] 
                        [System.Runtime.InteropServices.DefaultParameterValueAttribute(false)] 
                        bool bDiferenciarMaiuscMinusc, 
                        [System.Runtime.InteropServices.InAttribute()] 
                        [System.Runtime.InteropServices.OptionalAttribute()] 
                        [System.Runtime.InteropServices.DefaultParameterValueAttribute(false)] 
                        bool bProcurarConteudoInteiro, 
                        [System.Runtime.InteropServices.InAttribute()] 
                        [System.Runtime.InteropServices.OptionalAttribute()] 
                        [System.Runtime.InteropServices.DefaultParameterValueAttribute(0)] 
                        int iApartirItem);
        
        /// <summary>
        /// Parameterless; it returns nothing, so its effect can only be seen through the native
        /// object.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809465)]
        void ListaItensMenuImmediate();
        
        /// <summary>
        /// Read-only IDispatch property. Each read returns a runtime-callable wrapper for the
        /// native object, which the caller uses late-bound.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027194)]
        object pMenuLista {
            // The getter converts the returned IDispatch pointer into a managed object reference.
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1745027194)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)]
            get;
        }
        
        /// <summary>
        /// Returns a BSTR keyed by an int column index, the int indexing shared with ColunaVisivel.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(1745027197)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string get_ColunaHistorico(
                        [System.Runtime.InteropServices.InAttribute()] 
                        int iIndex);
        
        /// <summary>
        /// Sets the per-column string, with p1 In-only and last.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(1745027197)]
        void set_ColunaHistorico(
                        [System.Runtime.InteropServices.InAttribute()] 
                        int iIndex, 
                        [System.Runtime.InteropServices.InAttribute()] 
                        [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                        string p1);
        
        /// <summary>
        /// The handle comes back as an object holding a VARIANT, not as IntPtr. The caller must
        /// check the boxed type before converting it to a handle.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027201)]
        object hWnd {
            // UnmanagedType.Struct on the return means a VARIANT is unpacked into whatever boxed
            // type it holds.
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1745027201)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
            get;
        }
        
        /// <summary>
        /// Returns a short.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(1745027200)]
        short get_MousePointer();
        
        /// <summary>
        /// Ref short setter, declared after its getter; the caller passes a variable.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(1745027200)]
        void set_MousePointer(
                        [System.Runtime.InteropServices.InAttribute()] 
                        [System.Runtime.InteropServices.OutAttribute()] 
                        ref short p0);
        
        /// <summary>
        /// Fourth string-keyed bool pair. Unlike ItemMenuEnabled and ItemMenuVisible, it is
        /// browsable.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(1745027204)]
        bool get_ItemMenuChecked(
                        [System.Runtime.InteropServices.InAttribute()] 
                        [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                        string sToolName);
        
        /// <summary>
        /// Sets the checked flag for one menu item name, with the value last.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(1745027204)]
        void set_ItemMenuChecked(
                        [System.Runtime.InteropServices.InAttribute()] 
                        [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                        string sToolName, 
                        [System.Runtime.InteropServices.InAttribute()] 
                        bool p1);
        
        /// <summary>
        /// Takes float x and Y and returns an int. The coordinate units and the value returned when
        /// nothing is hit are decided by the native side.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809515)]
        int HitTest(
                        [System.Runtime.InteropServices.InAttribute()] 
                        float x, 
                        [System.Runtime.InteropServices.InAttribute()] 
                        float Y);
        
        /// <summary>
        /// Returns a bool and hands back an IDispatch object through oObjImpressao by ref.
        /// bSomenteSelecionados defaults to false, so omitting it passes false.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809553)]
        bool ObterImpressao(
                        [System.Runtime.InteropServices.InAttribute()] 
                        [System.Runtime.InteropServices.OutAttribute()] 
                        [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)] 
                        ref object oObjImpressao, 
                        [System.Runtime.InteropServices.InAttribute()] 
                        [System.Runtime.InteropServices.OptionalAttribute()] 
                        [System.Runtime.InteropServices.DefaultParameterValueAttribute(false)] 
                        bool bSomenteSelecionados);
        
        /// <summary>
        /// Returns an int. sTexto is a BSTR rather than a VARIANT, iColuna defaults to short 0, and
        /// both bool flags default to false.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809600)]
        int SelecionarAgrupando(
                        [System.Runtime.InteropServices.InAttribute()] 
                        [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                        string sTexto, 
                        [System.Runtime.InteropServices.InAttribute()] 
                        [System.Runtime.InteropServices.OptionalAttribute()] 
                        [System.Runtime.InteropServices.DefaultParameterValueAttribute(((short)(0)))] 
                        short iColuna, 
                        [System.Runtime.InteropServices.InAttribute()] 
                        [System.Runtime.InteropServices.OptionalAttribute()] 
                        [System.Runtime.InteropServices.DefaultParameterValueAttribute(false)] 
                        bool bDifMaiuscMinusc, 
                        [System.Runtime.InteropServices.InAttribute()] 
                        [System.Runtime.InteropServices.OptionalAttribute()] 
                        [System.Runtime.InteropServices.DefaultParameterValueAttribute(false)] 
                        bool bPalavraInteira);
        
        /// <summary>
        /// Index is a VARIANT, so a key can be a string or a number; the method returns nothing.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809614)]
        void SelecionarByKey(
                        [System.Runtime.InteropServices.InAttribute()] 
                        [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] 
                        object Index);
        
        /// <summary>
        /// Read-only cell accessor with no set_Item. Index is a VARIANT, which allows a key as well
        /// as a number, and iColuna defaults to 1 like get_ListItem.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(1745027337)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string get_Item(
                        [System.Runtime.InteropServices.InAttribute()] 
                        [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] 
                        object Index, 
                        [System.Runtime.InteropServices.InAttribute()] 
                        [System.Runtime.InteropServices.OptionalAttribute()] 
                        [System.Runtime.InteropServices.DefaultParameterValueAttribute(((short)(1)))] 
                        short iColuna);
        
        /// <summary>
        /// Parameterless removal. Because it takes no index, it is not bounded by ListRemove's
        /// short range.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809615)]
        void ListRemoveSelecionados();
        
        /// <summary>
        /// Adds aChaves, an optional ref VARIANT, next to the element array. iIndice is a by-value
        /// short defaulting to 0 here, unlike AdicionaItens' ref short, so it is never written
        /// back.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809616)]
        void AdicionaItens2(
                        [System.Runtime.InteropServices.InAttribute()] 
                        [System.Runtime.InteropServices.OutAttribute()] 
                        ref System.Array aElementos, 
                        [System.Runtime.InteropServices.InAttribute()] 
                        [System.Runtime.InteropServices.OutAttribute()] 
                        [System.Runtime.InteropServices.OptionalAttribute()] 
                        [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] 
                        ref object aChaves, 
                        [System.Runtime.InteropServices.InAttribute()] 
                        [System.Runtime.InteropServices.OptionalAttribute()] 
                        [System.Runtime.InteropServices.DefaultParameterValueAttribute(((short)(0)))] 
                        short iIndice);
        
        /// <summary>
        /// Looks up by BSTR name and returns a short. The result fits the short column parameters
        /// of OrdenarColuna and ColunaOrdena directly.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(1745027336)]
        short get_GetColumnIndex(
                        [System.Runtime.InteropServices.InAttribute()] 
                        [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                        string sColuna);
        
        /// <summary>
        /// Same record-array marshaling as SetaMenuPersonalizado, but the element type is
        /// PrItemMenuListaEx. Passing an array of PrItemMenuLista here fails the SafeArray record
        /// type check.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809626)]
        void SetaMenuPersonalizadoEx(
                        [System.Runtime.InteropServices.InAttribute()] 
                        [System.Runtime.InteropServices.OutAttribute()] 
                        [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.SafeArray, SafeArraySubType=System.Runtime.InteropServices.VarEnum.VT_RECORD, SafeArrayUserDefinedSubType=typeof(EvraRia.PrItemMenuListaEx))] 
                        ref System.Array vMenu);
        
        /// <summary>
        /// Parameterless; the call carries no column list, so it works on whatever columns the
        /// native object holds.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809669)]
        void AjustaTamanhoColunas();
        
        /// <summary>
        /// Plain read-write bool property with VARIANT_BOOL marshaling.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027405)]
        bool ShowInfoMouse {
            // Getter slot for ShowInfoMouse.
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1745027405)]
            get;
            // Setter with an In-only value.
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1745027405)]
            [param: System.Runtime.InteropServices.InAttribute()]
            set;
        }
        
        /// <summary>
        /// Same leading parameters as SelecionarAgrupando plus bConsideraAcentos, defaulting to
        /// false. Being a separate member, it has its own DispId and vtable slot rather than
        /// overloading the first.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809726)]
        int SelecionarAgrupando2(
                        [System.Runtime.InteropServices.InAttribute()] 
                        [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                        string sTexto, 
                        [System.Runtime.InteropServices.InAttribute()] 
                        [System.Runtime.InteropServices.OptionalAttribute()] 
                        [System.Runtime.InteropServices.DefaultParameterValueAttribute(((short)(0)))] 
                        short iColuna, 
                        [System.Runtime.InteropServices.InAttribute()] 
                        [System.Runtime.InteropServices.OptionalAttribute()] 
                        [System.Runtime.InteropServices.DefaultParameterValueAttribute(false)] 
                        bool bDifMaiuscMinusc, 
                        [System.Runtime.InteropServices.InAttribute()] 
                        [System.Runtime.InteropServices.OptionalAttribute()] 
                        [System.Runtime.InteropServices.DefaultParameterValueAttribute(false)] 
                        bool bPalavraInteira, 
                        [System.Runtime.InteropServices.InAttribute()] 
                        [System.Runtime.InteropServices.OptionalAttribute()] 
                        [System.Runtime.InteropServices.DefaultParameterValueAttribute(false)] 
                        bool bConsideraAcentos);
        
        /// <summary>
        /// Like SelecionarItem but returns a VARIANT instead of an int and adds bConsideraAcentos
        /// (default false) before iApartirItem. The caller must cast the boxed result and may get
        /// null if the native side returns VT_EMPTY.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809727)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
        object SelecionarItem2(
                        [System.Runtime.InteropServices.InAttribute()] 
                        [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] 
                        object vProcurarConteudo, 
                        [System.Runtime.InteropServices.InAttribute()] 
                        [System.Runtime.InteropServices.OptionalAttribute()] 
                        [System.Runtime.InteropServices.DefaultParameterValueAttribute(((short)(0)))] 
                        short iColuna, 
                        [System.Runtime.InteropServices.InAttribute()] 
                        [System.Runtime.InteropServices.OptionalAttribute()] 
                        [System.Runtime.InteropServices.DefaultParameterValueAttribute(false)] 
                        bool bDiferenciarMaiuscMinusc, 
                        [System.Runtime.InteropServices.InAttribute()] 
                        [System.Runtime.InteropServices.OptionalAttribute()] 
                        [System.Runtime.InteropServices.DefaultParameterValueAttribute(false)] 
                        bool bProcurarConteudoInteiro, 
                        [System.Runtime.InteropServices.InAttribute()] 
                        [System.Runtime.InteropServices.OptionalAttribute()] 
                        [System.Runtime.InteropServices.DefaultParameterValueAttribute(false)] 
                        bool bConsideraAcentos, 
                        [System.Runtime.InteropServices.InAttribute()] 
                        [System.Runtime.InteropServices.OptionalAttribute()] 
                        [System.Runtime.InteropServices.DefaultParameterValueAttribute(0)] 
                        int iApartirItem);
        
        /// <summary>
        /// Plain read-write bool property; several Barra* members follow it.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027468)]
        bool BarraCriteriosAtiva {
            // Getter slot.
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1745027468)]
            get;
            // Setter with an In-only value.
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1745027468)]
            [param: System.Runtime.InteropServices.InAttribute()]
            set;
        }
        
        /// <summary>
        /// Separate bool property with its own DispId; this interface does not link it to
        /// BarraCriteriosAtiva.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027467)]
        bool BarraCriteriosAutoOcultar {
            // Getter slot.
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1745027467)]
            get;
            // Setter with an In-only value.
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1745027467)]
            [param: System.Runtime.InteropServices.InAttribute()]
            set;
        }
        
        /// <summary>
        /// A float property. Its units are not stated here, so values should be taken from what the
        /// native side reports.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027466)]
        float BarraCriteriosAltura {
            // Returns the float value.
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1745027466)]
            get;
            // Assigns a float by value.
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1745027466)]
            [param: System.Runtime.InteropServices.InAttribute()]
            set;
        }
        
        /// <summary>
        /// A string property whose accessors carry SpecialName and the nonbrowsable TypeLibFunc
        /// flag themselves, so it stays usable with C# property syntax while hidden in browsers.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027465)]
        string BarraCriteriosInfoMsg {
            // The returned BSTR is converted to a managed string.
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.CompilerServices.SpecialNameAttribute()]
            [System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(1024)))]
            [System.Runtime.InteropServices.DispIdAttribute(1745027465)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
            // The new text goes In-only as a BSTR.
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.CompilerServices.SpecialNameAttribute()]
            [System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(1024)))]
            [System.Runtime.InteropServices.DispIdAttribute(1745027465)]
            [param: System.Runtime.InteropServices.InAttribute()]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            set;
        }
        
        /// <summary>
        /// Plain read-write bool property.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027464)]
        bool AncorarAoForm {
            // Getter slot.
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1745027464)]
            get;
            // Setter with an In-only value.
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1745027464)]
            [param: System.Runtime.InteropServices.InAttribute()]
            set;
        }
        
        /// <summary>
        /// Reads back what SetaIcone or SetaIconePreDefinido set. vKey and bPreDefinido are In/Out
        /// refs, so the caller passes variables and reads the key and the kind flag from them after
        /// the call.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809796)]
        void PegaIcone(
                        [System.Runtime.InteropServices.InAttribute()] 
                        int iLinha, 
                        [System.Runtime.InteropServices.InAttribute()] 
                        short iColuna, 
                        [System.Runtime.InteropServices.InAttribute()] 
                        [System.Runtime.InteropServices.OutAttribute()] 
                        [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] 
                        ref object vKey, 
                        [System.Runtime.InteropServices.InAttribute()] 
                        [System.Runtime.InteropServices.OutAttribute()] 
                        ref bool bPreDefinido);
        
        /// <summary>
        /// Parameterless; the interface gives no way to learn its outcome other than an exception.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809865)]
        void ExecutaBotaoLocalizar();
        
        /// <summary>
        /// Parameterless companion to the Barra* properties; BarraCriteriosAtiva remains a separate
        /// member.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809866)]
        void EscondeBarraCriterios();
        
        /// <summary>
        /// oItens is a by-value VARIANT, unlike the ref arrays of the other SetaMenuPersonalizado
        /// variants. The native side cannot replace the caller's reference, and any array type is
        /// accepted at the marshaling level.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809877)]
        void SetaMenuPersonalizadoEx2(
                        [System.Runtime.InteropServices.InAttribute()] 
                        [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] 
                        object oItens);
        
        /// <summary>
        /// oControle is an IDispatch passed by ref, so the callee may swap the caller's reference.
        /// bEscondeListView is a by-value bool.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809940)]
        void SubstituiListView(
                        [System.Runtime.InteropServices.InAttribute()] 
                        [System.Runtime.InteropServices.OutAttribute()] 
                        [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)] 
                        ref object oControle, 
                        [System.Runtime.InteropServices.InAttribute()] 
                        bool bEscondeListView);
        
        /// <summary>
        /// Plain read-write bool property.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027678)]
        bool BarraCriteriosSemLocalizar {
            // Getter slot.
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1745027678)]
            get;
            // Setter with an In-only value.
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1745027678)]
            [param: System.Runtime.InteropServices.InAttribute()]
            set;
        }
        
        /// <summary>
        /// Plain read-write bool property.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027677)]
        bool BotoesLaterais {
            // Getter slot.
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1745027677)]
            get;
            // Setter with an In-only value.
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1745027677)]
            [param: System.Runtime.InteropServices.InAttribute()]
            set;
        }
        
        /// <summary>
        /// Returns a CItemMenuLista interface for a menu item name, marshaled as a COM interface.
        /// The result is a live wrapper, so changes made through it act on the native item.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(1745027688)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
        EvraRia.CItemMenuLista get_pItemMenu(
                        [System.Runtime.InteropServices.InAttribute()] 
                        [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                        string sToolName);
        
        /// <summary>
        /// Typed with PrCtrlBorderStyle, declared outside this file, and passed with that type's
        /// default marshaling.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027687)]
        PrCtrlBorderStyle BarraCriteriosBorderStyle {
            // Getter slot.
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1745027687)]
            get;
            // Setter with an In-only value.
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1745027687)]
            [param: System.Runtime.InteropServices.InAttribute()]
            set;
        }
        
        /// <summary>
        /// Plain read-write bool property.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027697)]
        bool ColumnHeadersVisible {
            // Getter slot.
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1745027697)]
            get;
            // Setter with an In-only value.
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1745027697)]
            [param: System.Runtime.InteropServices.InAttribute()]
            set;
        }
        
        /// <summary>
        /// Plain read-write bool property.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027706)]
        bool BotoesFecharAjuda {
            // Getter slot.
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1745027706)]
            get;
            // Setter with an In-only value.
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1745027706)]
            [param: System.Runtime.InteropServices.InAttribute()]
            set;
        }
        
        /// <summary>
        /// Takes a BSTR title In-only and returns nothing.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610810052)]
        void AlteraTituloBotaoFechar(
                        [System.Runtime.InteropServices.InAttribute()] 
                        [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                        string sTitulo);
        
        /// <summary>
        /// Getter declared before its setter; returns an IDispatch wrapped as an object.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(1745027789)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)]
        object get_BarraCriteriosSSTab();
        
        /// <summary>
        /// Ref IDispatch setter, so the callee may replace the object in the caller's variable.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(1745027789)]
        void set_BarraCriteriosSSTab(
                        [System.Runtime.InteropServices.InAttribute()] 
                        [System.Runtime.InteropServices.OutAttribute()] 
                        [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)] 
                        ref object p0);
        
        /// <summary>
        /// Parameterless; it takes no tab argument.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610810098)]
        void HabilitaFmTabs();
        
        /// <summary>
        /// Returns a bool. Read it after a sort call such as OrdenarColuna or ColunaOrdena to learn
        /// the direction now in effect.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610810174)]
        bool OrdenacaoAtualCrescente();
        
        /// <summary>
        /// Extends AdicionaItens2 with aIcones, another optional ref VARIANT. iIndice stays a
        /// by-value short defaulting to 0. aChaves and aIcones can both come back changed.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610810191)]
        void AdicionaItens3(
                        [System.Runtime.InteropServices.InAttribute()] 
                        [System.Runtime.InteropServices.OutAttribute()] 
                        ref System.Array aElementos, 
                        [System.Runtime.InteropServices.InAttribute()] 
                        [System.Runtime.InteropServices.OutAttribute()] 
                        [System.Runtime.InteropServices.OptionalAttribute()] 
                        [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] 
                        ref object aChaves, 
                        [System.Runtime.InteropServices.InAttribute()] 
                        [System.Runtime.InteropServices.OutAttribute()] 
                        [System.Runtime.InteropServices.OptionalAttribute()] 
                        [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] 
                        ref object aIcones, 
                        [System.Runtime.InteropServices.InAttribute()] 
                        [System.Runtime.InteropServices.OptionalAttribute()] 
                        [System.Runtime.InteropServices.DefaultParameterValueAttribute(((short)(0)))] 
                        short iIndice);
        
        /// <summary>
        /// bAcionaExcel is an optional ref bool defaulting to false; the callee may write back to
        /// it.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610810229)]
        void MenuCopiarPlanilha(
                        [System.Runtime.InteropServices.InAttribute()] 
                        [System.Runtime.InteropServices.OutAttribute()] 
                        [System.Runtime.InteropServices.OptionalAttribute()] 
                        [System.Runtime.InteropServices.DefaultParameterValueAttribute(false)] 
                        ref bool bAcionaExcel);
        
        /// <summary>
        /// Parameterless. As with any call here, using the object afterwards is bounded only by
        /// what the native side allows.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610810312)]
        void Finaliza();
        
        /// <summary>
        /// Finds a row by BSTR value, in column 1 by default, and returns a short. Rows past 32767
        /// cannot be reported through this return value even though ListCount can exceed it.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(1745028049)]
        short get_GetRowIndex(
                        [System.Runtime.InteropServices.InAttribute()] 
                        [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                        string sValor, 
                        [System.Runtime.InteropServices.InAttribute()] 
                        [System.Runtime.InteropServices.OptionalAttribute()] 
                        [System.Runtime.InteropServices.DefaultParameterValueAttribute(((short)(1)))] 
                        short iColuna);
        
        /// <summary>
        /// Getter declared before its ref setter.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(1745028058)]
        bool get_ForcarBotoesItensMenu();
        
        /// <summary>
        /// Ref bool setter; the caller passes a variable that may be rewritten.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(1745028058)]
        void set_ForcarBotoesItensMenu(
                        [System.Runtime.InteropServices.InAttribute()] 
                        [System.Runtime.InteropServices.OutAttribute()] 
                        ref bool p0);
        
        /// <summary>
        /// Parameterless; it takes no size, so it works from the native object's current layout.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610810421)]
        void AtualizaResize();
        
        /// <summary>
        /// Plain read-write bool property.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745028150)]
        bool TotalizacaoAtiva {
            // Getter slot.
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1745028150)]
            get;
            // Setter with an In-only value.
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1745028150)]
            [param: System.Runtime.InteropServices.InAttribute()]
            set;
        }
        
        /// <summary>
        /// Last member, so it occupies the final vtable slot. Any new member belongs after it, and
        /// only if the native interface has the same slot.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745028151)]
        bool Dialogo {
            // Getter slot.
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1745028151)]
            get;
            // Setter with an In-only value.
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1745028151)]
            [param: System.Runtime.InteropServices.InAttribute()]
            set;
        }
    }
}
