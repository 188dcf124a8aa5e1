/*
 * Declares the managed view of a native COM automation interface: each member has no managed body,
 * and calls go through the runtime-callable wrapper into the component behind it. Strings cross as
 * BSTRs. Objects cross mostly as IDispatch pointers or VARIANTs, and arrays as SAFEARRAYs. Most
 * arguments are passed by reference, so the native side can write back into the caller's
 * variables. Properties whose setter needs a by-reference argument are split into get_/set_ method
 * pairs. The interface keeps no state and imposes no call order; any sequencing the component
 * needs lives behind the COM boundary.
 */
#pragma warning disable 1591

namespace ObveTra
{

    /// <summary>
    /// ComImport marks this as a description of an existing COM interface rather than a managed
    /// type to implement. The Guid is the IID the runtime uses in QueryInterface when a COM object
    /// is cast to this type, so changing it makes that cast fail. No InterfaceTypeAttribute
    /// overrides the dual default, so early-bound calls go by vtable slot in declaration order.
    /// Reordering, inserting or removing any member, or an accessor within a property, shifts every
    /// later slot and calls the wrong native entry. The short passed to TypeLibTypeAttribute is
    /// carried through as type-library flags.
    /// </summary>
    [global::System.Runtime.InteropServices.ComImportAttribute()]
    [global::System.Runtime.InteropServices.GuidAttribute("08AFFC10-3272-4904-8FAA-AF9DA4C112BD")]
    [global::System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(16)))]
    public interface CSysCom___v9
    {
        
        /// <summary>
        /// Read/write bool property. The same dispatch id sits on the property and on both
        /// accessors, so late-bound callers that look up the id and early-bound callers that use
        /// the two vtable slots reach the same native property.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1073938617)]
        bool BaixarVersao
        {
            // A bool return on a COM interface marshals by default as a VARIANT_BOOL. The wrapper
            // converts it to a managed bool, and a failing HRESULT surfaces as an exception
            // instead of a value.
            [global::System.Runtime.InteropServices.DispIdAttribute(1073938617)]
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            // The value is marked In only, so it travels to the native side and nothing is copied
            // back. This contrasts with the ref-based setters further down.
            [global::System.Runtime.InteropServices.DispIdAttribute(1073938617)]
            [param: global::System.Runtime.InteropServices.InAttribute()]
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }
        
        /// <summary>
        /// Same shape as the property above: a by-value bool whose getter occupies the slot before
        /// its setter.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1073938618)]
        bool SOE
        {
            // Getter slot; it must stay ahead of the setter to keep the vtable order intact.
            [global::System.Runtime.InteropServices.DispIdAttribute(1073938618)]
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [global::System.Runtime.InteropServices.DispIdAttribute(1073938618)]
            [param: global::System.Runtime.InteropServices.InAttribute()]
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }
        
        /// <summary>
        /// Read/write string property marshaled as a BSTR in both directions. A managed null goes
        /// across as a null BSTR rather than an empty one.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1073938619)]
        string MsgCancel
        {
            // For the returned BSTR, the marshaler copies the characters into a new managed string
            // and then frees the native BSTR, so the caller holds no native memory afterwards.
            [global::System.Runtime.InteropServices.DispIdAttribute(1073938619)]
            [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            // The setter's BSTR is built from the managed string for the duration of the call and
            // released by the marshaler afterwards. The native side gets the value, not a
            // reference to the caller's string.
            [global::System.Runtime.InteropServices.DispIdAttribute(1073938619)]
            [param: global::System.Runtime.InteropServices.InAttribute()]
            [param: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }
        
        /// <summary>
        /// Another read/write BSTR property, following the same marshaling as MsgCancel above.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1073938620)]
        string MsgTransmissao
        {
            [global::System.Runtime.InteropServices.DispIdAttribute(1073938620)]
            [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [global::System.Runtime.InteropServices.DispIdAttribute(1073938620)]
            [param: global::System.Runtime.InteropServices.InAttribute()]
            [param: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }
        
        /// <summary>
        /// Read/write BSTR property, laid out the same way as the two string properties before it.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1073938621)]
        string AppTitle
        {
            [global::System.Runtime.InteropServices.DispIdAttribute(1073938621)]
            [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [global::System.Runtime.InteropServices.DispIdAttribute(1073938621)]
            [param: global::System.Runtime.InteropServices.InAttribute()]
            [param: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }
        
        /// <summary>
        /// Read/write BSTR property. Its getter and setter again take consecutive vtable slots.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1073938622)]
        string WindowPadrao
        {
            [global::System.Runtime.InteropServices.DispIdAttribute(1073938622)]
            [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [global::System.Runtime.InteropServices.DispIdAttribute(1073938622)]
            [param: global::System.Runtime.InteropServices.InAttribute()]
            [param: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }
        
        /// <summary>
        /// Read/write bool property, marshaled as a VARIANT_BOOL like the other flags.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1073938623)]
        bool TransCancelada
        {
            [global::System.Runtime.InteropServices.DispIdAttribute(1073938623)]
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [global::System.Runtime.InteropServices.DispIdAttribute(1073938623)]
            [param: global::System.Runtime.InteropServices.InAttribute()]
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }
        
        /// <summary>
        /// Read/write property typed object but marshaled as an IDispatch pointer, so the native
        /// side can drive it only through late binding. A managed object assigned here reaches the
        /// native side through a COM-callable wrapper.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1073938624)]
        object MDIApp
        {
            // The returned IDispatch pointer is wrapped in a runtime-callable wrapper. Managed
            // code sees an opaque object and would use reflection or dynamic to call into it.
            [global::System.Runtime.InteropServices.DispIdAttribute(1073938624)]
            [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)]
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            // Assigning null sends a null IDispatch pointer. Assigning an object that cannot be
            // exposed through IDispatch makes the marshaler fail before the native call is made.
            [global::System.Runtime.InteropServices.DispIdAttribute(1073938624)]
            [param: global::System.Runtime.InteropServices.InAttribute()]
            [param: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)]
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }
        
        /// <summary>
        /// The getter is declared as a special-name method because its matching setter takes its
        /// argument by reference, which a C# property setter cannot. The short crosses as a 16-bit
        /// signed integer, so the range is -32768 to 32767.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027282)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialNameAttribute()]
        short get_TimeoutVELTADEX();

        /// <summary>
        /// The value goes in and comes back through the same variable. A caller writes short t =
        /// 30; set_TimeoutVELTADEX(ref t); and should expect t may hold a different number
        /// afterwards. The get_/set_ pair shares one dispatch id, so late-bound callers still see a
        /// single property.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027282)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialNameAttribute()]
        void set_TimeoutVELTADEX([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] ref short p0);

        
        /// <summary>
        /// Read-only BSTR property. With no setter it takes one vtable slot, not two.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027281)]
        string NumeroIP
        {
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027281)]
            [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Read/write bool property with a by-value setter, unlike the by-reference flag setters
        /// further down.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027280)]
        bool MostraTela
        {
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027280)]
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027280)]
            [param: global::System.Runtime.InteropServices.InAttribute()]
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }
        
        /// <summary>
        /// Takes its string by value and In only, so the caller's variable is never rewritten; the
        /// result comes solely from the returned BSTR. That return may be null if the native side
        /// hands back a null BSTR.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809555)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string EnviaString([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sTransacao);

        
        /// <summary>
        /// No arguments and no result. Any failure the component reports as an HRESULT becomes a
        /// managed exception, because the signature does not preserve the HRESULT.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809556)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Finaliza();

        
        /// <summary>
        /// Read-only bool; the caller can inspect it but has no member to change it.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027279)]
        bool CalmetecLogado
        {
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027279)]
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Read-only bool with the same single-slot layout as the property above.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027278)]
        bool TeltalixLogado
        {
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027278)]
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Read-only enum property. The enum crosses as its underlying integer, so a native value
        /// that matches no named member still arrives without error as an unnamed enum value. The
        /// only member taking this enum as input is SetaAmbienteOffLine at the end of the
        /// interface.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027277)]
        ObveTra.enumAmbiente Ambiente
        {
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027277)]
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Special-name getter paired with the by-reference setter that follows. Both carry the
        /// same dispatch id, so late-bound callers still see one property.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027276)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialNameAttribute()]
        bool get_AplicacaoGID();

        /// <summary>
        /// This is a by-reference setter like set_TimeoutVELTADEX. The bool the caller passes may be
        /// changed by the native code on return.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027276)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialNameAttribute()]
        void set_AplicacaoGID([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] ref bool p0);

        
        /// <summary>
        /// Getter of a pair built the same way as get_AplicacaoGID and set_AplicacaoGID, under its
        /// own dispatch id.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027275)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialNameAttribute()]
        bool get_AplicacaoGVP();

        /// <summary>
        /// By-reference bool setter. C# lets callers of a ComImport interface omit ref here and
        /// pass a constant, but then the compiler uses a hidden temporary and any value written
        /// back is lost.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027275)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialNameAttribute()]
        void set_AplicacaoGVP([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] ref bool p0);

        
        /// <summary>
        /// Read-only bool property.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027274)]
        bool RENPAC
        {
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027274)]
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Getter half of another by-reference property pair. It must stay directly before its
        /// setter to keep the vtable slots aligned.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027273)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialNameAttribute()]
        bool get_SessaoNaoGid();

        /// <summary>
        /// By-reference bool setter; as with the other set_ methods, the caller's variable may be
        /// updated on return.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027273)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialNameAttribute()]
        void set_SessaoNaoGid([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] ref bool p0);

        
        /// <summary>
        /// Getter half of a get_/set_ pair sharing one dispatch id with the setter below.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027272)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialNameAttribute()]
        bool get_ModoServer();

        /// <summary>
        /// By-reference bool setter. Pass a variable rather than a literal if the written-back
        /// value matters.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027272)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialNameAttribute()]
        void set_ModoServer([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] ref bool p0);

        
        /// <summary>
        /// Returns an IDispatch pointer wrapped as a plain object; there is no typed interface to
        /// cast to here, only late-bound access.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027271)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialNameAttribute()]
        object get_Modulo();

        /// <summary>
        /// Both In and Out, so the native side may replace the object reference the caller passed.
        /// Passing null sends a null IDispatch.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027271)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialNameAttribute()]
        void set_Modulo([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object p0);

        
        /// <summary>
        /// Read-only BSTR property.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027270)]
        string ClienteMTM
        {
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027270)]
            [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }

        /// <summary>
        /// All three arguments are by reference: a dispatch object and two BSTR strings, each of
        /// which the native side may rewrite. Its parameter shape matches LimpaFila1 further down,
        /// but it has its own dispatch id and vtable slot, so the two are separate native entries.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809560)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void LimpaFilaH32([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object sClasse, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sCampoFim, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sValorFim);

        
        /// <summary>
        /// No arguments; returns a BSTR that the marshaler converts to a managed string and frees.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809563)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string MtmVersao();

        
        /// <summary>
        /// The dispatch object is required. bMSG is optional with a declared default of true, so
        /// calling with only the object sends true. The bool result crosses as a VARIANT_BOOL.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809564)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool EnviaTransacaoH32([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object sClasse, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.DefaultParameterValueAttribute(true)] ref bool bMSG);

        
        /// <summary>
        /// Returns a 16-bit short rather than a bool. Both flags are optional and positional:
        /// EnviaRajadaH32(ref o) behaves as EnviaRajadaH32(ref o, false, true). To change only
        /// bMSG, a caller passes bPas too or uses a named argument.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809567)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        short EnviaRajadaH32([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object sClasse, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.DefaultParameterValueAttribute(false)] ref bool bPas, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.DefaultParameterValueAttribute(true)] ref bool bMSG);

        
        /// <summary>
        /// sRespostas is a System.Array, which marshals by default on a COM interface as a
        /// SAFEARRAY. Because it is by reference, the native side can hand back a different array,
        /// possibly of another length. Read the variable after the call rather than relying on the
        /// array passed in. bMSG defaults to true when omitted.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809568)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool EnviaRajadaH90([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object sClasse, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] ref System.Array sRespostas, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.DefaultParameterValueAttribute(true)] ref bool bMSG);

        
        /// <summary>
        /// Like EnviaRajadaH90, but with two BSTR arguments placed before the array. Their order
        /// matters, since COM matches arguments by position: object, sCampoCont, sValorCont, array,
        /// then the optional bMSG defaulting to true.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809569)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool EnviaRajadaH32A([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object sClasse, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sCampoCont, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sValorCont, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] ref System.Array sRespostas, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.DefaultParameterValueAttribute(true)] ref bool bMSG);

        
        /// <summary>
        /// Takes only the dispatch object by reference and returns a 16-bit short.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809570)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        short gfunTranSca([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object sClasse);

        
        /// <summary>
        /// No arguments and no result; effects are visible only through other members or raised
        /// exceptions.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809572)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void CancelaTransacao();

        
        /// <summary>
        /// bSCA is required and sits before the optional bMSG, because optional parameters must
        /// trail required ones. Both flags are In/Out, so either may be written back. bMSG defaults
        /// to true when omitted.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809573)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool EnviaTransacaoGen([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object sClasse, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] ref bool bSCA, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.DefaultParameterValueAttribute(true)] ref bool bMSG);

        
        /// <summary>
        /// Read-only BSTR property.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027269)]
        string Fone
        {
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027269)]
            [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Read-only BSTR property; the value crosses as text, so no numeric conversion happens in
        /// the interop layer.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027268)]
        string CGC
        {
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027268)]
            [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Typed as a string rather than a date or time type, so the interop layer does no parsing.
        /// Any format the caller expects has to be checked on the managed side.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027267)]
        string Hora
        {
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027267)]
            [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Read-only BSTR property, likewise delivered as raw text with no conversion.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027266)]
        string SAMD
        {
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027266)]
            [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Read-only 32-bit int, delivered as a number rather than text.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027265)]
        int CEP
        {
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027265)]
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Read-only BSTR property.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027264)]
        string Compl
        {
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027264)]
            [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Typed string although the neighbouring code values are ints, so it may carry any
        /// characters the native side returns.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027263)]
        string Nro
        {
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027263)]
            [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Read-only 32-bit int.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027262)]
        int CodLogr
        {
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027262)]
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Read-only 32-bit int, laid out like the property above.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027261)]
        int CodMunic
        {
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027261)]
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Read-only BSTR property.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027260)]
        string RzSocial
        {
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027260)]
            [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Read-only BSTR property. ForcaLogon further down takes a string argument of the same
        /// kind by reference, but this getter has no setter counterpart.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027259)]
        string Cliente
        {
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027259)]
            [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Read-only BSTR property.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027258)]
        string Operador
        {
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027258)]
            [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Read-only BSTR property.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027257)]
        string NomeOperador
        {
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027257)]
            [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Read-only BSTR property.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027256)]
        string Setor
        {
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027256)]
            [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Read-only bool. It has no setter, so a caller can only observe this flag, not change it
        /// directly.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027255)]
        bool Logado
        {
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027255)]
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Read-only bool, a separate dispatch id and slot from the flag above.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027254)]
        bool Logando
        {
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027254)]
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }

        /// <summary>
        /// No arguments and no result.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809574)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void TrocaSenha();

        
        /// <summary>
        /// No arguments; returns a VARIANT_BOOL converted to a managed bool.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809575)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool EfetuaLogon();

        
        /// <summary>
        /// No arguments and no result.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809576)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void EfetuaLogoff();

        
        /// <summary>
        /// sTransacao is required and by reference, so the native side may rewrite it. sFuncao is
        /// optional with a declared default. botao is optional and marked IDispatchConstant, so
        /// when omitted the compiler passes a null dispatch pointer instead of a missing VARIANT.
        /// PossuiPerm2 below takes by-value strings and writes nothing back.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809578)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool PossuiPerm([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sTransacao, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.DefaultParameterValueAttribute("")] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sFuncao, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)] [global::System.Runtime.CompilerServices.IDispatchConstantAttribute()] ref object botao);

        
        /// <summary>
        /// Four required BSTR strings, all In/Out, so every one of the caller's variables may hold
        /// a different value after the call. There is no return value to report the outcome.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809579)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ForcaLogon([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sCliente, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sOperador, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sNomeOper, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sSisClasses);

        
        /// <summary>
        /// Read-only BSTR property.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027253)]
        string Classes
        {
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027253)]
            [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }

        /// <summary>
        /// No arguments and no result.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809588)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void BloquearSistema();

        
        /// <summary>
        /// Same parameter shape as LimpaFilaH32 (dispatch object plus two by-reference BSTRs),
        /// reached through a different dispatch id.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809594)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void LimpaFila1([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object sClasse, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sCampoFim, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sValorFim);

        
        /// <summary>
        /// Signature identical to EnviaTransacaoH32: required dispatch object and optional bMSG
        /// defaulting to true. Only the dispatch id and vtable position distinguish them.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809595)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool EnviaTransacao1([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object sClasse, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.DefaultParameterValueAttribute(true)] ref bool bMSG);

        
        /// <summary>
        /// Same signature again as EnviaTransacao1, with its own dispatch id and slot.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809596)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool EnviaTransacao2([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object sClasse, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.DefaultParameterValueAttribute(true)] ref bool bMSG);

        
        /// <summary>
        /// Returns a 16-bit short and has only the optional bPas flag, which defaults to false.
        /// Unlike EnviaRajadaH32, there is no bMSG parameter.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809597)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        short EnviaRajada1([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object sClasse, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.DefaultParameterValueAttribute(false)] ref bool bPas);

        
        /// <summary>
        /// The array is required here and there is no optional flag. As with the other SAFEARRAY
        /// parameters, read the result from the variable after the call.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809598)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool EnviaRajada2([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object sClasse, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] ref System.Array sRespostas);

        
        /// <summary>
        /// Parallels EnviaRajadaH32A but without bMSG: object, two by-reference BSTRs, then the
        /// by-reference array, all required.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809599)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool EnviaRajada1A([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object sClasse, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sCampoCont, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sValorCont, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] ref System.Array sRespostas);

        
        /// <summary>
        /// The first parameter is named classe here, so named-argument calls must use that name.
        /// Both flags are optional: bMSG defaults to true and bVELTADEX to false, so
        /// EnviaTransacaoH90(ref o) sends true and false.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809600)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool EnviaTransacaoH90([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object classe, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.DefaultParameterValueAttribute(true)] ref bool bMSG, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.DefaultParameterValueAttribute(false)] ref bool bVELTADEX);

        
        /// <summary>
        /// Two required by-reference BSTRs and a bool result; either string may be rewritten on
        /// return.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809604)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool ValidaCredenciado([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sAplicacao, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sVersao);

        
        /// <summary>
        /// Same signature as ValidaCredenciado, reached through a different dispatch id.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809605)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool ValidaCredenciado2([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sAplicacao, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sVersao);

        
        /// <summary>
        /// Same two-BSTR, bool-result signature as the two members above.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809606)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool ChecarVersoes([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sAplicacao, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sVersao);

        
        /// <summary>
        /// The key goes across by value as a BSTR and nothing is returned, so this call itself
        /// gives no sign of whether the key existed.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809607)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void DelObjSessao([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string vChave);

        
        /// <summary>
        /// The object is marshaled as a VARIANT, not as IDispatch, so values such as strings or
        /// numbers can be passed as well as COM objects. It is In/Out, so the caller's variable may
        /// be replaced on return. The bool result is separate from the object.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809608)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool SetObjSessao([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string vChave, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] ref object obj);

        
        /// <summary>
        /// Same signature as SetObjSessao. The retrieved value comes back only through the
        /// by-reference object, so the caller must pass a variable and read it afterwards. The
        /// runtime type depends on what the VARIANT held.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809609)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool GetObjSessao([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string vChave, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] ref object obj);

        
        /// <summary>
        /// No arguments and no result.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809610)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ZeraTimeoutBloqueio();
        
        /// <summary>
        /// Read-only property returning an IDispatch pointer as a plain object; use is late-bound
        /// only.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027251)]
        object pMTM
        {
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027251)]
            [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)]
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }

        /// <summary>
        /// Returns an interface pointer wrapped directly as ObveTra.CAutoModulos, so the caller
        /// gets early-bound access instead of a late-bound object. Each call goes to the native
        /// factory and may return a new instance.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809611)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        ObveTra.CAutoModulos CreateCAutoModulos();

        
        /// <summary>
        /// Same factory pattern as above, returning an ObveTra.GDD interface pointer.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809612)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        ObveTra.GDD CreateGDD();
        
        /// <summary>
        /// Read-only bool property.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027344)]
        bool NaoCredenGID
        {
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027344)]
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }

        /// <summary>
        /// No arguments; returns a BSTR converted to a managed string.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809647)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string InfoOperadorParaRodapes();
        
        /// <summary>
        /// Read-only bool property.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027378)]
        bool AguardandoComando
        {
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027378)]
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }

        /// <summary>
        /// Like CreateCAutoModulos but takes a dispatch object by reference first. A managed object
        /// passed here reaches native code through a COM-callable wrapper, and the reference may be
        /// replaced on return.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809680)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        ObveTra.CAutoModulos CreateCAutoModulos2([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object oApp);
        
        /// <summary>
        /// Read-only property typed as the CAutoModulos interface. Reading it is a property get,
        /// which is distinct from calling either factory method above.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027411)]
        ObveTra.CAutoModulos pAutoModulos
        {
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027411)]
            [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)]
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }

        /// <summary>
        /// Declared as a method, not a property, so each access is a native call. It returns an
        /// untyped IDispatch object, in contrast to pWebComm2, which returns a typed interface.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809688)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        object cWebComm();

        
        /// <summary>
        /// The result is marshaled as a VARIANT, so its managed type is known only at run time; the
        /// caller must test it before use. All three strings are by reference and may be rewritten.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809689)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        object EfetuaLogonJava([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sCliente, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sOperador, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sSenha);

        
        /// <summary>
        /// No arguments; the VARIANT result arrives as an object whose runtime type has to be
        /// checked like EfetuaLogonJava's.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809690)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        object EfetuaLogoffJava();

        
        /// <summary>
        /// All three strings are by value and In only, so nothing is written back, unlike
        /// PossuiPerm. sFuncao is optional with a declared default. The answer comes only from the
        /// bool result.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809705)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool PossuiPerm2([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sWindow, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sTransacao, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.DefaultParameterValueAttribute("")] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sFuncao);

        
        /// <summary>
        /// The explicit I2 return makes the 16-bit width part of the contract; the short result
        /// ranges from -32768 to 32767.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809720)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.I2)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        short GetNivelSistema([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sSistema);
        
        /// <summary>
        /// Read-only bool property.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027452)]
        bool MTMVIAREDE
        {
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027452)]
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Read-only BSTR property.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027453)]
        string UltimaPossuiPerm
        {
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027453)]
            [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }

        /// <summary>
        /// Returns an interface pointer wrapped as the typed ObveTra.CWebComm2, giving early-bound
        /// access, unlike the untyped result of cWebComm.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809730)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        ObveTra.CWebComm2 pWebComm2();
        
        /// <summary>
        /// Read/write BSTR property with a by-value setter. It is placed late in the interface, so
        /// its accessors take vtable slots after every member above.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1073938829)]
        string ServidorGVP
        {
            // The getter's BSTR is copied into a managed string and freed by the marshaler.
            [global::System.Runtime.InteropServices.DispIdAttribute(1073938829)]
            [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            // The setter's BSTR is built from the managed string and released after the call, so
            // no reference to the caller's string is kept.
            [global::System.Runtime.InteropServices.DispIdAttribute(1073938829)]
            [param: global::System.Runtime.InteropServices.InAttribute()]
            [param: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }
        
        /// <summary>
        /// No arguments; returns a 16-bit short.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809739)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        short funTipoConexao();
        
        /// <summary>
        /// Read-only enum property. As with Ambiente, values outside the named members still arrive
        /// as unnamed enum values.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027472)]
        ObveTra.enumNivelCliente NivelCliente
        {
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027472)]
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }

        /// <summary>
        /// Takes the enum by value and In only, so the argument is not written back. It is the only
        /// member shown that accepts an enumAmbiente, while the Ambiente property above only reads
        /// one.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809791)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SetaAmbienteOffLine([global::System.Runtime.InteropServices.InAttribute()] ObveTra.enumAmbiente iAmbiente);
    }
}
#pragma warning restore 1591
