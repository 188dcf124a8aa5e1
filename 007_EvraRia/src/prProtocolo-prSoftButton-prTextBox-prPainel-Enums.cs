namespace EvraRia
{
    using System;
    using System.Reflection;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// TypeLibType 0x20 marks this coclass as a control, and ClassInterface 0 means no class
    /// interface is generated, so callers reach members only through the listed interfaces. The
    /// event source list is null-separated and ends in a double null, as ComSourceInterfaces
    /// expects.
    /// </summary>
    [Guid("FD5DD37F-F1D0-432A-9B2C-54C776950564"), TypeLibType((short) 0x20), ComImport, ClassInterface((short) 0), ComSourceInterfaces("EvraRia.__prProtocolo\0\0")]
    public class prProtocoloClass : _prProtocolo, prProtocolo, __prProtocolo_Event
    {
        /// <summary>
        /// InternalCall with extern means the body is supplied by the runtime's COM dispatch. The
        /// DispId must equal the one IsValid has in the prProtocolo___v interfaces, or calls
        /// through the class and through the interface reach different members.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030005)]
        public virtual extern bool IsValid();
        [DispId(0x68030002)]
        public virtual extern prTipoDeProtocolo TipoDeProtocolo { [DispId(0x68030002), TypeLibFunc((short) 0x400)] get; [DispId(0x68030002), TypeLibFunc((short) 0x400)] [param: In] set; }
        [DispId(0x68030001)]
        public virtual extern string NroProtocolo { [DispId(0x68030001), TypeLibFunc((short) 0x400)] [return: MarshalAs(UnmanagedType.BStr)] get; [DispId(0x68030001), TypeLibFunc((short) 0x400)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }
        [DispId(0x68030000)]
        public virtual extern bool ReadOnly { [DispId(0x68030000)] get; [DispId(0x68030000)] [param: In] set; }
        [DispId(0x68030006)]
        public virtual extern bool TipoEmailCRD { [DispId(0x68030006)] get; [DispId(0x68030006)] [param: In] set; }
        [DispId(0x6803000a)]
        public virtual extern bool TipoSPD { [DispId(0x6803000a)] get; [DispId(0x6803000a)] [param: In] set; }
        [DispId(0x68030009)]
        public virtual extern bool TipoSPI { [DispId(0x68030009)] get; [DispId(0x68030009)] [param: In] set; }
        [DispId(0x68030008)]
        public virtual extern bool TipoGPD { [DispId(0x68030008)] get; [DispId(0x68030008)] [param: In] set; }
        [DispId(0x68030007)]
        public virtual extern bool DesprezaForcarEmail { [DispId(0x68030007)] get; [DispId(0x68030007)] [param: In] set; }
        public virtual extern event __prProtocolo_ChangeEventHandler Change;
    }

    /// <summary>
    /// TypeLibType 0x10 hides this interface from browsers. The three prProtocolo___v interfaces
    /// declare the same members but have different GUIDs, so they count as separate COM interfaces
    /// and cannot be merged or have their GUIDs changed.
    /// </summary>
    [Guid("B949AE36-9F5E-4678-BA5D-084818ADFCB2"), TypeLibType((short) 0x10), ComImport]
    public interface _prProtocolo
    {
        /// <summary>
        /// TypeLibFunc 0x400 marks the accessor non-browsable. The DispId is repeated on each
        /// accessor so the getter and setter bind to the same dispatch member.
        /// </summary>
        [DispId(0x68030002)]
        prTipoDeProtocolo TipoDeProtocolo { [DispId(0x68030002), TypeLibFunc((short) 0x400)] get; [DispId(0x68030002), TypeLibFunc((short) 0x400)] [param: In] set; }
        /// <summary>
        /// BStr marshalling matches the COM BSTR string type. Keep it on both the return value and
        /// the setter parameter.
        /// </summary>
        [DispId(0x68030001)]
        string NroProtocolo { [DispId(0x68030001), TypeLibFunc((short) 0x400)] [return: MarshalAs(UnmanagedType.BStr)] get; [DispId(0x68030001), TypeLibFunc((short) 0x400)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }
        [DispId(0x68030000)]
        bool ReadOnly { [DispId(0x68030000)] get; [DispId(0x68030000)] [param: In] set; }
        /// <summary>
        /// IsValid shares DispId 0x60030005 with the class method, and the two must stay equal.
        /// </summary>
        [DispId(0x60030005)]
        bool IsValid();
        [DispId(0x68030006)]
        bool TipoEmailCRD { [DispId(0x68030006)] get; [DispId(0x68030006)] [param: In] set; }
        [DispId(0x6803000a)]
        bool TipoSPD { [DispId(0x6803000a)] get; [DispId(0x6803000a)] [param: In] set; }
        [DispId(0x68030009)]
        bool TipoSPI { [DispId(0x68030009)] get; [DispId(0x68030009)] [param: In] set; }
        [DispId(0x68030008)]
        bool TipoGPD { [DispId(0x68030008)] get; [DispId(0x68030008)] [param: In] set; }
        [DispId(0x68030007)]
        bool DesprezaForcarEmail { [DispId(0x68030007)] get; [DispId(0x68030007)] [param: In] set; }
    }

#if EVRARIA_OTHER_BUILDS // another build of _prProtocolo; the build takes _prProtocolo above (prProtocolo___v0)
    [Guid("B6BE3DDB-3B8A-404B-9E2C-C4306E4B535B"), TypeLibType((short) 0x10), ComImport]
    public interface prProtocolo___v1
    {
        /// <summary>
        /// Members and DispIds here must stay identical to prProtocolo___v0, because both
        /// interfaces describe the same component.
        /// </summary>
        [DispId(0x68030002)]
        prTipoDeProtocolo TipoDeProtocolo { [DispId(0x68030002), TypeLibFunc((short) 0x400)] get; [DispId(0x68030002), TypeLibFunc((short) 0x400)] [param: In] set; }
        [DispId(0x68030001)]
        string NroProtocolo { [DispId(0x68030001), TypeLibFunc((short) 0x400)] [return: MarshalAs(UnmanagedType.BStr)] get; [DispId(0x68030001), TypeLibFunc((short) 0x400)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }
        [DispId(0x68030000)]
        bool ReadOnly { [DispId(0x68030000)] get; [DispId(0x68030000)] [param: In] set; }
        [DispId(0x60030005)]
        bool IsValid();
        [DispId(0x68030006)]
        bool TipoEmailCRD { [DispId(0x68030006)] get; [DispId(0x68030006)] [param: In] set; }
        [DispId(0x6803000a)]
        bool TipoSPD { [DispId(0x6803000a)] get; [DispId(0x6803000a)] [param: In] set; }
        [DispId(0x68030009)]
        bool TipoSPI { [DispId(0x68030009)] get; [DispId(0x68030009)] [param: In] set; }
        [DispId(0x68030008)]
        bool TipoGPD { [DispId(0x68030008)] get; [DispId(0x68030008)] [param: In] set; }
        [DispId(0x68030007)]
        bool DesprezaForcarEmail { [DispId(0x68030007)] get; [DispId(0x68030007)] [param: In] set; }
    }
#endif

#if EVRARIA_OTHER_BUILDS // another build of _prProtocolo; the build takes _prProtocolo above (prProtocolo___v0)
    [Guid("BB92B79F-B72F-4B2A-8462-81A413BE0044"), ComImport, TypeLibType((short) 0x10)]
    public interface prProtocolo___v2
    {
        /// <summary>
        /// Same layout as the earlier versions. Only the interface GUID differs.
        /// </summary>
        [DispId(0x68030002)]
        prTipoDeProtocolo TipoDeProtocolo { [DispId(0x68030002), TypeLibFunc((short) 0x400)] get; [DispId(0x68030002), TypeLibFunc((short) 0x400)] [param: In] set; }
        [DispId(0x68030001)]
        string NroProtocolo { [DispId(0x68030001), TypeLibFunc((short) 0x400)] [return: MarshalAs(UnmanagedType.BStr)] get; [DispId(0x68030001), TypeLibFunc((short) 0x400)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }
        [DispId(0x68030000)]
        bool ReadOnly { [DispId(0x68030000)] get; [DispId(0x68030000)] [param: In] set; }
        [DispId(0x60030005)]
        bool IsValid();
        [DispId(0x68030006)]
        bool TipoEmailCRD { [DispId(0x68030006)] get; [DispId(0x68030006)] [param: In] set; }
        [DispId(0x6803000a)]
        bool TipoSPD { [DispId(0x6803000a)] get; [DispId(0x6803000a)] [param: In] set; }
        [DispId(0x68030009)]
        bool TipoSPI { [DispId(0x68030009)] get; [DispId(0x68030009)] [param: In] set; }
        [DispId(0x68030008)]
        bool TipoGPD { [DispId(0x68030008)] get; [DispId(0x68030008)] [param: In] set; }
        [DispId(0x68030007)]
        bool DesprezaForcarEmail { [DispId(0x68030007)] get; [DispId(0x68030007)] [param: In] set; }
    }
#endif

    [Guid("4FD213E7-3472-11D7-ADFC-0040A70482AC"), ComImport, TypeLibType((short) 0x20), ComSourceInterfaces("EvraRia.__prSoftButton\0\0"), ClassInterface((short) 0)]
    public class prSoftButtonClass : _prSoftButton, prSoftButton, __prSoftButton_Event
    {
        /// <summary>
        /// DispId -552 is the standard DISPID_ABOUTBOX, which hosts call to show a control's About
        /// box. Changing it breaks that convention.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(-552)]
        public virtual extern void About();
        public virtual extern event __prSoftButton_ClickEventHandler Click;
    }

    /// <summary>
    /// DefaultMember("Text") makes Text the member used when the object is accessed without naming
    /// a member, as late-bound callers do.
    /// </summary>
    [Guid("531BBE72-77E0-4796-B237-2873D2D86AEB"), ClassInterface((short) 0), ComSourceInterfaces("EvraRia.__prTextBox\0\0"), DefaultMember("Text"), TypeLibType((short) 0x20), ComImport]
    public class prTextBoxClass : _prTextBox, prTextBox, __prTextBox_Event
    {
        [DispId(0x6003001a), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Refresh();
        public virtual extern event __prTextBox_KeyPressEventHandler KeyPress;
        public virtual extern event __prTextBox_ChangeEventHandler Change;
        public virtual extern event __prTextBox_ClickEventHandler Click;
        public virtual extern event __prTextBox_DblClickEventHandler DblClick;
        public virtual extern event __prTextBox_KeyDownEventHandler KeyDown;
        public virtual extern event __prTextBox_KeyUpEventHandler KeyUp;
    }

#if EVRARIA_OTHER_BUILDS // another build of _prPainel; the build takes prPainel.cs (prPainel___v0)
    /// <summary>
    /// ComConversionLoss records that some type information was lost when the library was imported.
    /// Properties here appear as explicit get_ and set_ methods, each pair sharing one DispId.
    /// </summary>
    [Guid("7C610733-C723-4A38-AA77-044BE1C7C361"), TypeLibType((short) 0x10), ComImport, ComConversionLoss]
    public interface prPainel___v3
    {
        /// <summary>
        /// This is an indexed setter: indcontr selects the slot and p1 is passed as IDispatch. Both
        /// are passed by reference, so the component can write back to either.
        /// </summary>
        [DispId(0x68030009), MethodImpl(MethodImplOptions.InternalCall)]
        void set_SetaControle([In, Out] ref short indcontr, [In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object p1);
        [DispId(0x68030008), MethodImpl(MethodImplOptions.InternalCall)]
        bool get_FixaBarraVert();
        [DispId(0x68030008), MethodImpl(MethodImplOptions.InternalCall)]
        void set_FixaBarraVert([In, Out] ref bool p0);
        [DispId(0x68030007), MethodImpl(MethodImplOptions.InternalCall)]
        bool get_FixaBarraHori();
        [DispId(0x68030007), MethodImpl(MethodImplOptions.InternalCall)]
        void set_FixaBarraHori([In, Out] ref bool p0);
        [DispId(0x68030006), MethodImpl(MethodImplOptions.InternalCall)]
        bool get_QuebraBarraVert();
        [DispId(0x68030006), MethodImpl(MethodImplOptions.InternalCall)]
        void set_QuebraBarraVert([In, Out] ref bool p0);
        [DispId(0x68030005), MethodImpl(MethodImplOptions.InternalCall)]
        bool get_QuebraBarraHori();
        [DispId(0x68030005), MethodImpl(MethodImplOptions.InternalCall)]
        void set_QuebraBarraHori([In, Out] ref bool p0);
        /// <summary>
        /// The percentual values are short. Out-of-range input is handled by the component, not by
        /// this declaration.
        /// </summary>
        [DispId(0x68030004), MethodImpl(MethodImplOptions.InternalCall)]
        short get_PercentualLargura1();
        [DispId(0x68030004), MethodImpl(MethodImplOptions.InternalCall)]
        void set_PercentualLargura1([In, Out] ref short p0);
        [DispId(0x68030003), MethodImpl(MethodImplOptions.InternalCall)]
        short get_PercentualLargura3();
        [DispId(0x68030003), MethodImpl(MethodImplOptions.InternalCall)]
        void set_PercentualLargura3([In, Out] ref short p0);
        [DispId(0x68030002), MethodImpl(MethodImplOptions.InternalCall)]
        short get_PercentualAltura1();
        [DispId(0x68030002), MethodImpl(MethodImplOptions.InternalCall)]
        void set_PercentualAltura1([In, Out] ref short p0);
        [DispId(0x68030001), MethodImpl(MethodImplOptions.InternalCall)]
        short get_PercentualAltura2();
        [DispId(0x68030001), MethodImpl(MethodImplOptions.InternalCall)]
        void set_PercentualAltura2([In, Out] ref short p0);
        [DispId(0x68030000), MethodImpl(MethodImplOptions.InternalCall)]
        enEstiloPainel get_Estilo();
        [DispId(0x68030000), MethodImpl(MethodImplOptions.InternalCall)]
        void set_Estilo([In, Out] ref enEstiloPainel p0);
        /// <summary>
        /// Indexed setter that takes a slot number and a show flag, both by reference. No getter is
        /// declared for it.
        /// </summary>
        [DispId(0x6803000e), MethodImpl(MethodImplOptions.InternalCall)]
        void set_MostraControle([In, Out] ref short indcontr, [In, Out] ref bool p1);
        [DispId(0x6803000d), MethodImpl(MethodImplOptions.InternalCall)]
        void set_Controle1([In, Out, MarshalAs(UnmanagedType.BStr)] ref string p0);
        [DispId(0x6803000d), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_Controle1();
        [DispId(0x6803000c), MethodImpl(MethodImplOptions.InternalCall)]
        void set_Controle2([In, Out, MarshalAs(UnmanagedType.BStr)] ref string p0);
        [DispId(0x6803000c), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_Controle2();
        [DispId(0x6803000b), MethodImpl(MethodImplOptions.InternalCall)]
        void set_Controle3([In, Out, MarshalAs(UnmanagedType.BStr)] ref string p0);
        [DispId(0x6803000b), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_Controle3();
        [DispId(0x6803000a), MethodImpl(MethodImplOptions.InternalCall)]
        void set_Controle4([In, Out, MarshalAs(UnmanagedType.BStr)] ref string p0);
        [DispId(0x6803000a), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_Controle4();
        [DispId(0x6803000f), MethodImpl(MethodImplOptions.InternalCall)]
        short get_MousePointer();
        [DispId(0x6803000f), MethodImpl(MethodImplOptions.InternalCall)]
        void set_MousePointer([In, Out] ref short p0);
        [DispId(0x6003001e), MethodImpl(MethodImplOptions.InternalCall)]
        void RetornaCtrlsInt();
    }
#endif

    /// <summary>
    /// COM passes enum members as their integer ordinals, starting at 0 in declaration order.
    /// Reordering or inserting members changes the values the component receives.
    /// </summary>
    [Guid("34BBE02B-D2A0-48BC-AABD-DD48ECC4290F")]
    public enum prTipoBorda
    {
        prEstiloComBorda3D,
        prEstiloSemBorda
    }

    /// <summary>
    /// Values 0 to 3 follow declaration order. Any new member must be appended at the end.
    /// </summary>
    [Guid("4FD21394-3472-11D7-ADFC-0040A70482AC")]
    public enum prTipoCapturaEndereco
    {
        prGetMunicipioEndereco,
        prGetUFMunicipioEndereco,
        prGetSomenteEndereco,
        prGetPaisMunicipioEndereco
    }

    /// <summary>
    /// Values 0 to 9 follow declaration order and must match the component's constants. Never
    /// reorder these members.
    /// </summary>
    [Guid("4FD213BE-3472-11D7-ADFC-0040A70482AC")]
    public enum prTipoCapturaFisJur
    {
        prGetCNPJCPFIdentidade,
        prGetCNPJCPFOficioIdentidade,
        prGetIdentidadeOpcional,
        prGetSomenteIdentidadeComCNPJCPF,
        prGetSomenteIdentidadeSemCNPJCPF,
        prGetCNPJCPFOficioSemIdentidade,
        prGetCNPJCPFSemIdentidade,
        prGetCNPJCPFreduzido,
        prGetCPFIdentidade,
        prGetCNPJCPFouIdentidade
    }
}
