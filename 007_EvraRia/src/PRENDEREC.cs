/*
 * Declares three COM interop interfaces that let managed code call a component through its runtime
 * callable wrapper. No member has a managed body: each is marked InternalCall and is carried out
 * by the COM object. The three interfaces list the same members in the same order with the same
 * dispatch IDs, and differ only in their interface GUIDs. A caller casts the wrapper to whichever
 * one the object accepts in QueryInterface, and any state lives in that object, not here.
 */
namespace EvraRia
{
    using System.Reflection;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// The GUID is the interface ID the runtime requests when code casts a COM object to this type.
    /// With no InterfaceType attribute the interface is treated as dual, so calls go through vtable
    /// slots in declaration order, and moving, adding or removing a member shifts every later slot.
    /// DefaultMember names PEnd, the DispId 0 property, as the default member.
    /// </summary>
    [ComImport, Guid("30134D19-6BD3-4165-B09D-5970A2434152"), DefaultMember("PEnd"), TypeLibType(TypeLibTypeFlags.FHidden)]
    public interface prEndereco___v11
    {
        /// <summary>
        /// Declaration order, not name, fixes the vtable slot on a dual interface, so this member
        /// must stay first. The DispId is used only when the object is reached through IDispatch.
        /// </summary>
        [DispId(-552), MethodImpl(MethodImplOptions.InternalCall)]
        void About();

        /// <summary>
        /// Read-only, since no setter is declared. The result is marshaled as an interface pointer
        /// and arrives as an ObveTra.CPEndereco wrapper.
        /// </summary>
        [DispId(0)]
        ObveTra.CPEndereco PEnd { [DispId(0), MethodImpl(MethodImplOptions.InternalCall), TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)] [return: MarshalAs(UnmanagedType.Interface)] get; }

        /// <summary>
        /// Getter and setter share one DispId because IDispatch tells a property read from a write
        /// by its invoke flags. The [In] on the setter marshals the value in one direction only.
        /// </summary>
        [DispId(0x68030001)]
        prTipoCapturaEndereco TipoCapturaEndereco { [DispId(0x68030001), MethodImpl(MethodImplOptions.InternalCall)] get; [DispId(0x68030001), MethodImpl(MethodImplOptions.InternalCall)] [param: In] set; }

        [DispId(0x68030000)]
        bool Enabled { [DispId(0x68030000), MethodImpl(MethodImplOptions.InternalCall)] get; [DispId(0x68030000), MethodImpl(MethodImplOptions.InternalCall)] [param: In] set; }

        [DispId(0x68030002)]
        bool LogradouroObrigatorio { [DispId(0x68030002), MethodImpl(MethodImplOptions.InternalCall)] get; [DispId(0x68030002), MethodImpl(MethodImplOptions.InternalCall)] [param: In] set; }

        /// <summary>
        /// Returns nothing, so there is no result to check. A failing HRESULT from the component is
        /// turned into a managed exception rather than returned.
        /// </summary>
        [DispId(0x6003000a), MethodImpl(MethodImplOptions.InternalCall)]
        void LimpaInformacoes();

        [DispId(0x6803000b)]
        bool ObrigarCodigoLogradouro { [DispId(0x6803000b), MethodImpl(MethodImplOptions.InternalCall)] get; [DispId(0x6803000b), MethodImpl(MethodImplOptions.InternalCall)] [param: In] set; }

        [DispId(0x6803000c)]
        bool MostrarEnderecosIncompletos { [DispId(0x6803000c), MethodImpl(MethodImplOptions.InternalCall)] get; [DispId(0x6803000c), MethodImpl(MethodImplOptions.InternalCall)] [param: In] set; }

        [DispId(0x6003000d), MethodImpl(MethodImplOptions.InternalCall)]
        void SetLabels();

