/*
 * Exposes a COM ActiveX control to .NET code as a managed class with an About method and a set of
 * properties. No member has a managed body. Each one is an extern InternalCall, so the runtime
 * forwards every call to the COM object through the dispatch ID on it. Each property appears as an
 * explicit get_ and set_ method pair that shares one DispId, and every setter passes its value by
 * reference in both directions.
 */
namespace EvraRia {
    /// <summary>
    /// ComImport with this Guid means that creating the class activates the registered COM class
    /// with that CLSID rather than building a managed object. ClassInterfaceType.None adds no
    /// generated class interface. FControl marks the type as a control. DefaultMember makes Text
    /// the member that late-bound callers reach when they name none. The ComSourceInterfaces string
    /// is a double-null-terminated list holding one event interface name.
    /// </summary>
    [System.Runtime.InteropServices.ComImport, System.Runtime.InteropServices.ClassInterface(System.Runtime.InteropServices.ClassInterfaceType.None), System.Runtime.InteropServices.Guid("4FD213F1-3472-11D7-ADFC-0040A70482AC"), System.Runtime.InteropServices.ComSourceInterfaces("EvraRia.__prData\0\0"), System.Runtime.InteropServices.TypeLibType(System.Runtime.InteropServices.TypeLibTypeFlags.FControl), System.Reflection.DefaultMember("Text")]
    public class prDataClass : _prData, prData, __prData_Event {
        /// <summary>
        /// DispId -552 is the standard OLE dispatch ID for showing a control's About box, which
        /// lets containers find it by that number.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(-552)]
        public virtual extern void About();
        /// <summary>
        /// The getter and the setter below share DispId 1745027097, so COM treats them as the get
        /// and put halves of one Alignment property. Giving them different IDs would split it into
        /// two unrelated members.
        /// </summary>
        [System.Runtime.CompilerServices.SpecialName, System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(1745027097)]
        public virtual extern VBRUN.AlignmentConstants get_Alignment();
        /// <summary>
        /// The value goes by ref with In and Out, so it must sit in an assignable variable. Any
        /// value the control leaves in the parameter is copied back into that variable after the
        /// call.
        /// </summary>
        [System.Runtime.CompilerServices.SpecialName, System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(1745027097)]
        public virtual extern void set_Alignment([System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref VBRUN.AlignmentConstants p0);
        /// <summary>
        /// Colors cross the boundary as an unsigned 32-bit OLE_COLOR, not as System.Drawing.Color.
        /// ColorTranslator.ToOle and FromOle convert between the two. For example, pure red becomes
        /// 0x000000FF, because OLE_COLOR keeps red in the low byte.
        /// </summary>
        [System.Runtime.CompilerServices.SpecialName, System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(1745027094)][return: System.Runtime.InteropServices.ComAliasName("stdole.OLE_COLOR")]
        public virtual extern uint get_BackColor();
        /// <summary>
        /// Because the parameter is ref, a call such as set_BackColor(someControl.get_ForeColor())
        /// does not compile. Store the color in a local first and pass that.
        /// </summary>
        [System.Runtime.CompilerServices.SpecialName, System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(1745027094)]
        public virtual extern void set_BackColor([System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.ComAliasName("stdole.OLE_COLOR")] ref uint p0);
        /// <summary>
        /// ForeColor uses the same OLE_COLOR encoding as BackColor but has its own DispId,
        /// 1745027093, so the two colors are set independently.
        /// </summary>
        [System.Runtime.CompilerServices.SpecialName, System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(1745027093)][return: System.Runtime.InteropServices.ComAliasName("stdole.OLE_COLOR")]
        public virtual extern uint get_ForeColor();
        [System.Runtime.CompilerServices.SpecialName, System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(1745027093)]
        public virtual extern void set_ForeColor([System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.ComAliasName("stdole.OLE_COLOR")] ref uint p0);
        /// <summary>
        /// SelStart and SelLength are plain 32-bit ints, and this wrapper does no range check on
        /// them. Any limit tied to the text length is applied by the control, if at all.
        /// </summary>
        [System.Runtime.CompilerServices.SpecialName, System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(1745027092)]
        public virtual extern int get_SelStart();
        /// <summary>
        /// Setting SelStart and SelLength means two separate COM calls, so the selection is
        /// adjusted one property at a time, in the order the caller uses.
        /// </summary>
        [System.Runtime.CompilerServices.SpecialName, System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(1745027092)]
        public virtual extern void set_SelStart([System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref int p0);
        [System.Runtime.CompilerServices.SpecialName, System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(1745027091)]
        public virtual extern int get_SelLength();
        [System.Runtime.CompilerServices.SpecialName, System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(1745027091)]
        public virtual extern void set_SelLength([System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref int p0);
        /// <summary>
        /// SelText is marshaled as a BSTR. The returned BSTR is copied into a new managed string
        /// and then freed by the marshaler, and a null BSTR comes back as null.
        /// </summary>
        [System.Runtime.CompilerServices.SpecialName, System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(1745027090)][return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        public virtual extern string get_SelText();
        /// <summary>
        /// On set, the managed string is turned into a BSTR for the call. With In and Out, whatever
        /// string the control puts back replaces the caller's variable.
        /// </summary>
        [System.Runtime.CompilerServices.SpecialName, System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(1745027090)]
        public virtual extern void set_SelText([System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string p0);
        /// <summary>
        /// SempreMostrarMask, like the other boolean properties here, is a get and put pair on a
        /// single DispId and carries no other state in this wrapper.
        /// </summary>
        [System.Runtime.CompilerServices.SpecialName, System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(1745027088)]
        public virtual extern bool get_SempreMostrarMask();
        [System.Runtime.CompilerServices.SpecialName, System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(1745027088)]
        public virtual extern void set_SempreMostrarMask([System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref bool p0);
        /// <summary>
        /// DataMinima and DataMaxima travel as strings rather than as a date type. The wrapper does
        /// not check their text format or whether the minimum is less than the maximum.
        /// </summary>
        [System.Runtime.CompilerServices.SpecialName, System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(1745027087)][return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        public virtual extern string get_DataMinima();
        [System.Runtime.CompilerServices.SpecialName, System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(1745027087)]
        public virtual extern void set_DataMinima([System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string p0);
        /// <summary>
        /// DataMaxima has its own DispId, 1745027086, next to DataMinima's 1745027087. Setting one
        /// never changes the other on the managed side.
        /// </summary>
        [System.Runtime.CompilerServices.SpecialName, System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(1745027086)][return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        public virtual extern string get_DataMaxima();
        [System.Runtime.CompilerServices.SpecialName, System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(1745027086)]
        public virtual extern void set_DataMaxima([System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string p0);
        /// <summary>
        /// AutoTab is a boolean property passed by ref on set like the rest, so the control may
        /// write a different value back into the caller's variable.
        /// </summary>
        [System.Runtime.CompilerServices.SpecialName, System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(1745027085)]
        public virtual extern bool get_AutoTab();
        [System.Runtime.CompilerServices.SpecialName, System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(1745027085)]
        public virtual extern void set_AutoTab([System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref bool p0);
        /// <summary>
        /// Obrigatorio is read and written like the other booleans. Any effect it has on input
        /// happens inside the control.
        /// </summary>
        [System.Runtime.CompilerServices.SpecialName, System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(1745027084)]
        public virtual extern bool get_Obrigatorio();
        [System.Runtime.CompilerServices.SpecialName, System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(1745027084)]
        public virtual extern void set_Obrigatorio([System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref bool p0);
        /// <summary>
        /// Enabled and ReadOnly are separate properties with distinct DispIds. This wrapper links
        /// them in no way, so any interplay between them is up to the control.
        /// </summary>
        [System.Runtime.CompilerServices.SpecialName, System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(1745027083)]
        public virtual extern bool get_Enabled();
        [System.Runtime.CompilerServices.SpecialName, System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(1745027083)]
        public virtual extern void set_Enabled([System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref bool p0);
        /// <summary>
        /// Estilo uses the TipoEstilo enum from this namespace. The enum crosses as its underlying
        /// integer, so a value outside its named members still reaches the control unchanged.
        /// </summary>
        [System.Runtime.CompilerServices.SpecialName, System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(1745027082)]
        public virtual extern EvraRia.TipoEstilo get_Estilo();
        [System.Runtime.CompilerServices.SpecialName, System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(1745027082)]
        public virtual extern void set_Estilo([System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref EvraRia.TipoEstilo p0);
        /// <summary>
        /// Label is a BSTR string property with the same copy-in and copy-back handling on set as
        /// SelText.
        /// </summary>
        [System.Runtime.CompilerServices.SpecialName, System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(1745027080)][return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        public virtual extern string get_Label();
        [System.Runtime.CompilerServices.SpecialName, System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(1745027080)]
        public virtual extern void set_Label([System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string p0);
        /// <summary>
        /// TypeLibFunc with FNonBrowsable hides LabelAlign from property browsers and object
        /// viewers. It can still be called from code like any other member here.
        /// </summary>
        [System.Runtime.CompilerServices.SpecialName, System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(1745027079), System.Runtime.InteropServices.TypeLibFunc(System.Runtime.InteropServices.TypeLibFuncFlags.FNonBrowsable)]
        public virtual extern PrCtrlTipoAlinhamento get_LabelAlign();
        /// <summary>
        /// The setter carries the same FNonBrowsable flag and the same DispId as the getter, so
        /// both halves stay one hidden property.
        /// </summary>
        [System.Runtime.CompilerServices.SpecialName, System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(1745027079), System.Runtime.InteropServices.TypeLibFunc(System.Runtime.InteropServices.TypeLibFuncFlags.FNonBrowsable)]
        public virtual extern void set_LabelAlign([System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref PrCtrlTipoAlinhamento p0);
        /// <summary>
        /// ReadOnly has DispId 1745027076. Like every property in the class, its getter and setter
        /// must keep matching IDs for COM to see them as one property.
        /// </summary>
        [System.Runtime.CompilerServices.SpecialName, System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(1745027076)]
        public virtual extern bool get_ReadOnly();
        [System.Runtime.CompilerServices.SpecialName, System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(1745027076)]
        public virtual extern void set_ReadOnly([System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref bool p0);
    }
}
