#pragma warning disable CS1591

namespace EvraRia
{
    // EvraRia.prList___v24
    [System.Runtime.InteropServices.TypeLibType(((short)(16)))]
    [System.Runtime.InteropServices.Guid("CF19F4EF-F39F-4FAB-83FB-643E4D00E1D0")]
    [System.Runtime.InteropServices.ComImport()]
    public interface prList___v24
    {
        /// <summary>
        /// Each accessor repeats the property's DispId, so a late-bound IDispatch caller sees a
        /// single property, while an early-bound call uses one vtable slot per accessor. After the
        /// three IUnknown and four IDispatch slots, this getter sits in slot 7, its setter in slot
        /// 8 and About in slot 9.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1073938432)]
        bool CancelaImpressao
        {
            [System.Runtime.InteropServices.DispId(1073938432)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            // The setter's value is marked In only and passed by value, so nothing is written
            // back. The set_ methods further down differ because they take their value by ref.
            [System.Runtime.InteropServices.DispId(1073938432)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In()]
            set;
        }

        /// <summary>
        /// This DispId is negative, which puts it in the range COM reserves for standard dispatch
        /// members, while every other member uses a large positive id. The method takes no
        /// arguments and returns nothing, so the only failure a caller can see is an exception
        /// raised from its HRESULT.
        /// </summary>
        [System.Runtime.InteropServices.DispId(-552)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void About();

        /// <summary>
        /// Refresh has no parameters and no result. Any effect it has is on the native object's own
        /// state, and there is no managed state here for it to touch.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809395)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Refresh();

        /// <summary>
        /// The type library pairs this getter with a setter that takes its value by reference. A C#
        /// property setter cannot do that, so both accessors appear as SpecialName methods that
        /// share one DispId. Late-bound callers still see the pair as a single property.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1745027121)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool get_PodeCopiar();

        /// <summary>
        /// The value is passed In/Out by ref, so the native side may write a different value back
        /// into the caller's variable. On this COM-imported interface C# lets the caller leave out
        /// the ref keyword; the compiler then passes a temporary, and anything written back is
        /// discarded.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1745027121)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void set_PodeCopiar(
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref bool p0);

        /// <summary>
        /// This is an ordinary read/write property whose setter takes its value by value. Its
        /// DispId differs by one from the PodeCopiar pair, but late binding relies only on the id's
        /// value, not on any numeric closeness.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1745027120)]
        bool MultiSelect
        {
            [System.Runtime.InteropServices.DispId(1745027120)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispId(1745027120)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In()]
            set;
        }

        /// <summary>
        /// The enum crosses the boundary as its underlying integer. C# lets a caller cast any
        /// integer to EvraRia.PrTipoMenuLista, so a value outside the declared members still
        /// compiles, and only the native object decides whether it accepts it.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1745027119)]
        EvraRia.PrTipoMenuLista TipoMenu
        {
            [System.Runtime.InteropServices.DispId(1745027119)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispId(1745027119)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In()]
            set;
        }

        /// <summary>
        /// This property has the same enum type as TipoMenu but its own DispId and vtable slots. As
        /// far as this interface shows, the two are separate values, and setting one does not set
        /// the other here.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1745027118)]
        EvraRia.PrTipoMenuLista TipoMenuComPersonalizado
        {
            [System.Runtime.InteropServices.DispId(1745027118)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispId(1745027118)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In()]
            set;
        }

        /// <summary>
        /// IndexerName gives the string-keyed indexer the metadata name ItemMenuCaption, so its
        /// accessors become get_ItemMenuCaption and set_ItemMenuCaption. This matches the name in
        /// the type library. C# code still writes obj["key"], and the key travels as a BSTR, where
        /// a null string becomes a null BSTR.
        /// </summary>
        [System.Runtime.CompilerServices.IndexerName("ItemMenuCaption")]
        [System.Runtime.InteropServices.DispId(1745027116)]
        string this[
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sToolName]
        {
            [System.Runtime.InteropServices.DispId(1745027116)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            // The new caption comes last, after the key, which is the COM property-put order for
            // indexed properties. It is marshaled as a BSTR by value, so the caller's string is
            // not changed.
            [System.Runtime.InteropServices.DispId(1745027116)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In()]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            set;
        }

        /// <summary>
        /// TypeLibFunc 1024 is the FNonBrowsable flag. It hides the member from property browsers
        /// and has no effect on calling it. The property is indexed by a string key, and C# has no
        /// named indexed properties, so the accessors are plain methods.
        /// </summary>
        [System.Runtime.InteropServices.TypeLibFunc(((short)(1024)))]
        [System.Runtime.InteropServices.DispId(1745027115)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool get_ItemMenuEnabled(
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sToolName);

        /// <summary>
        /// The attributes appear in a different order from the getter's, which makes no difference.
        /// The key is first and the bool p1 is last, following the COM put convention, so a call
        /// reads set_ItemMenuEnabled(key, value).
        /// </summary>
        [System.Runtime.InteropServices.DispId(1745027115)]
        [System.Runtime.InteropServices.TypeLibFunc(((short)(1024)))]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void set_ItemMenuEnabled(
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sToolName, 
            [System.Runtime.InteropServices.In()] bool p1);

        /// <summary>
        /// This pair follows the same string-keyed pattern as ItemMenuEnabled but has no
        /// TypeLibFunc flag, so it stays visible to browsers. A key the native object does not
        /// recognise is handled there, and an error HRESULT reaches the caller as an exception.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1745027114)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool get_ItemMenuSemPermissao(
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sToolName);

        [System.Runtime.InteropServices.DispId(1745027114)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void set_ItemMenuSemPermissao(
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sToolName, 
            [System.Runtime.InteropServices.In()] bool p1);

        /// <summary>
        /// The hidden-from-browsers getter of a string-keyed bool. Like the other ItemMenu pairs,
        /// it shares its DispId with the setter declared just below.
        /// </summary>
        [System.Runtime.InteropServices.TypeLibFunc(((short)(1024)))]
        [System.Runtime.InteropServices.DispId(1745027113)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool get_ItemMenuVisible(
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sToolName);

        [System.Runtime.InteropServices.DispId(1745027113)]
        [System.Runtime.InteropServices.TypeLibFunc(((short)(1024)))]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void set_ItemMenuVisible(
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sToolName, 
            [System.Runtime.InteropServices.In()] bool p1);

        /// <summary>
        /// Both accessors marshal the value as an IDispatch pointer. Whatever is read back is a COM
        /// object wrapped by the runtime, and it is typed as object because the interface does not
        /// name its class.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1745027112)]
        object SmallIcons
        {
            [System.Runtime.InteropServices.DispId(1745027112)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            // A managed object assigned here is exposed to native code through a COM-callable
            // wrapper that implements IDispatch. Assigning null sends a null pointer.
            [System.Runtime.InteropServices.DispId(1745027112)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In()]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)]
            set;
        }

        /// <summary>
        /// The band object is passed In/Out as an IDispatch reference. The callee may therefore
        /// replace what the caller's variable refers to, so use the variable after the call rather
        /// than a copy taken before it.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809396)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SetaMenuPersonalizadoPorBand(
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object oBand);

        /// <summary>
        /// This is a ref System.Array with no MarshalAs, so the runtime's default array marshaling
        /// applies. Because it is In/Out, the caller's variable may hold a different array once the
        /// call returns.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809397)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SetaMenuPersonalizadoPorArray(
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref System.Array vMenu);

        /// <summary>
        /// The array is sent as a SAFEARRAY of VT_RECORD elements described by
        /// EvraRia.PrItemMenuLista. Every element must be that struct for the runtime to build the
        /// record array, and since it is passed by ref, a replacement array can come back.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809398)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SetaMenuPersonalizado(
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.SafeArray, SafeArraySubType=System.Runtime.InteropServices.VarEnum.VT_RECORD, SafeArrayUserDefinedSubType=typeof(EvraRia.PrItemMenuLista))] ref System.Array vMenu);

        /// <summary>
        /// The menu object goes by ref as IDispatch and may be replaced on return, while the
        /// caption is a by-value BSTR. The pair Esconde/MostraMenuNaAplicacao declared below takes
        /// no arguments, so whatever they act on must already be held by the native object.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809401)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void AdicionaMenuNaAplicacao(
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object oMenuAplicacao, 
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sCaption);

        /// <summary>
        /// This method has no parameters. It works only on state the native object already holds,
        /// such as anything set up by an earlier call; nothing is passed in here.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809402)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void EscondeMenuNaAplicacao();

        [System.Runtime.InteropServices.DispId(1610809403)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void MostraMenuNaAplicacao();

        /// <summary>
        /// The result is a 32-bit int (a COM long). The count is computed inside the native object,
        /// because no managed code here keeps any list.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809404)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int ContaItensChecados();

        /// <summary>
        /// This returns a 32-bit int, like ContaItensChecados, but under its own DispId and slot,
        /// so the two calls are separate requests to the native object.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809405)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int ContaItensSelecionados();

        /// <summary>
        /// The bool result and the In/Out array come back together. The callee can hand back a
        /// different array, so read iIndices after the call, and check the returned flag before
        /// trusting its contents.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809406)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool RetornaIndicesSelecionados(
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref System.Array iIndices);

        /// <summary>
        /// An ordinary by-value bool property whose getter and setter share DispId 1745027111.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1745027111)]
        bool NaoSelecionar
        {
            [System.Runtime.InteropServices.DispId(1745027111)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispId(1745027111)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In()]
            set;
        }

        /// <summary>
        /// The setter is declared before its getter, so it takes the lower vtable slot. Swapping
        /// the two declarations would send each early-bound call to the other's entry point. Both
        /// accessors are flagged FNonBrowsable.
        /// </summary>
        [System.Runtime.InteropServices.TypeLibFunc(((short)(1024)))]
        [System.Runtime.InteropServices.DispId(1745027110)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void set_EnabledAtualizaStatus(
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref bool p0);

        [System.Runtime.InteropServices.TypeLibFunc(((short)(1024)))]
        [System.Runtime.InteropServices.DispId(1745027110)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool get_EnabledAtualizaStatus();

        /// <summary>
        /// The caption goes by ref as a BSTR, so the native side can write a new string back.
        /// Callers that omit ref get a temporary, and that write-back is lost.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1745027109)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void set_BotaoCaption(
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string p0);

        /// <summary>
        /// Returns the caption as a BSTR converted to a managed string. A null BSTR from the native
        /// side arrives as null, not as an empty string.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1745027109)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string get_BotaoCaption();

        /// <summary>
        /// This is one of several flag pairs declared setter first with a by-ref bool. The
        /// setter-then-getter order fixes their vtable slots, and the same holds for BotaoEnabled
        /// and BotaoEliminar below.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1745027108)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void set_BotaoVisivel(
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref bool p0);

        [System.Runtime.InteropServices.DispId(1745027108)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool get_BotaoVisivel();

        /// <summary>
        /// A by-ref bool setter, as with BotaoVisivel. A caller passing a variable may see it
        /// changed after the call.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1745027107)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void set_BotaoEnabled(
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref bool p0);

        [System.Runtime.InteropServices.DispId(1745027107)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool get_BotaoEnabled();

        /// <summary>
        /// The same by-ref setter and getter pattern under DispId 1745027106. The getter follows
        /// immediately and must keep its place.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1745027106)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void set_BotaoEliminar(
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref bool p0);

        [System.Runtime.InteropServices.DispId(1745027106)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool get_BotaoEliminar();

        /// <summary>
        /// The singular and plural counter texts are separate BSTR properties with adjacent
        /// DispIds. Setting one leaves the other unchanged as far as this interface shows.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1745027105)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void set_ContadorSingular(
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string p0);

        [System.Runtime.InteropServices.DispId(1745027105)]
        [System.Runtime.CompilerServices.SpecialName()]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string get_ContadorSingular();

        /// <summary>
        /// The plural text, passed by ref as a BSTR like its singular counterpart.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1745027104)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void set_ContadorPlural(
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string p0);

        [System.Runtime.InteropServices.DispId(1745027104)]
        [System.Runtime.CompilerServices.SpecialName()]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string get_ContadorPlural();

        /// <summary>
        /// This is read-only because only a getter is declared, and that getter is flagged
        /// FNonBrowsable. The value is an int produced by the native object.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1745027103)]
        int ColunaCount
        {
            [System.Runtime.InteropServices.TypeLibFunc(((short)(1024)))]
            [System.Runtime.InteropServices.DispId(1745027103)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }

        /// <summary>
        /// A read-only int with a hidden getter. It is 32-bit, while several index parameters below
        /// are 16-bit shorts, so a short cannot address a row beyond 32767 even when this count is
        /// larger.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1745027102)]
        int ListCount
        {
            [System.Runtime.InteropServices.TypeLibFunc(((short)(1024)))]
            [System.Runtime.InteropServices.DispId(1745027102)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }

        /// <summary>
        /// A by-ref bool setter followed by its getter. The declaration order of the two sets their
        /// vtable slots.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1745027101)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void set_OrdenaPorColuna(
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref bool p0);

        [System.Runtime.InteropServices.DispId(1745027101)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool get_OrdenaPorColuna();

        /// <summary>
        /// Same by-ref setter and getter shape as OrdenaPorColuna, under its own DispId.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1745027100)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void set_SelecaoPorLinha(
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref bool p0);

        [System.Runtime.InteropServices.DispId(1745027100)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool get_SelecaoPorLinha();

        /// <summary>
        /// A plain read/write bool property with a by-value setter, unlike the neighbouring
        /// get_/set_ method pairs.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1745027099)]
        bool QuebraColunasImpressao
        {
            [System.Runtime.InteropServices.DispId(1745027099)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispId(1745027099)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In()]
            set;
        }

        /// <summary>
        /// A by-ref bool setter that precedes its getter, matching the layout of the other flag
        /// pairs.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1745027098)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void set_GridLines(
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref bool p0);

        [System.Runtime.InteropServices.DispId(1745027098)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool get_GridLines();

        /// <summary>
        /// CheckBox is a by-ref bool pair. The per-row Check accessors that follow take a row index
        /// instead and pass their value by value.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1745027097)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void set_CheckBox(
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref bool p0);

        [System.Runtime.InteropServices.DispId(1745027097)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool get_CheckBox();

        /// <summary>
        /// This is an indexed property: the int row index comes first and the bool value p1 last,
        /// passed by value. Both accessors are hidden from browsers.
        /// </summary>
        [System.Runtime.InteropServices.TypeLibFunc(((short)(1024)))]
        [System.Runtime.InteropServices.DispId(1745027096)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void set_Check(
            [System.Runtime.InteropServices.In()] int iIndex, 
            [System.Runtime.InteropServices.In()] bool p1);

        /// <summary>
        /// Reads the bool for a given int index. An index the native object rejects surfaces as an
        /// exception, not as false.
        /// </summary>
        [System.Runtime.InteropServices.TypeLibFunc(((short)(1024)))]
        [System.Runtime.InteropServices.DispId(1745027096)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool get_Check(
            [System.Runtime.InteropServices.In()] int iIndex);

        /// <summary>
        /// An indexed bool keyed by an int column index, with the value last and by value, and
        /// hidden from browsers. The index is an int, while ListRemove and the column sort methods
        /// use a short.
        /// </summary>
        [System.Runtime.InteropServices.TypeLibFunc(((short)(1024)))]
        [System.Runtime.InteropServices.DispId(1745027095)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void set_ColunaVisivel(
            [System.Runtime.InteropServices.In()] int iIndex, 
            [System.Runtime.InteropServices.In()] bool p1);

        [System.Runtime.InteropServices.TypeLibFunc(((short)(1024)))]
        [System.Runtime.InteropServices.DispId(1745027095)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool get_ColunaVisivel(
            [System.Runtime.InteropServices.In()] int iIndex);

        /// <summary>
        /// A column-indexed bool like ColunaVisivel but without the FNonBrowsable flag. The setter
        /// again takes the index first and the value last.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1745027094)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void set_ColunaPodeOrdenar(
            [System.Runtime.InteropServices.In()] int iIndex, 
            [System.Runtime.InteropServices.In()] bool p1);

        [System.Runtime.InteropServices.DispId(1745027094)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool get_ColunaPodeOrdenar(
            [System.Runtime.InteropServices.In()] int iIndex);

        /// <summary>
        /// The list array goes In/Out by ref, so the caller's variable may refer to a different
        /// array afterwards.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809407)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void CheckList(
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref System.Array sLista);

        /// <summary>
        /// A BSTR passed by ref, so the native side may write back into the caller's string
        /// variable.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1745027093)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void set_InfoStatus(
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string p0);

        [System.Runtime.InteropServices.DispId(1745027093)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string get_InfoStatus();

        /// <summary>
        /// A by-ref bool setter, declared before its getter like the other flag pairs.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1745027092)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void set_StatusBarVisible(
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref bool p0);

        [System.Runtime.InteropServices.DispId(1745027092)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool get_StatusBarVisible();

        /// <summary>
        /// The selected index is an int passed by ref, and both accessors are hidden from browsers.
        /// Because it is In/Out, the callee can overwrite the value the caller supplied.
        /// </summary>
        [System.Runtime.InteropServices.TypeLibFunc(((short)(1024)))]
        [System.Runtime.InteropServices.DispId(1745027091)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void set_ItemSelecionado(
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref int p0);

        [System.Runtime.InteropServices.TypeLibFunc(((short)(1024)))]
        [System.Runtime.InteropServices.DispId(1745027091)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int get_ItemSelecionado();

        /// <summary>
        /// iColuna is optional with a default of 1 but is followed by the required p2. A positional
        /// call must therefore supply it, and only a named-argument call such as
        /// set_ListItemTag(row, p2: tag) can skip it and get 1. The tag crosses as a VARIANT.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1745027090)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void set_ListItemTag(
            [System.Runtime.InteropServices.In()] int iLinha, 
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.DefaultParameterValue((System.Int16)1)] short iColuna, 
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object p2);

        /// <summary>
        /// The getter declares the default with C# syntax, so get_ListItemTag(row) reads column 1.
        /// The tag returns as a VARIANT boxed into object, and its runtime type depends on what was
        /// stored.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1745027090)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        object get_ListItemTag(
            [System.Runtime.InteropServices.In()] int iLinha, 
            [System.Runtime.InteropServices.In()] short iColuna = 1);

        /// <summary>
        /// This has the same row, optional column and value layout as set_ListItemTag, but the
        /// value is a BSTR string. It is hidden from browsers.
        /// </summary>
        [System.Runtime.InteropServices.TypeLibFunc(((short)(1024)))]
        [System.Runtime.InteropServices.DispId(1745027089)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void set_ListItem(
            [System.Runtime.InteropServices.In()] int iLinha, 
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.DefaultParameterValue((System.Int16)1)] short iColuna, 
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string p2);

        /// <summary>
        /// Returns the cell text as a BSTR, with column 1 when iColuna is omitted. For example,
        /// get_ListItem(3) and get_ListItem(3, 1) send the same arguments.
        /// </summary>
        [System.Runtime.InteropServices.TypeLibFunc(((short)(1024)))]
        [System.Runtime.InteropServices.DispId(1745027089)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string get_ListItem(
            [System.Runtime.InteropServices.In()] int iLinha, 
            [System.Runtime.InteropServices.In()] short iColuna = 1);

        /// <summary>
        /// There is no row parameter: only an optional column (default 1) and the required string.
        /// A positional call must therefore pass the column, and leaving it out works only with p1:
        /// as a named argument.
        /// </summary>
        [System.Runtime.InteropServices.TypeLibFunc(((short)(1024)))]
        [System.Runtime.InteropServices.DispId(1745027088)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void set_ListSelected(
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.DefaultParameterValue((System.Int16)1)] short iColuna, 
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string p1);

        /// <summary>
        /// Reads a string for a column, defaulting to 1. With no row index, which row is read is
        /// decided inside the native object.
        /// </summary>
        [System.Runtime.InteropServices.TypeLibFunc(((short)(1024)))]
        [System.Runtime.InteropServices.DispId(1745027088)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string get_ListSelected(
            [System.Runtime.InteropServices.In()] short iColuna = 1);

        /// <summary>
        /// Both the index and the column travel as VARIANTs, so any value the runtime can turn into
        /// a VARIANT compiles. The native object alone decides which kinds, such as numbers or
        /// strings, it accepts.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1745027087)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string get_ItemPorColuna(
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object vIndex, 
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object vColuna);

        /// <summary>
        /// The setter takes the two VARIANT keys first and the BSTR value last, in the COM put
        /// order.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1745027087)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void set_ItemPorColuna(
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object vIndex, 
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object vColuna, 
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string p2);

        /// <summary>
        /// The column is a VARIANT and the result a BSTR. The pair shares DispId 1745027086.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1745027086)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string get_SelectedByColumn(
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object vColuna);

        [System.Runtime.InteropServices.DispId(1745027086)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void set_SelectedByColumn(
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object vColuna, 
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string p1);

        /// <summary>
        /// OLE_COLOR is a 32-bit unsigned value. When the top byte is 0, red is in the low byte,
        /// then green, then blue, so pure red is 255 (0x000000FF) and pure blue is 16711680
        /// (0x00FF0000). ComAliasName only records the type-library alias; it does not change
        /// marshaling.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1745027085)]
        [return: System.Runtime.InteropServices.ComAliasName("stdole.OLE_COLOR")]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        uint get_BackColor();

        /// <summary>
        /// The colour is passed by ref as a uint. A System.Drawing.Color must first be converted,
        /// for example with ColorTranslator.ToOle, and cast to uint.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1745027085)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void set_BackColor(
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.ComAliasName("stdole.OLE_COLOR")] ref uint p0);

        /// <summary>
        /// Returns the foreground OLE_COLOR with the same byte layout as get_BackColor.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1745027084)]
        [return: System.Runtime.InteropServices.ComAliasName("stdole.OLE_COLOR")]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        uint get_ForeColor();

        [System.Runtime.InteropServices.DispId(1745027084)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void set_ForeColor(
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.ComAliasName("stdole.OLE_COLOR")] ref uint p0);

        /// <summary>
        /// The font is a stdole.StdFont marshaled as an interface pointer. Reading it gives a
        /// wrapper around the native font object, and setting it hands over a reference, not a copy
        /// made by this interface.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1745027083)]
        stdole.StdFont Font
        {
            [System.Runtime.InteropServices.DispId(1745027083)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispId(1745027083)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In()]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            set;
        }

        /// <summary>
        /// iIndex is a 16-bit short, so the largest index a caller can pass is 32767. A larger int
        /// index must be range-checked before casting, or the cast wraps.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809408)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ListRemove(
            [System.Runtime.InteropServices.In()] short iIndex);

        /// <summary>
        /// A parameterless call. Its effect depends entirely on the native object's current state.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809409)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void AtualizaStatus();

        [System.Runtime.InteropServices.DispId(1610809410)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void AtualizaColunas();

        /// <summary>
        /// The elements array goes In/Out by ref, and iIndice is an optional by-ref short that
        /// defaults to 0. An omitted iIndice is passed as a temporary holding 0.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809411)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void AdicionaItens(
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref System.Array sElementos, 
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.DefaultParameterValue((System.Int16)0)] ref short iIndice);

        /// <summary>
        /// The row index is an int, while ListRemove uses a short. The bool result and the possibly
        /// replaced array are both available after the call.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809412)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool AlteraItens(
            [System.Runtime.InteropServices.In()] int iIndex, 
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref System.Array sElementos);

        /// <summary>
        /// Every descriptive argument is an optional VARIANT. An omitted object argument with no
        /// default is sent as Type.Missing, which the runtime marshals as a missing-parameter
        /// VARIANT. iInd alone defaults to a boxed short -1, and both trailing by-ref bools default
        /// to true.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809413)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ColunaAdiciona(
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.DefaultParameterValue(((System.Int16)(-1)))] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object iInd, 
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object sKey, 
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object sText, 
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object iWidth, 
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object iAlign, 
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object sTAG, 
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.DefaultParameterValue(true)] ref bool bVisivel, 
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.DefaultParameterValue(true)] ref bool bPodeOrdenar);

        /// <summary>
        /// iInd is required here, and bVisivel is passed by value with a default of true. The
        /// callee therefore cannot write back to it, unlike the by-ref bVisivel of ColunaAdiciona.
        /// bPodeOrdenar remains by ref and defaults to true.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809414)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ColunaAltera(
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object iInd, 
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object sKey, 
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object sText, 
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object iWidth, 
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object iAlign, 
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object sTAG, 
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.DefaultParameterValue(true)] bool bVisivel, 
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.DefaultParameterValue(true)] ref bool bPodeOrdenar);

        /// <summary>
        /// Every argument after iInd is In/Out by ref, so the call can fill the caller's variables.
        /// An omitted VARIANT starts as Type.Missing, an omitted bVisivel as false (no default is
        /// given) and an omitted bPodeOrdenar as true.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809415)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ColunaInfo(
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object iInd, 
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object sKey, 
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object sText, 
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object iWidth, 
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object iAlign, 
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object sTAG, 
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] ref bool bVisivel, 
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.DefaultParameterValue(true)] ref bool bPodeOrdenar);

        /// <summary>
        /// The column is a short, and bAscendente is an optional VARIANT by ref. If it is left out,
        /// a missing-parameter VARIANT is sent and the native object picks the behaviour.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809416)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void OrdenarColuna(
            [System.Runtime.InteropServices.In()] short iIndex, 
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object bAscendente);

        /// <summary>
        /// Takes only a short column index, with no direction argument, unlike OrdenarColuna.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809417)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ColunaOrdena(
            [System.Runtime.InteropServices.In()] short iIndex);

        /// <summary>
        /// The column travels as a VARIANT, so the same call site can pass whatever key kinds the
        /// native object accepts.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809418)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ColunaRemove(
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object iInd);

        /// <summary>
        /// bBotaoEnabled is optional without a default, so an omitted argument is sent as false in
        /// a temporary. Since it is by ref, a supplied variable may be changed on return.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809419)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ListClear(
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] ref bool bBotaoEnabled);

        /// <summary>
        /// Both copy methods take no arguments, so what they copy is decided by the native object's
        /// current list state.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809433)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void CopiarComotexto();

        [System.Runtime.InteropServices.DispId(1610809434)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void CopiarComoPlanilha();

        /// <summary>
        /// A by-ref bool setter placed before its getter, like the other flag pairs.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1745027082)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void set_BotaoImprimirVisivel(
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref bool p0);

        [System.Runtime.InteropServices.DispId(1745027082)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool get_BotaoImprimirVisivel();

        /// <summary>
        /// The Enabled pair for the print button, with the same by-ref layout as the Visivel pair
        /// above it.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1745027081)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void set_BotaoImprimirEnabled(
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref bool p0);

        [System.Runtime.InteropServices.DispId(1745027081)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool get_BotaoImprimirEnabled();

        /// <summary>
        /// The limit is an int passed by ref, declared setter first. Values are not checked here,
        /// so zero or negative values reach the native object unchanged.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1745027080)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void set_NumeroMaximoLinhas(
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref int p0);

        [System.Runtime.InteropServices.DispId(1745027080)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int get_NumeroMaximoLinhas();

        /// <summary>
        /// The object is passed by ref as IDispatch, so the callee may swap the caller's reference.
        /// A managed object is exposed through a COM-callable wrapper.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809450)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SetaClasseGeral(
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object Geral);

        /// <summary>
        /// Takes no arguments. Any ordering it needs relative to other calls is enforced, if at
        /// all, inside the native object.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809451)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SetaFimDeConsulta();

        /// <summary>
        /// The BSTR is passed by ref, so the caller's string may be replaced.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1745027079)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void set_CabecalhoImpressao(
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string p0);

        [System.Runtime.InteropServices.DispId(1745027079)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string get_CabecalhoImpressao();

        /// <summary>
        /// Same by-ref BSTR pattern under its own DispId.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1745027078)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void set_CabecalhoCriterio(
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string p0);

        [System.Runtime.InteropServices.DispId(1745027078)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string get_CabecalhoCriterio();

        /// <summary>
        /// The value is a 16-bit short, so only -32768 to 32767 can be set.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1745027077)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void set_CaracteresPorLinha(
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short p0);

        [System.Runtime.InteropServices.DispId(1745027077)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        short get_CaracteresPorLinha();

        /// <summary>
        /// A parameterless method. It is separate from the get_/set_BotaoImprimir flag pairs, with
        /// its own DispId and vtable slot.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809452)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void BotaoImprimir();

        /// <summary>
        /// The enum is passed by ref and crosses as its underlying integer, so the callee can write
        /// back a different member.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1745027076)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void set_SaidaImpressao(
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref EvraRia.enumSaidaImpressao p0);

        [System.Runtime.InteropServices.DispId(1745027076)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        EvraRia.enumSaidaImpressao get_SaidaImpressao();

        /// <summary>
        /// Takes an int index by value. An index the native object rejects comes back as an
        /// exception.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809455)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void PosicionaListaNoItem(
            [System.Runtime.InteropServices.In()] int iIndex);

        [System.Runtime.InteropServices.DispId(1610809456)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void PosicionaListaNoItemSelecionado();

        /// <summary>
        /// A plain read/write bool property with a by-value setter and a shared DispId.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1745027075)]
        bool Enabled
        {
            [System.Runtime.InteropServices.DispId(1745027075)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispId(1745027075)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In()]
            set;
        }

        /// <summary>
        /// Both the row (int) and column (short) are required here, with no default column as in
        /// get_ListItem. The colour returns as a uint OLE_COLOR.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1745027074)]
        [return: System.Runtime.InteropServices.ComAliasName("stdole.OLE_COLOR")]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        uint get_ListItemForeColor(
            [System.Runtime.InteropServices.In()] int iLinha, 
            [System.Runtime.InteropServices.In()] short iColuna);

        /// <summary>
        /// Row, column and colour are all by value, so the caller's colour variable is never
        /// changed, unlike set_ForeColor.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1745027074)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void set_ListItemForeColor(
            [System.Runtime.InteropServices.In()] int iLinha, 
            [System.Runtime.InteropServices.In()] short iColuna, 
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.ComAliasName("stdole.OLE_COLOR")] uint p2);

        /// <summary>
        /// Takes only a row and one OLE_COLOR by value, with no column argument.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809457)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SetForeColorLinha(
            [System.Runtime.InteropServices.In()] int iLinha, 
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.ComAliasName("stdole.OLE_COLOR")] uint vColor);

        /// <summary>
        /// Row and column are required, and the result is a VARIANT_BOOL converted to bool.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1745027073)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool get_ListItemBold(
            [System.Runtime.InteropServices.In()] int iLinha, 
            [System.Runtime.InteropServices.In()] short iColuna);

        /// <summary>
        /// The bool value comes last, after the row and column, in the COM put order.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1745027073)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void set_ListItemBold(
            [System.Runtime.InteropServices.In()] int iLinha, 
            [System.Runtime.InteropServices.In()] short iColuna, 
            [System.Runtime.InteropServices.In()] bool p2);

        /// <summary>
        /// A row-wide bool set by value, with no column argument, like SetForeColorLinha.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809458)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SetBoldLinha(
            [System.Runtime.InteropServices.In()] int iLinha, 
            [System.Runtime.InteropServices.In()] bool bValor);

        /// <summary>
        /// An enum-typed property with a by-value setter. The enum crosses as its underlying
        /// integer.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1745027072)]
        EvraRia.enumBotoesMovimentoItens BotoesMovimentoItens
        {
            [System.Runtime.InteropServices.DispId(1745027072)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispId(1745027072)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In()]
            set;
        }

        [System.Runtime.InteropServices.DispId(1610809461)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void EscondeJanelaProcuraLista();

        /// <summary>
        /// The key is a VARIANT, so it may be any value the native object accepts as an icon key.
        /// Row and column are required.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809462)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SetaIcone(
            [System.Runtime.InteropServices.In()] int iLinha, 
            [System.Runtime.InteropServices.In()] short iColuna, 
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object vKey);

        /// <summary>
        /// Like SetaIcone but takes an EvraRia.enumIconesPreDefinidosPRList value, which crosses as
        /// its underlying integer.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809463)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SetaIconePreDefinido(
            [System.Runtime.InteropServices.In()] int iLinha, 
            [System.Runtime.InteropServices.In()] short iColuna, 
            [System.Runtime.InteropServices.In()] EvraRia.enumIconesPreDefinidosPRList iIcone);

        /// <summary>
        /// Every parameter after the search value has a C# default: column 0, both flags false and
        /// start item 0. So SelecionarItem(v) equals SelecionarItem(v, 0, false, false, 0). The
        /// result is a 32-bit int.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809464)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int SelecionarItem(
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object vProcurarConteudo, 
            [System.Runtime.InteropServices.In()] short iColuna = 0, 
            [System.Runtime.InteropServices.In()] bool bDiferenciarMaiuscMinusc = false, 
            [System.Runtime.InteropServices.In()] bool bProcurarConteudoInteiro = false, 
            [System.Runtime.InteropServices.In()] int iApartirItem = 0);

        [System.Runtime.InteropServices.DispId(1610809465)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ListaItensMenuImmediate();

        /// <summary>
        /// A read-only IDispatch property. The object it returns is wrapped by the runtime and
        /// typed as object.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1745027194)]
        object pMenuLista
        {
            [System.Runtime.InteropServices.DispId(1745027194)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }

        /// <summary>
        /// An int-indexed BSTR property split into getter and setter methods that share one DispId.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1745027197)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string get_ColunaHistorico(
            [System.Runtime.InteropServices.In()] int iIndex);

        [System.Runtime.InteropServices.DispId(1745027197)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void set_ColunaHistorico(
            [System.Runtime.InteropServices.In()] int iIndex, 
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string p1);

        /// <summary>
        /// This is read-only and marshaled as a VARIANT. The boxed value's type is chosen by the
        /// native object, so callers must convert it explicitly rather than assume an int or
        /// IntPtr.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1745027201)]
        object hWnd
        {
            [System.Runtime.InteropServices.DispId(1745027201)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }

        /// <summary>
        /// A 16-bit short getter, paired with a by-ref short setter below.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1745027200)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        short get_MousePointer();

        [System.Runtime.InteropServices.DispId(1745027200)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void set_MousePointer(
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short p0);

        /// <summary>
        /// A string-keyed bool like the other ItemMenu pairs, but neither accessor is hidden from
        /// browsers.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1745027204)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool get_ItemMenuChecked(
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sToolName);

        [System.Runtime.InteropServices.DispId(1745027204)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void set_ItemMenuChecked(
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sToolName, 
            [System.Runtime.InteropServices.In()] bool p1);

        /// <summary>
        /// Both coordinates are 32-bit floats named x and Y, and the result is an int. The
        /// interface does not define the coordinate unit.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809515)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int HitTest(
            [System.Runtime.InteropServices.In()] float x, 
            [System.Runtime.InteropServices.In()] float Y);

        /// <summary>
        /// The IDispatch argument is In/Out by ref, so the callee can hand back an object in the
        /// caller's variable. bSomenteSelecionados defaults to false, and the bool result comes
        /// back separately.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809553)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool ObterImpressao(
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object oObjImpressao, 
            [System.Runtime.InteropServices.In()] bool bSomenteSelecionados = false);

        /// <summary>
        /// The text is a BSTR, the column defaults to 0 and both flags default to false, so
        /// SelecionarAgrupando(s) sends s, 0, false, false.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809600)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int SelecionarAgrupando(
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sTexto, 
            [System.Runtime.InteropServices.In()] short iColuna = 0, 
            [System.Runtime.InteropServices.In()] bool bDifMaiuscMinusc = false, 
            [System.Runtime.InteropServices.In()] bool bPalavraInteira = false);

        /// <summary>
        /// The key is a VARIANT, so the call compiles for any argument type, and rejection happens
        /// in the native object.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809614)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SelecionarByKey(
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object Index);

        /// <summary>
        /// The row index is a VARIANT and the column a short that defaults to 1. Its DispId is not
        /// 0 (DISPID_VALUE), so late-bound callers cannot reach it as the default member despite
        /// the name.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1745027337)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string get_Item(
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object Index, 
            [System.Runtime.InteropServices.In()] short iColuna = 1);

        [System.Runtime.InteropServices.DispId(1610809615)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ListRemoveSelecionados();

        /// <summary>
        /// aChaves is an optional VARIANT by ref, sent as Type.Missing when omitted. iIndice is by
        /// value and defaults to 0, unlike the by-ref iIndice of AdicionaItens.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809616)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void AdicionaItens2(
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref System.Array aElementos, 
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object aChaves, 
            [System.Runtime.InteropServices.In()] short iIndice = 0);

        /// <summary>
        /// A parameterized get_ method keyed by a BSTR column name. The result is a 16-bit short.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1745027336)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        short get_GetColumnIndex(
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sColuna);

        /// <summary>
        /// This is like SetaMenuPersonalizado, but the SAFEARRAY's VT_RECORD elements must be
        /// EvraRia.PrItemMenuListaEx structs, not PrItemMenuLista.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809626)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SetaMenuPersonalizadoEx(
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.SafeArray, SafeArraySubType=System.Runtime.InteropServices.VarEnum.VT_RECORD, SafeArrayUserDefinedSubType=typeof(EvraRia.PrItemMenuListaEx))] ref System.Array vMenu);

        [System.Runtime.InteropServices.DispId(1610809669)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void AjustaTamanhoColunas();

        /// <summary>
        /// A plain read/write bool property with by-value accessors.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1745027405)]
        bool ShowInfoMouse
        {
            [System.Runtime.InteropServices.DispId(1745027405)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispId(1745027405)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In()]
            set;
        }

        /// <summary>
        /// This adds bConsideraAcentos to the SelecionarAgrupando parameters, and it too defaults
        /// to false. Both methods keep their own DispIds and slots.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809726)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int SelecionarAgrupando2(
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sTexto, 
            [System.Runtime.InteropServices.In()] short iColuna = 0, 
            [System.Runtime.InteropServices.In()] bool bDifMaiuscMinusc = false, 
            [System.Runtime.InteropServices.In()] bool bPalavraInteira = false, 
            [System.Runtime.InteropServices.In()] bool bConsideraAcentos = false);

        /// <summary>
        /// This returns a VARIANT boxed as object, not an int, and has the extra accent flag
        /// inserted before iApartirItem. A positional call written for SelecionarItem's argument
        /// order would therefore bind its start item to bConsideraAcentos.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809727)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
        object SelecionarItem2(
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object vProcurarConteudo, 
            [System.Runtime.InteropServices.In()] short iColuna = 0, 
            [System.Runtime.InteropServices.In()] bool bDiferenciarMaiuscMinusc = false, 
            [System.Runtime.InteropServices.In()] bool bProcurarConteudoInteiro = false, 
            [System.Runtime.InteropServices.In()] bool bConsideraAcentos = false, 
            [System.Runtime.InteropServices.In()] int iApartirItem = 0);

        /// <summary>
        /// The first of several property-style members for the same named feature. Each has its own
        /// DispId and a by-value setter.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1745027468)]
        bool BarraCriteriosAtiva
        {
            [System.Runtime.InteropServices.DispId(1745027468)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispId(1745027468)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In()]
            set;
        }

        [System.Runtime.InteropServices.DispId(1745027467)]
        bool BarraCriteriosAutoOcultar
        {
            [System.Runtime.InteropServices.DispId(1745027467)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispId(1745027467)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In()]
            set;
        }

        /// <summary>
        /// The value is a 32-bit float. No unit is defined by the interface.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1745027466)]
        float BarraCriteriosAltura
        {
            [System.Runtime.InteropServices.DispId(1745027466)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispId(1745027466)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In()]
            set;
        }

        /// <summary>
        /// A BSTR property with both accessors flagged FNonBrowsable. The setter takes its string
        /// by value.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1745027465)]
        string BarraCriteriosInfoMsg
        {
            [System.Runtime.InteropServices.DispId(1745027465)]
            [System.Runtime.InteropServices.TypeLibFunc(((short)(1024)))]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispId(1745027465)]
            [System.Runtime.InteropServices.TypeLibFunc(((short)(1024)))]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In()]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            set;
        }

        /// <summary>
        /// A plain read/write bool property.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1745027464)]
        bool AncorarAoForm
        {
            [System.Runtime.InteropServices.DispId(1745027464)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispId(1745027464)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In()]
            set;
        }

        /// <summary>
        /// vKey (a VARIANT) and bPreDefinido are In/Out by ref, so the call can fill both caller
        /// variables. Row and column go in by value.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809796)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void PegaIcone(
            [System.Runtime.InteropServices.In()] int iLinha, 
            [System.Runtime.InteropServices.In()] short iColuna, 
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object vKey, 
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref bool bPreDefinido);

        /// <summary>
        /// Both methods here take no arguments and act only on the native object's current state.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809865)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ExecutaBotaoLocalizar();

        [System.Runtime.InteropServices.DispId(1610809866)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void EscondeBarraCriterios();

        /// <summary>
        /// The items go as a single by-value VARIANT, not the typed record SAFEARRAYs of the
        /// earlier SetaMenuPersonalizado variants. Any shape therefore compiles, and only the
        /// native object validates it.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809877)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SetaMenuPersonalizadoEx2(
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object oItens);

        /// <summary>
        /// The control is an IDispatch passed by ref, which may be replaced on return. The bool
        /// flag goes by value.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809940)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SubstituiListView(
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object oControle, 
            [System.Runtime.InteropServices.In()] bool bEscondeListView);

        /// <summary>
        /// A plain read/write bool with a by-value setter.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1745027678)]
        bool BarraCriteriosSemLocalizar
        {
            [System.Runtime.InteropServices.DispId(1745027678)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispId(1745027678)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In()]
            set;
        }

        [System.Runtime.InteropServices.DispId(1745027677)]
        bool BotoesLaterais
        {
            [System.Runtime.InteropServices.DispId(1745027677)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispId(1745027677)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In()]
            set;
        }

        /// <summary>
        /// The result is marshaled as an interface pointer of type EvraRia.CItemMenuLista, so
        /// callers get a typed wrapper rather than a bare object. The lookup key is a BSTR.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1745027688)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        EvraRia.CItemMenuLista get_pItemMenu(
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sToolName);

        /// <summary>
        /// An enum property with a by-value setter. The value crosses as the enum's underlying
        /// integer.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1745027687)]
        EvraRia.PrCtrlBorderStyle BarraCriteriosBorderStyle
        {
            [System.Runtime.InteropServices.DispId(1745027687)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispId(1745027687)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In()]
            set;
        }

        /// <summary>
        /// A plain read/write bool with a by-value setter.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1745027697)]
        bool ColumnHeadersVisible
        {
            [System.Runtime.InteropServices.DispId(1745027697)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispId(1745027697)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In()]
            set;
        }

        /// <summary>
        /// A plain read/write bool property.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1745027706)]
        bool BotoesFecharAjuda
        {
            [System.Runtime.InteropServices.DispId(1745027706)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispId(1745027706)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In()]
            set;
        }

        /// <summary>
        /// The title is a by-value BSTR, so the caller's string is never changed.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610810052)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void AlteraTituloBotaoFechar(
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sTitulo);

        /// <summary>
        /// The getter returns an IDispatch. The setter below takes its object by ref, so the
        /// caller's reference may be replaced.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1745027789)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        object get_BarraCriteriosSSTab();

        [System.Runtime.InteropServices.DispId(1745027789)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void set_BarraCriteriosSSTab(
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object p0);

        /// <summary>
        /// A parameterless call whose effect depends on the native object's state.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610810098)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void HabilitaFmTabs();

        /// <summary>
        /// Returns a VARIANT_BOOL converted to bool. The call takes no arguments.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610810174)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool OrdenacaoAtualCrescente();

        /// <summary>
        /// This extends AdicionaItens2 with an optional by-ref aIcones VARIANT placed before
        /// iIndice. An omitted aChaves or aIcones is sent as Type.Missing, and iIndice defaults to
        /// 0 by value.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610810191)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void AdicionaItens3(
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref System.Array aElementos, 
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object aChaves, 
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object aIcones, 
            [System.Runtime.InteropServices.In()] short iIndice = 0);

        /// <summary>
        /// bAcionaExcel is an optional by-ref bool that defaults to false, so MenuCopiarPlanilha()
        /// passes a temporary false.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610810229)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void MenuCopiarPlanilha(
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.DefaultParameterValue(false)] ref bool bAcionaExcel);

        /// <summary>
        /// Takes no arguments. Once the native object has been released, later calls through its
        /// wrapper fail in the runtime.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610810312)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Finaliza();

        /// <summary>
        /// The lookup is by a BSTR value and a short column that defaults to 1, and the result is a
        /// short. Rows past 32767 cannot be represented in the result.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1745028049)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        short get_GetRowIndex(
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sValor, 
            [System.Runtime.InteropServices.In()] short iColuna = 1);

        /// <summary>
        /// A getter declared before its by-ref setter. This is the reverse of most flag pairs, and
        /// the order must stay as it is.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1745028058)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool get_ForcarBotoesItensMenu();

        [System.Runtime.InteropServices.DispId(1745028058)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void set_ForcarBotoesItensMenu(
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref bool p0);

        /// <summary>
        /// A parameterless call acting only on the native object's state.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610810421)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void AtualizaResize();

        /// <summary>
        /// A plain read/write bool with by-value accessors.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1745028150)]
        bool TotalizacaoAtiva
        {
            [System.Runtime.InteropServices.DispId(1745028150)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispId(1745028150)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In()]
            set;
        }

        /// <summary>
        /// Dialogo is the final vtable slot. A member declared after it would map to a slot the
        /// native object may not provide.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1745028151)]
        bool Dialogo
        {
            [System.Runtime.InteropServices.DispId(1745028151)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispId(1745028151)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In()]
            set;
        }
    }
}
