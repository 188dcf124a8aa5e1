/*
 * Declares a COM interface that managed code uses to call a control's members for text, selection,
 * colours, font, position, validation and display state. Every member is marked InternalCall and
 * has no body, so the runtime forwards each call to the COM object behind the interface, and no
 * state is kept here. Most properties appear as separate get_ and set_ methods that share one
 * DispId. A few are declared as C# properties instead. Text has DispId 0 and is named by
 * DefaultMember, which makes it the object's default value.
 */
using System.Reflection;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
using stdole;
using VBRUN;

namespace EvraRia
{
  
  
  /// <summary>
  /// ComImport means instances come from an existing COM object cast to this type, not from managed
  /// construction. With no InterfaceType attribute the interface is treated as dual, so early-bound
  /// calls go through vtable slots in declaration order: adding, removing or reordering a member
  /// shifts every later slot. TypeLibType 16 is the FHidden flag.
  /// </summary>
  [ComImport]    
  [TypeLibType((short) 16)]
  [DefaultMember("Text")]
  [Guid("4FD213F0-3472-11D7-ADFC-0040A70482AC")]
  public interface _prData
  {
    /// <summary>
    /// -552 is the standard OLE DISPID_ABOUTBOX identifier, so late-bound hosts find this entry by
    /// that id rather than by name.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(-552)]
    void About();
    
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1745027097)]
    AlignmentConstants get_Alignment();
    
    /// <summary>
    /// The [In, Out] ref parameter is marshaled in both directions, so callers must pass an
    /// assignable variable, and it may hold a different value after the call. Every ref setter
    /// below follows this pattern.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1745027097)]
    void set_Alignment([In, Out] ref AlignmentConstants p0);
    
    [DispId(1745027096)]
    bool HasFocus
    {
      // TypeLibFunc 1024 is FNonBrowsable, which hides the member from property browsers but
      // leaves it callable. With no setter, the property is read-only through this interface.
      [DispId(1745027096)][TypeLibFunc((short) 1024)][MethodImpl(MethodImplOptions.InternalCall)] get;
    }
    
    /// <summary>
    /// A bool on a COM interface is marshaled by default as VARIANT_BOOL, a 2-byte value where true
    /// is -1.
    /// </summary>
    [DispId(1745027095)]
    bool UseDefaultColors
    {
      [DispId(1745027095)][MethodImpl(MethodImplOptions.InternalCall)] get;
      [DispId(1745027095)][MethodImpl(MethodImplOptions.InternalCall)] [param: In]set;
    }
    
    /// <summary>
    /// OLE_COLOR is carried as a 32-bit uint in 0x00BBGGRR order, so 0x000000FF is pure red. A high
    /// byte of 0x80 marks a system-colour index instead of an RGB value.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1745027094)]
    [return: ComAliasName("stdole.OLE_COLOR")]
    uint get_BackColor();
    
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1745027094)]
    void set_BackColor([In, Out, ComAliasName("stdole.OLE_COLOR")] ref uint p0);
    
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1745027093)]
    [return: ComAliasName("stdole.OLE_COLOR")]
    uint get_ForeColor();
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1745027093)]
    void set_ForeColor([In, Out, ComAliasName("stdole.OLE_COLOR")] ref uint p0);
    
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1745027092)]
    int get_SelStart();
    
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1745027092)]
    void set_SelStart([In, Out] ref int p0);
    
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1745027091)]
    int get_SelLength();
    
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1745027091)]
    void set_SelLength([In, Out] ref int p0);
    
    /// <summary>
    /// The runtime converts between a .NET string and a BSTR in both directions, allocating and
    /// freeing the BSTR itself.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1745027090)]
    [return: MarshalAs(UnmanagedType.BStr)]
    string get_SelText();
    
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1745027090)]
    void set_SelText([In, Out, MarshalAs(UnmanagedType.BStr)] ref string p0);
    
    
    /// <summary>
    /// The font crosses as an interface pointer to a StdFont object rather than as a copied value.
    /// </summary>
    [DispId(1745027089)]
    StdFont Font
    {
      [DispId(1745027089)] [return: MarshalAs(UnmanagedType.Interface)][MethodImpl(MethodImplOptions.InternalCall)] get;
      [DispId(1745027089)][MethodImpl(MethodImplOptions.InternalCall)] [param: In, MarshalAs(UnmanagedType.Interface)]set;
    }
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1745027088)]
    bool get_SempreMostrarMask();
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1745027088)]
    void set_SempreMostrarMask([In, Out] ref bool p0);
    
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1745027087)]
    [return: MarshalAs(UnmanagedType.BStr)]
    string get_DataMinima();
    
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1745027087)]
    void set_DataMinima([In, Out, MarshalAs(UnmanagedType.BStr)] ref string p0);
    
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1745027086)]
    [return: MarshalAs(UnmanagedType.BStr)]
    string get_DataMaxima();
    
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1745027086)]
    void set_DataMaxima([In, Out, MarshalAs(UnmanagedType.BStr)] ref string p0);
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1745027085)]
    bool get_AutoTab();
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1745027085)]
    void set_AutoTab([In, Out] ref bool p0);
    
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1745027084)]
    bool get_Obrigatorio();
    
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1745027084)]
    void set_Obrigatorio([In, Out] ref bool p0);
    
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1745027083)]
    bool get_Enabled();
    
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1745027083)]
    void set_Enabled([In, Out] ref bool p0);
    
    /// <summary>
    /// Enum values cross as their underlying integer, so each member of TipoEstilo must match the
    /// value the COM type defines.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1745027082)]
    TipoEstilo get_Estilo();
    
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1745027082)]
    void set_Estilo([In, Out] ref TipoEstilo p0);
    
    [DispId(1745027081)]
    bool IsValid
    {
      [DispId(1745027081)][TypeLibFunc((short) 1024)][MethodImpl(MethodImplOptions.InternalCall)] get;
    }
    
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1745027080)]
    [return: MarshalAs(UnmanagedType.BStr)]
    string get_Label();
    
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1745027080)]
    void set_Label([In, Out, MarshalAs(UnmanagedType.BStr)] ref string p0);
    
    [TypeLibFunc((short) 1024)]
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1745027079)]
    PrCtrlTipoAlinhamento get_LabelAlign();
    
    [TypeLibFunc((short) 1024)]
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1745027079)]
    void set_LabelAlign([In, Out] ref PrCtrlTipoAlinhamento p0);
    
    /// <summary>
    /// This setter takes its value In only, unlike the ref setters, so a literal can be passed and
    /// nothing is written back. The value is a single-precision float.
    /// </summary>
    [DispId(1745027078)]
    float LeftControl
    {
      [DispId(1745027078)][MethodImpl(MethodImplOptions.InternalCall)] get;
      [DispId(1745027078)][MethodImpl(MethodImplOptions.InternalCall)] [param: In]set;
    }
    
    [DispId(1745027077)]
    float WidthControl
    {
      [DispId(1745027077)][MethodImpl(MethodImplOptions.InternalCall)] get;
      [DispId(1745027077)][MethodImpl(MethodImplOptions.InternalCall)] [param: In]set;
    }

    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1745027076)]
    bool get_ReadOnly();
    
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1745027076)]
    void set_ReadOnly([In, Out] ref bool p0);
    
    /// <summary>
    /// HMS, SAMD and TextMask are non-browsable string properties whose setters take a BSTR in one
    /// direction only.
    /// </summary>
    [DispId(1745027075)]
    string HMS
    {
      [DispId(1745027075)][return: MarshalAs(UnmanagedType.BStr)][TypeLibFunc((short) 1024)] [MethodImpl(MethodImplOptions.InternalCall)]get;
      [DispId(1745027075)][TypeLibFunc((short) 1024)] [MethodImpl(MethodImplOptions.InternalCall)][param: In, MarshalAs(UnmanagedType.BStr)]set;
    }
    
    [DispId(1745027074)]
    string SAMD
    {
      [DispId(1745027074)][return: MarshalAs(UnmanagedType.BStr)][TypeLibFunc((short) 1024)] [MethodImpl(MethodImplOptions.InternalCall)]get;
      [DispId(1745027074)][TypeLibFunc((short) 1024)] [MethodImpl(MethodImplOptions.InternalCall)][param: In, MarshalAs(UnmanagedType.BStr)]set;
    }
    
    [DispId(1745027073)]
    string TextMask
    {
      [DispId(1745027073)][return: MarshalAs(UnmanagedType.BStr)][TypeLibFunc((short) 1024)] [MethodImpl(MethodImplOptions.InternalCall)]get;
      [DispId(1745027073)][TypeLibFunc((short) 1024)] [MethodImpl(MethodImplOptions.InternalCall)][param: In, MarshalAs(UnmanagedType.BStr)]set;
    }

