/*
 * Declares the dual COM interface that prFrameClass implements for the frame control. For an
 * imported interface the member order fixes the vtable slots, so calls through _prFrame reach the
 * COM object by position. Moving, adding or removing a member here sends calls to the wrong slot,
 * even though the class lists the same members in another order. Late-bound callers use the
 * DispIds instead, and each getter and setter pair shares one.
 */
namespace EvraRia
{
	using System;
	using System.Runtime.InteropServices;
	using System.Runtime.CompilerServices;

	[ComImport]
	[Guid("4FD213CB-3472-11D7-ADFC-0040A70482AC")]
	[TypeLibType(TypeLibTypeFlags.FHidden)]
	public interface _prFrame
	{
		[DispId(-552)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void About();
		[DispId(1745027075)]
		bool Enabled
		{
			[DispId(1745027075)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			get;
			[param: In]
			[DispId(1745027075)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			set;
		}
		/// <summary>
		/// Label is set through a by-reference BSTR, so the string is marshalled in and copied back
		/// after the call.
		/// </summary>
		[DispId(1745027074)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void set_Label([In][Out][MarshalAs(UnmanagedType.BStr)] ref string p0);
		[DispId(1745027074)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string get_Label();
		[DispId(1745027073)]
		PrCtrlBorderStyle BorderStyle
		{
			[DispId(1745027073)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			get;
			[param: In]
			[DispId(1745027073)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			set;
		}
		[DispId(1745027072)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		int get_Borda();
		[DispId(1745027072)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void set_Borda([In][Out] ref int p0);
		/// <summary>
		/// Only a getter exists; the value is returned as a VARIANT and unpacked into object.
		/// </summary>
		[DispId(1745027078)]
		object hWnd
		{
			[DispId(1745027078)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			[return: MarshalAs(UnmanagedType.Struct)]
			get;
		}
		[DispId(1745027077)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		short get_MousePointer();
		/// <summary>
		/// MousePointer travels as a 16-bit short both ways, so values outside the short range
		/// can't be passed.
		/// </summary>
		[DispId(1745027077)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void set_MousePointer([In][Out] ref short p0);
		[DispId(1745027076)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: ComAliasName("stdole.OLE_COLOR")]
		uint get_BackColor();
		[DispId(1745027076)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void set_BackColor([In][Out][ComAliasName("stdole.OLE_COLOR")] ref uint p0);
	}
}
