/*
 * Wraps a COM frame control: constructing prFrameClass lets the runtime create the COM object from
 * the Guid, and every member is an extern stub forwarded to it. Label, Borda, MousePointer and
 * BackColor appear as get_/set_ method pairs whose setters take the value by reference, while
 * Enabled, BorderStyle and hWnd are real properties. A getter and setter share one DispId because
 * they form one COM property.
 */
namespace EvraRia
{
	using System;
	using System.Runtime.InteropServices;
	using System.Runtime.CompilerServices;

	[ComImport]
	[Guid("4FD213CC-3472-11D7-ADFC-0040A70482AC")]
	[TypeLibType((short)32)]
	[ClassInterface((short)0)]
	[ComSourceInterfaces("EvraRia.__prFrame\0\0")]
	public class prFrameClass : _prFrame, prFrame, __prFrame_Event
	{
		/// <summary>
		/// DispId -552 is the standard dispatch id for an About box.
		/// </summary>
		[DispId(-552)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void About();
		/// <summary>
		/// The value goes by reference in and out, so callers must pass a variable rather than a
		/// literal, and the component may write back into it.
		/// </summary>
		[DispId(1745027074)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void set_Label([In][Out][MarshalAs(UnmanagedType.BStr)] ref string p0);
		[DispId(1745027074)]
		[return: MarshalAs(UnmanagedType.BStr)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern string get_Label();
		[DispId(1745027072)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern int get_Borda();
		[DispId(1745027072)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void set_Borda([In][Out] ref int p0);
		[DispId(1745027077)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern short get_MousePointer();
		[DispId(1745027077)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void set_MousePointer([In][Out] ref short p0);
		/// <summary>
		/// The uint carries the raw OLE_COLOR value, not a managed colour type; any conversion must
		/// be done explicitly by the caller.
		/// </summary>
		[DispId(1745027076)]
		[return: ComAliasName("stdole.OLE_COLOR")]
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern uint get_BackColor();
		[DispId(1745027076)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void set_BackColor([In][Out][ComAliasName("stdole.OLE_COLOR")] ref uint p0);
		[DispId(1745027075)]
		public virtual extern bool Enabled
		{
			[DispId(1745027075)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			get;
			[param: In]
			[DispId(1745027075)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			set;
		}
		[DispId(1745027073)]
		public virtual extern PrCtrlBorderStyle BorderStyle
		{
			[DispId(1745027073)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			get;
			[param: In]
			[DispId(1745027073)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			set;
		}
		/// <summary>
		/// hWnd has no setter and arrives as a VARIANT unpacked into object, so its runtime type
		/// depends on what the component puts in it.
		/// </summary>
		[DispId(1745027078)]
		public virtual extern object hWnd
		{
			[DispId(1745027078)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			[return: MarshalAs(UnmanagedType.Struct)]
			get;
		}
	}
}