#region "Properties and Events"
    /// <summary>
    /// DispId 0 is DISPID_VALUE, so a late-bound caller that reads or assigns the object without
    /// naming a member reaches Text, matching the DefaultMember attribute on the interface.
    /// </summary>
    [DispId(0)]
    string Text
    {
      [DispId(0)][return: MarshalAs(UnmanagedType.BStr)][MethodImpl(MethodImplOptions.InternalCall)]get;
      [DispId(0)][MethodImpl(MethodImplOptions.InternalCall)][param: In, MarshalAs(UnmanagedType.BStr)]set;
    }
    [DispId(1745027072)]
    PrCtrlTextBoxHeight TextBoxHeight
    {
      [DispId(1745027072)][MethodImpl(MethodImplOptions.InternalCall)]get;
      [DispId(1745027072)] [MethodImpl(MethodImplOptions.InternalCall)][param: In]set;
    }
    
    /// <summary>
    /// Late-bound calls find HM by this DispId, while early-bound calls use its position near the
    /// end of the declaration order. Both must match the COM type for each kind of call to reach
    /// this property.
    /// </summary>
    [DispId(1745027098)]
    string HM
    {
      [DispId(1745027098)][return: MarshalAs(UnmanagedType.BStr)][MethodImpl(MethodImplOptions.InternalCall)]get;
      [DispId(1745027098)][MethodImpl(MethodImplOptions.InternalCall)][param: In, MarshalAs(UnmanagedType.BStr)]set;
    }
    
    /// <summary>
    /// This is the last declared member, so a new member appended after it takes the next vtable
    /// slot without shifting existing ones.
    /// </summary>
    [DispId(1745027099)]
    bool NoBorderReadOnly
    {
      [DispId(1745027099)][MethodImpl(MethodImplOptions.InternalCall)] get;
      [DispId(1745027099)][MethodImpl(MethodImplOptions.InternalCall)] [param: In]set;
    }
#endregion
  }

}
