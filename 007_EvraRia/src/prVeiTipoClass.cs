/*
 * Declares a COM-imported control class whose members have no managed body: each extern
 * InternalCall method is routed by the runtime to the underlying COM object by its DispId. Each
 * property appears as a get_ and set_ pair sharing one DispId, so the two halves form one COM
 * property. Values cross the boundary as COM types, with colors as OLE_COLOR unsigned integers and
 * text as BSTR strings. The Change event is wired through the event source interface named in
 * ComSourceInterfaces.
 */
namespace EvraRia {
	/// <summary>
	/// ComImport with this GUID binds instances to that COM class, and TypeLibType 32 is the
	/// control flag. ClassInterfaceType.None means no class interface is generated, so callers
	/// reach members through the implemented interfaces.
	/// </summary>
	[System.Runtime.InteropServices.ComImportAttribute()]
	[System.Runtime.InteropServices.ComSourceInterfacesAttribute("EvraRia.__prVeiTipo\0\0")]
	[System.Runtime.InteropServices.GuidAttribute("4FD21418-3472-11D7-ADFC-0040A70482AC")]
	[System.Runtime.InteropServices.ClassInterfaceAttribute(System.Runtime.InteropServices.ClassInterfaceType.None)]
	[System.Reflection.DefaultMemberAttribute("RawData")]
	[System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(32)))]
	public class prVeiTipoClass : _prVeiTipo, prVeiTipo, __prVeiTipo_Event {
		
		/// <summary>
		/// DispId -552 is the standard OLE about-box dispatch ID, so this shows the control's own
		/// About dialog.
		/// </summary>
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[System.Runtime.InteropServices.DispIdAttribute(-552)]
		public virtual extern void About();
		
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[System.Runtime.CompilerServices.SpecialName()]
		[System.Runtime.InteropServices.DispIdAttribute(1745027082)]
		public virtual extern bool get_Enabled();
		
		/// <summary>
		/// Setters take the value by ref with In and Out marshaling, so callers must pass a
		/// variable, and the COM side may write a value back into it.
		/// </summary>
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[System.Runtime.CompilerServices.SpecialName()]
		[System.Runtime.InteropServices.DispIdAttribute(1745027082)]
		public virtual extern void set_Enabled([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] ref bool p0);
		
		/// <summary>
		/// The result is an OLE_COLOR packed into a uint, not a managed Color;
		/// ColorTranslator.FromOle and ToOle convert between the two.
		/// </summary>
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[System.Runtime.CompilerServices.SpecialName()]
		[System.Runtime.InteropServices.DispIdAttribute(1745027080)]
		[return: System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")]
		public virtual extern uint get_BackColor();
		
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[System.Runtime.CompilerServices.SpecialName()]
		[System.Runtime.InteropServices.DispIdAttribute(1745027080)]
		public virtual extern void set_BackColor([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")] ref uint p0);
		
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[System.Runtime.CompilerServices.SpecialName()]
		[System.Runtime.InteropServices.DispIdAttribute(1745027079)]
		[return: System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")]
		public virtual extern uint get_ForeColor();
		
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[System.Runtime.CompilerServices.SpecialName()]
		[System.Runtime.InteropServices.DispIdAttribute(1745027079)]
		public virtual extern void set_ForeColor([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")] ref uint p0);
		
		/// <summary>
		/// MarshalAs BStr makes the runtime convert the returned COM BSTR into a managed string.
		/// </summary>
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[System.Runtime.CompilerServices.SpecialName()]
		[System.Runtime.InteropServices.DispIdAttribute(1745027077)]
		[return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
		public virtual extern string get_Label();
		
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[System.Runtime.CompilerServices.SpecialName()]
		[System.Runtime.InteropServices.DispIdAttribute(1745027077)]
		public virtual extern void set_Label([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string p0);
		
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[System.Runtime.CompilerServices.SpecialName()]
		[System.Runtime.InteropServices.DispIdAttribute(1745027075)]
		public virtual extern bool get_ReadOnly();
		
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[System.Runtime.CompilerServices.SpecialName()]
		[System.Runtime.InteropServices.DispIdAttribute(1745027075)]
		public virtual extern void set_ReadOnly([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] ref bool p0);
		/// <summary>
		/// The add and remove accessors are provided by the runtime; subscribing hooks the handler
		/// into the COM object's event source so Change notifications reach managed code.
		/// </summary>
		public virtual extern event __prVeiTipo_ChangeEventHandler Change;
	}
}
