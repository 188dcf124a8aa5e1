/*
 * Describes, for managed callers, a COM object that holds a list of text entries with an integer
 * attached to each, an editable text area with a selection, and display settings such as colors,
 * font, border and mouse pointer. Code gets the object from COM and casts it to this interface.
 * The runtime then forwards each call to the object, by vtable slot for early-bound callers or by
 * each member's DispId for late-bound ones. Several members take a 16-bit index (AddItem,
 * RemoveItem, get_List, set_List, get_ItemData, set_ItemData, Linha), so one short range limits
 * them all. The interface keeps no state of its own and requires no order of calls; every value
 * lives in the COM object.
 */
namespace EvraRia
{
	/// <summary>
	/// The runtime treats the interface as a COM interface identified by the Guid below. It has no
	/// InterfaceType attribute, so it is dual: early-bound calls go through vtable slots that
	/// follow the declaration order, and each property accessor takes its own slot after the
	/// IUnknown and IDispatch ones. Moving, adding or removing a member shifts every later slot and
	/// sends calls to the wrong COM method; DispIds matter only to late-bound callers. TypeLibType
	/// 16 is the hidden flag, which hides the interface from type-library browsers but does not
	/// change how calls are made.
	/// </summary>
	[global::System.Runtime.InteropServices.TypeLibType(16)]
	[global::System.Runtime.InteropServices.Guid("FFB8B895-48F2-11D7-AE0B-0040A70482AC")]
	[global::System.Runtime.InteropServices.ComImport]
	public interface prCombo___v2
	{
		/// <summary>
		/// DispId -552 is the standard about-box dispatch id, so containers that offer an About
		/// command reach this method by that id. Like every member here it has no managed body:
		/// InternalCall makes the runtime forward the call to the COM object.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(-552)]
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		void About();

		/// <summary>
		/// Read-only through this interface, since there is no setter slot. A bool on a COM
		/// interface is marshalled as a 16-bit VARIANT_BOOL by default, where true is -1 and false
		/// is 0; the runtime converts in both directions.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(1745027104)]
		bool HasFocus
		{
			// TypeLibFunc 1024 is the non-browsable flag: property browsers hide the member, but
			// code can still call it and dispatch is unchanged.
			[global::System.Runtime.InteropServices.DispId(1745027104)]
			[global::System.Runtime.InteropServices.TypeLibFunc(1024)]
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			get;
		}

		/// <summary>
		/// ChangeTimer is split into SpecialName get_ and set_ methods because its setter takes the
		/// value by reference, which a C# property cannot declare. Both share DispId 1745027103, so
		/// late-bound callers still see one property. Their declaration order fixes their vtable
		/// slots, so swapping them would swap the calls.
		/// </summary>
		[global::System.Runtime.CompilerServices.SpecialName]
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispId(1745027103)]
		int get_ChangeTimer();

