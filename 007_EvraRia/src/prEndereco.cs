/*
 * Declares three COM interop interfaces through which .NET code calls a COM object:
 * prEndereco___v4, prEndereco___v5 and prEndereco___v6. They declare the same members, in the same
 * order and with the same dispatch ids, and differ only in their interface GUIDs. A
 * runtime-callable wrapper can therefore be cast to whichever of them the COM object answers to in
 * QueryInterface. None of the members has a body: each is InternalCall, so the runtime's COM
 * interop forwards the call to the COM object and marshals arguments as the attributes direct.
 */
using System;
using System.Reflection;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace EvraRia
{
	/// <summary>
	/// With no InterfaceType attribute, ComImport treats this as a dual interface, so member order
	/// must match the COM vtable. Each getter and setter takes its own slot in the order shown, and
	/// reordering, removing or inserting a member shifts every later call to the wrong slot. The
	/// Guid is the identifier used in QueryInterface, and a cast fails with InvalidCastException if
	/// the object does not report it.
	/// </summary>
	[ComImport]
	[TypeLibType(TypeLibTypeFlags.FHidden)]
	[Guid("A5AB78F4-5376-4D4E-8CDB-2E92F06834C7")]
	[DefaultMember("PEnd")]
	public interface prEndereco___v4
	{
		/// <summary>
		/// DispId -552 is the standard DISPID_ABOUTBOX id that late-bound hosts invoke to show a
		/// control's About dialog.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(-552)]
		void About();
		/// <summary>
		/// DispId 0 is DISPID_VALUE, the default member, and together with DefaultMember("PEnd") it
		/// means late-bound callers that use the object without naming a member reach this
		/// property. It is read-only, and MarshalAs Interface returns an interface pointer that the
		/// runtime wraps as CPEndereco.
		/// </summary>
		[DispId(0)]
		CPEndereco PEnd
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[return: MarshalAs(UnmanagedType.Interface)]
			[DispId(0)]
			[TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
			get;
		}

		/// <summary>
		/// The getter and setter share one dispatch id and are told apart by invoke kind; [param:
		/// In] marshals the new value into the call only, never back.
		/// </summary>
		[DispId(1745027073)]
		prTipoCapturaEndereco TipoCapturaEndereco
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027073)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027073)]
			[param: In]
			set;
		}

		[DispId(1745027072)]
		bool Enabled
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027072)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027072)]
			[param: In]
			set;
		}

		[DispId(1745027074)]
		bool LogradouroObrigatorio
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027074)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027074)]
			[param: In]
			set;
		}

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809354)]
		void LimpaInformacoes();

		[DispId(1745027083)]
		bool ObrigarCodigoLogradouro
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027083)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027083)]
			[param: In]
			set;
		}

		[DispId(1745027084)]
		bool MostrarEnderecosIncompletos
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027084)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027084)]
			[param: In]
			set;
		}

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809357)]
		void SetLabels();

		/// <summary>
		/// FNonBrowsable on both accessors hides ReadOnly from property browsers while leaving it
		/// callable from code.
		/// </summary>
		[DispId(1745027086)]
		bool ReadOnly
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027086)]
			[TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027086)]
			[TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
			[param: In]
			set;
		}

		[DispId(1745027088)]
		prEstiloEdicaoEndereco EstiloEdicao
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027088)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027088)]
			[param: In]
			set;
		}

		/// <summary>
		/// Read-only, and returns an IDispatch pointer as a plain object, so its members are
		/// reached only by late binding or by casting to an interface the object implements.
		/// </summary>
		[DispId(1745027087)]
		object ActiveControl
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[return: MarshalAs(UnmanagedType.IDispatch)]
			[DispId(1745027087)]
			[TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
			get;
		}

		[DispId(1745027089)]
		bool MostraCEPePesquisaCEP
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027089)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027089)]
			[param: In]
			set;
		}

		/// <summary>
		/// oPreview travels by reference as IDispatch in both directions: the caller's object goes
		/// in, and after the call the variable holds whatever the COM side left there, which may be
		/// a different object.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809381)]
		void ObterImpressao([In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object oPreview);

		[DispId(1745027110)]
		prTipoBorda TipoBorda
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027110)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027110)]
			[param: In]
			set;
		}

		/// <summary>
		/// Label is declared as a pair of SpecialName methods rather than a C# property because its
		/// setter takes the string by reference, which a property setter cannot do. Callers
		/// therefore call get_Label and set_Label directly.
		/// </summary>
		[SpecialName]
		[DispId(1745027112)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string get_Label();

		/// <summary>
		/// The string crosses as a BSTR in both directions, so the caller's variable may hold a
		/// changed value when the call returns; it shares dispatch id 1745027112 with get_Label.
		/// </summary>
		[SpecialName]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1745027112)]
		void set_Label([In][Out][MarshalAs(UnmanagedType.BStr)] ref string p0);

		[DispId(1745027111)]
		float LeftControl
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027111)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027111)]
			[param: In]
			set;
		}
	}
	/// <summary>
	/// Same member list as prEndereco___v4 under another GUID; an object that answers to only this
	/// GUID can be used only through this interface, even though the members match.
	/// </summary>
	[ComImport]
	[TypeLibType(TypeLibTypeFlags.FHidden)]
	[Guid("E2AF9BF0-F9C0-45CC-9321-50058C4FC25A")]
	[DefaultMember("PEnd")]
	public interface prEndereco___v5
	{
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(-552)]
		void About();
		[DispId(0)]
		CPEndereco PEnd
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[return: MarshalAs(UnmanagedType.Interface)]
			[DispId(0)]
			[TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
			get;
		}

		/// <summary>
		/// Enum-typed properties cross as their underlying integer, and the .NET side passes any
		/// value through without checking that the COM side defines it.
		/// </summary>
		[DispId(1745027073)]
		prTipoCapturaEndereco TipoCapturaEndereco
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027073)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027073)]
			[param: In]
			set;
		}

		/// <summary>
		/// bool in a COM interop interface marshals as VARIANT_BOOL by default, so true crosses as
		/// -1 and false as 0.
		/// </summary>
		[DispId(1745027072)]
		bool Enabled
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027072)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027072)]
			[param: In]
			set;
		}

		[DispId(1745027074)]
		bool LogradouroObrigatorio
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027074)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027074)]
			[param: In]
			set;
		}

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809354)]
		void LimpaInformacoes();

		[DispId(1745027083)]
		bool ObrigarCodigoLogradouro
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027083)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027083)]
			[param: In]
			set;
		}

		[DispId(1745027084)]
		bool MostrarEnderecosIncompletos
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027084)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027084)]
			[param: In]
			set;
		}

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809357)]
		void SetLabels();

		[DispId(1745027086)]
		bool ReadOnly
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027086)]
			[TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027086)]
			[TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
			[param: In]
			set;
		}

		[DispId(1745027088)]
		prEstiloEdicaoEndereco EstiloEdicao
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027088)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027088)]
			[param: In]
			set;
		}

		/// <summary>
		/// Has no setter, so assigning ActiveControl from C# does not compile.
		/// </summary>
		[DispId(1745027087)]
		object ActiveControl
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[return: MarshalAs(UnmanagedType.IDispatch)]
			[DispId(1745027087)]
			[TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
			get;
		}

		[DispId(1745027089)]
		bool MostraCEPePesquisaCEP
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027089)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027089)]
			[param: In]
			set;
		}

		/// <summary>
		/// Because the parameter is ref, the caller must pass an assignable variable, not a literal
		/// or a property.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809381)]
		void ObterImpressao([In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object oPreview);

		[DispId(1745027110)]
		prTipoBorda TipoBorda
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027110)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027110)]
			[param: In]
			set;
		}

		/// <summary>
		/// The returned BSTR is converted to a .NET string, and the marshaler frees the BSTR after
		/// copying it.
		/// </summary>
		[SpecialName]
		[DispId(1745027112)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string get_Label();

		[SpecialName]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1745027112)]
		void set_Label([In][Out][MarshalAs(UnmanagedType.BStr)] ref string p0);

		[DispId(1745027111)]
		float LeftControl
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027111)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027111)]
			[param: In]
			set;
		}
	}
	/// <summary>
	/// Third declaration with the same members and ids; late-bound callers going through IDispatch
	/// reach members by these dispatch ids rather than by vtable slot, so each id must match the
	/// COM type library.
	/// </summary>
	[ComImport]
	[Guid("6C319531-6395-4116-A2DB-42FFE83D54F8")]
	[TypeLibType(TypeLibTypeFlags.FHidden)]
	[DefaultMember("PEnd")]
	public interface prEndereco___v6
	{
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(-552)]
		void About();
		/// <summary>
		/// Each read calls the COM getter; nothing is cached on the .NET side.
		/// </summary>
		[DispId(0)]
		CPEndereco PEnd
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[return: MarshalAs(UnmanagedType.Interface)]
			[DispId(0)]
			[TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
			get;
		}

		[DispId(1745027073)]
		prTipoCapturaEndereco TipoCapturaEndereco
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027073)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027073)]
			[param: In]
			set;
		}

		[DispId(1745027072)]
		bool Enabled
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027072)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027072)]
			[param: In]
			set;
		}

		[DispId(1745027074)]
		bool LogradouroObrigatorio
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027074)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027074)]
			[param: In]
			set;
		}

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809354)]
		void LimpaInformacoes();

		[DispId(1745027083)]
		bool ObrigarCodigoLogradouro
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027083)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027083)]
			[param: In]
			set;
		}

		[DispId(1745027084)]
		bool MostrarEnderecosIncompletos
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027084)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027084)]
			[param: In]
			set;
		}

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809357)]
		void SetLabels();

		[DispId(1745027086)]
		bool ReadOnly
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027086)]
			[TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027086)]
			[TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
			[param: In]
			set;
		}

		[DispId(1745027088)]
		prEstiloEdicaoEndereco EstiloEdicao
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027088)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027088)]
			[param: In]
			set;
		}

		[DispId(1745027087)]
		object ActiveControl
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[return: MarshalAs(UnmanagedType.IDispatch)]
			[DispId(1745027087)]
			[TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
			get;
		}

		[DispId(1745027089)]
		bool MostraCEPePesquisaCEP
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027089)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027089)]
			[param: In]
			set;
		}

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809381)]
		void ObterImpressao([In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object oPreview);

		[DispId(1745027110)]
		prTipoBorda TipoBorda
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027110)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027110)]
			[param: In]
			set;
		}

		[SpecialName]
		[DispId(1745027112)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string get_Label();

		/// <summary>
		/// Passing a variable that holds null sends a null BSTR to the COM side.
		/// </summary>
		[SpecialName]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1745027112)]
		void set_Label([In][Out][MarshalAs(UnmanagedType.BStr)] ref string p0);

		/// <summary>
		/// Its getter and setter take the last two vtable slots, so a new member can be added only
		/// after them without moving any earlier slot.
		/// </summary>
		[DispId(1745027111)]
		float LeftControl
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027111)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027111)]
			[param: In]
			set;
		}
	}
}
