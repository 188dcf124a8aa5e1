/*
 * Wraps a creatable COM class: new makes the runtime create the COM object whose CLSID is the GUID
 * below. Three extern accessors expose one VARIANT property through get, let and set.
 */
using System;
using System.Diagnostics.CodeAnalysis;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
using Microsoft.CSharp;
using Microsoft.VisualBasic.CompilerServices;

namespace ObveTra
{
	[ComImport]
	[TypeLibType(TypeLibTypeFlags.FCanCreate)]
	[Guid("60060852-A702-11D7-AE46-0040A70482AC")]
	[ClassInterface(ClassInterfaceType.None)]
	public class GDDresultVOClass : _GDDresultVO, GDDresultVO
	{
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[return: MarshalAs(UnmanagedType.Struct)]
		[DispId(1073938436)]
		public virtual extern object get_Campos();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[DispId(1073938436)]
		public virtual extern void let_Campos([In] [MarshalAs(UnmanagedType.Struct)] ref object Campos);

		/// <summary>
		/// set_ shares its DispId with get_ and let_. let assigns a value, while set assigns an
		/// object reference.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[DispId(1073938436)]
		public virtual extern void set_Campos([In] [MarshalAs(UnmanagedType.Struct)] ref object Campos);
	}
}
