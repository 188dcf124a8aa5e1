/*
 * Declares a second dual COM interface for the same kind of control. It has the same members,
 * order and dispatch IDs as _prValor but its own GUID. A COM object must answer QueryInterface for
 * this IID before a cast to prValor___v1 succeeds. Members are InternalCall stubs with no managed
 * state, and slot binding follows declaration order.
 */
using System;
using System.Reflection;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
namespace EvraRia
{
	/// <summary>
	/// The GUID here identifies this interface. It differs from the one on _prValor, so an object
	/// exposing only one of the two IIDs can be cast only to that interface. FHidden keeps the
	/// interface out of type-library browsers, and DefaultMember points late-bound default access
	/// at Valor.
	/// </summary>
	[ComImport]
	[TypeLibType(TypeLibTypeFlags.FHidden)]
	[Guid("F535F5B4-DEFA-4355-A84B-9E5FB5773C3F")]
	[DefaultMember("Valor")]
	public interface prValor___v1
	{
		/// <summary>
		/// Each property's getter and setter share one DispId, and the IDs descend by one down to
		/// 1745027072 at HasFocus. Late-bound calls resolve through these IDs.
		/// </summary>
		[DispId(1745027092)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		VBRUN.AlignmentConstants get_Alignment();
		/// <summary>
		/// Passing the alignment by [In][Out] ref sends it in and copies it back out, so the
		/// argument must be a writable variable rather than a constant.
		/// </summary>
		[DispId(1745027092)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		void set_Alignment([In][Out] ref VBRUN.AlignmentConstants p0);
		/// <summary>
		/// The setter precedes the getter in this pair, and in the LimpaQuandoZero through
		/// BackColor pairs. Keep this order, since vtable slots are assigned by position.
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
		/// These setters carry [param: In], so the value goes to the control only, with no copy
		/// back.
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
		/// StdFont is passed as an interface pointer (UnmanagedType.Interface), not as a VARIANT.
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
		/// Colors are OLE_COLOR values carried in a uint. ComAliasName records the alias for tools
		/// but leaves the bits unchanged.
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
		/// Label and LeftControl use UnmanagedType.Struct, so the object is marshaled as a VARIANT
		/// and may hold any VARIANT-compatible value.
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
		/// The byte type restricts Decimais to 0 to 255 on the managed side, and short restricts
		/// Tamanho to -32768 to 32767.
		/// </summary>
		[DispId(1745027079)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		byte get_Decimais();
		[DispId(1745027079)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		void set_Decimais([In][Out] ref byte p0);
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
		/// ValorEditado and ValorSemMascara expose getters only and return BSTR values as managed
		/// strings.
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
		/// Value and Valor are both double but use different dispatch IDs, so they are separate
		/// members on the COM side.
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
		/// DispId 0 is the standard value ID that DefaultMember("Valor") depends on, so this ID
		/// must stay on Valor.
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
		/// HasFocus can be read but not set, and FNonBrowsable hides it from property browsers.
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
		/// The standard about-box ID -552 lets containers call About to show the control's About
		/// dialog.
		/// </summary>
		[DispId(-552)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void About();
	}
}
