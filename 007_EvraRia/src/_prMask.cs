/*
 * Declares a COM interface that .NET code uses to read and write the settings of an external COM
 * object and to call its About and TiraLabel methods through runtime interop. Each property is a
 * get_/set_ method pair sharing one DispId, and every setter takes its value by reference, as the
 * type library declares its property puts. The runtime binds calls on this interface to vtable
 * slots in declaration order, so members must not be reordered, inserted or removed unless the COM
 * side matches.
 */
namespace EvraRia {
    using System.Runtime.InteropServices;
    using System.Reflection;
    using System.Runtime.CompilerServices;
    
    
    /// <summary>
    /// The Guid must equal the interface ID the COM object answers to, or casting an instance to
    /// this interface fails. ComImport tells the runtime the implementation lives in COM, and
    /// DefaultMember names RawData as the member used when the object is accessed without a member
    /// name.
    /// </summary>
    [Guid("4FD213C5-3472-11D7-ADFC-0040A70482AC")]
    [TypeLibType(4304)]
    [DefaultMember("RawData")]
    [ComImport()]
    public interface _prMask {
        /// <summary>
        /// This pair puts the setter before the getter while most later pairs put the getter first;
        /// that order fixes vtable slots, so keep it exactly as shown.
        /// </summary>
        [DispId(1745027099)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        void set_SomenteMaiusculas([In()] [Out()] ref bool p0);
        
        [DispId(1745027099)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        bool get_SomenteMaiusculas();
        
        [DispId(1745027097)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        PrCtrlBorderStyle get_BorderStyle();
        
        [DispId(1745027097)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        void set_BorderStyle([In()] [Out()] ref PrCtrlBorderStyle p0);
        
        /// <summary>
        /// OLE_COLOR crosses COM as a 32-bit unsigned value, hence uint rather than a managed
        /// Color; callers convert it themselves, for example with ColorTranslator.
        /// </summary>
        [DispId(1745027094)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [return: ComAliasName("stdole.OLE_COLOR")]
        uint get_BackColor();
        
        [DispId(1745027094)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        void set_BackColor([In()] [Out()] [ComAliasName("stdole.OLE_COLOR")] ref uint p0);
        
        [DispId(1745027093)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [return: ComAliasName("stdole.OLE_COLOR")]
        uint get_ForeColor();
        
        [DispId(1745027093)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        void set_ForeColor([In()] [Out()] [ComAliasName("stdole.OLE_COLOR")] ref uint p0);
        
        /// <summary>
        /// Selection start and length are plain 32-bit ints; how negative or out-of-range values
        /// are handled is decided by the COM object.
        /// </summary>
        [DispId(1745027092)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        int get_SelStart();
        
        [DispId(1745027092)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        void set_SelStart([In()] [Out()] ref int p0);
        
        [DispId(1745027091)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        int get_SelLength();
        
        [DispId(1745027091)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        void set_SelLength([In()] [Out()] ref int p0);
        
        /// <summary>
        /// BStr marshaling copies between managed strings and COM BSTRs on each call, so callers
        /// manage no native string memory.
        /// </summary>
        [DispId(1745027090)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_SelText();
        
        [DispId(1745027090)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        void set_SelText([In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string p0);
        
        [DispId(1745027088)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        bool get_Password();
        
        [DispId(1745027088)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        void set_Password([In()] [Out()] ref bool p0);
        
        /// <summary>
        /// Decimais is a byte, so only 0 to 255 can be passed and negative counts cannot be
        /// expressed.
        /// </summary>
        [DispId(1745027087)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        byte get_Decimais();
        
        [DispId(1745027087)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        void set_Decimais([In()] [Out()] ref byte p0);
        
        [DispId(1745027086)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        bool get_Enabled();
        
        [DispId(1745027086)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        void set_Enabled([In()] [Out()] ref bool p0);
        
        [DispId(1745027085)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        bool get_Insert();
        
        [DispId(1745027085)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        void set_Insert([In()] [Out()] ref bool p0);
        
        [DispId(1745027084)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_Mascara();
        
        [DispId(1745027084)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        void set_Mascara([In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string p0);
        
        /// <summary>
        /// MaxLength is a 16-bit short with a ceiling of 32767; an unchecked cast of a larger int
        /// would wrap, so clamp before calling.
        /// </summary>
        [DispId(1745027083)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        short get_MaxLength();
        
        [DispId(1745027083)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        void set_MaxLength([In()] [Out()] ref short p0);
        
        [DispId(1745027082)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        bool get_ReadOnly();
        
        [DispId(1745027082)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        void set_ReadOnly([In()] [Out()] ref bool p0);
        
        [DispId(1745027081)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_CaracteresAceitos();
        
        [DispId(1745027081)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        void set_CaracteresAceitos([In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string p0);
        
        [DispId(1745027080)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_CaracteresNaoAceitos();
        
        [DispId(1745027080)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        void set_CaracteresNaoAceitos([In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string p0);
        
        [DispId(1745027079)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        PrMaskUsoTabelaCaracteres get_TabelaCaracteres();
        
        [DispId(1745027079)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        void set_TabelaCaracteres([In()] [Out()] ref PrMaskUsoTabelaCaracteres p0);
        
        /// <summary>
        /// tipo takes a PrMaskTipoDoTexto value, which crosses COM as its underlying integer like
        /// the other enum-typed properties.
        /// </summary>
        [DispId(1745027075)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        PrMaskTipoDoTexto get_tipo();
        
        [DispId(1745027075)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        void set_tipo([In()] [Out()] ref PrMaskTipoDoTexto p0);
        
        /// <summary>
        /// MarshalAs Struct on an object marshals Label as a VARIANT, so it can carry any value COM
        /// can wrap, including an object reference or an empty value.
        /// </summary>
        [DispId(1745027074)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [return: MarshalAs(UnmanagedType.Struct)]
        object get_Label();
        
        [DispId(1745027074)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        void set_Label([In()] [Out()] [MarshalAs(UnmanagedType.Struct)] ref object p0);
        
        /// <summary>
        /// DispId -552 is the standard COM dispatch ID for an About box, so containers that look
        /// for that ID can invoke it.
        /// </summary>
        [DispId(-552)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void About();
        
        /// <summary>
        /// TiraLabel takes no arguments and returns nothing; its effect is defined by the COM
        /// object.
        /// </summary>
        [DispId(1610809392)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void TiraLabel();
    }
}
