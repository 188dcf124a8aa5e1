/*
 * Declares a COM interface through which managed code drives an unmanaged grid object that the
 * runtime implements and forwards to. Flags, colors and counts are plain properties. Settings that
 * take an index or a Linha/Coluna pair are get_/set_ method pairs, and methods add, remove,
 * select, clear and position. Values cross the boundary as BSTR strings, VARIANTs, IDispatch
 * pointers, OLE_COLOR integers and SAFEARRAYs of ColunaGrid records. No InterfaceType attribute is
 * given, so the interface is treated as dual and early-bound calls use vtable slots in declaration
 * order. Reordering, adding or removing any member shifts every later slot and sends calls to the
 * wrong method.
 */
namespace EvraRia{

	/// <summary>
	/// ComImport ties this type to the COM object whose interface id is the GUID below. Casting a
	/// COM object that does not answer to that GUID in QueryInterface throws InvalidCastException.
	/// ComConversionLoss records that some type information could not be expressed in these
	/// declarations. FHidden hides the interface from object browsers.
	/// </summary>
	[global::System.Runtime.InteropServices.ComImport]
	[global::System.Runtime.InteropServices.ComConversionLoss]
	[global::System.Runtime.InteropServices.GuidAttribute("E0BB46FB-7790-4C60-BEB4-C3B67845616D")]
	[global::System.Runtime.InteropServices.TypeLibTypeAttribute(global::System.Runtime.InteropServices.TypeLibTypeFlags.FHidden)]
	public interface prGrid___v2
	{
		/// <summary>
		/// This is a read/write bool. The get and set share one DispId, so late-bound IDispatch
		/// callers reach both through the same id. Early-bound callers use the vtable slots
		/// instead.
		/// </summary>
		[global::System.Runtime.InteropServices.DispIdAttribute(1745027106)]
		bool PodeClassificar
		{
			// InternalCall with no body means the runtime supplies the implementation and forwards
			// the call to the COM object. Managed code cannot add logic here.
			[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[global::System.Runtime.InteropServices.DispIdAttribute(1745027106)]
			get;
			// [param: In] marshals the assigned value only into the callee. Nothing is copied back
			// to the caller after the set.
			[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[global::System.Runtime.InteropServices.DispIdAttribute(1745027106)]
			[param: global::System.Runtime.InteropServices.In]
			set;
		}

		/// <summary>
		/// This is a read/write bool with the same shape as PodeClassificar. It has its own DispId,
		/// which must stay unchanged for late-bound callers to find it.
		/// </summary>
		[global::System.Runtime.InteropServices.DispIdAttribute(1745027105)]
		bool PodeImprimir
		{
			[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[global::System.Runtime.InteropServices.DispIdAttribute(1745027105)]
			get;
			[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[global::System.Runtime.InteropServices.DispIdAttribute(1745027105)]
			[param: global::System.Runtime.InteropServices.In]
			set;
		}

		/// <summary>
		/// This is a read/write bool. Like the other flags, a set crosses into unmanaged code on
		/// every assignment, so setting it repeatedly in a loop pays that cost each time.
		/// </summary>
		[global::System.Runtime.InteropServices.DispIdAttribute(1745027104)]
		bool PodeCopiar
		{
			[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[global::System.Runtime.InteropServices.DispIdAttribute(1745027104)]
			get;
			[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[global::System.Runtime.InteropServices.DispIdAttribute(1745027104)]
			[param: global::System.Runtime.InteropServices.In]
			set;
		}

		/// <summary>
		/// This is a read/write bool. Its name is shared with nothing else on the interface, so
		/// grid.Grade refers to this property only.
		/// </summary>
		[global::System.Runtime.InteropServices.DispIdAttribute(1745027103)]
		bool Grade
		{
			[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[global::System.Runtime.InteropServices.DispIdAttribute(1745027103)]
			get;
			[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[global::System.Runtime.InteropServices.DispIdAttribute(1745027103)]
			[param: global::System.Runtime.InteropServices.In]
			set;
		}

		/// <summary>
		/// This is a read/write bool with get and set under one DispId.
		/// </summary>
		[global::System.Runtime.InteropServices.DispIdAttribute(1745027102)]
		bool AutoInsercaodeLinhas
		{
			[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[global::System.Runtime.InteropServices.DispIdAttribute(1745027102)]
			get;
			[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[global::System.Runtime.InteropServices.DispIdAttribute(1745027102)]
			[param: global::System.Runtime.InteropServices.In]
			set;
		}

		/// <summary>
		/// This is a read/write bool. It is declared here as an ordinary member of the interface
		/// and is reached through the COM object like the rest.
		/// </summary>
		[global::System.Runtime.InteropServices.DispIdAttribute(1745027101)]
		bool Enabled
		{
			[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[global::System.Runtime.InteropServices.DispIdAttribute(1745027101)]
			get;
			[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[global::System.Runtime.InteropServices.DispIdAttribute(1745027101)]
			[param: global::System.Runtime.InteropServices.In]
			set;
		}

		/// <summary>
		/// This is a read-only int. Only a getter is declared, so assigning to it does not compile.
		/// </summary>
		[global::System.Runtime.InteropServices.DispIdAttribute(1745027100)]
		int NumCelSelecionadas
		{
			[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[global::System.Runtime.InteropServices.DispIdAttribute(1745027100)]
			get;
		}

		/// <summary>
		/// This is a read-only int, fetched from the COM object on each read rather than cached.
		/// </summary>
		[global::System.Runtime.InteropServices.DispIdAttribute(1745027099)]
		int NumLinInteiraSel
		{
			[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[global::System.Runtime.InteropServices.DispIdAttribute(1745027099)]
			get;
		}

		/// <summary>
		/// This is a read-only int. Like the two counts above, every read is a cross-boundary call,
		/// so copy it to a local before using it as a loop bound.
		/// </summary>
		[global::System.Runtime.InteropServices.DispIdAttribute(1745027098)]
		int NumColInteiraSel
		{
			[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[global::System.Runtime.InteropServices.DispIdAttribute(1745027098)]
			get;
		}

		/// <summary>
		/// IndexerName exposes this getter-only indexer as LinInteiraSel to languages that use
		/// named default properties. C# code reaches it as grid[i]. indLin is optional with a
		/// default of 1 for callers that may omit it.
		/// </summary>
		[global::System.Runtime.CompilerServices.IndexerName("LinInteiraSel")]
		[global::System.Runtime.InteropServices.DispIdAttribute(1745027097)]
		int this[[global::System.Runtime.InteropServices.In] int indLin = 1]
		{
			// This is the only accessor of the indexer, so grid[i] = x does not compile.
			[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[global::System.Runtime.InteropServices.DispIdAttribute(1745027097)]
			get;
		}

		/// <summary>
		/// C# cannot declare named properties with arguments, so this indexed getter is written as
		/// a method that callers invoke directly. get_CelSelecionada() passes indCel = 1 and is the
		/// same call as get_CelSelecionada(1). The COM result is marshaled back as a CelulaGrid.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.CompilerServices.SpecialName]
		[global::System.Runtime.InteropServices.DispIdAttribute(1745027096)]
		CelulaGrid get_CelSelecionada([global::System.Runtime.InteropServices.In] int indCel = 1);

		/// <summary>
		/// This works like get_CelSelecionada, but returns a ColunaGrid and indCol defaults to 1
		/// when omitted.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.CompilerServices.SpecialName]
		[global::System.Runtime.InteropServices.DispIdAttribute(1745027095)]
		ColunaGrid get_ColInteiraSel([global::System.Runtime.InteropServices.In] int indCol = 1);

		/// <summary>
		/// Unlike get_ColInteiraSel, indCol has no default here, so every call must supply it.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.CompilerServices.SpecialName]
		[global::System.Runtime.InteropServices.DispIdAttribute(1745027094)]
		ColunaGrid get_Coluna([global::System.Runtime.InteropServices.In] int indCol);

		/// <summary>
		/// This is write-only through this interface: only the set_ method is declared, so the
		/// current value cannot be read back here. indCol selects the target and p1 is the new
		/// bool.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.CompilerServices.SpecialName]
		[global::System.Runtime.InteropServices.DispIdAttribute(1745027093)]
		void set_ColVisivel([global::System.Runtime.InteropServices.In] int indCol, [global::System.Runtime.InteropServices.In] bool p1);

		/// <summary>
		/// p1 is a short, so an int expression needs an explicit cast. For example,
		/// set_ColAlinhamento(2, (short)x) compiles, while passing x directly does not.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.CompilerServices.SpecialName]
		[global::System.Runtime.InteropServices.DispIdAttribute(1745027092)]
		void set_ColAlinhamento([global::System.Runtime.InteropServices.In] int indCol, [global::System.Runtime.InteropServices.In] short p1);

		/// <summary>
		/// This is write-only, like set_ColVisivel. indCol and the bool are both passed by value,
		/// so nothing flows back.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.CompilerServices.SpecialName]
		[global::System.Runtime.InteropServices.DispIdAttribute(1745027091)]
		void set_ColEditavel([global::System.Runtime.InteropServices.In] int indCol, [global::System.Runtime.InteropServices.In] bool p1);

		/// <summary>
		/// p1 travels as a BSTR that the marshaler allocates for the call and frees afterwards. The
		/// COM object must copy the text if it keeps it past the call.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.CompilerServices.SpecialName]
		[global::System.Runtime.InteropServices.DispIdAttribute(1745027090)]
		void set_ColLista([global::System.Runtime.InteropServices.In] int indCol, [global::System.Runtime.InteropServices.In][global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string p1);

		/// <summary>
		/// p1 is marshaled as a BSTR, as in set_ColLista. This setting is write-only through this
		/// interface.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.CompilerServices.SpecialName]
		[global::System.Runtime.InteropServices.DispIdAttribute(1745027089)]
		void set_ColMascara([global::System.Runtime.InteropServices.In] int indCol, [global::System.Runtime.InteropServices.In][global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string p1);

		/// <summary>
		/// The value is declared as a BSTR string, not a number, so callers pass text. For example,
		/// a limit held in an int n is sent as n.ToString().
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.CompilerServices.SpecialName]
		[global::System.Runtime.InteropServices.DispIdAttribute(1745027088)]
		void set_ColTamMaximo([global::System.Runtime.InteropServices.In] int indCol, [global::System.Runtime.InteropServices.In][global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string p1);

		/// <summary>
		/// p1 is a ControleGrid passed by value under this setter's DispId. Only the setter is
		/// declared.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.CompilerServices.SpecialName]
		[global::System.Runtime.InteropServices.DispIdAttribute(1745027087)]
		void set_ColTipoControle([global::System.Runtime.InteropServices.In] int indCol, [global::System.Runtime.InteropServices.In] ControleGrid p1);

		/// <summary>
		/// get_LinVisivel and set_LinVisivel share one DispId, so together they form one read/write
		/// indexed property. Writing a value with an indLin and then reading with the same indLin
		/// goes to the same member.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.CompilerServices.SpecialName]
		[global::System.Runtime.InteropServices.DispIdAttribute(1745027086)]
		bool get_LinVisivel([global::System.Runtime.InteropServices.In] int indLin);

		/// <summary>
		/// This is the setter half of LinVisivel. indLin comes first, then the new bool, which
		/// matches the argument order used for indexed puts.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.CompilerServices.SpecialName]
		[global::System.Runtime.InteropServices.DispIdAttribute(1745027086)]
		void set_LinVisivel([global::System.Runtime.InteropServices.In] int indLin, [global::System.Runtime.InteropServices.In] bool p1);

		/// <summary>
		/// The return is marshaled as a VARIANT, so the object's runtime type depends on what the
		/// cell holds. VT_EMPTY arrives as null and VT_NULL as DBNull.Value, so test the type
		/// before casting.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Struct)]
		[global::System.Runtime.CompilerServices.SpecialName]
		[global::System.Runtime.InteropServices.DispIdAttribute(1745027085)]
		object get_CelValor([global::System.Runtime.InteropServices.In] int Linha, [global::System.Runtime.InteropServices.In] int Coluna);

		/// <summary>
		/// This shares a DispId with get_CelValor. The value is passed by reference as an in/out
		/// VARIANT, so the callee may replace it and the caller's variable holds that replacement
		/// after the call. Pass a local rather than a field that must stay unchanged.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.CompilerServices.SpecialName]
		[global::System.Runtime.InteropServices.DispIdAttribute(1745027085)]
		void set_CelValor([global::System.Runtime.InteropServices.In] int Linha, [global::System.Runtime.InteropServices.In] int Coluna, [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Struct), global::System.Runtime.InteropServices.In][global::System.Runtime.InteropServices.Out] ref object p2);

		/// <summary>
		/// p2 is marshaled as an IDispatch pointer and passed by reference, so it must be a COM
		/// object that supports IDispatch. The caller's variable may be rewritten by the callee.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.CompilerServices.SpecialName]
		[global::System.Runtime.InteropServices.DispIdAttribute(1745027084)]
		void set_CelPicture([global::System.Runtime.InteropServices.In] int Linha, [global::System.Runtime.InteropServices.In] int Coluna, [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.IDispatch), global::System.Runtime.InteropServices.In][global::System.Runtime.InteropServices.Out] ref object p2);

		/// <summary>
		/// This is write-only and keyed by the Linha/Coluna pair. p2 is a short, so int values need
		/// a cast.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.CompilerServices.SpecialName]
		[global::System.Runtime.InteropServices.DispIdAttribute(1745027083)]
		void set_CelPictureAlinhamento([global::System.Runtime.InteropServices.In] int Linha, [global::System.Runtime.InteropServices.In] int Coluna, [global::System.Runtime.InteropServices.In] short p2);

		/// <summary>
		/// This pairs with set_CelAlinhamento under one DispId to form a read/write value per cell,
		/// returned as a short.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.CompilerServices.SpecialName]
		[global::System.Runtime.InteropServices.DispIdAttribute(1745027082)]
		short get_CelAlinhamento([global::System.Runtime.InteropServices.In] int Linha, [global::System.Runtime.InteropServices.In] int Coluna);

		/// <summary>
		/// This is the setter half of CelAlinhamento. The argument order is Linha, Coluna, then the
		/// new short value.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.CompilerServices.SpecialName]
		[global::System.Runtime.InteropServices.DispIdAttribute(1745027082)]
		void set_CelAlinhamento([global::System.Runtime.InteropServices.In] int Linha, [global::System.Runtime.InteropServices.In] int Coluna, [global::System.Runtime.InteropServices.In] short p2);

		/// <summary>
		/// This getter takes no arguments, so it could have been a plain property. The returned
		/// BSTR is converted to a managed string and then freed by the marshaler.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
		[global::System.Runtime.CompilerServices.SpecialName]
		[global::System.Runtime.InteropServices.DispIdAttribute(1745027081)]
		string get_StringdeFormatos();

		/// <summary>
		/// The new text is passed by reference as an in/out BSTR. After the call, the caller's
		/// string variable holds whatever the callee left in it.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.CompilerServices.SpecialName]
		[global::System.Runtime.InteropServices.DispIdAttribute(1745027081)]
		void set_StringdeFormatos([global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr), global::System.Runtime.InteropServices.In][global::System.Runtime.InteropServices.Out] ref string p0);

		/// <summary>
		/// Both arguments are optional. AdicionaLinha() sends sTexto as an empty string with Linha
		/// = -1, and AdicionaLinha("a") sends Linha = -1. Pass Linha explicitly to target a
		/// specific value.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809379)]
		void AdicionaLinha([global::System.Runtime.InteropServices.In][global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sTexto = "", [global::System.Runtime.InteropServices.In] int Linha = -1);

		/// <summary>
		/// Todas is an optional ref bool with a default of false, and it is declared first. For
		/// calls on ComImport interfaces, C# lets it be omitted, so RemoveLinha(Linha: 3) sends
		/// Todas = false and Linha = 3, and RemoveLinha() sends false and 0.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809380)]
		void RemoveLinha([global::System.Runtime.InteropServices.In][global::System.Runtime.InteropServices.Out][global::System.Runtime.InteropServices.Optional][global::System.Runtime.InteropServices.DefaultParameterValue(false)] ref bool Todas, [global::System.Runtime.InteropServices.In] int Linha = 0);

		/// <summary>
		/// Mostrar has no default and is passed by reference, so every call must supply a bool that
		/// the callee may change. The four bounds default to 0 when omitted. SelecionarCelulas(ref
		/// m, 1, 1) sends LinFim and ColFim as 0.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809381)]
		void SelecionarCelulas([global::System.Runtime.InteropServices.In][global::System.Runtime.InteropServices.Out] ref bool Mostrar, [global::System.Runtime.InteropServices.In] int LinIni = 0, [global::System.Runtime.InteropServices.In] int ColIni = 0, [global::System.Runtime.InteropServices.In] int LinFim = 0, [global::System.Runtime.InteropServices.In] int ColFim = 0);

		/// <summary>
		/// Colors cross as uint under the stdole.OLE_COLOR alias. A System.Drawing.Color is
		/// converted with ColorTranslator.ToOle and a cast to uint. For example, Color.Red becomes
		/// 255, because OLE_COLOR stores red in the low byte.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[return: global::System.Runtime.InteropServices.ComAliasName("stdole.OLE_COLOR")]
		[global::System.Runtime.CompilerServices.SpecialName]
		[global::System.Runtime.InteropServices.DispIdAttribute(1745027080)]
		uint get_CelForeColor([global::System.Runtime.InteropServices.In] int Linha, [global::System.Runtime.InteropServices.In] int Coluna);

		/// <summary>
		/// This shares a DispId with get_CelForeColor. The uint p2 is passed by value after the
		/// Linha/Coluna pair.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.CompilerServices.SpecialName]
		[global::System.Runtime.InteropServices.DispIdAttribute(1745027080)]
		void set_CelForeColor([global::System.Runtime.InteropServices.In] int Linha, [global::System.Runtime.InteropServices.In] int Coluna, [global::System.Runtime.InteropServices.In][global::System.Runtime.InteropServices.ComAliasName("stdole.OLE_COLOR")] uint p2);

		/// <summary>
		/// This returns an OLE_COLOR uint. Convert it back with ColorTranslator.FromOle((int)value)
		/// to get a Color.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[return: global::System.Runtime.InteropServices.ComAliasName("stdole.OLE_COLOR")]
		[global::System.Runtime.CompilerServices.SpecialName]
		[global::System.Runtime.InteropServices.DispIdAttribute(1745027079)]
		uint get_CelBackColor([global::System.Runtime.InteropServices.In] int Linha, [global::System.Runtime.InteropServices.In] int Coluna);

		/// <summary>
		/// This is the setter half of CelBackColor and is keyed by Linha and Coluna, like the
		/// foreground setter.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.CompilerServices.SpecialName]
		[global::System.Runtime.InteropServices.DispIdAttribute(1745027079)]
		void set_CelBackColor([global::System.Runtime.InteropServices.In] int Linha, [global::System.Runtime.InteropServices.In] int Coluna, [global::System.Runtime.InteropServices.In][global::System.Runtime.InteropServices.ComAliasName("stdole.OLE_COLOR")] uint p2);

		/// <summary>
		/// This is a read/write bool. Get and set share one DispId.
		/// </summary>
		[global::System.Runtime.InteropServices.DispIdAttribute(1745027078)]
		bool MostrarNumLinhas
		{
			[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[global::System.Runtime.InteropServices.DispIdAttribute(1745027078)]
			get;
			[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[global::System.Runtime.InteropServices.DispIdAttribute(1745027078)]
			[param: global::System.Runtime.InteropServices.In]
			set;
		}

		/// <summary>
		/// ComAliasName on the property, the getter return and the setter parameter marks every
		/// form of this uint as an OLE_COLOR. Convert it with ColorTranslator as for cell colors.
		/// </summary>
		[global::System.Runtime.InteropServices.ComAliasName("stdole.OLE_COLOR")]
		[global::System.Runtime.InteropServices.DispIdAttribute(1745027077)]
		uint SelecaoForeColor
		{
			[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[global::System.Runtime.InteropServices.DispIdAttribute(1745027077)]
			[return: global::System.Runtime.InteropServices.ComAliasName("stdole.OLE_COLOR")]
			get;
			[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[global::System.Runtime.InteropServices.DispIdAttribute(1745027077)]
			[param: global::System.Runtime.InteropServices.In]
			[param: global::System.Runtime.InteropServices.ComAliasName("stdole.OLE_COLOR")]
			set;
		}

		/// <summary>
		/// This is a read/write OLE_COLOR uint with the same marshaling as SelecaoForeColor.
		/// </summary>
		[global::System.Runtime.InteropServices.ComAliasName("stdole.OLE_COLOR")]
		[global::System.Runtime.InteropServices.DispIdAttribute(1745027076)]
		uint SelecaoBackColor
		{
			[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[global::System.Runtime.InteropServices.DispIdAttribute(1745027076)]
			[return: global::System.Runtime.InteropServices.ComAliasName("stdole.OLE_COLOR")]
			get;
			[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[global::System.Runtime.InteropServices.DispIdAttribute(1745027076)]
			[param: global::System.Runtime.InteropServices.In]
			[param: global::System.Runtime.InteropServices.ComAliasName("stdole.OLE_COLOR")]
			set;
		}

		/// <summary>
		/// This is a read/write OLE_COLOR uint. Like the other color properties, it is unsigned, so
		/// an int from ColorTranslator.ToOle needs an explicit cast.
		/// </summary>
		[global::System.Runtime.InteropServices.ComAliasName("stdole.OLE_COLOR")]
		[global::System.Runtime.InteropServices.DispIdAttribute(1745027075)]
		uint GridForeColor
		{
			[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[global::System.Runtime.InteropServices.DispIdAttribute(1745027075)]
			[return: global::System.Runtime.InteropServices.ComAliasName("stdole.OLE_COLOR")]
			get;
			[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[global::System.Runtime.InteropServices.DispIdAttribute(1745027075)]
			[param: global::System.Runtime.InteropServices.In]
			[param: global::System.Runtime.InteropServices.ComAliasName("stdole.OLE_COLOR")]
			set;
		}

		/// <summary>
		/// This is a read/write OLE_COLOR uint with get and set under one DispId.
		/// </summary>
		[global::System.Runtime.InteropServices.ComAliasName("stdole.OLE_COLOR")]
		[global::System.Runtime.InteropServices.DispIdAttribute(1745027074)]
		uint GridBackColor
		{
			[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[global::System.Runtime.InteropServices.DispIdAttribute(1745027074)]
			[return: global::System.Runtime.InteropServices.ComAliasName("stdole.OLE_COLOR")]
			get;
			[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[global::System.Runtime.InteropServices.DispIdAttribute(1745027074)]
			[param: global::System.Runtime.InteropServices.In]
			[param: global::System.Runtime.InteropServices.ComAliasName("stdole.OLE_COLOR")]
			set;
		}

		/// <summary>
		/// This is typed object because it crosses as a VARIANT, so the boxed type depends on the
		/// COM object. Use Convert.ToInt32 rather than an (int) cast, which throws
		/// InvalidCastException when the box holds a short or a double.
		/// </summary>
		[global::System.Runtime.InteropServices.DispIdAttribute(1745027073)]
		object NumLinhas
		{
			[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Struct)]
			[global::System.Runtime.InteropServices.DispIdAttribute(1745027073)]
			get;
			// On assignment, the value is marshaled into a VARIANT according to its managed type.
			// Setting an int sends VT_I4, and setting a string sends a BSTR.
			[param: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Struct), global::System.Runtime.InteropServices.In]
			[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[global::System.Runtime.InteropServices.DispIdAttribute(1745027073)]
			set;
		}

		/// <summary>
		/// This is a read-only VARIANT. Only a getter is declared, so NumColunas cannot be assigned
		/// here, although NumLinhas can.
		/// </summary>
		[global::System.Runtime.InteropServices.DispIdAttribute(1745027072)]
		object NumColunas
		{
			[return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Struct)]
			[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[global::System.Runtime.InteropServices.DispIdAttribute(1745027072)]
			get;
		}

		/// <summary>
		/// ArrayColunas must hold ColunaGrid elements. It is marshaled as a SAFEARRAY of VT_RECORD
		/// and passed by reference, so after the call the variable may refer to a new Array holding
		/// the callee's changes. flex crosses as an IDispatch reference. bSalvaString is optional
		/// with a default of true.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809413)]
		void MontaString([global::System.Runtime.InteropServices.In][global::System.Runtime.InteropServices.Out][global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.SafeArray, SafeArraySubType = global::System.Runtime.InteropServices.VarEnum.VT_RECORD, SafeArrayUserDefinedSubType = typeof(ColunaGrid))] ref global::System.Array ArrayColunas, [global::System.Runtime.InteropServices.In][global::System.Runtime.InteropServices.Out][global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object flex, [global::System.Runtime.InteropServices.In][global::System.Runtime.InteropServices.Out][global::System.Runtime.InteropServices.Optional][global::System.Runtime.InteropServices.DefaultParameterValue(true)] ref bool bSalvaString);

		/// <summary>
		/// This takes the same ColunaGrid SAFEARRAY and IDispatch flex as MontaString. Here the
		/// trailing bool bNaPage has no default, so callers must always pass a variable the callee
		/// may write to.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809414)]
		void LeString([global::System.Runtime.InteropServices.In][global::System.Runtime.InteropServices.Out][global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.SafeArray, SafeArraySubType = global::System.Runtime.InteropServices.VarEnum.VT_RECORD, SafeArrayUserDefinedSubType = typeof(ColunaGrid))] ref global::System.Array ArrayColunas, [global::System.Runtime.InteropServices.In][global::System.Runtime.InteropServices.Out][global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object flex, [global::System.Runtime.InteropServices.In][global::System.Runtime.InteropServices.Out] ref bool bNaPage);

		/// <summary>
		/// flex comes first and is passed by reference as IDispatch, so the callee may replace the
		/// caller's object. iTipo is a plain int passed by value.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809417)]
		void MostraSelecao([global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.IDispatch), global::System.Runtime.InteropServices.In][global::System.Runtime.InteropServices.Out] ref object flex, [global::System.Runtime.InteropServices.In] int iTipo);

		/// <summary>
		/// LinhaInicial has no default, so every call supplies a starting value.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809430)]
		void NumeraLinhas([global::System.Runtime.InteropServices.In] int LinhaInicial);

		/// <summary>
		/// All four bounds default to 0. Clear() sends 0, 0, 0, 0, and Clear(2) sends LinIni = 2
		/// with the rest set to 0. Callers name arguments to set only ColIni or the end bounds.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809436)]
		void Clear([global::System.Runtime.InteropServices.In] int LinIni = 0, [global::System.Runtime.InteropServices.In] int ColIni = 0, [global::System.Runtime.InteropServices.In] int LinFim = 0, [global::System.Runtime.InteropServices.In] int ColFim = 0);

		/// <summary>
		/// Both Lin and Col are required and passed by value, and the method returns nothing.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809437)]
		void PosicionaCelula([global::System.Runtime.InteropServices.In] int Lin, [global::System.Runtime.InteropServices.In] int Col);

		/// <summary>
		/// The handle comes back inside a read-only VARIANT, so its boxed type depends on the
		/// object. Convert it, for example with Convert.ToInt64 and then new IntPtr, rather than
		/// casting directly.
		/// </summary>
		[global::System.Runtime.InteropServices.DispIdAttribute(1745027168)]
		object hWnd
		{
			[return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Struct)]
			[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[global::System.Runtime.InteropServices.DispIdAttribute(1745027168)]
			get;
		}

		/// <summary>
		/// This getter pairs with set_MousePointer under one DispId and returns a short.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.CompilerServices.SpecialName]
		[global::System.Runtime.InteropServices.DispIdAttribute(1745027167)]
		short get_MousePointer();

		/// <summary>
		/// The new value is passed by reference as a short. After the call, the caller's variable
		/// holds whatever the callee left there.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.CompilerServices.SpecialName]
		[global::System.Runtime.InteropServices.DispIdAttribute(1745027167)]
		void set_MousePointer([global::System.Runtime.InteropServices.In][global::System.Runtime.InteropServices.Out] ref short p0);

		/// <summary>
		/// This returns the color as an OLE_COLOR uint. It shares a DispId with set_BackColor.
		/// </summary>
		[return: global::System.Runtime.InteropServices.ComAliasName("stdole.OLE_COLOR")]
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.CompilerServices.SpecialName]
		[global::System.Runtime.InteropServices.DispIdAttribute(1745027166)]
		uint get_BackColor();

		/// <summary>
		/// Unlike the other color setters, this one takes its uint by reference. The callee can
		/// write back into the caller's variable.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.CompilerServices.SpecialName]
		[global::System.Runtime.InteropServices.DispIdAttribute(1745027166)]
		void set_BackColor([global::System.Runtime.InteropServices.In][global::System.Runtime.InteropServices.Out][global::System.Runtime.InteropServices.ComAliasName("stdole.OLE_COLOR")] ref uint p0);

		/// <summary>
		/// sMenuExt is an optional VARIANT with no default value. When it is omitted, C# passes
		/// Type.Missing, which COM interop sends as a missing-parameter VARIANT rather than
		/// VT_EMPTY.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809494)]
		void SetaMenu([global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Struct), global::System.Runtime.InteropServices.In][global::System.Runtime.InteropServices.Optional] object sMenuExt);

		/// <summary>
		/// This is a read/write single-precision float, so values carry about seven significant
		/// digits.
		/// </summary>
		[global::System.Runtime.InteropServices.DispIdAttribute(1745027223)]
		float AlturaLinha
		{
			[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[global::System.Runtime.InteropServices.DispIdAttribute(1745027223)]
			get;
			[global::System.Runtime.InteropServices.DispIdAttribute(1745027223)]
			[param: global::System.Runtime.InteropServices.In]
			[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			set;
		}

		/// <summary>
		/// This reads a value keyed by indCol and returned as a VARIANT, so check the boxed type
		/// before use. It pairs with set_ColNome under one DispId.
		/// </summary>
		[return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Struct)]
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.CompilerServices.SpecialName]
		[global::System.Runtime.InteropServices.DispIdAttribute(1745027224)]
		object get_ColNome([global::System.Runtime.InteropServices.In] int indCol);

		/// <summary>
		/// Unlike set_CelValor, the VARIANT p1 here is passed by value, so the caller's variable is
		/// never changed by the call.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.CompilerServices.SpecialName]
		[global::System.Runtime.InteropServices.DispIdAttribute(1745027224)]
		void set_ColNome([global::System.Runtime.InteropServices.In] int indCol, [global::System.Runtime.InteropServices.In][global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object p1);

		/// <summary>
		/// This is write-only and keyed by indLin. The bool is passed by value.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.CompilerServices.SpecialName]
		[global::System.Runtime.InteropServices.DispIdAttribute(1745027229)]
		void set_LinMergeavel([global::System.Runtime.InteropServices.In] int indLin, [global::System.Runtime.InteropServices.In] bool p1);

		/// <summary>
		/// This is a write-only OLE_COLOR setter keyed by indLin. There is no matching getter on
		/// this interface.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.CompilerServices.SpecialName]
		[global::System.Runtime.InteropServices.DispIdAttribute(1745027228)]
		void set_LinBackColor([global::System.Runtime.InteropServices.In] int indLin, [global::System.Runtime.InteropServices.In][global::System.Runtime.InteropServices.ComAliasName("stdole.OLE_COLOR")] uint p1);

		/// <summary>
		/// This is a write-only OLE_COLOR setter keyed by indLin, with the same argument order as
		/// set_LinBackColor.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.CompilerServices.SpecialName]
		[global::System.Runtime.InteropServices.DispIdAttribute(1745027227)]
		void set_LinForeColor([global::System.Runtime.InteropServices.In] int indLin, [global::System.Runtime.InteropServices.In][global::System.Runtime.InteropServices.ComAliasName("stdole.OLE_COLOR")] uint p1);

		/// <summary>
		/// This is write-only and keyed by indLin. The state it sets cannot be read back per indLin
		/// here, although get_CelBold reads a per-cell value.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.CompilerServices.SpecialName]
		[global::System.Runtime.InteropServices.DispIdAttribute(1745027226)]
		void set_LinBold([global::System.Runtime.InteropServices.In] int indLin, [global::System.Runtime.InteropServices.In] bool p1);

		/// <summary>
		/// This pairs with set_CelBold under one DispId to form a read/write bool per Linha/Coluna
		/// pair.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.CompilerServices.SpecialName]
		[global::System.Runtime.InteropServices.DispIdAttribute(1745027225)]
		bool get_CelBold([global::System.Runtime.InteropServices.In] int Linha, [global::System.Runtime.InteropServices.In] int Coluna);

		/// <summary>
		/// This is the setter half of CelBold. The argument order is Linha, Coluna, then the new
		/// bool.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.CompilerServices.SpecialName]
		[global::System.Runtime.InteropServices.DispIdAttribute(1745027225)]
		void set_CelBold([global::System.Runtime.InteropServices.In] int Linha, [global::System.Runtime.InteropServices.In] int Coluna, [global::System.Runtime.InteropServices.In] bool p2);

		/// <summary>
		/// The font crosses as a COM interface pointer to a stdole.StdFont, not as a copy of its
		/// fields. The getter returns a runtime wrapper around the object the grid hands out.
		/// </summary>
		[global::System.Runtime.InteropServices.DispIdAttribute(1745027230)]
		global::stdole.StdFont Font
		{
			[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)]
			[global::System.Runtime.InteropServices.DispIdAttribute(1745027230)]
			get;
			// On assignment, the StdFont's interface pointer is passed in. The assigned object
			// must implement StdFont's COM interface for the marshaler to convert it.
			[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[global::System.Runtime.InteropServices.DispIdAttribute(1745027230)]
			[param: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface), global::System.Runtime.InteropServices.In]
			set;
		}
	}
}
