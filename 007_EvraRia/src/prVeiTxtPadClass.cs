/*
 * Declares a second COM-imported control class whose extern InternalCall members are dispatched by
 * DispId to the COM object rather than run as managed code. Like prVeiTipoClass, it has Enabled,
 * BackColor, ForeColor, Label and ReadOnly. It adds border style, insert mode, maximum length and
 * a tipo value typed by TipoDoCampo, and each property is a get_ and set_ pair sharing one DispId.
 * Setters pass their argument by ref, so callers must supply a variable. Change and KeyPress
 * arrive through the event source interface named in ComSourceInterfaces.
 */
namespace EvraRia {
	/// <summary>
	/// TypeLibType 32 marks the class as a control. ClassInterfaceType.None leaves callers to reach
	/// members through the three implemented interfaces, and the GUID selects the COM class that is
	/// created.
	/// </summary>
	[System.Runtime.InteropServices.ComImportAttribute()]
	[System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(32)))]
	[System.Runtime.InteropServices.ComSourceInterfacesAttribute("EvraRia.__prVeiTxtPad\0\0")]
	[System.Reflection.DefaultMemberAttribute("RawData")]
	[System.Runtime.InteropServices.GuidAttribute("4FD213FB-3472-11D7-ADFC-0040A70482AC")]
	[System.Runtime.InteropServices.ClassInterfaceAttribute(System.Runtime.InteropServices.ClassInterfaceType.None)]
	public class prVeiTxtPadClass : _prVeiTxtPad, prVeiTxtPad, __prVeiTxtPad_Event {
		
		/// <summary>
		/// Dispatch ID -552 is the standard OLE about-box ID.
		/// </summary>
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[System.Runtime.InteropServices.DispIdAttribute(-552)]
		public virtual extern void About();
		
		/// <summary>
		/// Enabled uses DispId 1745027086 in this class, not the value prVeiTipoClass uses, so IDs
		/// cannot be copied between the classes.
		/// </summary>
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[System.Runtime.CompilerServices.SpecialName()]
		[System.Runtime.InteropServices.DispIdAttribute(1745027086)]
		public virtual extern void set_Enabled([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] ref bool p0);
		
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[System.Runtime.CompilerServices.SpecialName()]
		[System.Runtime.InteropServices.DispIdAttribute(1745027086)]
		public virtual extern bool get_Enabled();
		
		/// <summary>
		/// BackColor and ForeColor are OLE_COLOR values carried as uint; ColorTranslator.FromOle
		/// and ToOle convert them to and from managed colors.
		/// </summary>
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[System.Runtime.CompilerServices.SpecialName()]
		[System.Runtime.InteropServices.DispIdAttribute(1745027084)]
		[return: System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")]
		public virtual extern uint get_BackColor();
		
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[System.Runtime.CompilerServices.SpecialName()]
		[System.Runtime.InteropServices.DispIdAttribute(1745027084)]
		public virtual extern void set_BackColor([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")] ref uint p0);
		
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[System.Runtime.CompilerServices.SpecialName()]
		[System.Runtime.InteropServices.DispIdAttribute(1745027083)]
		[return: System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")]
		public virtual extern uint get_ForeColor();
		
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[System.Runtime.CompilerServices.SpecialName()]
		[System.Runtime.InteropServices.DispIdAttribute(1745027083)]
		public virtual extern void set_ForeColor([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")] ref uint p0);
		
		/// <summary>
		/// The PrCtrlBorderStyle enum is marshaled as its underlying integer.
		/// </summary>
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[System.Runtime.CompilerServices.SpecialName()]
		[System.Runtime.InteropServices.DispIdAttribute(1745027082)]
		public virtual extern PrCtrlBorderStyle get_BorderStyle();
		
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[System.Runtime.CompilerServices.SpecialName()]
		[System.Runtime.InteropServices.DispIdAttribute(1745027082)]
		public virtual extern void set_BorderStyle([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] ref PrCtrlBorderStyle p0);
		
		/// <summary>
		/// TypeLibFunc 1024 is the non-browsable flag, so Insert is hidden from property browsers
		/// but can still be called through both accessors.
		/// </summary>
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[System.Runtime.CompilerServices.SpecialName()]
		[System.Runtime.InteropServices.DispIdAttribute(1745027080)]
		[System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(1024)))]
		public virtual extern bool get_Insert();
		
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[System.Runtime.CompilerServices.SpecialName()]
		[System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(1024)))]
		[System.Runtime.InteropServices.DispIdAttribute(1745027080)]
		public virtual extern void set_Insert([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] ref bool p0);
		
		/// <summary>
		/// Label crosses as a BSTR, and the marshaler converts it to a managed string.
		/// </summary>
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[System.Runtime.CompilerServices.SpecialName()]
		[System.Runtime.InteropServices.DispIdAttribute(1745027079)]
		[return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
		public virtual extern string get_Label();
		
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[System.Runtime.CompilerServices.SpecialName()]
		[System.Runtime.InteropServices.DispIdAttribute(1745027079)]
		public virtual extern void set_Label([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string p0);
		
		/// <summary>
		/// MaxLength is a 16-bit short, so values above 32767 cannot be represented on either side.
		/// </summary>
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[System.Runtime.CompilerServices.SpecialName()]
		[System.Runtime.InteropServices.DispIdAttribute(1745027077)]
		public virtual extern void set_MaxLength([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] ref short p0);
		
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[System.Runtime.CompilerServices.SpecialName()]
		[System.Runtime.InteropServices.DispIdAttribute(1745027077)]
		public virtual extern short get_MaxLength();
		
		/// <summary>
		/// ReadOnly here uses DispId 1745027076, the same number ucTipoLancamentoClass gives to
		/// Label, so dispatch IDs mean something only within their own class.
		/// </summary>
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[System.Runtime.CompilerServices.SpecialName()]
		[System.Runtime.InteropServices.DispIdAttribute(1745027076)]
		public virtual extern bool get_ReadOnly();
		
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[System.Runtime.CompilerServices.SpecialName()]
		[System.Runtime.InteropServices.DispIdAttribute(1745027076)]
		public virtual extern void set_ReadOnly([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] ref bool p0);
		
		/// <summary>
		/// tipo is typed by the TipoDoCampo enum and, like the other setters, takes its argument by
		/// ref with In and Out marshaling.
		/// </summary>
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[System.Runtime.CompilerServices.SpecialName()]
		[System.Runtime.InteropServices.DispIdAttribute(1745027073)]
		public virtual extern TipoDoCampo get_tipo();
		
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[System.Runtime.CompilerServices.SpecialName()]
		[System.Runtime.InteropServices.DispIdAttribute(1745027073)]
		public virtual extern void set_tipo([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] ref TipoDoCampo p0);
		/// <summary>
		/// Both events are implemented by the runtime: adding a handler connects it to the COM
		/// object's event source interface, and removing it disconnects it.
		/// </summary>
		public virtual extern event __prVeiTxtPad_ChangeEventHandler Change;
		/// <summary>
		/// KeyPress is bound through the same source interface as Change but uses its own delegate
		/// type, __prVeiTxtPad_KeyPressEventHandler.
		/// </summary>
		public virtual extern event __prVeiTxtPad_KeyPressEventHandler KeyPress;
	}
}
