namespace EvraRia
{
   using System;
   using System.Reflection;
   using System.Runtime.InteropServices;
   using System.Runtime.CompilerServices;

#if EVRARIA_OTHER_BUILDS // another build of _prCombo; the build takes _prCombo.cs (prCombo___v0)
   /// <summary>
   /// Member order in a dual interface fixes the vtable slots. Reordering, inserting or removing
   /// members here breaks early-bound calls even when the DispIds still match.
   /// </summary>
   [Guid("492DAB84-A65A-4C5D-921C-5CB9485CCEA1")]
   [ComImport]
   [TypeLibType(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible)]
   public interface _prCombo
   {
      /// <summary>
      /// DispId -552 is the standard DISPID_ABOUTBOX, so containers that show an About entry for
      /// the control call this member.
      /// </summary>
      [DispId(-552)]
      void About();
      /// <summary>
      /// A property is exposed as a get_/set_ pair sharing one DispId. The pair must keep the same
      /// id, or late-bound callers see two unrelated members.
      /// </summary>
      [DispId(1745027103)]
      [MethodImpl(MethodImplOptions.InternalCall)]
      int get_ChangeTimer();
      /// <summary>
      /// The setter takes its value by ref, matching the by-reference property argument the control
      /// declares. Callers must pass a variable, not a literal.
      /// </summary>
      [DispId(1745027103)]
      [MethodImpl(MethodImplOptions.InternalCall)]
      void set_ChangeTimer([In, Out] ref int value);
      [DispId(1610809377)]
      void Refresh();
      [DispId(1745027093)]
      [MethodImpl(MethodImplOptions.InternalCall)]
      bool get_UsarHistorico();
      [DispId(1745027093)]
      [MethodImpl(MethodImplOptions.InternalCall)]
      void set_UsarHistorico([In, Out] ref bool value);
      [DispId(1745027092)]
      [MethodImpl(MethodImplOptions.InternalCall)]
      [return: MarshalAs(UnmanagedType.BStr)]
      string get_NomeChaveHistorico();
      [DispId(1745027092)]
      [MethodImpl(MethodImplOptions.InternalCall)]
      void set_NomeChaveHistorico([In, Out, MarshalAs(UnmanagedType.BStr)] ref string value);
      [DispId(1610809393)]
      void Size([In, Out]  ref float Width, [In, Out]  ref float Height);
      /// <summary>
      /// Index is a 16-bit short, so lists addressed through this interface cannot pass positions
      /// above 32767.
      /// </summary>
      [DispId(1610809396)]
      void RemoveItem([In]  short Index);
      [DispId(1610809399)]
      void Clear();
      /// <summary>
      /// Index defaults to -1, which the declaration passes when the caller omits it. Keep it a
      /// short, because the control's argument is 16-bit.
      /// </summary>
      [DispId(1610809400)]
      void AddItem([MarshalAs(UnmanagedType.BStr), In]  string Item, [In]  short Index = -1);
      /// <summary>
      /// List is an indexed property. Both the getter and the setter take the index first, and the
      /// setter takes the new text last.
      /// </summary>
      [DispId(1745027078)]
      [MethodImpl(MethodImplOptions.InternalCall)]
      [return: MarshalAs(UnmanagedType.BStr)]
      string get_List([In, Out] ref short Index);
      /// <summary>
      /// The index is passed by ref, but the value is passed in only, matching the control's
      /// declaration. Do not make both match each other.
      /// </summary>
      [DispId(1745027078)]
      [MethodImpl(MethodImplOptions.InternalCall)]
      void set_List([In, Out] ref short Index, [In, MarshalAs(UnmanagedType.BStr)] string value);
      [DispId(1610809432)]
      [return: MarshalAs(UnmanagedType.BStr)]
      string Linha([In]  short indice);
   }
#endif
   [Guid("337315A2-3176-44F9-A1E5-32EDEE85F4A0")]
   [ComImport]
   [TypeLibType(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible)]
   public interface _prCommand
   {
      [DispId(1610809365)]
      void Refresh();
   }
#if EVRARIA_OTHER_BUILDS // another build of _prData; the build takes prData___v0.cs
   /// <summary>
   /// DefaultMember "Text" lets late-bound callers read the control without naming a property,
   /// though no Text member is declared in this interface.
   /// </summary>
   [Guid("D9CE4526-FA01-4584-98A5-B65F3B6AD410")]
   [ComImport]
   [DefaultMember("Text")]
   [TypeLibType(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible)]
   public interface _prData
   {
      [DispId(-552)]
      void About();
      [DispId(1745027097)]
      [MethodImpl(MethodImplOptions.InternalCall)]
      VBRUN.AlignmentConstants get_Alignment();
      [DispId(1745027097)]
      [MethodImpl(MethodImplOptions.InternalCall)]
      void set_Alignment([In, Out] ref VBRUN.AlignmentConstants value);
      /// <summary>
      /// OLE_COLOR is carried as an unsigned 32-bit value. Keep uint so colours with the high bit
      /// set do not turn negative.
      /// </summary>
      [DispId(1745027094)]
      [MethodImpl(MethodImplOptions.InternalCall)]
      [return: ComAliasName("stdole.OLE_COLOR")]
      uint get_BackColor();
      [DispId(1745027094)]
      [MethodImpl(MethodImplOptions.InternalCall)]
      void set_BackColor([In, Out, ComAliasName("stdole.OLE_COLOR")] ref uint value);
      [DispId(1745027093)]
      [MethodImpl(MethodImplOptions.InternalCall)]
      [return: ComAliasName("stdole.OLE_COLOR")]
      uint get_ForeColor();
      [DispId(1745027093)]
      [MethodImpl(MethodImplOptions.InternalCall)]
      void set_ForeColor([In, Out, ComAliasName("stdole.OLE_COLOR")] ref uint value);
      [DispId(1745027092)]
      [MethodImpl(MethodImplOptions.InternalCall)]
      int get_SelStart();
      [DispId(1745027092)]
      [MethodImpl(MethodImplOptions.InternalCall)]
      void set_SelStart([In, Out] ref int value);
      [DispId(1745027091)]
      [MethodImpl(MethodImplOptions.InternalCall)]
      int get_SelLength();
      [DispId(1745027091)]
      [MethodImpl(MethodImplOptions.InternalCall)]
      void set_SelLength([In, Out] ref int value);
      [DispId(1745027090)]
      [MethodImpl(MethodImplOptions.InternalCall)]
      [return: MarshalAs(UnmanagedType.BStr)]
      string get_SelText();
      [DispId(1745027090)]
      [MethodImpl(MethodImplOptions.InternalCall)]
      void set_SelText([In, Out, MarshalAs(UnmanagedType.BStr)] ref string value);
      [DispId(1745027088)]
      [MethodImpl(MethodImplOptions.InternalCall)]
      bool get_SempreMostrarMask();
      [DispId(1745027088)]
      [MethodImpl(MethodImplOptions.InternalCall)]
      void set_SempreMostrarMask([In, Out] ref bool value);
      /// <summary>
      /// The minimum and maximum dates cross as BSTR text, not as DateTime, so their format is
      /// whatever the control parses.
      /// </summary>
      [DispId(1745027087)]
      [MethodImpl(MethodImplOptions.InternalCall)]
      [return: MarshalAs(UnmanagedType.BStr)]
      string get_DataMinima();
      [DispId(1745027087)]
      [MethodImpl(MethodImplOptions.InternalCall)]
      void set_DataMinima([In, Out, MarshalAs(UnmanagedType.BStr)] ref string value);
      [DispId(1745027086)]
      [MethodImpl(MethodImplOptions.InternalCall)]
      [return: MarshalAs(UnmanagedType.BStr)]
      string get_DataMaxima();
      [DispId(1745027086)]
      [MethodImpl(MethodImplOptions.InternalCall)]
      void set_DataMaxima([In, Out, MarshalAs(UnmanagedType.BStr)] ref string value);
      [DispId(1745027085)]
      [MethodImpl(MethodImplOptions.InternalCall)]
      bool get_AutoTab();
      [DispId(1745027085)]
      [MethodImpl(MethodImplOptions.InternalCall)]
      void set_AutoTab([In, Out] ref bool value);
      [DispId(1745027084)]
      [MethodImpl(MethodImplOptions.InternalCall)]
      bool get_Obrigatorio();
      [DispId(1745027084)]
      [MethodImpl(MethodImplOptions.InternalCall)]
      void set_Obrigatorio([In, Out] ref bool value);
      [DispId(1745027083)]
      [MethodImpl(MethodImplOptions.InternalCall)]
      bool get_Enabled();
      [DispId(1745027083)]
      [MethodImpl(MethodImplOptions.InternalCall)]
      void set_Enabled([In, Out] ref bool value);
      [DispId(1745027082)]
      [MethodImpl(MethodImplOptions.InternalCall)]
      TipoEstilo get_Estilo();
      [DispId(1745027082)]
      [MethodImpl(MethodImplOptions.InternalCall)]
      void set_Estilo([In, Out] ref TipoEstilo value);
      [DispId(1745027080)]
      [MethodImpl(MethodImplOptions.InternalCall)]
      [return: MarshalAs(UnmanagedType.BStr)]
      string get_Label();
      [DispId(1745027080)]
      [MethodImpl(MethodImplOptions.InternalCall)]
      void set_Label([In, Out, MarshalAs(UnmanagedType.BStr)] ref string value);
      /// <summary>
      /// FNonBrowsable hides LabelAlign from property browsers, but it stays callable through its
      /// DispId.
      /// </summary>
      [TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
      [DispId(1745027079)]
      [MethodImpl(MethodImplOptions.InternalCall)]
      PrCtrlTipoAlinhamento get_LabelAlign();
      [TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
      [DispId(1745027079)]
      [MethodImpl(MethodImplOptions.InternalCall)]
      void set_LabelAlign([In, Out] ref PrCtrlTipoAlinhamento value);
      [DispId(1745027076)]
      [MethodImpl(MethodImplOptions.InternalCall)]
      bool get_ReadOnly();
      [DispId(1745027076)]
      [MethodImpl(MethodImplOptions.InternalCall)]
      void set_ReadOnly([In, Out] ref bool value);
   }
#endif
   [Guid("DB6FD836-B0CF-4F58-9E42-DADBF605126C")]
   [ComImport]
   [TypeLibType(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible)]
   public interface _prEditorRTF
   {
      /// <summary>
      /// LoadFile returns a VARIANT, marshalled as object. Callers must inspect its runtime type
      /// instead of assuming one.
      /// </summary>
      [DispId(1610809352)]
      [return: MarshalAs(UnmanagedType.Struct)]
      object LoadFile([MarshalAs(UnmanagedType.BStr), In]  string sCaminho);
   }
#if EVRARIA_OTHER_BUILDS // another build of _prEndereco; the build takes prEndereco___v0.cs
   /// <summary>
   /// DefaultMember "PEnd" names a member not declared here, so default-member access depends on
   /// the control itself.
   /// </summary>
   [Guid("3483FF81-06CF-450C-A37F-D3A5541C5445")]
   [ComImport]
   [DefaultMember("PEnd")]
   [TypeLibType(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible)]
   public interface _prEndereco
   {
      [DispId(-552)]
      void About();
      [DispId(1610809354)]
      void LimpaInformacoes();
      [DispId(1610809357)]
      void SetLabels();
      /// <summary>
      /// The preview object crosses as IDispatch by ref, so the control may replace the caller's
      /// reference, not just use it.
      /// </summary>
      [DispId(1610809381)]
      void ObterImpressao([MarshalAs(UnmanagedType.IDispatch), In, Out]  ref object oPreview);
      [DispId(1745027112)]
      [MethodImpl(MethodImplOptions.InternalCall)]
      [return: MarshalAs(UnmanagedType.BStr)]
      string get_Label();
      [DispId(1745027112)]
      [MethodImpl(MethodImplOptions.InternalCall)]
      void set_Label([In, Out, MarshalAs(UnmanagedType.BStr)] ref string value);
   }
#endif
#if EVRARIA_OTHER_BUILDS // another build of _prFisJur; the build takes prFisJur.cs (prFisJur___v0)
   [Guid("32A90FC1-B1C7-49AA-BC89-D26C7E91274F")]
   [ComImport]
   [DefaultMember("pFisJur")]
   [TypeLibType(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible)]
   public interface _prFisJur
   {
      [DispId(-552)]
      void About();
      [DispId(1610809353)]
      void LimpaInformacoes();
      /// <summary>
      /// Unlike the address panel, this ObterImpressao returns a bool, so the two printing methods
      /// are not interchangeable.
      /// </summary>
      [DispId(1610809361)]
      bool ObterImpressao([MarshalAs(UnmanagedType.IDispatch), In, Out]  ref object oObjImpressao);
   }
#endif
#if EVRARIA_OTHER_BUILDS // another build of _prFrame; the build takes prFrame___v0.cs
   /// <summary>
   /// The Frame's Label setter is declared before its getter. Keep that order, since vtable slots
   /// follow declaration order.
   /// </summary>
   [Guid("C4571AC8-B3D4-11D7-AE48-0040A70482AC")]
   [ComImport]
   [TypeLibType(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible)]
   public interface _prFrame
   {
      [DispId(-552)]
      void About();
      /// <summary>
      /// The setter comes first here on purpose, to match the control's slot layout.
      /// </summary>
      [DispId(1745027074)]
      [MethodImpl(MethodImplOptions.InternalCall)]
      void set_Label([In, Out, MarshalAs(UnmanagedType.BStr)] ref string value);
      [DispId(1745027074)]
      [MethodImpl(MethodImplOptions.InternalCall)]
      [return: MarshalAs(UnmanagedType.BStr)]
      string get_Label();
      [DispId(1745027072)]
      [MethodImpl(MethodImplOptions.InternalCall)]
      int get_Borda();
      [DispId(1745027072)]
      [MethodImpl(MethodImplOptions.InternalCall)]
      void set_Borda([In, Out] ref int value);
      /// <summary>
      /// MousePointer is a 16-bit short, holding the VB mouse pointer constants.
      /// </summary>
      [DispId(1745027077)]
      [MethodImpl(MethodImplOptions.InternalCall)]
      short get_MousePointer();
      [DispId(1745027077)]
      [MethodImpl(MethodImplOptions.InternalCall)]
      void set_MousePointer([In, Out] ref short value);
      [DispId(1745027076)]
      [MethodImpl(MethodImplOptions.InternalCall)]
      [return: ComAliasName("stdole.OLE_COLOR")]
      uint get_BackColor();
      [DispId(1745027076)]
      [MethodImpl(MethodImplOptions.InternalCall)]
      void set_BackColor([In, Out, ComAliasName("stdole.OLE_COLOR")] ref uint value);
   }
#endif
}
