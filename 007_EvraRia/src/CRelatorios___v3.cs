/*
 * Declares the managed view of a COM interface that an external server implements. It covers
 * printer strings, preview switches, calls that print from formula arrays, selection formulas and
 * record sets, and field formatting. A COM object becomes usable through this type when it is cast
 * to it, which queries the server for the GUID below. Each call then goes through the interface's
 * slot layout, or through the dispatch ID for late-bound callers. Many arguments are by reference,
 * so the server can write back into the caller's variables. The interface keeps no state of its
 * own, and the missing-XML-comment warning is off for these public members until the closing
 * restore.
 */
#pragma warning disable CS1591
namespace EvraRia {
	
	
	/// <summary>
	/// This attribute makes the interface describe an existing COM type instead of a managed one:
	/// no managed class implements it, and objects of this type are runtime-callable wrappers
	/// around the server's object. The GUID on the next line is the interface ID sent to
	/// QueryInterface when a COM object is cast to this type. If the server does not answer to it,
	/// the cast throws InvalidCastException. The type-library flags value is kept exactly as given.
	/// </summary>
	[System.Runtime.InteropServices.ComImportAttribute()]
	[System.Runtime.InteropServices.GuidAttribute("51F0C1E4-C39E-11D7-AE48-0040A70482AC")]
	[System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(16)))]
	public interface CRelatorios___v3 {
		
		/// <summary>
		/// Members of an imported interface take their slots in declaration order, and early-bound
		/// calls go through those slots. Each accessor and method therefore has to stay where it
		/// is: inserting, removing or reordering a member shifts every later slot and routes calls
		/// to the wrong server routine. The dispatch ID on the property and its accessors is what
		/// late-bound IDispatch callers use. The getter and setter share it and are told apart by
		/// the invoke kind.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1073938435)]
		string PrinterDriver {
			// The server returns a BSTR, which the marshaler turns into a managed string and
			// frees; a null BSTR arrives as null.
			[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[System.Runtime.InteropServices.DispIdAttribute(1073938435)]
			[return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
			get;
			// The In-only parameter sends the value to the server and copies nothing back; a
			// managed null is passed as a null BSTR.
			[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[System.Runtime.InteropServices.DispIdAttribute(1073938435)]
			[param: System.Runtime.InteropServices.InAttribute()]
			[param: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
			set;
		}
		
		/// <summary>
		/// This property uses the same string marshaling as PrinterDriver. InicializaImpressora
		/// below has three by-reference string parameters named for driver, device and port, in the
		/// same order as these three properties.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1073938436)]
		string PrinterDevice {
			// Every read is a separate call into the server, so a value used many times in a loop
			// is better read once into a local.
			[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[System.Runtime.InteropServices.DispIdAttribute(1073938436)]
			[return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
			get;
			// Assignment from a late-bound caller is a property-put on the same dispatch ID that
			// the getter uses.
			[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[System.Runtime.InteropServices.DispIdAttribute(1073938436)]
			[param: System.Runtime.InteropServices.InAttribute()]
			[param: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
			set;
		}
		
		/// <summary>
		/// This is the third printer string, with the same BSTR marshaling in both directions as
		/// the two properties above.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1073938437)]
		string PrinterPort {
			// A null BSTR from the server comes back as a null string, so callers that concatenate
			// or compare the result should allow for null.
			[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[System.Runtime.InteropServices.DispIdAttribute(1073938437)]
			[return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
			get;
			// An empty managed string and null both reach the server as BSTRs, but a non-empty
			// BSTR and a null pointer respectively.
			[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[System.Runtime.InteropServices.DispIdAttribute(1073938437)]
			[param: System.Runtime.InteropServices.InAttribute()]
			[param: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
			set;
		}
		
		/// <summary>
		/// By default a bool on a COM interface method crosses as VARIANT_BOOL. Managed true
		/// reaches the server as -1 and false as 0, and any nonzero value read back becomes true.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1073938438)]
		bool PrintPreview {
			// The getter takes no arguments and returns the server's current flag each time it is
			// read.
			[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[System.Runtime.InteropServices.DispIdAttribute(1073938438)]
			get;
			// Setting the flag is a call into the server; whether it takes effect immediately or
			// at a later print call is decided there.
			[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[System.Runtime.InteropServices.DispIdAttribute(1073938438)]
			[param: System.Runtime.InteropServices.InAttribute()]
			set;
		}
		
		/// <summary>
		/// This is a read/write flag with the same VARIANT_BOOL marshaling and shared getter/setter
		/// dispatch ID as PrintPreview.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1073938439)]
		bool AreaImpressaoReduzida {
			// Each read returns the server's current value; nothing is cached on the managed side.
			[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[System.Runtime.InteropServices.DispIdAttribute(1073938439)]
			get;
			// The value is passed In only; the server cannot change the caller's variable through
			// this setter.
			[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[System.Runtime.InteropServices.DispIdAttribute(1073938439)]
			[param: System.Runtime.InteropServices.InAttribute()]
			set;
		}
		
		/// <summary>
		/// This flag follows the same pattern as the two above. Its dispatch ID lies outside the
		/// run used by its neighbours, which has no effect on early-bound calls because those go by
		/// slot.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1073938472)]
		bool SemImprimindo {
			// The getter returns the flag as stored by the server.
			[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[System.Runtime.InteropServices.DispIdAttribute(1073938472)]
			get;
			// The assigned value goes to the server by value; nothing is copied back.
			[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[System.Runtime.InteropServices.DispIdAttribute(1073938472)]
			[param: System.Runtime.InteropServices.InAttribute()]
			set;
		}
		
		/// <summary>
		/// This read/write string has the usual BSTR marshaling on both accessors.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1073938473)]
		string DescricaoUltimoRPT {
			// A null BSTR from the server comes back as a null string.
			[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[System.Runtime.InteropServices.DispIdAttribute(1073938473)]
			[return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
			get;
			// The string is passed In only, so the server's copy and the caller's string are
			// independent after the call.
			[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[System.Runtime.InteropServices.DispIdAttribute(1073938473)]
			[param: System.Runtime.InteropServices.InAttribute()]
			[param: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
			set;
		}
		
		/// <summary>
		/// The value is marshaled as an IDispatch pointer. It must be a COM object, or a managed
		/// object exposed to COM, that supplies IDispatch, and null is passed as a null interface
		/// pointer. Reading it back gives a runtime-callable wrapper, not necessarily the same
		/// managed reference that was assigned.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1073938474)]
		object CurrentRecordSet {
			// The getter returns whatever dispatch object the server holds, wrapped for managed
			// use, or null for a null pointer.
			[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[System.Runtime.InteropServices.DispIdAttribute(1073938474)]
			[return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)]
			get;
			// The setter hands the server an IDispatch reference. The server's use of that
			// reference can outlive the assignment.
			[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[System.Runtime.InteropServices.DispIdAttribute(1073938474)]
			[param: System.Runtime.InteropServices.InAttribute()]
			[param: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)]
			set;
		}
		
		/// <summary>
		/// Only a getter is declared, so managed code can read this value but cannot assign it. The
		/// next two strings follow the same read-only pattern.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1745027085)]
		string Credenciado {
			// The value comes back as a BSTR converted to a managed string on each read.
			[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[System.Runtime.InteropServices.DispIdAttribute(1745027085)]
			[return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
			get;
		}
		
		/// <summary>
		/// This is a read-only string like Credenciado. Its lowercase name does not matter to
		/// early-bound calls, which go by slot.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1745027084)]
		string operador {
			// A null BSTR from the server becomes a null string.
			[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[System.Runtime.InteropServices.DispIdAttribute(1745027084)]
			[return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
			get;
		}
		
		/// <summary>
		/// This is another read-only string with the same BSTR marshaling as the two above.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1745027083)]
		string MunicCreden {
			// Each read is a fresh call; the value is not stored on the managed side.
			[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[System.Runtime.InteropServices.DispIdAttribute(1745027083)]
			[return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
			get;
		}
		
		/// <summary>
		/// The path is declared as a set/get method pair marked SpecialName, not as a C# property,
		/// because the setter takes its value by reference, which a C# property setter cannot
		/// express. Callers invoke these methods by name. Because the parameter is In and Out, the
		/// server may change the string, and the change lands in the caller's variable. Here the
		/// setter comes before its getter, and that order is part of the slot layout.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1745027082)]
		[System.Runtime.CompilerServices.SpecialNameAttribute()]
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		void set_PathRPT([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string p0);
		
		/// <summary>
		/// This getter reads back the value behind set_PathRPT through the same dispatch ID, as a
		/// BSTR converted to a managed string.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1745027082)]
		[System.Runtime.CompilerServices.SpecialNameAttribute()]
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
		string get_PathRPT();
		
		/// <summary>
		/// PathMDB uses the same by-reference setter pair as PathRPT, again with the setter
		/// declared first.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1745027081)]
		[System.Runtime.CompilerServices.SpecialNameAttribute()]
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		void set_PathMDB([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string p0);
		
		/// <summary>
		/// The getter returns the string stored through set_PathMDB, or null if the server returns
		/// a null BSTR.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1745027081)]
		[System.Runtime.CompilerServices.SpecialNameAttribute()]
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
		string get_PathMDB();
		
		/// <summary>
		/// SenhaMDB is the third set/get pair with a by-reference string setter. The caller's
		/// variable may hold a different string after the call if the server writes to it.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1745027080)]
		[System.Runtime.CompilerServices.SpecialNameAttribute()]
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		void set_SenhaMDB([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string p0);
		
		/// <summary>
		/// This getter shares its dispatch ID with set_SenhaMDB, as with the other pairs.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1745027080)]
		[System.Runtime.CompilerServices.SpecialNameAttribute()]
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
		string get_SenhaMDB();
		
		/// <summary>
		/// A byte limits the value to 0–255, and C# rejects an int argument without a cast. An
		/// unchecked cast wraps, so (byte)300 gives 44, and a caller with a larger count should
		/// clamp it before the cast.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1745027079)]
		byte Copias {
			// The getter returns the byte unchanged; no widening or sign change happens, because
			// byte is unsigned on both sides.
			[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[System.Runtime.InteropServices.DispIdAttribute(1745027079)]
			get;
			// The value is sent In only.
			[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[System.Runtime.InteropServices.DispIdAttribute(1745027079)]
			[param: System.Runtime.InteropServices.InAttribute()]
			set;
		}
		
		/// <summary>
		/// The object goes to the server as IDispatch by reference. C# lets callers of COM
		/// interface methods leave out the ref keyword, and the compiler then passes a temporary.
		/// In that case any replacement the server writes is lost.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610809360)]
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		void SetJanelaMDI([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object frmMDI);
		
		/// <summary>
		/// Here the getter comes before its setter, the reverse of the PathRPT, PathMDB and
		/// SenhaMDB pairs. Each pair keeps the order of its own slots.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1745027078)]
		[System.Runtime.CompilerServices.SpecialNameAttribute()]
		[return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)]
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		object get_JanelaMDI();
		
		/// <summary>
		/// The setter takes the window object by reference as IDispatch, so the server may change
		/// the caller's reference during the call.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1745027078)]
		[System.Runtime.CompilerServices.SpecialNameAttribute()]
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		void set_JanelaMDI([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object p0);
		
		/// <summary>
		/// This read/write string uses the same BSTR marshaling as the printer strings. What the
		/// server does with its contents is not described here.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1745027077)]
		string SortFields {
			// Reading it returns the server's current string, or null for a null BSTR.
			[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[System.Runtime.InteropServices.DispIdAttribute(1745027077)]
			[return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
			get;
			// Assignment passes a copy of the string In only.
			[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[System.Runtime.InteropServices.DispIdAttribute(1745027077)]
			[param: System.Runtime.InteropServices.InAttribute()]
			[param: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
			set;
		}
		
		[System.Runtime.InteropServices.DispIdAttribute(1745027076)]
		object MargemInferior {
			// The getter's VARIANT is converted to a boxed managed value or null; VT_EMPTY arrives
			// as null.
			[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[System.Runtime.InteropServices.DispIdAttribute(1745027076)]
			[return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)]
			get;
			// The setter wraps the boxed value in a VARIANT before the call.
			[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[System.Runtime.InteropServices.DispIdAttribute(1745027076)]
			[param: System.Runtime.InteropServices.InAttribute()]
			[param: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)]
			set;
		}
		
		/// <summary>
		/// There are twelve optional by-reference settings, each with its own default. Calling
		/// SetPreview() with no arguments sends bBotaoCancela, bBotaoFechar, bBotaoExportar and
		/// bJanelaMaximizada as false; bControlesNavegacao, bBotaoImprimir and bBotaoSetup as true;
		/// bControlesProgresso, bBotaoRefresh and bBotaoProcura as false; bControleZoom as true;
		/// and iZoom as 0. Named arguments let a caller change one setting and keep the rest at
		/// these defaults.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610809361)]
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		void SetPreview([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute(false)] ref bool bBotaoCancela, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute(false)] ref bool bBotaoFechar, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute(false)] ref bool bBotaoExportar, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute(false)] ref bool bJanelaMaximizada, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute(true)] ref bool bControlesNavegacao, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute(true)] ref bool bBotaoImprimir, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute(true)] ref bool bBotaoSetup, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute(false)] ref bool bControlesProgresso, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute(false)] ref bool bBotaoRefresh, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute(false)] ref bool bBotaoProcura, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute(true)] ref bool bControleZoom, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute(((byte)(0)))] ref byte iZoom);
		
		/// <summary>
		/// This method has the same twelve parameters in the same order as SetPreview, all by
		/// reference and with no declared default values, so the server can write each setting back
		/// into the caller's variables. For an omitted parameter the compiler supplies its own
		/// temporary, and the value written there is not visible afterwards. Callers should pass
		/// variables for every setting they want to read.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610809362)]
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		void GetPreview([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] ref bool bBotaoCancela, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] ref bool bBotaoFechar, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] ref bool bBotaoExportar, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] ref bool bJanelaMaximizada, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] ref bool bControlesNavegacao, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] ref bool bBotaoImprimir, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] ref bool bBotaoSetup, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] ref bool bControlesProgresso, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] ref bool bBotaoRefresh, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] ref bool bBotaoProcura, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] ref bool bControleZoom, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] ref byte iZoom);
		
		/// <summary>
		/// Both parameters are optional. If Painel is left out, the IDispatchConstant attribute
		/// makes its default a dispatch wrapper around null, so the server gets a null IDispatch
		/// and not a missing-argument marker. The bool result is the method's return value and is
		/// separate from the by-reference flag, which the server may also update.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610809363)]
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		bool SegundoPlano([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] ref bool bUsarSegundoPlano, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)] [System.Runtime.CompilerServices.IDispatchConstantAttribute()] ref object Painel);
		
		/// <summary>
		/// All three strings are required and passed In and Out. Callers must supply variables, or
		/// temporaries when ref is left out, and any string the server writes back replaces the
		/// caller's value.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610809364)]
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		void InicializaImpressora([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sDriver, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sDevice, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sPorta);
		
		/// <summary>
		/// The name string is optional, with an empty string as its default, and passed by
		/// reference, so an omitted argument gives the server an empty BSTR.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610809366)]
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		void MostraJanelaImprimindo([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute("")] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sNomeRel);
		
		/// <summary>
		/// This method takes and returns nothing. As with every member here, a failure HRESULT from
		/// the server is thrown as an exception, usually COMException, not returned.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610809367)]
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		void FechaJanelaImprimindo();
		
		/// <summary>
		/// This read-only count is a 32-bit signed int computed by the server; managed code cannot
		/// set it.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1745027075)]
		int QuantosPreviewsAbertos {
			// Each read asks the server again, so the count can change between two reads.
			[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[System.Runtime.InteropServices.DispIdAttribute(1745027075)]
			get;
		}
		
		/// <summary>
		/// This method has no arguments and no result, and it reports errors only by throwing.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610809368)]
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		void FechaPreview();
		
		/// <summary>
		/// Like FechaPreview, it takes nothing and returns nothing; the effect depends only on
		/// server state.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610809369)]
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		void ImprimirPreview();
		
		/// <summary>
		/// The formula array is passed by reference, so the server may replace or resize it, and
		/// afterwards the caller's variable may refer to a different array. The two methods that
		/// follow take the same kind of argument.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610809371)]
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		void SetaFormulasNegrito([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] ref System.Array sFormulas);
		
		/// <summary>
		/// This method has the same by-reference array contract as SetaFormulasNegrito.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610809372)]
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		void SetaFormulasItalico([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] ref System.Array sFormulas);
		
		/// <summary>
		/// This method also has the same by-reference array contract; none of the three returns a
		/// result.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610809373)]
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		void SetaFormulasSublinhado([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] ref System.Array sFormulas);
		
		/// <summary>
		/// The form is passed by reference as IDispatch. A managed form must be visible to COM to
		/// be marshaled this way.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610809374)]
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		void SetaFormatoFormulasJanela([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object fForm);
		
		/// <summary>
		/// This is one of three print calls with a shared tail: formula array, bRodape (default
		/// true), iOrientacao (default 0), bImprimirLabels (default false), form, selection formula
		/// (default empty) and preview object. Unlike the other two, it takes Relatorio as a
		/// VARIANT and bRodape, iOrientacao, bImprimirLabels and sSelectionFormula by value, so the
		/// server cannot change them in the caller. It also adds oRecordSet, whose omitted default
		/// is a null IDispatch. The bool result is the call's outcome as reported by the server.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610809375)]
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		bool ImprimirRelatorio([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] object Relatorio, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] ref System.Array sFormulas, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute(true)] bool bRodape, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute(((byte)(0)))] byte iOrientacao, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute(false)] bool bImprimirLabels, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object fForm, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute("")] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string sSelectionFormula, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object oPreviewIn, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)] [System.Runtime.CompilerServices.IDispatchConstantAttribute()] ref object oRecordSet);
		
		/// <summary>
		/// Here the report is named by a by-reference string, and every other argument is also by
		/// reference. Omitted optional arguments take the same defaults as in ImprimirRelatorio.
		/// There is no record-set parameter.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610809376)]
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		bool Imprimir([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sNomeRPT, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] ref System.Array sFormulas, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute(true)] ref bool bRodape, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute(((byte)(0)))] ref byte iOrientacao, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute(false)] ref bool bImprimirLabels, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object fForm, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute("")] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sSelectionFormula, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object oPreviewIn);
		
		/// <summary>
		/// This is a parameterized property getter, which C# cannot declare as a property, so it is
		/// written as a SpecialName method called with three by-reference arguments. The server may
		/// rewrite both arrays and the report object in the caller's variables before returning the
		/// bool.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1745027074)]
		[System.Runtime.CompilerServices.SpecialNameAttribute()]
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		bool get_VerificaFormulas([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object objRPT, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] ref System.Array sInex, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] ref System.Array sFormulas);
		
		/// <summary>
		/// This read/write string has BSTR marshaling in both directions.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1745027073)]
		string NomeDBRelatorios {
			// A null BSTR from the server comes back as a null string.
			[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[System.Runtime.InteropServices.DispIdAttribute(1745027073)]
			[return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
			get;
			// The value is passed In only.
			[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[System.Runtime.InteropServices.DispIdAttribute(1745027073)]
			[param: System.Runtime.InteropServices.InAttribute()]
			[param: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
			set;
		}
		
		/// <summary>
		/// Only the item and a 16-bit size are required. For example, FormataCampo(v, 10) is the
		/// same call as FormataCampo(v, 10, EstilosDeFormatacao.relAlfaNumericoAlinhamentoEsquerda,
		/// 2). The item travels as a VARIANT, so numbers, strings and dates are all accepted. The
		/// size is a short, so values above 32767 do not fit.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610809377)]
		[return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		string FormataCampo([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] object sItem, [System.Runtime.InteropServices.InAttribute()] short iTamanho, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute(EstilosDeFormatacao.relAlfaNumericoAlinhamentoEsquerda)] EstilosDeFormatacao iEstilo, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute(((short)(2)))] short iDecimais);
		
		/// <summary>
		/// The record set is passed by value as IDispatch, and the two arrays are passed by
		/// reference. Nothing in this declaration ties the lengths of the two arrays together. The
		/// bool result is reported by the server, and failures raised as HRESULTs still arrive as
		/// exceptions.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610809378)]
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		bool GravaRegistro([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)] object rsRecordSet, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] ref System.Array sNomeCampos, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] ref System.Array sValorCampos);
		
		/// <summary>
		/// This matches Imprimir's parameter list and defaults, except that the report is an
		/// IDispatch object passed by reference, so the server can replace it in the caller's
		/// variable.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610809381)]
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		bool ImprimirDesigner([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object Relatorio, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] ref System.Array sFormulas, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute(true)] ref bool bRodape, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute(((byte)(0)))] ref byte iOrientacao, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute(false)] ref bool bImprimirLabels, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object fForm, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute("")] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sSelectionFormula, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object oPreviewIn);
		
		/// <summary>
		/// The page count is a read-only 16-bit signed value, so its range is −32768 to 32767.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1745027072)]
		short NroPaginasUltimaImpressao {
			// The value is read from the server on each access.
			[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[System.Runtime.InteropServices.DispIdAttribute(1745027072)]
			get;
		}
		
		/// <summary>
		/// The database object is passed by reference as IDispatch, and the method returns nothing.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610809382)]
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		void CriaTabRelatorio([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object oMDB);
		
		/// <summary>
		/// The server returns a dispatch object, which arrives as a runtime-callable wrapper or as
		/// null for a null pointer. Callers reach its members late-bound, for example through
		/// dynamic.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610809389)]
		[return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)]
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		object PRPrinter();
		
		/// <summary>
		/// This bool is read-only and uses the same VARIANT_BOOL marshaling as the read/write flags
		/// above.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1745027119)]
		bool NaoCredenGID {
			// Each read returns the server's current value.
			[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[System.Runtime.InteropServices.DispIdAttribute(1745027119)]
			get;
		}
		
		/// <summary>
		/// This read-only string is declared with a getter only.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1745027118)]
		string Setor {
			// A null BSTR comes back as a null string.
			[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[System.Runtime.InteropServices.DispIdAttribute(1745027118)]
			[return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
			get;
		}
		
		/// <summary>
		/// The array of record-set objects is passed by reference, so the server may replace the
		/// array the caller's variable points to.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610809394)]
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		void SetaRecordSets([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] ref object[] objRecordSets);
		
		/// <summary>
		/// The title is passed by value, while the form and the frame array are passed by reference
		/// and can be rewritten by the server.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610809403)]
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		void ImprimirFrames([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string sTitulo, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object oForm, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] ref object[] objFrames);
		
		/// <summary>
		/// This method takes and returns nothing, and its effect is entirely on the server side.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610809412)]
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		void SetaModoPaisagem();
		
		/// <summary>
		/// This is the last slot of the interface. A new member may go only after it, and only
		/// where the server's interface places one in that slot, so that all earlier slots keep
		/// their positions.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610809422)]
		[System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		void SetaSelecaoFrames();
	}
}
#pragma warning restore CS1591