		/// <summary>
		/// The value goes in and comes back through ref, so callers must pass a variable, not a
		/// literal. After the call the variable holds whatever the COM side left in it: with t =
		/// 500, set_ChangeTimer(ref t) does not promise t is still 500.
		/// </summary>
		[global::System.Runtime.CompilerServices.SpecialName]
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispId(1745027103)]
		void set_ChangeTimer([global::System.Runtime.InteropServices.In][global::System.Runtime.InteropServices.Out] ref int p0);

		/// <summary>
		/// Typed as the usrAutoSearch enum, whose value crosses to COM as its underlying integer.
		/// An integer cast to the enum is passed on by the runtime even if no enum member has that
		/// value.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(1745027102)]
		global::EvraRia.usrAutoSearch AutoSearch
		{
			[global::System.Runtime.InteropServices.DispId(1745027102)]
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			get;
			[global::System.Runtime.InteropServices.DispId(1745027102)]
			[param: global::System.Runtime.InteropServices.In]
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			set;
		}

		/// <summary>
		/// OLE_COLOR is a 32-bit value, held as uint so values with the top bit set stay positive;
		/// for example, 0x80000000 reads as 2147483648 rather than a negative int. From the lowest
		/// byte up the bytes are red, green and blue, so pure red is 0x000000FF (255), not
		/// 0xFF0000.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(1745027101)]
		[global::System.Runtime.InteropServices.ComAliasName("stdole.OLE_COLOR")]
		uint BackColor
		{
			[global::System.Runtime.InteropServices.DispId(1745027101)]
			[return: global::System.Runtime.InteropServices.ComAliasName("stdole.OLE_COLOR")]
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			get;
			[global::System.Runtime.InteropServices.DispId(1745027101)]
			[param: global::System.Runtime.InteropServices.In]
			[param: global::System.Runtime.InteropServices.ComAliasName("stdole.OLE_COLOR")]
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			set;
		}

		/// <summary>
		/// Same OLE_COLOR rules as BackColor: a uint whose lowest byte is red, so white is
		/// 0x00FFFFFF and black is 0.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(1745027100)]
		[global::System.Runtime.InteropServices.ComAliasName("stdole.OLE_COLOR")]
		uint ForeColor
		{
			[global::System.Runtime.InteropServices.DispId(1745027100)]
			[return: global::System.Runtime.InteropServices.ComAliasName("stdole.OLE_COLOR")]
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			get;
			[global::System.Runtime.InteropServices.DispId(1745027100)]
			[param: global::System.Runtime.InteropServices.In]
			[param: global::System.Runtime.InteropServices.ComAliasName("stdole.OLE_COLOR")]
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			set;
		}

		/// <summary>
		/// Unlike ChangeTimer, this setter takes its value as In only. That is why it can be a
		/// normal C# property and accepts a literal such as false.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(1745027099)]
		bool Enabled
		{
			[global::System.Runtime.InteropServices.DispId(1745027099)]
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			get;
			[global::System.Runtime.InteropServices.DispId(1745027099)]
			[param: global::System.Runtime.InteropServices.In]
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			set;
		}

		/// <summary>
		/// A settable bool: an assignment such as Sorted = true becomes one call to the setter slot
		/// with VARIANT_BOOL -1.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(1745027098)]
		bool Sorted
		{
			[global::System.Runtime.InteropServices.DispId(1745027098)]
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			get;
			[global::System.Runtime.InteropServices.DispId(1745027098)]
			[param: global::System.Runtime.InteropServices.In]
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			set;
		}

		/// <summary>
		/// usrStyle crosses as its underlying integer; BackStyle, BorderStyle and MousePointer
		/// below follow the same enum rule.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(1745027097)]
		global::EvraRia.usrStyle Style
		{
			[global::System.Runtime.InteropServices.DispId(1745027097)]
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			get;
			[global::System.Runtime.InteropServices.DispId(1745027097)]
			[param: global::System.Runtime.InteropServices.In]
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			set;
		}

		/// <summary>
		/// The font crosses as an interface pointer (MarshalAs Interface). The getter yields a
		/// runtime wrapper around whatever StdFont object the COM side returns, and the setter
		/// passes a pointer to the caller's font object rather than its values.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(1745027096)]
		stdole.StdFont Font
		{
			[global::System.Runtime.InteropServices.DispId(1745027096)]
			[return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)]
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			get;
			[global::System.Runtime.InteropServices.DispId(1745027096)]
			[param: global::System.Runtime.InteropServices.In]
			[param: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)]
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			set;
		}

		[global::System.Runtime.InteropServices.DispId(1745027095)]
		global::EvraRia.usrBackStyle BackStyle
		{
			[global::System.Runtime.InteropServices.DispId(1745027095)]
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			get;
			[global::System.Runtime.InteropServices.DispId(1745027095)]
			[param: global::System.Runtime.InteropServices.In]
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			set;
		}

		[global::System.Runtime.InteropServices.DispId(1745027094)]
		global::EvraRia.usrBorderStyle BorderStyle
		{
			[global::System.Runtime.InteropServices.DispId(1745027094)]
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			get;
			[global::System.Runtime.InteropServices.DispId(1745027094)]
			[param: global::System.Runtime.InteropServices.In]
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			set;
		}

		/// <summary>
		/// Takes and returns nothing. As with every member here, which lacks PreserveSig, a failure
		/// HRESULT from the COM object is raised as a managed exception in the caller instead of
		/// being returned.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(1610809377)]
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		void Refresh();

		/// <summary>
		/// UsarHistorico uses the same get_ and set_ split as ChangeTimer, because its setter takes
		/// a bool by reference; both halves share DispId 1745027093.
		/// </summary>
		[global::System.Runtime.CompilerServices.SpecialName]
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispId(1745027093)]
		bool get_UsarHistorico();

		/// <summary>
		/// Pass a bool variable; after the call it holds whatever value the COM side wrote back.
		/// </summary>
		[global::System.Runtime.CompilerServices.SpecialName]
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispId(1745027093)]
		void set_UsarHistorico([global::System.Runtime.InteropServices.In][global::System.Runtime.InteropServices.Out] ref bool p0);

		/// <summary>
		/// The returned BSTR is converted by the runtime into a managed string and released, so the
		/// caller gets an ordinary string with no COM cleanup to do.
		/// </summary>
		[global::System.Runtime.CompilerServices.SpecialName]
		[return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispId(1745027092)]
		string get_NomeChaveHistorico();

		/// <summary>
		/// The string goes out as a BSTR and, because of ref, comes back as one. The runtime turns
		/// whatever BSTR returns into a new managed string in the caller's variable, so that
		/// variable may hold different text afterwards.
		/// </summary>
		[global::System.Runtime.CompilerServices.SpecialName]
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispId(1745027092)]
		void set_NomeChaveHistorico([global::System.Runtime.InteropServices.In][global::System.Runtime.InteropServices.Out][global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string p0);

		/// <summary>
		/// Same interface-pointer marshalling as Font, here for a StdPicture object.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(1745027091)]
		stdole.StdPicture MouseIcon
		{
			[global::System.Runtime.InteropServices.DispId(1745027091)]
			[return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)]
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			get;
			[global::System.Runtime.InteropServices.DispId(1745027091)]
			[param: global::System.Runtime.InteropServices.In]
			[param: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)]
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			set;
		}

		[global::System.Runtime.InteropServices.DispId(1745027090)]
		global::EvraRia.usrMousePointer MousePointer
		{
			[global::System.Runtime.InteropServices.DispId(1745027090)]
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			get;
			[global::System.Runtime.InteropServices.DispId(1745027090)]
			[param: global::System.Runtime.InteropServices.In]
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			set;
		}

		/// <summary>
		/// A plain 32-bit int in both directions; values are passed unchanged, with no range check
		/// on the managed side.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(1745027089)]
		int WhatsThisHelpID
		{
			[global::System.Runtime.InteropServices.DispId(1745027089)]
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			get;
			[global::System.Runtime.InteropServices.DispId(1745027089)]
			[param: global::System.Runtime.InteropServices.In]
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			set;
		}

		/// <summary>
		/// TooltipText crosses as a BSTR each way; each read produces a new managed string
		/// converted from the COM value.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(1745027088)]
		string TooltipText
		{
			[global::System.Runtime.InteropServices.DispId(1745027088)]
			[return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			get;
			[global::System.Runtime.InteropServices.DispId(1745027088)]
			[param: global::System.Runtime.InteropServices.In]
			[param: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			set;
		}

		/// <summary>
		/// Both accessors carry the non-browsable flag, so property browsers hide Text while code
		/// uses it normally; the value crosses as a BSTR.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(1745027087)]
		string Text
		{
			[global::System.Runtime.InteropServices.DispId(1745027087)]
			[return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
			[global::System.Runtime.InteropServices.TypeLibFunc(1024)]
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			get;
			[global::System.Runtime.InteropServices.DispId(1745027087)]
			[param: global::System.Runtime.InteropServices.In]
			[param: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
			[global::System.Runtime.InteropServices.TypeLibFunc(1024)]
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			set;
		}

		/// <summary>
		/// Width and Height are each passed by reference in both directions, so callers need two
		/// float variables. The COM side can change either one, and after the call the variables
		/// show what it left.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(1610809393)]
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		void Size([global::System.Runtime.InteropServices.In][global::System.Runtime.InteropServices.Out] ref float Width, [global::System.Runtime.InteropServices.In][global::System.Runtime.InteropServices.Out] ref float Height);

		/// <summary>
		/// The index is a short, so it ranges from -32768 to 32767. Casting an int such as 40000 to
		/// short wraps it to -25536 before the call, and that is the value the COM side receives.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(1610809396)]
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		void RemoveItem([global::System.Runtime.InteropServices.In] short Index);

		/// <summary>
		/// Read-only and a short, so a count above 32767 cannot be represented through this member.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(1745027086)]
		short ListCount
		{
			[global::System.Runtime.InteropServices.DispId(1745027086)]
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			get;
		}

		/// <summary>
		/// ItemData is declared as separate SpecialName methods because C# cannot express an
		/// indexer with a by-reference index. They read and write the integer attached to each
		/// list entry, in step with the entries that get_List returns.
		/// </summary>
		[global::System.Runtime.CompilerServices.SpecialName]
		[global::System.Runtime.InteropServices.DispId(1745027085)]
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		int get_ItemData([global::System.Runtime.InteropServices.In][global::System.Runtime.InteropServices.Out] ref short Index);

		/// <summary>
		/// The index travels by reference like the getter's, but the new integer p1 is In only. A
		/// literal works for the value, while the index must be a short variable.
		/// </summary>
		[global::System.Runtime.CompilerServices.SpecialName]
		[global::System.Runtime.InteropServices.DispId(1745027085)]
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		void set_ItemData([global::System.Runtime.InteropServices.In][global::System.Runtime.InteropServices.Out] ref short Index, [global::System.Runtime.InteropServices.In] int p1);

		/// <summary>
		/// Appearance can only be read through this interface; there is no setter slot.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(1745027084)]
		short Appearance
		{
			[global::System.Runtime.InteropServices.DispId(1745027084)]
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			get;
		}

		[global::System.Runtime.InteropServices.DispId(1610809399)]
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		void Clear();

		/// <summary>
		/// Index is optional: when a C# call leaves it out, the compiler writes -1 in at the call
		/// site, so AddItem("x") and AddItem("x", -1) send the same arguments. Item goes out as a
		/// BSTR and Index by value.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(1610809400)]
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		void AddItem([global::System.Runtime.InteropServices.In][global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string Item, [global::System.Runtime.InteropServices.In] short Index = -1);

		/// <summary>
		/// MaxLength is a short, so the largest value it can carry is 32767.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(1745027083)]
		short MaxLength
		{
			[global::System.Runtime.InteropServices.DispId(1745027083)]
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			get;
			[global::System.Runtime.InteropServices.DispId(1745027083)]
			[param: global::System.Runtime.InteropServices.In]
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			set;
		}

		/// <summary>
		/// ColWidths is a single 32-bit integer, not an array, in both directions.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(1745027082)]
		int ColWidths
		{
			[global::System.Runtime.InteropServices.DispId(1745027082)]
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			get;
			[global::System.Runtime.InteropServices.DispId(1745027082)]
			[param: global::System.Runtime.InteropServices.In]
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			set;
		}

		/// <summary>
		/// ValueCol is a short, with the same -32768 to 32767 range as the list indices.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(1745027081)]
		short ValueCol
		{
			[global::System.Runtime.InteropServices.DispId(1745027081)]
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			get;
			[global::System.Runtime.InteropServices.DispId(1745027081)]
			[param: global::System.Runtime.InteropServices.In]
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			set;
		}

		/// <summary>
		/// ColDelim and Contents below are plain BSTR properties with In-only setters, so unlike
		/// set_NomeChaveHistorico they accept literal strings and never rewrite the caller's
		/// variable.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(1745027080)]
		string ColDelim
		{
			[global::System.Runtime.InteropServices.DispId(1745027080)]
			[return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			get;
			[global::System.Runtime.InteropServices.DispId(1745027080)]
			[param: global::System.Runtime.InteropServices.In]
			[param: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			set;
		}

		[global::System.Runtime.InteropServices.DispId(1745027079)]
		string Contents
		{
			[global::System.Runtime.InteropServices.DispId(1745027079)]
			[return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			get;
			[global::System.Runtime.InteropServices.DispId(1745027079)]
			[param: global::System.Runtime.InteropServices.In]
			[param: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			set;
		}

		/// <summary>
		/// DispId 0 is the standard default-member id, so late-bound callers that use the object
		/// itself where a value is expected reach this property. The value is a VARIANT (MarshalAs
		/// Struct) that the runtime turns into a boxed managed value; for example, VT_I2 becomes a
		/// boxed short and VT_EMPTY becomes null.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(0)]
		object Value
		{
			[global::System.Runtime.InteropServices.DispId(0)]
			[return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Struct)]
			[global::System.Runtime.InteropServices.TypeLibFunc(1024)]
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			get;
			[global::System.Runtime.InteropServices.DispId(0)]
			[param: global::System.Runtime.InteropServices.In]
			[param: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Struct)]
			[global::System.Runtime.InteropServices.TypeLibFunc(1024)]
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			set;
		}

		/// <summary>
		/// get_List is a SpecialName method rather than an indexer because its index goes by
		/// reference, and the runtime copies any index the COM side writes back into the caller's
		/// variable. It pairs with set_List through the shared DispId 1745027078.
		/// </summary>
		[global::System.Runtime.CompilerServices.SpecialName]
		[global::System.Runtime.InteropServices.DispId(1745027078)]
		[return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		string get_List([global::System.Runtime.InteropServices.In][global::System.Runtime.InteropServices.Out] ref short Index);

		/// <summary>
		/// The index goes by reference, and the new text p1 goes In only as a BSTR, so keep the
		/// index in a variable, e.g. short i = 0; set_List(ref i, "x").
		/// </summary>
		[global::System.Runtime.CompilerServices.SpecialName]
		[global::System.Runtime.InteropServices.DispId(1745027078)]
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		void set_List([global::System.Runtime.InteropServices.In][global::System.Runtime.InteropServices.Out] ref short Index, [global::System.Runtime.InteropServices.In][global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string p1);

		/// <summary>
		/// ListIndex is a short whose accessors are both non-browsable: hidden from property
		/// browsers, but callable from code like any other property.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(1745027077)]
		short ListIndex
		{
			[global::System.Runtime.InteropServices.DispId(1745027077)]
			[global::System.Runtime.InteropServices.TypeLibFunc(1024)]
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			get;
			[global::System.Runtime.InteropServices.DispId(1745027077)]
			[param: global::System.Runtime.InteropServices.In]
			[global::System.Runtime.InteropServices.TypeLibFunc(1024)]
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			set;
		}

		/// <summary>
		/// NewIndex is read-only; this interface offers no way to set it.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(1745027076)]
		short NewIndex
		{
			[global::System.Runtime.InteropServices.DispId(1745027076)]
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			get;
		}

		/// <summary>
		/// SelLength and SelStart are 32-bit ints, unlike the short list indices, so values beyond
		/// 32767 can pass through them unchanged.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(1745027075)]
		int SelLength
		{
			[global::System.Runtime.InteropServices.DispId(1745027075)]
			[global::System.Runtime.InteropServices.TypeLibFunc(1024)]
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			get;
			[global::System.Runtime.InteropServices.DispId(1745027075)]
			[param: global::System.Runtime.InteropServices.In]
			[global::System.Runtime.InteropServices.TypeLibFunc(1024)]
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			set;
		}

		[global::System.Runtime.InteropServices.DispId(1745027074)]
		int SelStart
		{
			[global::System.Runtime.InteropServices.DispId(1745027074)]
			[global::System.Runtime.InteropServices.TypeLibFunc(1024)]
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			get;
			[global::System.Runtime.InteropServices.DispId(1745027074)]
			[param: global::System.Runtime.InteropServices.In]
			[global::System.Runtime.InteropServices.TypeLibFunc(1024)]
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			set;
		}

		/// <summary>
		/// SelText is a non-browsable BSTR property in both directions, with an In-only setter.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(1745027073)]
		string SelText
		{
			[global::System.Runtime.InteropServices.DispId(1745027073)]
			[return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
			[global::System.Runtime.InteropServices.TypeLibFunc(1024)]
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			get;
			[global::System.Runtime.InteropServices.DispId(1745027073)]
			[param: global::System.Runtime.InteropServices.In]
			[param: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
			[global::System.Runtime.InteropServices.TypeLibFunc(1024)]
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			set;
		}

		/// <summary>
		/// A settable bool, marshalled as VARIANT_BOOL like Enabled, so true crosses as -1.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(1745027072)]
		bool ReadOnly
		{
			[global::System.Runtime.InteropServices.DispId(1745027072)]
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			get;
			[global::System.Runtime.InteropServices.DispId(1745027072)]
			[param: global::System.Runtime.InteropServices.In]
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			set;
		}

		/// <summary>
		/// GDDNomeDominio and GDDUsarDominio carry DispIds 1745027130 and 1745027129, out of step
		/// with the descending ids above. Late-bound callers find them by those ids, while
		/// early-bound calls use the slot given by their place in this list.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(1745027130)]
		string GDDNomeDominio
		{
			[global::System.Runtime.InteropServices.DispId(1745027130)]
			[return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			get;
			[global::System.Runtime.InteropServices.DispId(1745027130)]
			[param: global::System.Runtime.InteropServices.In]
			[param: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			set;
		}

		[global::System.Runtime.InteropServices.DispId(1745027129)]
		bool GDDUsarDominio
		{
			[global::System.Runtime.InteropServices.DispId(1745027129)]
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			get;
			[global::System.Runtime.InteropServices.DispId(1745027129)]
			[param: global::System.Runtime.InteropServices.In]
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			set;
		}

		/// <summary>
		/// TipoTexto crosses as the underlying integer of usrTipoTextoPRCombo; its DispId
		/// 1745027131 sits next to the GDD ones rather than in declaration order.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(1745027131)]
		global::EvraRia.usrTipoTextoPRCombo TipoTexto
		{
			[global::System.Runtime.InteropServices.DispId(1745027131)]
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			get;
			[global::System.Runtime.InteropServices.DispId(1745027131)]
			[param: global::System.Runtime.InteropServices.In]
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			set;
		}

		/// <summary>
		/// Linha takes its short index by value, unlike get_List, so a literal index works and the
		/// caller's variable is never changed. The BSTR result is converted into a managed string.
		/// </summary>
		[return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
		[global::System.Runtime.InteropServices.DispId(1610809432)]
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		string Linha([global::System.Runtime.InteropServices.In] short indice);

		/// <summary>
		/// Label is a VARIANT, so it holds any value the runtime can marshal: a managed string
		/// becomes VT_BSTR, an int becomes VT_I4, and a COM object reference becomes VT_DISPATCH or
		/// VT_UNKNOWN.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(1745027162)]
		object Label
		{
			[global::System.Runtime.InteropServices.DispId(1745027162)]
			[return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Struct)]
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			get;
			[global::System.Runtime.InteropServices.DispId(1745027162)]
			[param: global::System.Runtime.InteropServices.In]
			[param: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Struct)]
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			set;
		}

		/// <summary>
		/// LeftControl is a VARIANT like Label. Its getter returns whatever boxed value or wrapped
		/// COM object the VARIANT holds, and null when the VARIANT is empty.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(1745027161)]
		object LeftControl
		{
			[global::System.Runtime.InteropServices.DispId(1745027161)]
			[return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Struct)]
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			get;
			[global::System.Runtime.InteropServices.DispId(1745027161)]
			[param: global::System.Runtime.InteropServices.In]
			[param: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Struct)]
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			set;
		}
	}
}
