using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
using stdole;

namespace EvraRia
{
#if EVRARIA_OTHER_BUILDS // another build of _prCombo; the build takes prCombo___v0
	[ComImport]
	[Guid("88779D25-5AD8-4799-99CD-CCE0C1E4D73E")]
	[TypeLibType(TypeLibTypeFlags.FHidden)]
	public interface prCombo___v4
	{
		/// <summary>
		/// DispId -552 is the standard OLE automation identifier for a control's About box.
		/// </summary>
		[DispId(-552)]
		void About();

		/// <summary>
		/// Read-only and hidden from property browsers. It reports the control's current focus
		/// state.
		/// </summary>
		[DispId(1745027104)]
		bool HasFocus
		{
			[DispId(1745027104)]
			[TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
			get;
		}

		[DispId(1745027103)]
		[SpecialName]
		int get_ChangeTimer();

		/// <summary>
		/// This setter takes its value by reference because the type library declares the property
		/// put with a ByRef argument. Keep the ref signature and the shared DispId with
		/// get_ChangeTimer, or the dispatch call no longer matches the control's declaration.
		/// </summary>
		[DispId(1745027103)]
		[SpecialName]
		void set_ChangeTimer([In][Out] ref int pRetValue);

		[DispId(1745027102)]
		usrAutoSearch AutoSearch
		{
			[DispId(1745027102)]
			get;
			[param: In]
			[DispId(1745027102)]
			set;
		}

		/// <summary>
		/// OLE_COLOR is carried as an unsigned 32-bit value. Convert with ColorTranslator or
		/// similar rather than casting a Color's ARGB value directly.
		/// </summary>
		[DispId(1745027101)]
		[ComAliasName("stdole.OLE_COLOR")]
		uint BackColor
		{
			[DispId(1745027101)]
			[return: ComAliasName("stdole.OLE_COLOR")]
			get;
			[DispId(1745027101)]
			[param: In]
			[param: ComAliasName("stdole.OLE_COLOR")]
			set;
		}

		[DispId(1745027100)]
		[ComAliasName("stdole.OLE_COLOR")]
		uint ForeColor
		{
			[DispId(1745027100)]
			[return: ComAliasName("stdole.OLE_COLOR")]
			get;
			[DispId(1745027100)]
			[param: In]
			[param: ComAliasName("stdole.OLE_COLOR")]
			set;
		}

		[DispId(1745027099)]
		bool Enabled
		{
			[DispId(1745027099)]
			get;
			[param: In]
			[DispId(1745027099)]
			set;
		}

		[DispId(1745027098)]
		bool Sorted
		{
			[DispId(1745027098)]
			get;
			[param: In]
			[DispId(1745027098)]
			set;
		}

		[DispId(1745027097)]
		usrStyle Style
		{
			[DispId(1745027097)]
			get;
			[param: In]
			[DispId(1745027097)]
			set;
		}

		[DispId(1745027096)]
		StdFont Font
		{
			[DispId(1745027096)]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
			[param: In]
			[param: MarshalAs(UnmanagedType.Interface)]
			[DispId(1745027096)]
			set;
		}

		[DispId(1745027095)]
		usrBackStyle BackStyle
		{
			[DispId(1745027095)]
			get;
			[param: In]
			[DispId(1745027095)]
			set;
		}

		[DispId(1745027094)]
		usrBorderStyle BorderStyle
		{
			[DispId(1745027094)]
			get;
			[param: In]
			[DispId(1745027094)]
			set;
		}

		[DispId(1610809377)]
		void Refresh();

		[DispId(1745027093)]
		[SpecialName]
		bool get_UsarHistorico();

		/// <summary>
		/// Same ByRef property put as set_ChangeTimer. The caller's bool variable is passed by
		/// reference, so any change the control makes to it can come back.
		/// </summary>
		[DispId(1745027093)]
		[SpecialName]
		void set_UsarHistorico([In][Out] ref bool pRetValue);

		[DispId(1745027092)]
		[SpecialName]
		[return: MarshalAs(UnmanagedType.BStr)]
		string get_NomeChaveHistorico();

		/// <summary>
		/// The string goes out as a BSTR by reference. It pairs with get_NomeChaveHistorico through
		/// the shared DispId.
		/// </summary>
		[DispId(1745027092)]
		[SpecialName]
		void set_NomeChaveHistorico([In][Out][MarshalAs(UnmanagedType.BStr)] ref string pRetValue);

		[DispId(1745027091)]
		StdPicture MouseIcon
		{
			[DispId(1745027091)]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
			[param: In]
			[param: MarshalAs(UnmanagedType.Interface)]
			[DispId(1745027091)]
			set;
		}

		[DispId(1745027090)]
		usrMousePointer MousePointer
		{
			[DispId(1745027090)]
			get;
			[param: In]
			[DispId(1745027090)]
			set;
		}

		[DispId(1745027089)]
		int WhatsThisHelpID
		{
			[DispId(1745027089)]
			get;
			[param: In]
			[DispId(1745027089)]
			set;
		}

		[DispId(1745027088)]
		string TooltipText
		{
			[DispId(1745027088)]
			[return: MarshalAs(UnmanagedType.BStr)]
			get;
			[param: In]
			[param: MarshalAs(UnmanagedType.BStr)]
			[DispId(1745027088)]
			set;
		}

		[DispId(1745027087)]
		string Text
		{
			[DispId(1745027087)]
			[TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
			[return: MarshalAs(UnmanagedType.BStr)]
			get;
			[param: In]
			[param: MarshalAs(UnmanagedType.BStr)]
			[DispId(1745027087)]
			[TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
			set;
		}

		/// <summary>
		/// Both arguments are in/out. The control may write new dimensions back into the caller's
		/// variables.
		/// </summary>
		[DispId(1610809393)]
		void Size([In][Out] ref float Width, [In][Out] ref float Height);

		[DispId(1610809396)]
		void RemoveItem([In] short Index);

		[DispId(1745027086)]
		short ListCount
		{
			[DispId(1745027086)]
			get;
		}

		[DispId(1745027085)]
		[SpecialName]
		int get_ItemData([In][Out] ref short Index);

		[DispId(1745027085)]
		[SpecialName]
		void set_ItemData([In][Out] ref short Index, [In] int p1);

		[DispId(1745027084)]
		short Appearance
		{
			[DispId(1745027084)]
			get;
		}

		[DispId(1610809399)]
		void Clear();

		/// <summary>
		/// When the caller omits Index, the control receives -1 through this optional parameter.
		/// The index is a 16-bit short, which limits list positions to the short range.
		/// </summary>
		[DispId(1610809400)]
		void AddItem([In][MarshalAs(UnmanagedType.BStr)] string Item, [In] short Index = -1);

		[DispId(1745027083)]
		short MaxLength
		{
			[DispId(1745027083)]
			get;
			[param: In]
			[DispId(1745027083)]
			set;
		}

		[DispId(1745027082)]
		int ColWidths
		{
			[DispId(1745027082)]
			get;
			[param: In]
			[DispId(1745027082)]
			set;
		}

		[DispId(1745027081)]
		short ValueCol
		{
			[DispId(1745027081)]
			get;
			[param: In]
			[DispId(1745027081)]
			set;
		}

		[DispId(1745027080)]
		string ColDelim
		{
			[DispId(1745027080)]
			[return: MarshalAs(UnmanagedType.BStr)]
			get;
			[param: In]
			[param: MarshalAs(UnmanagedType.BStr)]
			[DispId(1745027080)]
			set;
		}

		[DispId(1745027079)]
		string Contents
		{
			[DispId(1745027079)]
			[return: MarshalAs(UnmanagedType.BStr)]
			get;
			[param: In]
			[param: MarshalAs(UnmanagedType.BStr)]
			[DispId(1745027079)]
			set;
		}

		/// <summary>
		/// DispId 0 is the default member, so late-bound callers that use the control with no
		/// member name reach Value. It is a VARIANT, so the boxed type depends on what the control
		/// stores.
		/// </summary>
		[DispId(0)]
		object Value
		{
			[DispId(0)]
			[TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
			[return: MarshalAs(UnmanagedType.Struct)]
			get;
			[param: In]
			[param: MarshalAs(UnmanagedType.Struct)]
			[DispId(0)]
			[TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
			set;
		}

		[DispId(1745027078)]
		[SpecialName]
		[return: MarshalAs(UnmanagedType.BStr)]
		string get_List([In][Out] ref short Index);

		[DispId(1745027078)]
		[SpecialName]
		void set_List([In][Out] ref short Index, [In][MarshalAs(UnmanagedType.BStr)] string p1);

		[DispId(1745027077)]
		short ListIndex
		{
			[DispId(1745027077)]
			[TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
			get;
			[param: In]
			[DispId(1745027077)]
			[TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
			set;
		}

		[DispId(1745027076)]
		short NewIndex
		{
			[DispId(1745027076)]
			get;
		}

		[DispId(1745027075)]
		int SelLength
		{
			[DispId(1745027075)]
			[TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
			get;
			[param: In]
			[DispId(1745027075)]
			[TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
			set;
		}

		[DispId(1745027074)]
		int SelStart
		{
			[DispId(1745027074)]
			[TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
			get;
			[param: In]
			[DispId(1745027074)]
			[TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
			set;
		}

		[DispId(1745027073)]
		string SelText
		{
			[DispId(1745027073)]
			[TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
			[return: MarshalAs(UnmanagedType.BStr)]
			get;
			[param: In]
			[param: MarshalAs(UnmanagedType.BStr)]
			[DispId(1745027073)]
			[TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
			set;
		}

		[DispId(1745027072)]
		bool ReadOnly
		{
			[DispId(1745027072)]
			get;
			[param: In]
			[DispId(1745027072)]
			set;
		}

		[DispId(1745027130)]
		string GDDNomeDominio
		{
			[DispId(1745027130)]
			[return: MarshalAs(UnmanagedType.BStr)]
			get;
			[param: In]
			[param: MarshalAs(UnmanagedType.BStr)]
			[DispId(1745027130)]
			set;
		}

		[DispId(1745027129)]
		bool GDDUsarDominio
		{
			[DispId(1745027129)]
			get;
			[param: In]
			[DispId(1745027129)]
			set;
		}

		[DispId(1745027131)]
		usrTipoTextoPRCombo TipoTexto
		{
			[DispId(1745027131)]
			get;
			[param: In]
			[DispId(1745027131)]
			set;
		}

		[DispId(1610809432)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string Linha([In] short indice);

		[DispId(1745027162)]
		object Label
		{
			[DispId(1745027162)]
			[return: MarshalAs(UnmanagedType.Struct)]
			get;
			[param: In]
			[param: MarshalAs(UnmanagedType.Struct)]
			[DispId(1745027162)]
			set;
		}

		[DispId(1745027161)]
		object LeftControl
		{
			[DispId(1745027161)]
			[return: MarshalAs(UnmanagedType.Struct)]
			get;
			[param: In]
			[param: MarshalAs(UnmanagedType.Struct)]
			[DispId(1745027161)]
			set;
		}
	}
#endif
	[Guid("81F23D9A-2C1A-45B8-A6C4-C622CA14409F")]
	[ComImport]
	[ComSourceInterfaces("EvraRia.__prCommand\0\0")]
	[ClassInterface(ClassInterfaceType.None)]
	[TypeLibType(TypeLibTypeFlags.FControl)]
	public class prCommandClass : _prCommand, prCommand, __prCommand_Event
	{
		/// <summary>
		/// There is no managed body. The runtime forwards the call through COM interop to the
		/// control's own Refresh.
		/// </summary>
		[DispId(1610809365)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		public virtual extern void Refresh();
		public virtual extern event __prCommand_ClickEventHandler Click;
		public virtual extern event __prCommand_KeyDownEventHandler KeyDown;
		public virtual extern event __prCommand_KeyPressEventHandler KeyPress;
		public virtual extern event __prCommand_KeyUpEventHandler KeyUp;
		public virtual extern event __prCommand_MouseDownEventHandler MouseDown;
		public virtual extern event __prCommand_MouseMoveEventHandler MouseMove;
		public virtual extern event __prCommand_MouseUpEventHandler MouseUp;
		public virtual extern event __prCommand_ValidaClickEventHandler ValidaClick;
	}
}