        [DispId(0x6803000e)]
        bool ReadOnly { [DispId(0x6803000e), MethodImpl(MethodImplOptions.InternalCall), TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)] get; [DispId(0x6803000e), MethodImpl(MethodImplOptions.InternalCall), TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)] [param: In] set; }

        [DispId(0x68030010)]
        prEstiloEdicaoEndereco EstiloEdicao { [DispId(0x68030010), MethodImpl(MethodImplOptions.InternalCall)] get; [DispId(0x68030010), MethodImpl(MethodImplOptions.InternalCall)] [param: In] set; }

        /// <summary>
        /// Marshaled as IDispatch, so the caller gets a late-bound object whose members must be
        /// reached through reflection or dynamic. There is no setter.
        /// </summary>
        [DispId(0x6803000f)]
        object ActiveControl { [DispId(0x6803000f), MethodImpl(MethodImplOptions.InternalCall), TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)] [return: MarshalAs(UnmanagedType.IDispatch)] get; }

        [DispId(0x68030011)]
        bool MostraCEPePesquisaCEP { [DispId(0x68030011), MethodImpl(MethodImplOptions.InternalCall)] get; [DispId(0x68030011), MethodImpl(MethodImplOptions.InternalCall)] [param: In] set; }

        /// <summary>
        /// The argument travels as IDispatch in both directions. The component receives the
        /// caller's object and may hand back a different one, which replaces the caller's variable
        /// after the call.
        /// </summary>
        [DispId(0x60030025), MethodImpl(MethodImplOptions.InternalCall)]
        void ObterImpressao([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oPreview);

        [DispId(0x68030026)]
        prTipoBorda TipoBorda { [DispId(0x68030026), MethodImpl(MethodImplOptions.InternalCall)] get; [DispId(0x68030026), MethodImpl(MethodImplOptions.InternalCall)] [param: In] set; }

        /// <summary>
        /// Label is split into explicit get_Label and set_Label methods marked SpecialName because
        /// its setter takes the value by ref, which a C# property setter cannot do. Both keep one
        /// DispId and must stay adjacent, in this order, to hold their slots.
        /// </summary>
        [DispId(0x68030028), MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_Label();

        /// <summary>
        /// Callers must pass a string variable, not a literal, since p0 is ref. It goes out as a
        /// BSTR, and whatever the component leaves in it is copied back into that variable.
        /// </summary>
        [DispId(0x68030028), MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        void set_Label([In, Out, MarshalAs(UnmanagedType.BStr)] ref string p0);

        /// <summary>
        /// The float is a 4-byte single on the COM side; changing it to double would no longer
        /// match this slot's signature.
        /// </summary>
        [DispId(0x68030027)]
        float LeftControl { [DispId(0x68030027), MethodImpl(MethodImplOptions.InternalCall)] get; [DispId(0x68030027), MethodImpl(MethodImplOptions.InternalCall)] [param: In] set; }
    }

    /// <summary>
    /// Same members, order and DispIds as prEndereco___v11, but under a different GUID. Any change
    /// to this layout must follow the component's definition for this GUID, not the other two
    /// declarations.
    /// </summary>
    [ComImport, Guid("56AB5552-D3BC-11D7-AE48-0040A70482AC"), TypeLibType(TypeLibTypeFlags.FHidden), DefaultMember("PEnd")]
    public interface prEndereco___v2
    {
        [DispId(-552), MethodImpl(MethodImplOptions.InternalCall)]
        void About();

        /// <summary>
        /// As the DefaultMember target, this getter is what reflection's InvokeMember reaches when
        /// called with an empty member name.
        /// </summary>
        [DispId(0)]
        ObveTra.CPEndereco PEnd { [DispId(0), MethodImpl(MethodImplOptions.InternalCall), TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)] [return: MarshalAs(UnmanagedType.Interface)] get; }

        [DispId(0x68030001)]
        prTipoCapturaEndereco TipoCapturaEndereco { [DispId(0x68030001), MethodImpl(MethodImplOptions.InternalCall)] get; [DispId(0x68030001), MethodImpl(MethodImplOptions.InternalCall)] [param: In] set; }

        [DispId(0x68030000)]
        bool Enabled { [DispId(0x68030000), MethodImpl(MethodImplOptions.InternalCall)] get; [DispId(0x68030000), MethodImpl(MethodImplOptions.InternalCall)] [param: In] set; }

        [DispId(0x68030002)]
        bool LogradouroObrigatorio { [DispId(0x68030002), MethodImpl(MethodImplOptions.InternalCall)] get; [DispId(0x68030002), MethodImpl(MethodImplOptions.InternalCall)] [param: In] set; }

        [DispId(0x6003000a), MethodImpl(MethodImplOptions.InternalCall)]
        void LimpaInformacoes();

        [DispId(0x6803000b)]
        bool ObrigarCodigoLogradouro { [DispId(0x6803000b), MethodImpl(MethodImplOptions.InternalCall)] get; [DispId(0x6803000b), MethodImpl(MethodImplOptions.InternalCall)] [param: In] set; }

        [DispId(0x6803000c)]
        bool MostrarEnderecosIncompletos { [DispId(0x6803000c), MethodImpl(MethodImplOptions.InternalCall)] get; [DispId(0x6803000c), MethodImpl(MethodImplOptions.InternalCall)] [param: In] set; }

        [DispId(0x6003000d), MethodImpl(MethodImplOptions.InternalCall)]
        void SetLabels();

        /// <summary>
        /// FNonBrowsable on both accessors only hides ReadOnly from type browsers; it stays fully
        /// callable.
        /// </summary>
        [DispId(0x6803000e)]
        bool ReadOnly { [DispId(0x6803000e), MethodImpl(MethodImplOptions.InternalCall), TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)] get; [DispId(0x6803000e), MethodImpl(MethodImplOptions.InternalCall), TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)] [param: In] set; }

        [DispId(0x68030010)]
        prEstiloEdicaoEndereco EstiloEdicao { [DispId(0x68030010), MethodImpl(MethodImplOptions.InternalCall)] get; [DispId(0x68030010), MethodImpl(MethodImplOptions.InternalCall)] [param: In] set; }

        [DispId(0x6803000f)]
        object ActiveControl { [DispId(0x6803000f), MethodImpl(MethodImplOptions.InternalCall), TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)] [return: MarshalAs(UnmanagedType.IDispatch)] get; }

        [DispId(0x68030011)]
        bool MostraCEPePesquisaCEP { [DispId(0x68030011), MethodImpl(MethodImplOptions.InternalCall)] get; [DispId(0x68030011), MethodImpl(MethodImplOptions.InternalCall)] [param: In] set; }

        /// <summary>
        /// Passing null leaves the component to supply the object; whatever it returns overwrites
        /// the ref argument.
        /// </summary>
        [DispId(0x60030025), MethodImpl(MethodImplOptions.InternalCall)]
        void ObterImpressao([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oPreview);

        [DispId(0x68030026)]
        prTipoBorda TipoBorda { [DispId(0x68030026), MethodImpl(MethodImplOptions.InternalCall)] get; [DispId(0x68030026), MethodImpl(MethodImplOptions.InternalCall)] [param: In] set; }

        /// <summary>
        /// get_Label returns a BSTR that the marshaler converts to a managed string.
        /// </summary>
        [DispId(0x68030028), MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_Label();

        [DispId(0x68030028), MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        void set_Label([In, Out, MarshalAs(UnmanagedType.BStr)] ref string p0);

        [DispId(0x68030027)]
        float LeftControl { [DispId(0x68030027), MethodImpl(MethodImplOptions.InternalCall)] get; [DispId(0x68030027), MethodImpl(MethodImplOptions.InternalCall)] [param: In] set; }
    }

    /// <summary>
    /// A third interface ID for the same member layout. Casting a wrapper to it fails with
    /// InvalidCastException when the object rejects this GUID in QueryInterface, even though the
    /// members match the other two.
    /// </summary>
    [ComImport, Guid("81E17527-D986-11D7-AE48-0040A70482AC"), TypeLibType(TypeLibTypeFlags.FHidden), DefaultMember("PEnd")]
    public interface prEndereco___v3
    {
        [DispId(-552), MethodImpl(MethodImplOptions.InternalCall)]
        void About();

        [DispId(0)]
        ObveTra.CPEndereco PEnd { [DispId(0), MethodImpl(MethodImplOptions.InternalCall), TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)] [return: MarshalAs(UnmanagedType.Interface)] get; }

        /// <summary>
        /// The value is marshaled as the enum's underlying integer, so prTipoCapturaEndereco must
        /// keep the numbering the component expects.
        /// </summary>
        [DispId(0x68030001)]
        prTipoCapturaEndereco TipoCapturaEndereco { [DispId(0x68030001), MethodImpl(MethodImplOptions.InternalCall)] get; [DispId(0x68030001), MethodImpl(MethodImplOptions.InternalCall)] [param: In] set; }

        [DispId(0x68030000)]
        bool Enabled { [DispId(0x68030000), MethodImpl(MethodImplOptions.InternalCall)] get; [DispId(0x68030000), MethodImpl(MethodImplOptions.InternalCall)] [param: In] set; }

        [DispId(0x68030002)]
        bool LogradouroObrigatorio { [DispId(0x68030002), MethodImpl(MethodImplOptions.InternalCall)] get; [DispId(0x68030002), MethodImpl(MethodImplOptions.InternalCall)] [param: In] set; }

        [DispId(0x6003000a), MethodImpl(MethodImplOptions.InternalCall)]
        void LimpaInformacoes();

        [DispId(0x6803000b)]
        bool ObrigarCodigoLogradouro { [DispId(0x6803000b), MethodImpl(MethodImplOptions.InternalCall)] get; [DispId(0x6803000b), MethodImpl(MethodImplOptions.InternalCall)] [param: In] set; }

        [DispId(0x6803000c)]
        bool MostrarEnderecosIncompletos { [DispId(0x6803000c), MethodImpl(MethodImplOptions.InternalCall)] get; [DispId(0x6803000c), MethodImpl(MethodImplOptions.InternalCall)] [param: In] set; }

        [DispId(0x6003000d), MethodImpl(MethodImplOptions.InternalCall)]
        void SetLabels();

        /// <summary>
        /// Same FNonBrowsable rule as the getter, applied to the setter as well; it affects
        /// browsing only, not calls.
        /// </summary>
        [DispId(0x6803000e)]
        bool ReadOnly { [DispId(0x6803000e), MethodImpl(MethodImplOptions.InternalCall), TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)] get; [DispId(0x6803000e), MethodImpl(MethodImplOptions.InternalCall), TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)] [param: In] set; }

        [DispId(0x68030010)]
        prEstiloEdicaoEndereco EstiloEdicao { [DispId(0x68030010), MethodImpl(MethodImplOptions.InternalCall)] get; [DispId(0x68030010), MethodImpl(MethodImplOptions.InternalCall)] [param: In] set; }

        [DispId(0x6803000f)]
        object ActiveControl { [DispId(0x6803000f), MethodImpl(MethodImplOptions.InternalCall), TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)] [return: MarshalAs(UnmanagedType.IDispatch)] get; }

        [DispId(0x68030011)]
        bool MostraCEPePesquisaCEP { [DispId(0x68030011), MethodImpl(MethodImplOptions.InternalCall)] get; [DispId(0x68030011), MethodImpl(MethodImplOptions.InternalCall)] [param: In] set; }

        /// <summary>
        /// The in-out IDispatch parameter behaves as in the other two interfaces: the component may
        /// swap the caller's object for another.
        /// </summary>
        [DispId(0x60030025), MethodImpl(MethodImplOptions.InternalCall)]
        void ObterImpressao([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oPreview);

        [DispId(0x68030026)]
        prTipoBorda TipoBorda { [DispId(0x68030026), MethodImpl(MethodImplOptions.InternalCall)] get; [DispId(0x68030026), MethodImpl(MethodImplOptions.InternalCall)] [param: In] set; }

        /// <summary>
        /// Must stay right before set_Label. Both share DispId 0x68030028, so late-bound access to
        /// Label reaches this pair whichever of the three interfaces is used.
        /// </summary>
        [DispId(0x68030028), MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_Label();

        [DispId(0x68030028), MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        void set_Label([In, Out, MarshalAs(UnmanagedType.BStr)] ref string p0);

        /// <summary>
        /// Last member, so appending new members after it leaves every earlier slot unchanged.
        /// </summary>
        [DispId(0x68030027)]
        float LeftControl { [DispId(0x68030027), MethodImpl(MethodImplOptions.InternalCall)] get; [DispId(0x68030027), MethodImpl(MethodImplOptions.InternalCall)] [param: In] set; }
    }
}
