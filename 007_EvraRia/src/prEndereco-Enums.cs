namespace EvraRia
{
    using System;
    using System.Reflection;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

#if EVRARIA_OTHER_BUILDS // another build of _prEndereco; the build takes prEndereco___v0.cs
    /// <summary>
    /// Interop declaration for the address control's default interface. The GUID must match the
    /// registered type library exactly, or the cast from the control object fails with
    /// E_NOINTERFACE. The v7, v8 and v9 interfaces share member names and DISPIDs, so each is bound
    /// only through its own GUID.
    /// </summary>
    [Guid("FE26BCE7-9642-4CC2-9DD4-AAA3B93D85B4")]
    [DefaultMember("PEnd"), ComImport, TypeLibType(TypeLibTypeFlags.FHidden)]
    public interface prEndereco___v7
    {
        /// <summary>
        /// DISPID -552 is the standard COM DISPID_ABOUTBOX, which a container uses to show the
        /// control's About dialog.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(-552)]
        void About();
        /// <summary>
        /// DISPID 0 is DISPID_VALUE, so PEnd is the default member, matching DefaultMember("PEnd").
        /// Late-bound callers that use the control as a value get this object. TypeLibFunc 0x400
        /// marks it as the default bind member.
        /// </summary>
        [DispId(0)]
        CPEndereco PEnd { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc((short) 0x400), DispId(0)] [return: MarshalAs(UnmanagedType.Interface)] get; }
        /// <summary>
        /// Members are dispatched by DISPID, not by name, so every DISPID here must stay equal to
        /// the one in the type library.
        /// </summary>
        [DispId(0x68030001)]
        prTipoCapturaEndereco TipoCapturaEndereco { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x68030001)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x68030001)] [param: In] set; }
        [DispId(0x68030000)]
        bool Enabled { [DispId(0x68030000), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; [DispId(0x68030000), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [param: In] set; }
        [DispId(0x68030002)]
        bool LogradouroObrigatorio { [DispId(0x68030002), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; [DispId(0x68030002), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [param: In] set; }
        /// <summary>
        /// DISPIDs starting 0x6003 are methods and those starting 0x6803 are properties. Keep each
        /// member on the prefix and number the control exports.
        /// </summary>
        [DispId(0x6003000a), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void LimpaInformacoes();
        [DispId(0x6803000b)]
        bool ObrigarCodigoLogradouro { [DispId(0x6803000b), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6803000b)] [param: In] set; }
        [DispId(0x6803000c)]
        bool MostrarEnderecosIncompletos { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6803000c)] get; [DispId(0x6803000c), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [param: In] set; }
        [DispId(0x6003000d), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SetLabels();
        /// <summary>
        /// ReadOnly carries the same TypeLibFunc 0x400 flag as PEnd and ActiveControl.
        /// </summary>
        [DispId(0x6803000e)]
        bool ReadOnly { [DispId(0x6803000e), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc((short) 0x400)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6803000e), TypeLibFunc((short) 0x400)] [param: In] set; }
        [DispId(0x68030010)]
        prEstiloEdicaoEndereco EstiloEdicao { [DispId(0x68030010), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; [DispId(0x68030010), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [param: In] set; }
        /// <summary>
        /// Returned as a raw IDispatch, so the caller must late-bind or cast it to a known
        /// interface. The getter alone is declared, so the property cannot be set through this
        /// interface.
        /// </summary>
        [DispId(0x6803000f)]
        object ActiveControl { [DispId(0x6803000f), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc((short) 0x400)] [return: MarshalAs(UnmanagedType.IDispatch)] get; }
        [DispId(0x68030011)]
        bool MostraCEPePesquisaCEP { [DispId(0x68030011), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; [DispId(0x68030011), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [param: In] set; }
        /// <summary>
        /// The preview object is passed by reference as IDispatch in both directions, so the
        /// control may replace the caller's reference. The caller must pass a variable, not a
        /// literal.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030025)]
        void ObterImpressao([MarshalAs(UnmanagedType.IDispatch), In, Out] ref object oPreview);
        [DispId(0x68030026)]
        prTipoBorda TipoBorda { [DispId(0x68030026), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; [DispId(0x68030026), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [param: In] set; }
        /// <summary>
        /// Label is declared as separate get_ and set_ methods instead of a property because the
        /// setter takes its value by reference. A C# property setter cannot express that.
        /// SpecialName keeps the accessor naming, and both methods share DISPID 0x68030028.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, DispId(0x68030028)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_Label();
        /// <summary>
        /// The BStr is passed by reference, so after the call the caller's string may hold whatever
        /// the control wrote back.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, DispId(0x68030028)]
        void set_Label([MarshalAs(UnmanagedType.BStr), In, Out] ref string p0);
        /// <summary>
        /// LeftControl is a single-precision value, which is the VB6 Single type.
        /// </summary>
        [DispId(0x68030027)]
        float LeftControl { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x68030027)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x68030027)] [param: In] set; }
    }
#endif

#if EVRARIA_OTHER_BUILDS // another build of _prEndereco; the build takes prEndereco___v0.cs
    /// <summary>
    /// Same member layout and DISPIDs as prEndereco___v7 under a different interface GUID. Changing
    /// a DISPID in one of these interfaces without the others makes them disagree.
    /// </summary>
    [Guid("A7DB7CF8-F19E-441D-9FD2-C7AADD6C1F22")]
    [TypeLibType(TypeLibTypeFlags.FHidden), DefaultMember("PEnd"), ComImport]
    public interface prEndereco___v8
    {
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(-552)]
        void About();
        [DispId(0)]
        CPEndereco PEnd { [DispId(0), TypeLibFunc((short) 0x400), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [return: MarshalAs(UnmanagedType.Interface)] get; }
        [DispId(0x68030001)]
        prTipoCapturaEndereco TipoCapturaEndereco { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x68030001)] get; [DispId(0x68030001), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [param: In] set; }
        [DispId(0x68030000)]
        bool Enabled { [DispId(0x68030000), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x68030000)] [param: In] set; }
        [DispId(0x68030002)]
        bool LogradouroObrigatorio { [DispId(0x68030002), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; [DispId(0x68030002), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [param: In] set; }
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003000a)]
        void LimpaInformacoes();
        [DispId(0x6803000b)]
        bool ObrigarCodigoLogradouro { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6803000b)] get; [DispId(0x6803000b), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [param: In] set; }
        [DispId(0x6803000c)]
        bool MostrarEnderecosIncompletos { [DispId(0x6803000c), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6803000c)] [param: In] set; }
        [DispId(0x6003000d), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SetLabels();
        [DispId(0x6803000e)]
        bool ReadOnly { [DispId(0x6803000e), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc((short) 0x400)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6803000e), TypeLibFunc((short) 0x400)] [param: In] set; }
        [DispId(0x68030010)]
        prEstiloEdicaoEndereco EstiloEdicao { [DispId(0x68030010), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x68030010)] [param: In] set; }
        [DispId(0x6803000f)]
        object ActiveControl { [DispId(0x6803000f), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc((short) 0x400)] [return: MarshalAs(UnmanagedType.IDispatch)] get; }
        [DispId(0x68030011)]
        bool MostraCEPePesquisaCEP { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x68030011)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x68030011)] [param: In] set; }
        [DispId(0x60030025), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void ObterImpressao([MarshalAs(UnmanagedType.IDispatch), In, Out] ref object oPreview);
        [DispId(0x68030026)]
        prTipoBorda TipoBorda { [DispId(0x68030026), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x68030026)] [param: In] set; }
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, DispId(0x68030028)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_Label();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, DispId(0x68030028)]
        void set_Label([MarshalAs(UnmanagedType.BStr), In, Out] ref string p0);
        [DispId(0x68030027)]
        float LeftControl { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x68030027)] get; [DispId(0x68030027), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [param: In] set; }
    }
