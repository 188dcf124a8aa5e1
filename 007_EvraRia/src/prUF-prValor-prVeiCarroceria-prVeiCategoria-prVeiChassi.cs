namespace EvraRia {
  using System;
  using System.Runtime.InteropServices;
  using System.Runtime.CompilerServices;
  using System.Reflection;

#if EVRARIA_OTHER_BUILDS // another build of _prUF; the build takes prUF-Enums.cs (prUF___v0)
  /// <summary>
  /// Hidden dual dispinterface for a control; the Guid must match the registered type library or
  /// QueryInterface fails. DefaultMember maps a bare reference to the control onto Text (DispId 0).
  /// </summary>
  [ComImport, TypeLibType((System.Int16) (TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)), Guid("2FA16D93-5F64-4E79-8D4F-394D5C3B943B"), DefaultMember("Text")]
  public interface _prUF {
    /// <summary>
    /// Each get/set pair shares one DispId, so late-bound callers reach both through a single
    /// property; changing either half's DispId splits the property.
    /// </summary>
    [DispId(0x6800000d), MethodImpl(MethodImplOptions.InternalCall)][return: ComAliasName("stdole.OLE_COLOR")]
    uint get_BackColor();
    [DispId(0x6800000d), MethodImpl(MethodImplOptions.InternalCall)]
    void set_BackColor([In, Out, ComAliasName("stdole.OLE_COLOR")] ref uint p0);
    [DispId(0x6800000c), MethodImpl(MethodImplOptions.InternalCall)][return: ComAliasName("stdole.OLE_COLOR")]
    uint get_ForeColor();
    [DispId(0x6800000c), MethodImpl(MethodImplOptions.InternalCall)]
    void set_ForeColor([In, Out, ComAliasName("stdole.OLE_COLOR")] ref uint p0);
    [DispId(0x68000009), MethodImpl(MethodImplOptions.InternalCall)]
    bool get_Enabled();
    [DispId(0x68000009), MethodImpl(MethodImplOptions.InternalCall)]
    void set_Enabled([In, Out] ref bool p0);
    [DispId(0x68000008), MethodImpl(MethodImplOptions.InternalCall)][return: MarshalAs(UnmanagedType.BStr)]
    string get_Label();
    [DispId(0x68000008), MethodImpl(MethodImplOptions.InternalCall)]
    void set_Label([In, Out, MarshalAs(UnmanagedType.BStr)] ref string p0);
    /// <summary>
    /// Hidden from type-library browsers but still callable; the enum values must stay in step with
    /// the control's own definition.
    /// </summary>
    [DispId(0x68000007), TypeLibFunc(TypeLibFuncFlags.FHidden), MethodImpl(MethodImplOptions.InternalCall)]
    PrCtrlTipoAlinhamento get_LabelAlign();
    [DispId(0x68000007), TypeLibFunc(TypeLibFuncFlags.FHidden), MethodImpl(MethodImplOptions.InternalCall)]
    void set_LabelAlign([In, Out] ref PrCtrlTipoAlinhamento p0);
    [DispId(0x68000006), MethodImpl(MethodImplOptions.InternalCall)]
    float get_LeftControl();
    [DispId(0x68000006), MethodImpl(MethodImplOptions.InternalCall)]
    void set_LeftControl([In, Out] ref float p0);
    [DispId(0x68000004), MethodImpl(MethodImplOptions.InternalCall)][return: MarshalAs(UnmanagedType.BStr)]
    string get_RetirarUF();
    [DispId(0x68000004), MethodImpl(MethodImplOptions.InternalCall)]
    void set_RetirarUF([In, Out, MarshalAs(UnmanagedType.BStr)] ref string p0);
    [DispId(0x68000003), MethodImpl(MethodImplOptions.InternalCall)]
    bool get_ReadOnly();
    [DispId(0x68000003), MethodImpl(MethodImplOptions.InternalCall)]
    void set_ReadOnly([In, Out] ref bool p0);
    /// <summary>
    /// DispId 0 is the COM default value, so Text is what the control yields when used without a
    /// member name.
    /// </summary>
    [DispId(0), MethodImpl(MethodImplOptions.InternalCall)][return: MarshalAs(UnmanagedType.BStr)]
    string get_Text();
    [DispId(0), MethodImpl(MethodImplOptions.InternalCall)]
    void set_Text([In, Out, MarshalAs(UnmanagedType.BStr)] ref string p0);
    [DispId(0x68000002), MethodImpl(MethodImplOptions.InternalCall)]
    bool get_UsarEstrangeira();
    [DispId(0x68000002), MethodImpl(MethodImplOptions.InternalCall)]
    void set_UsarEstrangeira([In, Out] ref bool p0);
    [DispId(0x68000000), MethodImpl(MethodImplOptions.InternalCall)][return: MarshalAs(UnmanagedType.BStr)]
    string get_Value();
    [DispId(0x68000000), MethodImpl(MethodImplOptions.InternalCall)]
    void set_Value([In, Out, MarshalAs(UnmanagedType.BStr)] ref string p0);
    /// <summary>
    /// DispId -552 is the standard AboutBox id, which containers use to show the control's about
    /// dialog.
    /// </summary>
    [DispId(-552), MethodImpl(MethodImplOptions.InternalCall)]
    void About();
    [DispId(0x6800000e), MethodImpl(MethodImplOptions.InternalCall)]
    bool get_UFsRENAINF();
    [DispId(0x6800000e), MethodImpl(MethodImplOptions.InternalCall)]
    void set_UFsRENAINF([In, Out] ref bool p0);
  }
#endif

#if EVRARIA_OTHER_BUILDS // another build of _prValor; the build takes prValor___v0.cs
  /// <summary>
  /// DefaultMember names Valor, but no member called Valor is declared in this interface, so the
  /// default resolves only through the control's own dispatch table.
  /// </summary>
  [ComImport, TypeLibType((System.Int16) (TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)), Guid("A750F2BE-D6BF-4E0C-B749-29D199452F15"), DefaultMember("Valor")]
  public interface _prValor {
    [DispId(-552), MethodImpl(MethodImplOptions.InternalCall)]
    void About();
    [DispId(0x68000014), MethodImpl(MethodImplOptions.InternalCall)]
    VBRUN.AlignmentConstants get_Alignment();
    [DispId(0x68000014), MethodImpl(MethodImplOptions.InternalCall)]
    void set_Alignment([In, Out] ref VBRUN.AlignmentConstants p0);
    /// <summary>
    /// Order within a pair differs here (setter first). Vtable order follows declaration order for
    /// a dual interface, so reordering these declarations breaks early-bound calls.
    /// </summary>
    [DispId(0x68000013), MethodImpl(MethodImplOptions.InternalCall)]
    void set_Estilo([In, Out] ref ucT1_Estilo p0);
    [DispId(0x68000013), MethodImpl(MethodImplOptions.InternalCall)]
    ucT1_Estilo get_Estilo();
    [DispId(0x68000010), MethodImpl(MethodImplOptions.InternalCall)]
    void set_LimpaQuandoZero([In, Out] ref bool p0);
    [DispId(0x68000010), MethodImpl(MethodImplOptions.InternalCall)]
    bool get_LimpaQuandoZero();
    [DispId(0x6800000f), MethodImpl(MethodImplOptions.InternalCall)]
    void set_AutoTab([In, Out] ref bool p0);
    [DispId(0x6800000f), MethodImpl(MethodImplOptions.InternalCall)]
    bool get_AutoTab();
    [DispId(0x6800000e), MethodImpl(MethodImplOptions.InternalCall)]
    void set_SelTextNoFoco([In, Out] ref bool p0);
    [DispId(0x6800000e), MethodImpl(MethodImplOptions.InternalCall)]
    bool get_SelTextNoFoco();
    [DispId(0x6800000d), MethodImpl(MethodImplOptions.InternalCall)]
    void set_BackColorReadOnly([In, Out, ComAliasName("stdole.OLE_COLOR")] ref uint p0);
    [DispId(0x6800000d), MethodImpl(MethodImplOptions.InternalCall)][return: ComAliasName("stdole.OLE_COLOR")]
    uint get_BackColorReadOnly();
    [DispId(0x6800000c), MethodImpl(MethodImplOptions.InternalCall)][return: ComAliasName("stdole.OLE_COLOR")]
    uint get_ForeColorReadOnly();
    [DispId(0x6800000c), MethodImpl(MethodImplOptions.InternalCall)]
    void set_ForeColorReadOnly([In, Out, ComAliasName("stdole.OLE_COLOR")] ref uint p0);
    [DispId(0x6800000b), MethodImpl(MethodImplOptions.InternalCall)]
    void set_BackColor([In, Out, ComAliasName("stdole.OLE_COLOR")] ref uint p0);
    [DispId(0x6800000b), MethodImpl(MethodImplOptions.InternalCall)][return: ComAliasName("stdole.OLE_COLOR")]
    uint get_BackColor();
    [DispId(0x6800000a), MethodImpl(MethodImplOptions.InternalCall)]
    void set_ForeColor([In, Out, ComAliasName("stdole.OLE_COLOR")] ref uint p0);
    [DispId(0x6800000a), MethodImpl(MethodImplOptions.InternalCall)][return: ComAliasName("stdole.OLE_COLOR")]
    uint get_ForeColor();
    /// <summary>
    /// Label is a VARIANT here, unlike the BStr labels of the other controls, so callers may pass
    /// any type the control accepts.
    /// </summary>
    [DispId(0x68000009), MethodImpl(MethodImplOptions.InternalCall)][return: MarshalAs(UnmanagedType.Struct)]
    object get_Label();
    [DispId(0x68000009), MethodImpl(MethodImplOptions.InternalCall)]
    void set_Label([In, Out, MarshalAs(UnmanagedType.Struct)] ref object p0);
    /// <summary>
    /// Decimais is a byte and Tamanho a short, so values above 255 or 32767 cannot be expressed
    /// through this interface.
    /// </summary>
    [DispId(0x68000007), MethodImpl(MethodImplOptions.InternalCall)]
    byte get_Decimais();
    [DispId(0x68000007), MethodImpl(MethodImplOptions.InternalCall)]
    void set_Decimais([In, Out] ref byte p0);
    [DispId(0x68000006), MethodImpl(MethodImplOptions.InternalCall)]
    short get_Tamanho();
    [DispId(0x68000006), MethodImpl(MethodImplOptions.InternalCall)]
    void set_Tamanho([In, Out] ref short p0);
    [DispId(0x68000005), MethodImpl(MethodImplOptions.InternalCall)]
    bool get_ReadOnly();
    [DispId(0x68000005), MethodImpl(MethodImplOptions.InternalCall)]
    void set_ReadOnly([In, Out] ref bool p0);
  }
#endif

  /// <summary>
  /// The vehicle interfaces share a GUID stem and differ in their leading part. DefaultMember
  /// RawData is not declared here and resolves only through dispatch.
  /// </summary>
  [ComImport, TypeLibType((System.Int16) (TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)), Guid("4FD213FF-3472-11D7-ADFC-0040A70482AC"), DefaultMember("RawData")]
  public interface _prVeiCarroceria {
    [DispId(-552), MethodImpl(MethodImplOptions.InternalCall)]
    void About();
    /// <summary>
    /// DispIds skip values in this interface; the numbers must match the control, not be renumbered
    /// consecutively.
    /// </summary>
    [DispId(0x6800000a), MethodImpl(MethodImplOptions.InternalCall)]
    bool get_Enabled();
    [DispId(0x6800000a), MethodImpl(MethodImplOptions.InternalCall)]
    void set_Enabled([In, Out] ref bool p0);
    [DispId(0x68000008), MethodImpl(MethodImplOptions.InternalCall)][return: ComAliasName("stdole.OLE_COLOR")]
    uint get_BackColor();
    [DispId(0x68000008), MethodImpl(MethodImplOptions.InternalCall)]
    void set_BackColor([In, Out, ComAliasName("stdole.OLE_COLOR")] ref uint p0);
    [DispId(0x68000007), MethodImpl(MethodImplOptions.InternalCall)][return: ComAliasName("stdole.OLE_COLOR")]
    uint get_ForeColor();
    [DispId(0x68000007), MethodImpl(MethodImplOptions.InternalCall)]
    void set_ForeColor([In, Out, ComAliasName("stdole.OLE_COLOR")] ref uint p0);
    [DispId(0x68000005), MethodImpl(MethodImplOptions.InternalCall)][return: MarshalAs(UnmanagedType.BStr)]
    string get_Label();
    [DispId(0x68000005), MethodImpl(MethodImplOptions.InternalCall)]
    void set_Label([In, Out, MarshalAs(UnmanagedType.BStr)] ref string p0);
    [DispId(0x68000003), MethodImpl(MethodImplOptions.InternalCall)]
    bool get_ReadOnly();
    [DispId(0x68000003), MethodImpl(MethodImplOptions.InternalCall)]
    void set_ReadOnly([In, Out] ref bool p0);
  }

  [ComImport, TypeLibType((System.Int16) (TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)), Guid("4FD21403-3472-11D7-ADFC-0040A70482AC"), DefaultMember("RawData")]
  public interface _prVeiCategoria {
    [DispId(-552), MethodImpl(MethodImplOptions.InternalCall)]
    void About();
    [DispId(0x6800000a), MethodImpl(MethodImplOptions.InternalCall)]
    bool get_Enabled();
    [DispId(0x6800000a), MethodImpl(MethodImplOptions.InternalCall)]
    void set_Enabled([In, Out] ref bool p0);
    [DispId(0x68000008), MethodImpl(MethodImplOptions.InternalCall)][return: ComAliasName("stdole.OLE_COLOR")]
    uint get_BackColor();
    [DispId(0x68000008), MethodImpl(MethodImplOptions.InternalCall)]
    void set_BackColor([In, Out, ComAliasName("stdole.OLE_COLOR")] ref uint p0);
    [DispId(0x68000007), MethodImpl(MethodImplOptions.InternalCall)][return: ComAliasName("stdole.OLE_COLOR")]
    uint get_ForeColor();
    [DispId(0x68000007), MethodImpl(MethodImplOptions.InternalCall)]
    void set_ForeColor([In, Out, ComAliasName("stdole.OLE_COLOR")] ref uint p0);
    [DispId(0x68000005), MethodImpl(MethodImplOptions.InternalCall)][return: MarshalAs(UnmanagedType.BStr)]
    string get_Label();
    [DispId(0x68000005), MethodImpl(MethodImplOptions.InternalCall)]
    void set_Label([In, Out, MarshalAs(UnmanagedType.BStr)] ref string p0);
    [DispId(0x68000003), MethodImpl(MethodImplOptions.InternalCall)]
    bool get_ReadOnly();
    [DispId(0x68000003), MethodImpl(MethodImplOptions.InternalCall)]
    void set_ReadOnly([In, Out] ref bool p0);
  }

  /// <summary>
  /// This interface declares only LabelAlign and About; other chassis properties are reachable only
  /// through late binding on the control.
  /// </summary>
  [ComImport, TypeLibType((System.Int16) (TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)), Guid("4FD2141B-3472-11D7-ADFC-0040A70482AC"), DefaultMember("Text")]
  public interface _prVeiChassi {
    [DispId(0x68000004), TypeLibFunc(TypeLibFuncFlags.FHidden), MethodImpl(MethodImplOptions.InternalCall)]
    PrCtrlTipoAlinhamento get_LabelAlign();
    [DispId(0x68000004), TypeLibFunc(TypeLibFuncFlags.FHidden), MethodImpl(MethodImplOptions.InternalCall)]
    void set_LabelAlign([In, Out] ref PrCtrlTipoAlinhamento p0);
    [DispId(-552), MethodImpl(MethodImplOptions.InternalCall)]
    void About();
  }
}
