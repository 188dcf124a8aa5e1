/*
 * Wraps a creatable COM class identified by the Guid below. Each of its two properties is reached
 * through three accessors that share one DispId: get_ reads a VARIANT, let_ assigns a value, and
 * set_ assigns an object reference. let_ and set_ both take the new value by ref.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace ObveTra
{
	/// <summary>
	/// ClassInterface 0 generates no class interface, so callers go through _LogradResVO or
	/// LogradResVO. Creating an instance with new runs CoCreateInstance with this Guid.
	/// </summary>
	[ComImport]
	[Guid("DCF64D1F-E098-459A-B268-C7C6E1DCCB66")]
	[ClassInterface((short)0)]
	[TypeLibType(2)]
	public class LogradResVOClass : _LogradResVO, LogradResVO
	{
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[return: MarshalAs(UnmanagedType.Struct)]
		[DispId(1073938433)]
		public virtual extern object get_Criterios();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[DispId(1073938433)]
		public virtual extern void let_Criterios([In][MarshalAs(UnmanagedType.Struct)] ref object Criterios);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[DispId(1073938433)]
		public virtual extern void set_Criterios([In][MarshalAs(UnmanagedType.Struct)] ref object Criterios);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[return: MarshalAs(UnmanagedType.Struct)]
		[DispId(1073938434)]
		public virtual extern object get_ListaLogradouros();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[DispId(1073938434)]
		public virtual extern void let_ListaLogradouros([In][MarshalAs(UnmanagedType.Struct)] ref object ListaLogradouros);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[DispId(1073938434)]
		public virtual extern void set_ListaLogradouros([In][MarshalAs(UnmanagedType.Struct)] ref object ListaLogradouros);
	}
}
