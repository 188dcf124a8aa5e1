/*
 * Declares the managed face of a COM automation object so .NET code can call it through a runtime
 * callable wrapper, with no managed bodies of its own. Strings cross as BSTR, class and module
 * objects as IDispatch pointers, session values as VARIANTs and replies as arrays. Most calls that
 * act on a class object take it by reference with In and Out, so whatever the COM side writes back
 * lands in the caller's variables. Read-write values are either plain properties, whose getter and
 * setter share one dispatch identifier, or explicit get_/set_ method pairs whose setter takes its
 * value by reference. A failure code returned by the COM side surfaces as a managed exception,
 * because no member keeps its raw result.
 */
namespace ObveTra
{
    /// <summary>
    /// ComImport means the runtime never builds a managed implementation of this interface. A cast
    /// from a COM object's wrapper asks the object for the interface identified by the Guid below,
    /// and each member call goes to the COM object behind that wrapper.
    /// </summary>
    [global::System.Runtime.InteropServices.ComImportAttribute()]
    [global::System.Runtime.InteropServices.GuidAttribute("402DD6F4-5A86-4B96-9E71-10A594FA1336")]
    [global::System.Runtime.InteropServices.TypeLibTypeAttribute((short)16)]
    public interface CSysCom___v10
    {
        /// <summary>
        /// The property, its getter and its setter all carry the same dispatch identifier. Callers
        /// that bind late by identifier then reach one member whether they read or write, so a
        /// change to one of the three must be copied to the other two.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1073938617)]
        bool BaixarVersao { [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] [global::System.Runtime.InteropServices.DispIdAttribute(1073938617)] get; [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] [global::System.Runtime.InteropServices.DispIdAttribute(1073938617)] [param: global::System.Runtime.InteropServices.InAttribute()] set; }
        /// <summary>
        /// The setter's value is marked In only, so nothing the COM side does to it flows back. A
        /// bool in a COM interface is marshaled by default as a VARIANT_BOOL, so true arrives as -1
        /// and false as 0.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1073938618)]
        bool SOE { [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] [global::System.Runtime.InteropServices.DispIdAttribute(1073938618)] get; [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] [global::System.Runtime.InteropServices.DispIdAttribute(1073938618)] [param: global::System.Runtime.InteropServices.InAttribute()] set; }
        /// <summary>
        /// Both accessors convert between a managed string and a BSTR. The marshaler allocates the
        /// BSTR for the setter, and it turns the BSTR returned by the getter into a new managed
        /// string, which it then frees. A null managed string travels as a null BSTR.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1073938619)]
        string MsgCancel { [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] [global::System.Runtime.InteropServices.DispIdAttribute(1073938619)] [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] get; [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] [global::System.Runtime.InteropServices.DispIdAttribute(1073938619)] [param: global::System.Runtime.InteropServices.InAttribute()] [param: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] set; }
        [global::System.Runtime.InteropServices.DispIdAttribute(1073938620)]
        string MsgTransmissao { [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] [global::System.Runtime.InteropServices.DispIdAttribute(1073938620)] [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] get; [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] [global::System.Runtime.InteropServices.DispIdAttribute(1073938620)] [param: global::System.Runtime.InteropServices.InAttribute()] [param: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] set; }
        /// <summary>
        /// This is a read-write BSTR property, like the two messages above it, and it uses the same
        /// marshaling for its getter and setter.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1073938621)]
        string AppTitle { [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] [global::System.Runtime.InteropServices.DispIdAttribute(1073938621)] [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] get; [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] [global::System.Runtime.InteropServices.DispIdAttribute(1073938621)] [param: global::System.Runtime.InteropServices.InAttribute()] [param: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] set; }
        [global::System.Runtime.InteropServices.DispIdAttribute(1073938622)]
        string WindowPadrao { [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] [global::System.Runtime.InteropServices.DispIdAttribute(1073938622)] [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] get; [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] [global::System.Runtime.InteropServices.DispIdAttribute(1073938622)] [param: global::System.Runtime.InteropServices.InAttribute()] [param: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] set; }
        /// <summary>
        /// This is a read-write flag. The interface has no event or callback, so a caller that
        /// wants to know about a change has to read the property again, for example after calling
        /// CancelaTransacao.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1073938623)]
        bool TransCancelada { [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] [global::System.Runtime.InteropServices.DispIdAttribute(1073938623)] get; [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] [global::System.Runtime.InteropServices.DispIdAttribute(1073938623)] [param: global::System.Runtime.InteropServices.InAttribute()] set; }
        /// <summary>
        /// The setter requires an object that can be marshaled as an IDispatch pointer. A managed
        /// object passed here is exposed to the COM side through a COM callable wrapper. The getter
        /// hands back an object that late-bound code, such as code using dynamic, can call by
        /// member name.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1073938624)]
        object MDIApp { [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] [global::System.Runtime.InteropServices.DispIdAttribute(1073938624)] [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)] get; [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] [global::System.Runtime.InteropServices.DispIdAttribute(1073938624)] [param: global::System.Runtime.InteropServices.InAttribute()] [param: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)] set; }
        /// <summary>
        /// The value is a 16-bit short, so it can only hold values from -32768 to 32767. Code that
        /// computes a larger timeout has to check the range before it calls the setter.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027282)]
        [global::System.Runtime.CompilerServices.SpecialName()]
        short get_TimeoutVELTADEX();

        /// <summary>
        /// The setter takes its value by reference. A C# property setter cannot take its value that
        /// way, so the accessor stays an explicit method and callers must write
        /// set_TimeoutVELTADEX(ref local) instead of assigning a property. Because of In and Out,
        /// the local may hold a different value after the call.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027282)]
        [global::System.Runtime.CompilerServices.SpecialName()]
        void set_TimeoutVELTADEX(
                        [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] ref short p0);
        /// <summary>
        /// This property has a getter only, so managed code can read the value but cannot set it
        /// through this interface.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027281)]
        string NumeroIP { [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] [global::System.Runtime.InteropServices.DispIdAttribute(1745027281)] [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] get; }
        /// <summary>
        /// This is an ordinary read-write bool property. Unlike the get_/set_ pairs, its setter
        /// takes its value by value, so plain assignment syntax works.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027280)]
        bool MostraTela { [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] [global::System.Runtime.InteropServices.DispIdAttribute(1745027280)] get; [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] [global::System.Runtime.InteropServices.DispIdAttribute(1745027280)] [param: global::System.Runtime.InteropServices.InAttribute()] set; }

        /// <summary>
        /// The transaction string is passed by value and marked In only, so the caller's string
        /// never changes. Any reply comes back only as the returned BSTR, which is converted to a
        /// new managed string.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809555)]
        [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        string EnviaString(
                        [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sTransacao);

        /// <summary>
        /// This method takes no arguments and returns nothing, so its only effect is inside the COM
        /// object. If the COM side reports a failure, the caller sees a COMException rather than a
        /// return value.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809556)]
        void Finaliza();
        /// <summary>
        /// This flag and the one below have getters only. Their values can change only through
        /// calls on the COM side, such as the logon and logoff methods declared later.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027279)]
        bool CalmetecLogado { [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] [global::System.Runtime.InteropServices.DispIdAttribute(1745027279)] get; }
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027278)]
        bool TeltalixLogado { [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] [global::System.Runtime.InteropServices.DispIdAttribute(1745027278)] get; }
        /// <summary>
        /// The getter returns the enumAmbiente value as its underlying integer. Input of this enum
        /// type goes the other way only through SetaAmbienteOffLine at the end of the interface.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027277)]
        enumAmbiente Ambiente { [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] [global::System.Runtime.InteropServices.DispIdAttribute(1745027277)] get; }

        /// <summary>
        /// This getter and the setter below share one dispatch identifier and sit in adjacent table
        /// slots, getter first.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027276)]
        [global::System.Runtime.CompilerServices.SpecialName()]
        bool get_AplicacaoGID();

        /// <summary>
        /// The flag is passed by reference with In and Out, so a literal cannot be passed. Callers
        /// must pass a bool variable, and they should read it again afterwards because the COM side
        /// may have changed it.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027276)]
        [global::System.Runtime.CompilerServices.SpecialName()]
        void set_AplicacaoGID(
                        [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] ref bool p0);

        /// <summary>
        /// This is another explicit getter whose setter takes a by-reference bool. It follows the
        /// same calling rule as AplicacaoGID above.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027275)]
        [global::System.Runtime.CompilerServices.SpecialName()]
        bool get_AplicacaoGVP();

        /// <summary>
        /// As with set_AplicacaoGID, the argument must be a writable bool variable, and the
        /// caller's copy reflects whatever value the COM side leaves in it.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027275)]
        [global::System.Runtime.CompilerServices.SpecialName()]
        void set_AplicacaoGVP(
                        [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] ref bool p0);
        /// <summary>
        /// This flag has a getter only, unlike the application flags on either side of it, which
        /// come in get_/set_ pairs.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027274)]
        bool RENPAC { [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] [global::System.Runtime.InteropServices.DispIdAttribute(1745027274)] get; }

        /// <summary>
        /// This getter and set_SessaoNaoGid below share a dispatch identifier, so late-bound code
        /// sees them as one property.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027273)]
        [global::System.Runtime.CompilerServices.SpecialName()]
        bool get_SessaoNaoGid();

        /// <summary>
        /// The setter takes its bool by reference, so late-bound and early-bound callers both pass
        /// a variable that may come back changed.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027273)]
        [global::System.Runtime.CompilerServices.SpecialName()]
        void set_SessaoNaoGid(
                        [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] ref bool p0);

        /// <summary>
        /// This getter reads the flag that set_ModoServer below writes. The value is marshaled as a
        /// VARIANT_BOOL.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027272)]
        [global::System.Runtime.CompilerServices.SpecialName()]
        bool get_ModoServer();

        /// <summary>
        /// This setter also takes its value by reference, so the mode flag cannot be set through
        /// property assignment syntax from C#.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027272)]
        [global::System.Runtime.CompilerServices.SpecialName()]
        void set_ModoServer(
                        [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] ref bool p0);

        /// <summary>
        /// The getter returns an IDispatch object with no managed type, so callers can use it only
        /// through late binding or by casting it to an interface that the object supports.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027271)]
        [global::System.Runtime.CompilerServices.SpecialName()]
        [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)]
        object get_Modulo();

        /// <summary>
        /// The object is passed by reference and marshaled as IDispatch, so the variable the caller
        /// passes may refer to a different object after the call.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027271)]
        [global::System.Runtime.CompilerServices.SpecialName()]
        void set_Modulo(
                        [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object p0);
        /// <summary>
        /// This string has a getter only. MtmVersao below is a method, so each call to it is a
        /// separate call on the COM side rather than a property read.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027270)]
        string ClienteMTM { [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] [global::System.Runtime.InteropServices.DispIdAttribute(1745027270)] [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] get; }

        /// <summary>
        /// This method takes a class object and two strings, all by reference, so any of the three
        /// may come back changed. LimpaFila1 further down has exactly the same parameter list and
        /// marshaling.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809560)]
        void LimpaFilaH32(
                        [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object sClasse,
                        [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sCampoFim,
                        [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sValorFim);

        /// <summary>
        /// This method returns a BSTR, which is converted to a new managed string. It takes no
        /// arguments.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809563)]
        [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        string MtmVersao();

        /// <summary>
        /// bMSG is optional with a default of true. C# lets callers of a ComImport interface leave
        /// it out, and the compiler then passes a temporary variable set to true. The class object
        /// is by reference and may be replaced during the call.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809564)]
        bool EnviaTransacaoH32(
                        [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object sClasse,
                        [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.DefaultParameterValueAttribute(true)] ref bool bMSG);

        /// <summary>
        /// The result is a 16-bit short, not a bool, unlike EnviaTransacaoH32. Both flags are
        /// optional: bPas defaults to false and bMSG to true. Positional callers that want to set
        /// only bMSG still have to supply bPas first, or name the argument.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809567)]
        short EnviaRajadaH32(
                        [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object sClasse,
                        [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.DefaultParameterValueAttribute(false)] ref bool bPas,
                        [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.DefaultParameterValueAttribute(true)] ref bool bMSG);

        /// <summary>
        /// The replies come back through sRespostas. Because the array is passed by reference, the
        /// COM side can hand back a different array, so callers should read the variable after the
        /// call rather than keep an earlier reference to it. Only bMSG is optional.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809568)]
        bool EnviaRajadaH90(
                        [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object sClasse,
                        [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] ref global::System.Array sRespostas,
                        [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.DefaultParameterValueAttribute(true)] ref bool bMSG);

        /// <summary>
        /// This method takes a class object, a field name and a value as strings, and the reply
        /// array, all by reference and in that order, followed by the optional bMSG, which defaults
        /// to true. EnviaRajada1A below has the same first four parameters but no bMSG.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809569)]
        bool EnviaRajadaH32A(
                        [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object sClasse,
                        [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sCampoCont,
                        [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sValorCont,
                        [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] ref global::System.Array sRespostas,
                        [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.DefaultParameterValueAttribute(true)] ref bool bMSG);

        /// <summary>
        /// This method takes one class object by reference and returns a 16-bit short. The caller
        /// has to interpret the number, because the interface defines no enum for it.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809570)]
        short gfunTranSca(
                        [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object sClasse);

        /// <summary>
        /// This method takes no parameters. The TransCancelada flag near the top of the interface
        /// is a separate read-write property that callers can read after this call.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809572)]
        void CancelaTransacao();

        /// <summary>
        /// bSCA is required and comes before the optional bMSG, so every caller must pass a bool
        /// variable for bSCA even when it accepts the default for bMSG.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809573)]
        bool EnviaTransacaoGen(
                        [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object sClasse,
                        [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] ref bool bSCA,
                        [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.DefaultParameterValueAttribute(true)] ref bool bMSG);
        /// <summary>
        /// Fone through Nro, apart from CEP, are getter-only BSTR properties, each read through its
        /// own dispatch identifier on every access.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027269)]
        string Fone { [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] [global::System.Runtime.InteropServices.DispIdAttribute(1745027269)] [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] get; }
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027268)]
        string CGC { [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] [global::System.Runtime.InteropServices.DispIdAttribute(1745027268)] [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] get; }
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027267)]
        string Hora { [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] [global::System.Runtime.InteropServices.DispIdAttribute(1745027267)] [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] get; }
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027266)]
        string SAMD { [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] [global::System.Runtime.InteropServices.DispIdAttribute(1745027266)] [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] get; }
        /// <summary>
        /// CEP is returned as a 32-bit int, not a string, so callers that need it as text format it
        /// themselves.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027265)]
        int CEP { [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] [global::System.Runtime.InteropServices.DispIdAttribute(1745027265)] get; }
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027264)]
        string Compl { [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] [global::System.Runtime.InteropServices.DispIdAttribute(1745027264)] [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] get; }
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027263)]
        string Nro { [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] [global::System.Runtime.InteropServices.DispIdAttribute(1745027263)] [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] get; }
        /// <summary>
        /// CodLogr and CodMunic are also getter-only 32-bit integers, unlike the string fields
        /// around them.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027262)]
        int CodLogr { [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] [global::System.Runtime.InteropServices.DispIdAttribute(1745027262)] get; }
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027261)]
        int CodMunic { [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] [global::System.Runtime.InteropServices.DispIdAttribute(1745027261)] get; }
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027260)]
        string RzSocial { [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] [global::System.Runtime.InteropServices.DispIdAttribute(1745027260)] [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] get; }
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027259)]
        string Cliente { [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] [global::System.Runtime.InteropServices.DispIdAttribute(1745027259)] [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] get; }
        /// <summary>
        /// Operador, NomeOperador and Setor are getter-only strings. The values that ForcaLogon
        /// takes by reference cover some of the same names.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027258)]
        string Operador { [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] [global::System.Runtime.InteropServices.DispIdAttribute(1745027258)] [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] get; }
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027257)]
        string NomeOperador { [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] [global::System.Runtime.InteropServices.DispIdAttribute(1745027257)] [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] get; }
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027256)]
        string Setor { [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] [global::System.Runtime.InteropServices.DispIdAttribute(1745027256)] [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] get; }
        /// <summary>
        /// Logado and Logando are separate getter-only flags. A caller can read both to tell them
        /// apart, since one does not imply the other in this declaration.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027255)]
        bool Logado { [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] [global::System.Runtime.InteropServices.DispIdAttribute(1745027255)] get; }
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027254)]
        bool Logando { [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] [global::System.Runtime.InteropServices.DispIdAttribute(1745027254)] get; }

        /// <summary>
        /// This method takes no arguments and returns nothing, so its outcome can only be seen
        /// through later reads of properties or through an exception.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809574)]
        void TrocaSenha();

        /// <summary>
        /// The bool result is marshaled as a VARIANT_BOOL. The getter-only Logado and Logando flags
        /// above are the other views of logon state that this interface exposes.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809575)]
        bool EfetuaLogon();

        /// <summary>
        /// This method takes no arguments. EfetuaLogoffJava further down is a separate member with
        /// its own dispatch identifier and returns a VARIANT instead.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809576)]
        void EfetuaLogoff();

        /// <summary>
        /// sTransacao is required and passed by reference. sFuncao is optional and is an empty
        /// string when left out. botao is optional with no value given; IDispatchConstant makes an
        /// omitted botao travel as a null IDispatch pointer rather than as a missing-argument
        /// marker.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809578)]
        bool PossuiPerm(
                        [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sTransacao,
                        [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.DefaultParameterValueAttribute("")] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sFuncao,
                        [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)] [global::System.Runtime.CompilerServices.IDispatchConstant] ref object botao);

        /// <summary>
        /// All four strings are required and passed by reference, so the caller must supply four
        /// string variables, and each may hold a new value after the call.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809579)]
        void ForcaLogon(
                        [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sCliente,
                        [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sOperador,
                        [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sNomeOper,
                        [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sSisClasses);
        /// <summary>
        /// This is a getter-only BSTR with its own dispatch identifier. sSisClasses, which
        /// ForcaLogon takes by reference, is a separate parameter.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027253)]
        string Classes { [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] [global::System.Runtime.InteropServices.DispIdAttribute(1745027253)] [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] get; }

        /// <summary>
        /// This method takes no arguments and returns nothing.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809588)]
        void BloquearSistema();

        /// <summary>
        /// This method has the same parameter list as LimpaFilaH32 but its own dispatch identifier
        /// and table slot, so the two cannot be swapped without changing which function on the COM
        /// side runs.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809594)]
        void LimpaFila1(
                        [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object sClasse,
                        [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sCampoFim,
                        [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sValorFim);

        /// <summary>
        /// This method has the same shape as EnviaTransacaoH32: a class object by reference and an
        /// optional bMSG that defaults to true.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809595)]
        bool EnviaTransacao1(
                        [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object sClasse,
                        [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.DefaultParameterValueAttribute(true)] ref bool bMSG);

        /// <summary>
        /// This method has the same parameters and defaults as EnviaTransacao1 but a different
        /// dispatch identifier.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809596)]
        bool EnviaTransacao2(
                        [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object sClasse,
                        [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.DefaultParameterValueAttribute(true)] ref bool bMSG);

        /// <summary>
        /// Unlike EnviaRajadaH32, this method has only the optional bPas flag, which defaults to
        /// false, and no bMSG. It returns a 16-bit short.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809597)]
        short EnviaRajada1(
                        [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object sClasse,
                        [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.DefaultParameterValueAttribute(false)] ref bool bPas);

        /// <summary>
        /// sRespostas is required here and there is no bMSG, so both arguments must be variables
        /// the COM side can overwrite.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809598)]
        bool EnviaRajada2(
                        [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object sClasse,
                        [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] ref global::System.Array sRespostas);

        /// <summary>
        /// This method takes the same first four parameters as EnviaRajadaH32A, in the same order,
        /// but has no trailing bMSG flag.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809599)]
        bool EnviaRajada1A(
                        [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object sClasse,
                        [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sCampoCont,
                        [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sValorCont,
                        [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] ref global::System.Array sRespostas);

        /// <summary>
        /// There are two optional flags: bMSG defaults to true and bVELTADEX defaults to false.
        /// Positional callers must keep that order.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809600)]
        bool EnviaTransacaoH90(
                        [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object classe,
                        [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.DefaultParameterValueAttribute(true)] ref bool bMSG,
                        [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.DefaultParameterValueAttribute(false)] ref bool bVELTADEX);

        /// <summary>
        /// Both strings are passed by reference and are required. The method returns a VARIANT_BOOL
        /// that is converted to a bool.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809604)]
        bool ValidaCredenciado(
                        [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sAplicacao,
                        [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sVersao);

        /// <summary>
        /// This method has the same parameters as ValidaCredenciado but a different dispatch
        /// identifier and table slot.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809605)]
        bool ValidaCredenciado2(
                        [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sAplicacao,
                        [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sVersao);

        /// <summary>
        /// This method also takes two required strings by reference and returns a bool. Like the
        /// two members above, it can change either string variable the caller passes.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809606)]
        bool ChecarVersoes(
                        [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sAplicacao,
                        [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sVersao);

        /// <summary>
        /// The key is passed by value and marked In only, so the caller's string is never changed.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809607)]
        void DelObjSessao(
                        [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string vChave);

        /// <summary>
        /// The key is by value, but obj is by reference and marshaled as a VARIANT. The caller must
        /// pass an object variable, which the COM side may change before the call returns.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809608)]
        bool SetObjSessao(
                        [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string vChave,
                        [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Struct)] ref object obj);

        /// <summary>
        /// This method has the same parameters as SetObjSessao. Any value the COM side hands back
        /// is placed in the caller's obj variable, and the bool result is returned separately.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809609)]
        bool GetObjSessao(
                        [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string vChave,
                        [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Struct)] ref object obj);

        /// <summary>
        /// This method takes no arguments and returns nothing.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809610)]
        void ZeraTimeoutBloqueio();
        /// <summary>
        /// This getter-only property returns an IDispatch object. Each read is a fresh call on the
        /// COM side, which returns a wrapper for whatever object the COM side supplies.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027251)]
        object pMTM { [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] [global::System.Runtime.InteropServices.DispIdAttribute(1745027251)] [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)] get; }

        /// <summary>
        /// The result is marshaled as a COM interface pointer and typed as CAutoModulos, so callers
        /// get early-bound access to that interface.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809611)]
        [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)]
        ObveTra.CAutoModulos CreateCAutoModulos();

        /// <summary>
        /// This method returns an interface pointer typed as GDD and takes no arguments.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809612)]
        [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)]
        ObveTra.GDD CreateGDD();
        /// <summary>
        /// This flag has a getter only. Its dispatch identifier lies outside the consecutive range
        /// used by most getter-only members above it.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027344)]
        bool NaoCredenGID { [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] [global::System.Runtime.InteropServices.DispIdAttribute(1745027344)] get; }

        /// <summary>
        /// This method returns a BSTR built on the COM side, and takes no arguments.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809647)]
        [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        string InfoOperadorParaRodapes();
        /// <summary>
        /// This flag has a getter only, so it can change only through actions on the COM side.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027378)]
        bool AguardandoComando { [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] [global::System.Runtime.InteropServices.DispIdAttribute(1745027378)] get; }

        /// <summary>
        /// This method takes an application object by reference as IDispatch, so the caller's
        /// variable may refer to a different object afterwards. It returns the same interface type
        /// as CreateCAutoModulos.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809680)]
        [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)]
        ObveTra.CAutoModulos CreateCAutoModulos2(
                        [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object oApp);
        /// <summary>
        /// This getter-only property has the same CAutoModulos type that the create methods return,
        /// but its own dispatch identifier.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027411)]
        ObveTra.CAutoModulos pAutoModulos { [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] [global::System.Runtime.InteropServices.DispIdAttribute(1745027411)] [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)] get; }

        /// <summary>
        /// Although the name reads like a property, this is a method, so each call goes to the COM
        /// side. The IDispatch result can only be used through late binding or a cast.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809688)]
        [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)]
        object cWebComm();

        /// <summary>
        /// The three strings are passed by reference and may be changed. The result is a VARIANT,
        /// whose contents depend on what the COM side returns, so callers should check its type
        /// before they use it.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809689)]
        [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Struct)]
        object EfetuaLogonJava(
                        [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sCliente,
                        [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sOperador,
                        [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sSenha);

        /// <summary>
        /// This method returns a VARIANT rather than the void that EfetuaLogoff has, so callers
        /// receive an object that may hold any VARIANT type.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809690)]
        [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Struct)]
        object EfetuaLogoffJava();

        /// <summary>
        /// Unlike PossuiPerm, all three strings are passed by value with In only, so none is
        /// changed. sFuncao has an ordinary C# default, so a caller that leaves it out sends an
        /// empty string.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809705)]
        bool PossuiPerm2(
                        [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sWindow,
                        [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sTransacao,
                        [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sFuncao = "");

        /// <summary>
        /// The system name is passed by value. The result is a 16-bit short rather than an enum, so
        /// its meaning lies with the caller and the COM side.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809720)]
        short GetNivelSistema(
                        [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sSistema);
        /// <summary>
        /// This flag has a getter only and is read as a VARIANT_BOOL.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027452)]
        bool MTMVIAREDE { [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] [global::System.Runtime.InteropServices.DispIdAttribute(1745027452)] get; }
        /// <summary>
        /// This is a getter-only BSTR with a name that pairs with PossuiPerm and PossuiPerm2. Its
        /// value comes entirely from the COM side.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027453)]
        string UltimaPossuiPerm { [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] [global::System.Runtime.InteropServices.DispIdAttribute(1745027453)] [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] get; }

        /// <summary>
        /// Although the name starts like a property, this is a method, so each call reaches the COM
        /// side. It returns an interface pointer typed as CWebComm2.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809730)]
        [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)]
        ObveTra.CWebComm2 pWebComm2();
        /// <summary>
        /// This is a read-write BSTR property whose getter and setter share a dispatch identifier
        /// in the same range as the first properties of the interface.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1073938829)]
        string ServidorGVP { [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] [global::System.Runtime.InteropServices.DispIdAttribute(1073938829)] [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] get; [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] [global::System.Runtime.InteropServices.DispIdAttribute(1073938829)] [param: global::System.Runtime.InteropServices.InAttribute()] [param: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] set; }

        /// <summary>
        /// This method takes no arguments and returns a 16-bit short with no enum attached.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809739)]
        short funTipoConexao();
        /// <summary>
        /// This getter-only property returns enumNivelCliente as its underlying integer.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027472)]
        ObveTra.enumNivelCliente NivelCliente { [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] [global::System.Runtime.InteropServices.DispIdAttribute(1745027472)] get; }

        /// <summary>
        /// The enum is passed by value with In only, so this method cannot change the caller's
        /// variable. The interface's only read of this enum type is the getter-only Ambiente
        /// property.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809791)]
        void SetaAmbienteOffLine(
                        [global::System.Runtime.InteropServices.InAttribute()] ObveTra.enumAmbiente iAmbiente);
    }
}