#endif

#if EVRARIA_OTHER_BUILDS // another build of _prEndereco; the build takes prEndereco___v0.cs
    /// <summary>
    /// Same member layout as prEndereco___v8, bound through its own GUID.
    /// </summary>
    [Guid("7F180B0C-5E2E-4A41-BFBA-8267771D918D")]
    [DefaultMember("PEnd"), TypeLibType(TypeLibTypeFlags.FHidden), ComImport]
    public interface prEndereco___v9
    {
        [DispId(-552), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void About();
        [DispId(0)]
        CPEndereco PEnd { [DispId(0), TypeLibFunc((short) 0x400), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [return: MarshalAs(UnmanagedType.Interface)] get; }
        [DispId(0x68030001)]
        prTipoCapturaEndereco TipoCapturaEndereco { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x68030001)] get; [DispId(0x68030001), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [param: In] set; }
        [DispId(0x68030000)]
        bool Enabled { [DispId(0x68030000), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x68030000)] [param: In] set; }
        [DispId(0x68030002)]
        bool LogradouroObrigatorio { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x68030002)] get; [DispId(0x68030002), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [param: In] set; }
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003000a)]
        void LimpaInformacoes();
        [DispId(0x6803000b)]
        bool ObrigarCodigoLogradouro { [DispId(0x6803000b), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; [DispId(0x6803000b), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [param: In] set; }
        [DispId(0x6803000c)]
        bool MostrarEnderecosIncompletos { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6803000c)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6803000c)] [param: In] set; }
        [DispId(0x6003000d), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SetLabels();
        [DispId(0x6803000e)]
        bool ReadOnly { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6803000e), TypeLibFunc((short) 0x400)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6803000e), TypeLibFunc((short) 0x400)] [param: In] set; }
        [DispId(0x68030010)]
        prEstiloEdicaoEndereco EstiloEdicao { [DispId(0x68030010), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x68030010)] [param: In] set; }
        [DispId(0x6803000f)]
        object ActiveControl { [TypeLibFunc((short) 0x400), DispId(0x6803000f), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [return: MarshalAs(UnmanagedType.IDispatch)] get; }
        [DispId(0x68030011)]
        bool MostraCEPePesquisaCEP { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x68030011)] get; [DispId(0x68030011), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [param: In] set; }
        /// <summary>
        /// Here the attribute order is Out, In instead of In, Out. This has no effect, since
        /// attribute order does not change marshalling.
        /// </summary>
        [DispId(0x60030025), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void ObterImpressao([MarshalAs(UnmanagedType.IDispatch), Out, In] ref object oPreview);
        [DispId(0x68030026)]
        prTipoBorda TipoBorda { [DispId(0x68030026), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; [DispId(0x68030026), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [param: In] set; }
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, DispId(0x68030028)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_Label();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, DispId(0x68030028)]
        void set_Label([MarshalAs(UnmanagedType.BStr), In, Out] ref string p0);
        [DispId(0x68030027)]
        float LeftControl { [DispId(0x68030027), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; [DispId(0x68030027), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [param: In] set; }
    }
#endif

    /// <summary>
    /// Editing-mode values are stored by the control as integers. Typing the address is 1 and
    /// capture is 0, so the default zero value of this enum is capture mode.
    /// </summary>
    [Guid("382A2879-CDEB-40D9-A4CA-9E689BCC57C2")]
    public enum prEstiloEdicaoEndereco
    {
        /// <summary>
        /// The numeric values must stay as the control defines them. Reordering the members without
        /// keeping the explicit values would swap the two modes.
        /// </summary>
        prEstiloDigitaEndereco = 1,
        prEstiloCapturaEndereco = 0
    }

    [Guid("56E0F60C-BE09-4497-9A34-E06B02B389AD")]
    public enum prEstiloBotao
    {
        /// <summary>
        /// Zero means the standard button, so an uninitialized prEstiloBotao is the standard style.
        /// </summary>
        prBotaoStandard = 0,
        prBotaoGrafico = 1
    }
}
