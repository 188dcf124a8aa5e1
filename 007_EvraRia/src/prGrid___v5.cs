/*
 * Declares a managed view of a COM grid control's interface, so .NET code can read and change its
 * cells, rows, columns, colors, selection and font through a COM object that implements it. No
 * member has a managed body: the runtime routes each call to the COM object. Every DispId,
 * parameter marshaling attribute and declaration position here must match that object's interface.
 * Cell members take a row and column pair, row members a row index, and column members a column
 * index. VARIANT values surface as object, colors as uint OLE_COLOR values, and text as BSTR
 * strings.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace EvraRia
{
	/// <summary>
	/// ComImport with this Guid makes the runtime treat a cast of a COM object to this type as a
	/// query for the interface with that IID, and the cast fails if the object doesn't expose it.
	/// Vtable slots follow declaration order, so reordering, inserting or removing members shifts
	/// the slots and sends early-bound calls to the wrong COM method. FHidden only hides the
	/// interface from type browsers.
	/// </summary>
	[ComImport, Guid("01403907-88EC-4109-9642-913C4F10D0C7"), TypeLibType(TypeLibTypeFlags.FHidden), ComConversionLoss]
	public interface prGrid___v5
	{
		/// <summary>
		/// Each accessor repeats the property's DispId because a COM property is one dispatch
		/// member with separate get and put entries. Late-bound callers reach it by that number, so
		/// the property and both accessors must keep the same value.
		/// </summary>
		[DispId(1745027106)]
		bool PodeClassificar
		{
			[DispId(1745027106)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
			get;
			[DispId(1745027106)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
			[param: In]
			set;
		}

		[DispId(1745027105)]
		bool PodeImprimir
		{
			[DispId(1745027105)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
			get;
			[DispId(1745027105)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
			[param: In]
			set;
		}

		[DispId(1745027104)]
		bool PodeCopiar
		{
			[DispId(1745027104)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
			get;
			[DispId(1745027104)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
			[param: In]
			set;
		}

		[DispId(1745027103)]
		bool Grade
		{
			[DispId(1745027103)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
			get;
			[DispId(1745027103)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
			[param: In]
			set;
		}

		[DispId(1745027102)]
		bool AutoInsercaodeLinhas
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
			[DispId(1745027102)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
			[DispId(1745027102)]
			[param: In]
			set;
		}

		[DispId(1745027101)]
		bool Enabled
		{
			[DispId(1745027101)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
			get;
			[DispId(1745027101)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
			[param: In]
			set;
		}

		/// <summary>
		/// Read-only: no setter is declared, so managed code can only query this count, as with the
		/// two counters that follow.
		/// </summary>
		[DispId(1745027100)]
		int NumCelSelecionadas
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
			[DispId(1745027100)]
			get;
		}

		[DispId(1745027099)]
		int NumLinInteiraSel
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
			[DispId(1745027099)]
			get;
		}

		[DispId(1745027098)]
		int NumColInteiraSel
		{
			[DispId(1745027098)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
			get;
		}

		/// <summary>
		/// C# reaches this parameterized getter as an indexer, grid[i], while IndexerName makes it
		/// appear as LinInteiraSel to other .NET languages. Callers that can omit the argument pass
		/// indLin = 1.
		/// </summary>
		[IndexerName("LinInteiraSel")]
		[DispId(1745027097)]
		int this[[In] int indLin = 1]
		{
			[DispId(1745027097)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
			get;
		}

		/// <summary>
		/// Parameterized COM properties that C# can't declare as properties appear as SpecialName
		/// get_/set_ methods, and C# calls them as ordinary methods. For example,
		/// get_CelSelecionada() with no argument passes indCel = 1, and get_ColInteiraSel()
		/// likewise passes indCol = 1.
		/// </summary>
		[SpecialName]
		[DispId(1745027096)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		CelulaGrid get_CelSelecionada([In] int indCel = 1);

		[SpecialName]
		[DispId(1745027095)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		ColunaGrid get_ColInteiraSel([In] int indCol = 1);

		[DispId(1745027094)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[SpecialName]
		ColunaGrid get_Coluna([In] int indCol);

		/// <summary>
		/// Only a put accessor is declared for the column settings from ColVisivel through
		/// ColTipoControle, so their current values can't be read back through this interface. Each
		/// setter takes the column index first and the new value last.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(1745027093)]
		[SpecialName]
		void set_ColVisivel([In] int indCol, [In] bool p1);

		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(1745027092)]
		[SpecialName]
		void set_ColAlinhamento([In] int indCol, [In] short p1);

		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(1745027091)]
		[SpecialName]
		void set_ColEditavel([In] int indCol, [In] bool p1);

		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(1745027090)]
		[SpecialName]
		void set_ColLista([In] int indCol, [In][MarshalAs(UnmanagedType.BStr)] string p1);

		[SpecialName]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(1745027089)]
		void set_ColMascara([In] int indCol, [In][MarshalAs(UnmanagedType.BStr)] string p1);

		[SpecialName]
		[DispId(1745027088)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		void set_ColTamMaximo([In] int indCol, [In][MarshalAs(UnmanagedType.BStr)] string p1);

		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[SpecialName]
		[DispId(1745027087)]
		void set_ColTipoControle([In] int indCol, [In] ControleGrid p1);

		/// <summary>
		/// Paired get_/set_ methods that share one DispId, such as LinVisivel here and CelValor
		/// below, are the two halves of one parameterized property, so keep their DispIds equal
		/// when editing either.
		/// </summary>
		[DispId(1745027086)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[SpecialName]
		bool get_LinVisivel([In] int indLin);

		[DispId(1745027086)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[SpecialName]
		void set_LinVisivel([In] int indLin, [In] bool p1);

		/// <summary>
		/// The cell value comes back as a VARIANT unpacked into object, so its runtime type depends
		/// on the VARIANT type the COM side returns. Callers must check or convert it, and an empty
		/// VARIANT arrives as null.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(1745027085)]
		[SpecialName]
		[return: MarshalAs(UnmanagedType.Struct)]
		object get_CelValor([In] int Linha, [In] int Coluna);

		/// <summary>
		/// The new value is marshaled as a VARIANT in both directions ([In][Out] ref), so any
		/// change the COM object makes to it appears in the caller's variable after the call.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[SpecialName]
		[DispId(1745027085)]
		void set_CelValor([In] int Linha, [In] int Coluna, [In][Out][MarshalAs(UnmanagedType.Struct)] ref object p2);

		/// <summary>
		/// The picture crosses as an IDispatch pointer by reference, so the object passed must
		/// expose IDispatch, and the COM side may replace the reference on return.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(1745027084)]
		[SpecialName]
		void set_CelPicture([In] int Linha, [In] int Coluna, [In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object p2);

		[SpecialName]
		[DispId(1745027083)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		void set_CelPictureAlinhamento([In] int Linha, [In] int Coluna, [In] short p2);

		[DispId(1745027082)]
		[SpecialName]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		short get_CelAlinhamento([In] int Linha, [In] int Coluna);

		[DispId(1745027082)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[SpecialName]
		void set_CelAlinhamento([In] int Linha, [In] int Coluna, [In] short p2);

		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(1745027081)]
		[SpecialName]
		[return: MarshalAs(UnmanagedType.BStr)]
		string get_StringdeFormatos();

		/// <summary>
		/// Unlike most setters here, this one takes the string by reference with [In][Out]. The COM
		/// object may therefore rewrite it, leaving the rewritten text in the caller's variable.
		/// </summary>
		[DispId(1745027081)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[SpecialName]
		void set_StringdeFormatos([In][Out][MarshalAs(UnmanagedType.BStr)] ref string p0);

		/// <summary>
		/// Methods use a different DispId range from the properties. Both parameters have declared
		/// defaults, so either or both can be omitted.
		/// </summary>
		[DispId(1610809379)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		void AdicionaLinha([In][MarshalAs(UnmanagedType.BStr)] string sTexto = "", [In] int Linha = -1);

		/// <summary>
		/// Todas is an optional by-reference bool defaulting to false, followed by Linha defaulting
		/// to 0. Because Todas comes first, a caller who wants to pass only Linha has to pass Todas
		/// as well or use a named argument.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(1610809380)]
		void RemoveLinha([Optional, DefaultParameterValue(false), In][Out] ref bool Todas, [In] int Linha = 0);

		/// <summary>
		/// Mostrar has no default and is passed by reference, so the COM side can write back to it.
		/// The four corner indices default to 0 and can be supplied selectively by name.
		/// </summary>
		[DispId(1610809381)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		void SelecionarCelulas([In][Out] ref bool Mostrar, [In] int LinIni = 0, [In] int ColIni = 0, [In] int LinFim = 0, [In] int ColFim = 0);

		/// <summary>
		/// Colors are OLE_COLOR values carried as uint. ComAliasName only records the COM type name
		/// and applies no conversion, so callers must build and interpret the raw value themselves.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(1745027080)]
		[return: ComAliasName("stdole.OLE_COLOR")]
		[SpecialName]
		uint get_CelForeColor([In] int Linha, [In] int Coluna);

		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[SpecialName]
		[DispId(1745027080)]
		void set_CelForeColor([In] int Linha, [In] int Coluna, [In][ComAliasName("stdole.OLE_COLOR")] uint p2);

		[DispId(1745027079)]
		[SpecialName]
		[return: ComAliasName("stdole.OLE_COLOR")]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		uint get_CelBackColor([In] int Linha, [In] int Coluna);

		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(1745027079)]
		[SpecialName]
		void set_CelBackColor([In] int Linha, [In] int Coluna, [In][ComAliasName("stdole.OLE_COLOR")] uint p2);

		[DispId(1745027078)]
		bool MostrarNumLinhas
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
			[DispId(1745027078)]
			get;
			[DispId(1745027078)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
			[param: In]
			set;
		}

		/// <summary>
		/// Selection and whole-grid colors take no index, so they are ordinary read/write
		/// properties rather than SpecialName method pairs.
		/// </summary>
		[DispId(1745027077)]
		[ComAliasName("stdole.OLE_COLOR")]
		uint SelecaoForeColor
		{
			[return: ComAliasName("stdole.OLE_COLOR")]
			[DispId(1745027077)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
			[DispId(1745027077)]
			[param: In]
			[param: ComAliasName("stdole.OLE_COLOR")]
			set;
		}

		[DispId(1745027076)]
		[ComAliasName("stdole.OLE_COLOR")]
		uint SelecaoBackColor
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
			[return: ComAliasName("stdole.OLE_COLOR")]
			[DispId(1745027076)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
			[DispId(1745027076)]
			[param: In]
			[param: ComAliasName("stdole.OLE_COLOR")]
			set;
		}

		[ComAliasName("stdole.OLE_COLOR")]
		[DispId(1745027075)]
		uint GridForeColor
		{
			[return: ComAliasName("stdole.OLE_COLOR")]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
			[DispId(1745027075)]
			get;
			[DispId(1745027075)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
			[param: In]
			[param: ComAliasName("stdole.OLE_COLOR")]
			set;
		}

		[ComAliasName("stdole.OLE_COLOR")]
		[DispId(1745027074)]
		uint GridBackColor
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
			[DispId(1745027074)]
			[return: ComAliasName("stdole.OLE_COLOR")]
			get;
			[DispId(1745027074)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
			[param: In]
			[param: ComAliasName("stdole.OLE_COLOR")]
			set;
		}

		/// <summary>
		/// NumLinhas is a VARIANT in both directions. Reading it yields an object that the caller
		/// must convert to a number, and setting it sends whatever object is assigned, wrapped as a
		/// VARIANT.
		/// </summary>
		[DispId(1745027073)]
		object NumLinhas
		{
			[DispId(1745027073)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
			[return: MarshalAs(UnmanagedType.Struct)]
			get;
			[DispId(1745027073)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
			[param: In]
			[param: MarshalAs(UnmanagedType.Struct)]
			set;
		}

		/// <summary>
		/// Read-only, with the same VARIANT return as NumLinhas, so the result also needs
		/// conversion.
		/// </summary>
		[DispId(1745027072)]
		object NumColunas
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
			[return: MarshalAs(UnmanagedType.Struct)]
			[DispId(1745027072)]
			get;
		}

		/// <summary>
		/// ArrayColunas crosses as a SAFEARRAY of records laid out by ColunaGrid, and flex as an
		/// IDispatch pointer. Both, and bSalvaString, are by reference and may be changed by the
		/// COM side. bSalvaString defaults to true when omitted.
		/// </summary>
		[DispId(1610809413)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		void MontaString([In][Out][MarshalAs(UnmanagedType.SafeArray, SafeArraySubType = VarEnum.VT_RECORD, SafeArrayUserDefinedSubType = typeof(ColunaGrid))] ref Array ArrayColunas, [In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object flex, [Optional, DefaultParameterValue(true), In][Out] ref bool bSalvaString);

		/// <summary>
		/// Takes the same SAFEARRAY-of-ColunaGrid and IDispatch arguments as MontaString, but its
		/// bool bNaPage has no default, so all three arguments must be supplied.
		/// </summary>
		[DispId(1610809414)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		void LeString([In][Out][MarshalAs(UnmanagedType.SafeArray, SafeArraySubType = VarEnum.VT_RECORD, SafeArrayUserDefinedSubType = typeof(ColunaGrid))] ref Array ArrayColunas, [In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object flex, [In][Out] ref bool bNaPage);

		/// <summary>
		/// flex again crosses as an IDispatch pointer by reference, while iTipo is a plain int
		/// passed by value.
		/// </summary>
		[DispId(1610809417)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		void MostraSelecao([In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object flex, [In] int iTipo);

		[DispId(1610809430)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		void NumeraLinhas([In] int LinhaInicial);

		/// <summary>
		/// All four corner indices default to 0, so Clear() with no arguments sends four zeros, and
		/// the COM object decides what that range covers.
		/// </summary>
		[DispId(1610809436)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		void Clear([In] int LinIni = 0, [In] int ColIni = 0, [In] int LinFim = 0, [In] int ColFim = 0);

		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(1610809437)]
		void PosicionaCelula([In] int Lin, [In] int Col);

		/// <summary>
		/// The window handle is returned as a VARIANT, so callers receive an object and must
		/// convert it themselves before using it as a handle.
		/// </summary>
		[DispId(1745027168)]
		object hWnd
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
			[DispId(1745027168)]
			[return: MarshalAs(UnmanagedType.Struct)]
			get;
		}

		/// <summary>
		/// The getter returns a short by value, but set_MousePointer below takes it by [In][Out]
		/// reference. get_BackColor and set_BackColor follow the same pattern.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[SpecialName]
		[DispId(1745027167)]
		short get_MousePointer();

		[DispId(1745027167)]
		[SpecialName]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		void set_MousePointer([In][Out] ref short p0);

		[SpecialName]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(1745027166)]
		[return: ComAliasName("stdole.OLE_COLOR")]
		uint get_BackColor();

		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[SpecialName]
		[DispId(1745027166)]
		void set_BackColor([In][Out][ComAliasName("stdole.OLE_COLOR")] ref uint p0);

		/// <summary>
		/// sMenuExt is optional with no default value. When it is omitted, C# passes Type.Missing,
		/// which reaches COM as a missing-argument VARIANT rather than an empty one.
		/// </summary>
		[DispId(1610809494)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		void SetaMenu([MarshalAs(UnmanagedType.Struct), Optional, In] object sMenuExt);

		[DispId(1745027223)]
		float AlturaLinha
		{
			[DispId(1745027223)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
			[DispId(1745027223)]
			[param: In]
			set;
		}

		/// <summary>
		/// The column name is read and written as a VARIANT, so the getter returns object and the
		/// setter accepts any object. Unlike the column string setters above, it isn't marshaled as
		/// a BSTR.
		/// </summary>
		[DispId(1745027224)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[return: MarshalAs(UnmanagedType.Struct)]
		[SpecialName]
		object get_ColNome([In] int indCol);

		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[SpecialName]
		[DispId(1745027224)]
		void set_ColNome([In] int indCol, [In][MarshalAs(UnmanagedType.Struct)] object p1);

		/// <summary>
		/// The row formatting setters from LinMergeavel to LinBold are write-only. Bold also has a
		/// per-cell read/write pair that shares one DispId.
		/// </summary>
		[DispId(1745027229)]
		[SpecialName]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		void set_LinMergeavel([In] int indLin, [In] bool p1);

		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(1745027228)]
		[SpecialName]
		void set_LinBackColor([In] int indLin, [In][ComAliasName("stdole.OLE_COLOR")] uint p1);

		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(1745027227)]
		[SpecialName]
		void set_LinForeColor([In] int indLin, [In][ComAliasName("stdole.OLE_COLOR")] uint p1);

		[SpecialName]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(1745027226)]
		void set_LinBold([In] int indLin, [In] bool p1);

		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(1745027225)]
		[SpecialName]
		bool get_CelBold([In] int Linha, [In] int Coluna);

		[SpecialName]
		[DispId(1745027225)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		void set_CelBold([In] int Linha, [In] int Coluna, [In] bool p2);

		/// <summary>
		/// The font crosses as a COM interface pointer typed as stdole.StdFont, so the setter needs
		/// an object implementing that interface.
		/// </summary>
		[DispId(1745027230)]
		stdole.StdFont Font
		{
			[DispId(1745027230)]
			[return: MarshalAs(UnmanagedType.Interface)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
			[DispId(1745027230)]
			[param: MarshalAs(UnmanagedType.Interface)]
			[param: In]
			set;
		}
	}
}
