/*
 * Declares a dual COM interface through which managed code drives an external control. No member
 * has a managed body (InternalCall), so each call goes through the runtime callable wrapper to the
 * COM object, and every read reflects whatever that object currently holds. Thirteen properties
 * appear as separate get_ and set_ methods that share one DispId, while nine others are plain C#
 * properties. Both shapes reach the COM accessors. Interop binds vtable slots by declaration
 * position, so the order of members is part of the contract and must match the control's type
 * library.
 */
using System;
using System.Reflection;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
namespace EvraRia
{
	/// <summary>
	/// FHidden hides the interface from type-library browsers. The GUID is the IID requested
	/// through QueryInterface when casting a COM object to this type, so changing it makes the cast
	/// fail. DefaultMember names Valor, whose DispId 0 is the standard value ID, so late-bound
	/// callers using the object without a member name read or write Valor.
	/// </summary>
	[ComImport]
	[TypeLibType(TypeLibTypeFlags.FHidden)]
	[Guid("4FD213F5-3472-11D7-ADFC-0040A70482AC")]
	[DefaultMember("Valor")]
	public interface _prValor
	{
		/// <summary>
		/// Dispatch IDs count down by one per property, from 1745027092 here to 1745027072 at
		/// HasFocus. A getter and its setter always share the same ID.
		/// </summary>
		[DispId(1745027092)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		VBRUN.AlignmentConstants get_Alignment();
		/// <summary>
		/// The setter takes its argument as [In][Out] ref, so the value is marshaled to the control
		/// and marshaled back afterwards, and the caller's variable can change if the control
		/// alters it.
		/// </summary>
		[DispId(1745027092)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		void set_Alignment([In][Out] ref VBRUN.AlignmentConstants p0);
		/// <summary>
		/// Here the setter is declared before the getter. Because slots follow declaration order,
		/// swapping these two lines would route calls to the wrong accessor.
		/// </summary>
		[DispId(1745027091)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		void set_Estilo([In][Out] ref ucT1_Estilo p0);
		[DispId(1745027091)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		ucT1_Estilo get_Estilo();
		/// <summary>
		/// Unlike the ref setters of the method pairs, [param: In] on these property setters passes
		/// the value one way only.
		/// </summary>
		[DispId(1745027090)]
		bool UseDefaultColors
		{
			[DispId(1745027090)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			get;
			[DispId(1745027090)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			[param: In]
			set;
		}
		/// <summary>
		/// The font crosses the boundary as a COM interface pointer (UnmanagedType.Interface) typed
		/// as stdole.StdFont.
		/// </summary>
		[DispId(1745027089)]
		stdole.StdFont Font
		{
			[DispId(1745027089)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
			[DispId(1745027089)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			[param: In]
			[param: MarshalAs(UnmanagedType.Interface)]
			set;
		}
		[DispId(1745027088)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		void set_LimpaQuandoZero([In][Out] ref bool p0);
		[DispId(1745027088)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		bool get_LimpaQuandoZero();
		[DispId(1745027087)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		void set_AutoTab([In][Out] ref bool p0);
		[DispId(1745027087)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		bool get_AutoTab();
		[DispId(1745027086)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		void set_SelTextNoFoco([In][Out] ref bool p0);
		[DispId(1745027086)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		bool get_SelTextNoFoco();
		/// <summary>
		/// OLE_COLOR values travel as unsigned 32-bit integers. ComAliasName only records the
		/// type-library alias and performs no conversion.
		/// </summary>
		[DispId(1745027085)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		void set_BackColorReadOnly([In][Out][ComAliasName("stdole.OLE_COLOR")] ref uint p0);
		[DispId(1745027085)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[return: ComAliasName("stdole.OLE_COLOR")]
		uint get_BackColorReadOnly();
		[DispId(1745027084)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[return: ComAliasName("stdole.OLE_COLOR")]
		uint get_ForeColorReadOnly();
		[DispId(1745027084)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		void set_ForeColorReadOnly([In][Out][ComAliasName("stdole.OLE_COLOR")] ref uint p0);
		[DispId(1745027083)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		void set_BackColor([In][Out][ComAliasName("stdole.OLE_COLOR")] ref uint p0);
		[DispId(1745027083)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[return: ComAliasName("stdole.OLE_COLOR")]
		uint get_BackColor();
		[DispId(1745027082)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		void set_ForeColor([In][Out][ComAliasName("stdole.OLE_COLOR")] ref uint p0);
		[DispId(1745027082)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[return: ComAliasName("stdole.OLE_COLOR")]
		uint get_ForeColor();
		/// <summary>
		/// UnmanagedType.Struct marshals object as a VARIANT, so Label can carry any
		/// VARIANT-compatible value, such as a string or an object reference.
		/// </summary>
		[DispId(1745027081)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[return: MarshalAs(UnmanagedType.Struct)]
		object get_Label();
		[DispId(1745027081)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		void set_Label([In][Out][MarshalAs(UnmanagedType.Struct)] ref object p0);
		[DispId(1745027080)]
		object LeftControl
		{
			[DispId(1745027080)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			[return: MarshalAs(UnmanagedType.Struct)]
			get;
			[DispId(1745027080)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			[param: In]
			[param: MarshalAs(UnmanagedType.Struct)]
			set;
		}
		/// <summary>
		/// Decimais is a byte at the interop boundary, so only values 0 to 255 can be passed.
		/// </summary>
		[DispId(1745027079)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		byte get_Decimais();
		[DispId(1745027079)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		void set_Decimais([In][Out] ref byte p0);
		/// <summary>
		/// Tamanho is a 16-bit short, so values above 32767 or below -32768 cannot be passed.
		/// </summary>
		[DispId(1745027078)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		short get_Tamanho();
		[DispId(1745027078)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		void set_Tamanho([In][Out] ref short p0);
		[DispId(1745027077)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		bool get_ReadOnly();
		[DispId(1745027077)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		void set_ReadOnly([In][Out] ref bool p0);
		/// <summary>
		/// ValorEditado and ValorSemMascara have only getters. Each BSTR comes back as a managed
		/// string, and assigning to either property will not compile.
		/// </summary>
		[DispId(1745027076)]
		string ValorEditado
		{
			[DispId(1745027076)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			[return: MarshalAs(UnmanagedType.BStr)]
			get;
		}
		[DispId(1745027075)]
		string ValorSemMascara
		{
			[DispId(1745027075)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			[return: MarshalAs(UnmanagedType.BStr)]
			get;
		}
		/// <summary>
		/// Value and Valor are separate members with different dispatch IDs, even though both are
		/// double.
		/// </summary>
		[DispId(1745027074)]
		double Value
		{
			[DispId(1745027074)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			get;
			[DispId(1745027074)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			[param: In]
			set;
		}
		[DispId(1745027073)]
		object Text
		{
			[DispId(1745027073)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			[return: MarshalAs(UnmanagedType.Struct)]
			get;
			[DispId(1745027073)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			[param: In]
			[param: MarshalAs(UnmanagedType.Struct)]
			set;
		}
		/// <summary>
		/// DefaultMember relies on Valor keeping DispId 0. Giving another member that ID would
		/// redirect default access to it.
		/// </summary>
		[DispId(0)]
		double Valor
		{
			[DispId(0)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			get;
			[DispId(0)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			[param: In]
			set;
		}
		/// <summary>
		/// HasFocus is read-only and marked nonbrowsable, so property browsers omit it while code
		/// can still read it.
		/// </summary>
		[DispId(1745027072)]
		bool HasFocus
		{
			[DispId(1745027072)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			[TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
			get;
		}
		/// <summary>
		/// DispId -552 is the standard OLE about-box ID, which containers invoke to show the
		/// control's About dialog.
		/// </summary>
		[DispId(-552)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void About();
	}
}
