/*
 * Declares a COM-imported control class with a Label string property, a ReadOnly flag and a Click
 * event. The COM object implements all of them, and they are reached by DispId through extern
 * InternalCall members. Setters take their value by ref, and Click is delivered through the event
 * source interface named in ComSourceInterfaces.
 */
namespace EvraRia {
	/// <summary>
	/// ClassInterfaceType.None and TypeLibType 32, the control flag, match the other imported
	/// control classes.
	/// </summary>
	[System.Runtime.InteropServices.ClassInterfaceAttribute(System.Runtime.InteropServices.ClassInterfaceType.None)]
	[System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(32)))]
	[System.Runtime.InteropServices.GuidAttribute("7E8BD594-5907-4CC6-94EE-1697E2163468")]
	[System.Runtime.InteropServices.ComSourceInterfacesAttribute("EvraRia.__ucTipoLancamento\0\0")]
	[System.Runtime.InteropServices.ComImportAttribute()]
	public class ucTipoLancamentoClass : _ucTipoLancamento, ucTipoLancamento, __ucTipoLancamento_Event {
		
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[System.Runtime.CompilerServices.SpecialName()]
		[System.Runtime.InteropServices.DispIdAttribute(1745027076)]
		[return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
		public virtual extern string get_Label();
		
		/// <summary>
		/// Label is passed by ref as a BSTR, so the caller's string variable may be replaced with
		/// whatever value the COM side writes back.
		/// </summary>
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[System.Runtime.CompilerServices.SpecialName()]
		[System.Runtime.InteropServices.DispIdAttribute(1745027076)]
		public virtual extern void set_Label([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string p0);
		
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[System.Runtime.CompilerServices.SpecialName()]
		[System.Runtime.InteropServices.DispIdAttribute(1745027074)]
		public virtual extern bool get_ReadOnly();
		
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[System.Runtime.CompilerServices.SpecialName()]
		[System.Runtime.InteropServices.DispIdAttribute(1745027074)]
		public virtual extern void set_ReadOnly([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] ref bool p0);
		/// <summary>
		/// The runtime implements Click, and subscribing connects the handler to the COM event
		/// source.
		/// </summary>
		public virtual extern event __ucTipoLancamento_ClickEventHandler Click;
	}
}
