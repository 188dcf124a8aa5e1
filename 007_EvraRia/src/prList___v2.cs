/*
 * Declares a managed view of a COM interface on a list object, so C# code can drive that object
 * through runtime interop instead of a managed implementation. No member has a body. Each one is
 * marked InternalCall, and the runtime sends the call to the COM object's slot for that member.
 * Arguments are converted by the MarshalAs hints. Because nothing is PreserveSig, a failing
 * HRESULT becomes an exception, and the declared return value is the COM retval. Declaration order
 * fixes slot order, so members must not be reordered, inserted or removed.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
using stdole;

namespace EvraRia
{
	/// <summary>
	/// ComImport marks the interface as defined by the COM object. The Guid is the interface
	/// identifier the runtime requests when a COM object is cast to this type, so a wrong value
	/// makes that cast fail. FHidden only keeps the interface out of type browsers.
	/// </summary>
	[TypeLibType(TypeLibTypeFlags.FHidden)]
	[Guid("F7211CBD-7A85-11D7-AE30-0040A70482AC")]
	[ComImport]
	public interface prList___v2
	{
		/// <summary>
		/// In property form, the compiler emits a get_ accessor and a set_ accessor, each taking
		/// its own slot in declaration order. Both carry the same DispId, so late-bound callers see
		/// one property, as with every getter/setter pair below.
		/// </summary>
		[DispId(1073938432)]
		bool CancelaImpressao
		{
			[DispId(1073938432)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			get;
			// [param: In] applies to the setter's value. It is copied to the object only, and
			// nothing is written back into the caller's variable.
			[DispId(1073938432)]
			[param: In]
			[MethodImpl(MethodImplOptions.InternalCall)]
			set;
		}

		/// <summary>
		/// A negative DispId lies in the range COM reserves for standard members, unlike the
		/// positive ids used everywhere else here.
		/// </summary>
		[DispId(-552)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void About();
		[DispId(1610809395)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void Refresh();
		/// <summary>
		/// Explicit get_ and set_ methods stand in for a property here. C# sees two ordinary
		/// methods, not a property, and the return is converted to VARIANT_BOOL, where true is -1.
		/// </summary>
		[DispId(1745027121)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.VariantBool)]
		bool get_PodeCopiar();
		/// <summary>
		/// The setter takes the value by ref with In and Out. The caller must pass a variable, and
		/// whatever the object leaves in it is copied back after the call.
		/// </summary>
		[DispId(1745027121)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void set_PodeCopiar([In][Out][MarshalAs(UnmanagedType.VariantBool)] ref bool p0);
		/// <summary>
		/// Plain bool property with no MarshalAs hint, so the interop layer's default bool
		/// conversion for COM interfaces applies.
		/// </summary>
		[DispId(1745027120)]
		bool MultiSelect
		{
			[DispId(1745027120)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			get;
			[DispId(1745027120)]
			[param: In]
			[MethodImpl(MethodImplOptions.InternalCall)]
			set;
		}
		[DispId(1745027119)]
		PrTipoMenuLista TipoMenu
		{
			[DispId(1745027119)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			get;
			[DispId(1745027119)]
			[param: In]
			[MethodImpl(MethodImplOptions.InternalCall)]
			set;
		}
		[DispId(1745027118)]
		PrTipoMenuLista TipoMenuComPersonalizado
		{
			[DispId(1745027118)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			get;
			[DispId(1745027118)]
			[param: In]
			[MethodImpl(MethodImplOptions.InternalCall)]
			set;
		}
		/// <summary>
		/// C# exposes this as an indexer keyed by a tool-name string. IndexerName makes the
		/// accessor names get_ItemMenuCaption and set_ItemMenuCaption, so the member keeps a real
		/// name in metadata. The key and the value both cross as BSTRs.
		/// </summary>
		[IndexerName("ItemMenuCaption")]
		[DispId(1745027116)]
		string this[[In][MarshalAs(UnmanagedType.BStr)] string sToolName]
		{
			[DispId(1745027116)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			[return: MarshalAs(UnmanagedType.BStr)]
			get;
			[DispId(1745027116)]
			[param: In]
			[param: MarshalAs(UnmanagedType.BStr)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			set;
		}
		/// <summary>
		/// TypeLibFunc(1024) is the non-browsable flag. It hides the member from property browsers
		/// and has no effect on how the call is made.
		/// </summary>
		[TypeLibFunc(1024)]
		[DispId(1745027115)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.VariantBool)]
		bool get_ItemMenuEnabled([In][MarshalAs(UnmanagedType.BStr)] string sToolName);
		/// <summary>
		/// Keyed setters take the key and then the new value, both by value. Unlike the
		/// single-value ref setters, nothing is written back to the caller.
		/// </summary>
		[TypeLibFunc(1024)]
		[DispId(1745027115)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void set_ItemMenuEnabled([In][MarshalAs(UnmanagedType.BStr)] string sToolName, [In][MarshalAs(UnmanagedType.VariantBool)] bool p1);
		/// <summary>
		/// Same keyed shape as ItemMenuEnabled, a BSTR name in and a VARIANT_BOOL out, but without
		/// the non-browsable flag.
		/// </summary>
		[DispId(1745027114)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.VariantBool)]
		bool get_ItemMenuSemPermissao([In][MarshalAs(UnmanagedType.BStr)] string sToolName);
		[DispId(1745027114)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void set_ItemMenuSemPermissao([In][MarshalAs(UnmanagedType.BStr)] string sToolName, [In][MarshalAs(UnmanagedType.VariantBool)] bool p1);
		[TypeLibFunc(1024)]
		[DispId(1745027113)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.VariantBool)]
		bool get_ItemMenuVisible([In][MarshalAs(UnmanagedType.BStr)] string sToolName);
		[DispId(1745027113)]
		[TypeLibFunc(1024)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void set_ItemMenuVisible([In][MarshalAs(UnmanagedType.BStr)] string sToolName, [In][MarshalAs(UnmanagedType.VariantBool)] bool p1);
		/// <summary>
		/// The object crosses as an IDispatch pointer in both directions. Whatever is assigned must
		/// be reachable through IDispatch, or conversion fails.
		/// </summary>
		[DispId(1745027112)]
		object SmallIcons
		{
			[DispId(1745027112)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			[return: MarshalAs(UnmanagedType.IDispatch)]
			get;
			[DispId(1745027112)]
			[param: In]
			[param: MarshalAs(UnmanagedType.IDispatch)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			set;
		}
		/// <summary>
		/// The band object is passed by ref as IDispatch, so the object may hand back a different
		/// reference in the caller's variable.
		/// </summary>
		[DispId(1610809396)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void SetaMenuPersonalizadoPorBand([In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object oBand);
		/// <summary>
		/// A plain Array without a MarshalAs hint becomes a SAFEARRAY whose element type is chosen
		/// at run time from the managed array.
		/// </summary>
		[DispId(1610809397)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void SetaMenuPersonalizadoPorArray([In][Out] ref Array vMenu);
		/// <summary>
		/// The array must hold PrItemMenuLista records. SafeArrayUserDefinedSubType supplies the
		/// record type the marshaler needs to build a VT_RECORD SAFEARRAY, so an array of any other
		/// element type fails conversion.
		/// </summary>
		[DispId(1610809398)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void SetaMenuPersonalizado([In][Out][MarshalAs(UnmanagedType.SafeArray, SafeArraySubType = VarEnum.VT_RECORD, SafeArrayUserDefinedSubType = typeof(PrItemMenuLista))] ref Array vMenu);
		/// <summary>
		/// The menu object goes in and out as IDispatch, while the caption string is only copied
		/// in.
		/// </summary>
		[DispId(1610809401)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void AdicionaMenuNaAplicacao([In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object oMenuAplicacao, [In][MarshalAs(UnmanagedType.BStr)] string sCaption);
		[DispId(1610809402)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void EscondeMenuNaAplicacao();
		[DispId(1610809403)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void MostraMenuNaAplicacao();
		/// <summary>
		/// Returns a plain int count, the same width as ListCount.
		/// </summary>
		[DispId(1610809404)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		int ContaItensChecados();
		[DispId(1610809405)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		int ContaItensSelecionados();
		/// <summary>
		/// The result flag crosses as VARIANT_BOOL. Because the array is ref In/Out, the object can
		/// replace or fill it, so callers should read the indices from their variable after the
		/// call, not from the array they passed in.
		/// </summary>
		[DispId(1610809406)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.VariantBool)]
		bool RetornaIndicesSelecionados([In][Out] ref Array iIndices);
		[DispId(1745027111)]
		bool NaoSelecionar
		{
			[DispId(1745027111)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			get;
			[DispId(1745027111)]
			[param: In]
			[MethodImpl(MethodImplOptions.InternalCall)]
			set;
		}
		/// <summary>
		/// This pair declares set before get, the reverse of most pairs. Since slot order follows
		/// declaration order, the two must stay in this order.
		/// </summary>
		[TypeLibFunc(1024)]
		[DispId(1745027110)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void set_EnabledAtualizaStatus([In][Out] ref bool p0);
		[TypeLibFunc(1024)]
		[DispId(1745027110)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.VariantBool)]
		bool get_EnabledAtualizaStatus();
		/// <summary>
		/// String setters follow the same ref In/Out BSTR pattern. The caller's string variable may
		/// be overwritten with what the object leaves in it.
		/// </summary>
		[DispId(1745027109)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void set_BotaoCaption([In][Out][MarshalAs(UnmanagedType.BStr)] ref string p0);
		[DispId(1745027109)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string get_BotaoCaption();
		[DispId(1745027108)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void set_BotaoVisivel([In][Out][MarshalAs(UnmanagedType.VariantBool)] ref bool p0);
		[DispId(1745027108)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.VariantBool)]
		bool get_BotaoVisivel();
		[DispId(1745027107)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void set_BotaoEnabled([In][Out][MarshalAs(UnmanagedType.VariantBool)] ref bool p0);
		[DispId(1745027107)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.VariantBool)]
		bool get_BotaoEnabled();
		[DispId(1745027106)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void set_BotaoEliminar([In][Out][MarshalAs(UnmanagedType.VariantBool)] ref bool p0);
		[DispId(1745027106)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.VariantBool)]
		bool get_BotaoEliminar();
		/// <summary>
		/// ContadorSingular and ContadorPlural below are separate BSTR properties with their own
		/// DispIds and identical ref setter shapes.
		/// </summary>
		[DispId(1745027105)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void set_ContadorSingular([In][Out][MarshalAs(UnmanagedType.BStr)] ref string p0);
		[DispId(1745027105)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string get_ContadorSingular();
		[DispId(1745027104)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void set_ContadorPlural([In][Out][MarshalAs(UnmanagedType.BStr)] ref string p0);
		[DispId(1745027104)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string get_ContadorPlural();
		/// <summary>
		/// Get-only property. With no setter declared, assignment from C# does not compile.
		/// </summary>
		[DispId(1745027103)]
		int ColunaCount
		{
			[TypeLibFunc(1024)]
			[DispId(1745027103)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			get;
		}
		/// <summary>
		/// The row count is an int, while several row-index parameters further down are 16-bit
		/// shorts.
		/// </summary>
		[DispId(1745027102)]
		int ListCount
		{
			[TypeLibFunc(1024)]
			[DispId(1745027102)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			get;
		}
		[DispId(1745027101)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void set_OrdenaPorColuna([In][Out][MarshalAs(UnmanagedType.VariantBool)] ref bool p0);
		[DispId(1745027101)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.VariantBool)]
		bool get_OrdenaPorColuna();
		[DispId(1745027100)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void set_SelecaoPorLinha([In][Out][MarshalAs(UnmanagedType.VariantBool)] ref bool p0);
		[DispId(1745027100)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.VariantBool)]
		bool get_SelecaoPorLinha();
		/// <summary>
		/// Property form with a by-value setter, unlike the ref setters around it.
		/// </summary>
		[DispId(1745027099)]
		bool QuebraColunasImpressao
		{
			[DispId(1745027099)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			get;
			[DispId(1745027099)]
			[param: In]
			[MethodImpl(MethodImplOptions.InternalCall)]
			set;
		}
		[DispId(1745027098)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void set_GridLines([In][Out][MarshalAs(UnmanagedType.VariantBool)] ref bool p0);
		[DispId(1745027098)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.VariantBool)]
		bool get_GridLines();
		[DispId(1745027097)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void set_CheckBox([In][Out][MarshalAs(UnmanagedType.VariantBool)] ref bool p0);
		[DispId(1745027097)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.VariantBool)]
		bool get_CheckBox();
		/// <summary>
		/// An indexed boolean written as two methods. The setter takes the row index and the value
		/// by value, and the getter takes only the index.
		/// </summary>
		[TypeLibFunc(1024)]
		[DispId(1745027096)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void set_Check([In] int iIndex, [In][MarshalAs(UnmanagedType.VariantBool)] bool p1);
		[DispId(1745027096)]
		[TypeLibFunc(1024)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.VariantBool)]
		bool get_Check([In] int iIndex);
		/// <summary>
		/// Column indexes here are int, though ListRemove, ColunaOrdena and OrdenarColuna take
		/// short indexes.
		/// </summary>
		[TypeLibFunc(1024)]
		[DispId(1745027095)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void set_ColunaVisivel([In] int iIndex, [In][MarshalAs(UnmanagedType.VariantBool)] bool p1);
		[DispId(1745027095)]
		[TypeLibFunc(1024)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.VariantBool)]
		bool get_ColunaVisivel([In] int iIndex);
		[DispId(1745027094)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void set_ColunaPodeOrdenar([In] int iIndex, [In][MarshalAs(UnmanagedType.VariantBool)] bool p1);
		[DispId(1745027094)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.VariantBool)]
		bool get_ColunaPodeOrdenar([In] int iIndex);
		/// <summary>
		/// Takes a ref Array with its element type fixed at run time, so the object may also write
		/// a new array back into the caller's variable.
		/// </summary>
		[DispId(1610809407)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void CheckList([In][Out] ref Array sLista);
		[DispId(1745027093)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void set_InfoStatus([In][Out][MarshalAs(UnmanagedType.BStr)] ref string p0);
		[DispId(1745027093)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string get_InfoStatus();
		[DispId(1745027092)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void set_StatusBarVisible([In][Out][MarshalAs(UnmanagedType.VariantBool)] ref bool p0);
		[DispId(1745027092)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.VariantBool)]
		bool get_StatusBarVisible();
		/// <summary>
		/// Selected-item setter passes the int by ref, so the caller needs a variable and may see
		/// it changed.
		/// </summary>
		[TypeLibFunc(1024)]
		[DispId(1745027091)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void set_ItemSelecionado([In][Out] ref int p0);
		[DispId(1745027091)]
		[TypeLibFunc(1024)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		int get_ItemSelecionado();
		/// <summary>
		/// The column parameter is marked optional with a default of 1, yet it comes before the
		/// required tag value. Positional callers must still supply it, and the tag itself crosses
		/// as a VARIANT.
		/// </summary>
		[DispId(1745027090)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void set_ListItemTag([In] int iLinha, [In][Optional][DefaultParameterValue((short)1)] short iColuna, [In][MarshalAs(UnmanagedType.Struct)] object p2);
		/// <summary>
		/// The getter states the same default column of 1 as a C# default value, so callers may
		/// omit it. The tag comes back as a VARIANT boxed in object.
		/// </summary>
		[DispId(1745027090)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Struct)]
		object get_ListItemTag([In] int iLinha, [In] short iColuna = 1);
		/// <summary>
		/// Same shape as ListItemTag, but the cell value is a BSTR, not a VARIANT.
		/// </summary>
		[TypeLibFunc(1024)]
		[DispId(1745027089)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void set_ListItem([In] int iLinha, [In][Optional][DefaultParameterValue((short)1)] short iColuna, [In][MarshalAs(UnmanagedType.BStr)] string p2);
		[TypeLibFunc(1024)]
		[DispId(1745027089)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string get_ListItem([In] int iLinha, [In] short iColuna = 1);
		/// <summary>
		/// Optional column of 1 again precedes the required string. Only the column is passed, so
		/// no row index appears here.
		/// </summary>
		[TypeLibFunc(1024)]
		[DispId(1745027088)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void set_ListSelected([In][Optional][DefaultParameterValue((short)1)] short iColuna, [In][MarshalAs(UnmanagedType.BStr)] string p1);
		[TypeLibFunc(1024)]
		[DispId(1745027088)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string get_ListSelected([In] short iColuna = 1);
		/// <summary>
		/// Index and column both cross as VARIANTs, so any variant-convertible value can be passed.
		/// How it is read is up to the object.
		/// </summary>
		[DispId(1745027087)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string get_ItemPorColuna([In][MarshalAs(UnmanagedType.Struct)] object vIndex, [In][MarshalAs(UnmanagedType.Struct)] object vColuna);
		[DispId(1745027087)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void set_ItemPorColuna([In][MarshalAs(UnmanagedType.Struct)] object vIndex, [In][MarshalAs(UnmanagedType.Struct)] object vColuna, [In][MarshalAs(UnmanagedType.BStr)] string p2);
		/// <summary>
		/// Keyed by a single VARIANT column, with the value crossing as a BSTR.
		/// </summary>
		[DispId(1745027086)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string get_SelectedByColumn([In][MarshalAs(UnmanagedType.Struct)] object vColuna);
		[DispId(1745027086)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void set_SelectedByColumn([In][MarshalAs(UnmanagedType.Struct)] object vColuna, [In][MarshalAs(UnmanagedType.BStr)] string p1);
		/// <summary>
		/// Colors cross as unsigned 32-bit OLE_COLOR values. ComAliasName only records the typedef
		/// name and does not change the conversion.
		/// </summary>
		[DispId(1745027085)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: ComAliasName("stdole.OLE_COLOR")]
		uint get_BackColor();
		[DispId(1745027085)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void set_BackColor([In][Out][ComAliasName("stdole.OLE_COLOR")] ref uint p0);
		[DispId(1745027084)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: ComAliasName("stdole.OLE_COLOR")]
		uint get_ForeColor();
		[DispId(1745027084)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void set_ForeColor([In][Out][ComAliasName("stdole.OLE_COLOR")] ref uint p0);
		/// <summary>
		/// StdFont from stdole crosses as an interface pointer in both directions.
		/// </summary>
		[DispId(1745027083)]
		StdFont Font
		{
			[DispId(1745027083)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
			[DispId(1745027083)]
			[param: In]
			[param: MarshalAs(UnmanagedType.Interface)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			set;
		}
		/// <summary>
		/// Takes a 16-bit index, so only rows from -32768 to 32767 can be named, although ListCount
		/// is an int.
		/// </summary>
		[DispId(1610809408)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void ListRemove([In] short iIndex);
		[DispId(1610809409)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void AtualizaStatus();
		[DispId(1610809410)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void AtualizaColunas();
		/// <summary>
		/// The elements array and the optional starting index (default 0) are both ref In/Out, so
		/// either may be changed on return.
		/// </summary>
		[DispId(1610809411)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void AdicionaItens([In][Out] ref Array sElementos, [In][Out][Optional][DefaultParameterValue((short)0)] ref short iIndice);
		/// <summary>
		/// Returns a VARIANT_BOOL result for changing the row at the given index from the array
		/// passed by ref.
		/// </summary>
		[DispId(1610809412)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.VariantBool)]
		bool AlteraItens([In] int iIndex, [In][Out] ref Array sElementos);
		/// <summary>
		/// All column arguments are optional VARIANTs, and only the first has a default (-1). When
		/// the others are left out, C# passes Missing, which COM receives as a not-found parameter.
		/// The two trailing flags default to true and are passed by ref.
		/// </summary>
		[DispId(1610809413)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void ColunaAdiciona([In][Optional][DefaultParameterValue((short)(-1))][MarshalAs(UnmanagedType.Struct)] object iInd, [In][Optional][MarshalAs(UnmanagedType.Struct)] object sKey, [In][Optional][MarshalAs(UnmanagedType.Struct)] object sText, [In][Optional][MarshalAs(UnmanagedType.Struct)] object iWidth, [In][Optional][MarshalAs(UnmanagedType.Struct)] object iAlign, [In][Optional][MarshalAs(UnmanagedType.Struct)] object sTAG, [In][Out][Optional][DefaultParameterValue(true)] ref bool bVisivel, [In][Out][Optional][DefaultParameterValue(true)] ref bool bPodeOrdenar);
		/// <summary>
		/// Unlike ColunaAdiciona, the column identifier is required and the visible flag is passed
		/// by value, while the sort flag is still ref. Slot layout depends on exactly this mix.
		/// </summary>
		[DispId(1610809414)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void ColunaAltera([In][MarshalAs(UnmanagedType.Struct)] object iInd, [In][Optional][MarshalAs(UnmanagedType.Struct)] object sKey, [In][Optional][MarshalAs(UnmanagedType.Struct)] object sText, [In][Optional][MarshalAs(UnmanagedType.Struct)] object iWidth, [In][Optional][MarshalAs(UnmanagedType.Struct)] object iAlign, [In][Optional][MarshalAs(UnmanagedType.Struct)] object sTAG, [In][Optional][DefaultParameterValue(true)] bool bVisivel, [In][Out][Optional][DefaultParameterValue(true)] ref bool bPodeOrdenar);
		/// <summary>
		/// Only the column identifier goes in. Every other parameter is ref, so the object reports
		/// the column's settings by writing into the caller's variables.
		/// </summary>
		[DispId(1610809415)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void ColunaInfo([In][MarshalAs(UnmanagedType.Struct)] object iInd, [In][Out][Optional][MarshalAs(UnmanagedType.Struct)] ref object sKey, [In][Out][Optional][MarshalAs(UnmanagedType.Struct)] ref object sText, [In][Out][Optional][MarshalAs(UnmanagedType.Struct)] ref object iWidth, [In][Out][Optional][MarshalAs(UnmanagedType.Struct)] ref object iAlign, [In][Out][Optional][MarshalAs(UnmanagedType.Struct)] ref object sTAG, [In][Out][Optional] ref bool bVisivel, [In][Out][Optional][DefaultParameterValue(true)] ref bool bPodeOrdenar);
		/// <summary>
		/// Sort direction is an optional ref VARIANT, so it can be omitted or read back after the
		/// call.
		/// </summary>
		[DispId(1610809416)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void OrdenarColuna([In] short iIndex, [In][Out][Optional][MarshalAs(UnmanagedType.Struct)] ref object bAscendente);
		[DispId(1610809417)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void ColunaOrdena([In] short iIndex);
		[DispId(1610809418)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void ColunaRemove([In][MarshalAs(UnmanagedType.Struct)] object iInd);
		/// <summary>
		/// The single optional flag is passed by ref.
		/// </summary>
		[DispId(1610809419)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void ListClear([In][Out][Optional] ref bool bBotaoEnabled);
		[DispId(1610809433)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void CopiarComotexto();
		[DispId(1610809434)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void CopiarComoPlanilha();
		[DispId(1745027082)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void set_BotaoImprimirVisivel([In][Out][MarshalAs(UnmanagedType.VariantBool)] ref bool p0);
		[DispId(1745027082)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.VariantBool)]
		bool get_BotaoImprimirVisivel();
		[DispId(1745027081)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void set_BotaoImprimirEnabled([In][Out][MarshalAs(UnmanagedType.VariantBool)] ref bool p0);
		[DispId(1745027081)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.VariantBool)]
		bool get_BotaoImprimirEnabled();
		/// <summary>
		/// Int limit with a ref setter and a by-value getter.
		/// </summary>
		[DispId(1745027080)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void set_NumeroMaximoLinhas([In][Out] ref int p0);
		[DispId(1745027080)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		int get_NumeroMaximoLinhas();
		[DispId(1610809450)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void SetaClasseGeral([In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object Geral);
		[DispId(1610809451)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void SetaFimDeConsulta();
		[DispId(1745027079)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void set_CabecalhoImpressao([In][Out][MarshalAs(UnmanagedType.BStr)] ref string p0);
		[DispId(1745027079)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string get_CabecalhoImpressao();
		[DispId(1745027078)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void set_CabecalhoCriterio([In][Out][MarshalAs(UnmanagedType.BStr)] ref string p0);
		[DispId(1745027078)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string get_CabecalhoCriterio();
		/// <summary>
		/// A 16-bit short, so values are limited to -32768 through 32767.
		/// </summary>
		[DispId(1745027077)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void set_CaracteresPorLinha([In][Out] ref short p0);
		[DispId(1745027077)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		short get_CaracteresPorLinha();
		[DispId(1610809452)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void BotaoImprimir();
		/// <summary>
		/// An enum passed by ref crosses as its underlying integer, and the object may write a
		/// different value back.
		/// </summary>
		[DispId(1745027076)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void set_SaidaImpressao([In][Out] ref enumSaidaImpressao p0);
		[DispId(1745027076)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		enumSaidaImpressao get_SaidaImpressao();
		[DispId(1610809455)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void PosicionaListaNoItem([In] int iIndex);
		[DispId(1610809456)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void PosicionaListaNoItemSelecionado();
		[DispId(1745027075)]
		bool Enabled
		{
			[DispId(1745027075)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			get;
			[DispId(1745027075)]
			[param: In]
			[MethodImpl(MethodImplOptions.InternalCall)]
			set;
		}
		/// <summary>
		/// Cell color is keyed by both a row and a column, with neither optional, unlike ListItem.
		/// </summary>
		[DispId(1745027074)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: ComAliasName("stdole.OLE_COLOR")]
		uint get_ListItemForeColor([In] int iLinha, [In] short iColuna);
		[DispId(1745027074)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void set_ListItemForeColor([In] int iLinha, [In] short iColuna, [In][ComAliasName("stdole.OLE_COLOR")] uint p2);
		/// <summary>
		/// Applies one color through a single call taking the row and the color, with no column.
		/// </summary>
		[DispId(1610809457)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void SetForeColorLinha([In] int iLinha, [In][ComAliasName("stdole.OLE_COLOR")] uint vColor);
		/// <summary>
		/// Bold flag keyed by row and column. SetBoldLinha below takes only a row.
		/// </summary>
		[DispId(1745027073)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.VariantBool)]
		bool get_ListItemBold([In] int iLinha, [In] short iColuna);
		[DispId(1745027073)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void set_ListItemBold([In] int iLinha, [In] short iColuna, [In][MarshalAs(UnmanagedType.VariantBool)] bool p2);
		[DispId(1610809458)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void SetBoldLinha([In] int iLinha, [In][MarshalAs(UnmanagedType.VariantBool)] bool bValor);
		/// <summary>
		/// Enum-typed property with a by-value setter.
		/// </summary>
		[DispId(1745027072)]
		enumBotoesMovimentoItens BotoesMovimentoItens
		{
			[DispId(1745027072)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			get;
			[DispId(1745027072)]
			[param: In]
			[MethodImpl(MethodImplOptions.InternalCall)]
			set;
		}
		[DispId(1610809461)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void EscondeJanelaProcuraLista();
		/// <summary>
		/// The icon key is a VARIANT. SetaIconePreDefinido below instead takes a value from
		/// enumIconesPreDefinidosPRList.
		/// </summary>
		[DispId(1610809462)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void SetaIcone([In] int iLinha, [In] short iColuna, [In][MarshalAs(UnmanagedType.Struct)] object vKey);
		[DispId(1610809463)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void SetaIconePreDefinido([In] int iLinha, [In] short iColuna, [In] enumIconesPreDefinidosPRList iIcone);
		/// <summary>
		/// Every search option has a C# default: column 0, case-insensitive, partial match,
		/// starting at item 0. Only the search value is required, and the result is an int.
		/// </summary>
		[DispId(1610809464)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		int SelecionarItem([In][MarshalAs(UnmanagedType.Struct)] object vProcurarConteudo, [In] short iColuna = 0, [In][MarshalAs(UnmanagedType.VariantBool)] bool bDiferenciarMaiuscMinusc = false, [In][MarshalAs(UnmanagedType.VariantBool)] bool bProcurarConteudoInteiro = false, [In] int iApartirItem = 0);
		[DispId(1610809465)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void ListaItensMenuImmediate();
		/// <summary>
		/// Get-only IDispatch property, with no setter declared.
		/// </summary>
		[DispId(1745027194)]
		object pMenuLista
		{
			[DispId(1745027194)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			[return: MarshalAs(UnmanagedType.IDispatch)]
			get;
		}
		[DispId(1745027197)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string get_ColunaHistorico([In] int iIndex);
		[DispId(1745027197)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void set_ColunaHistorico([In] int iIndex, [In][MarshalAs(UnmanagedType.BStr)] string p1);
		/// <summary>
		/// The window handle comes back as a VARIANT in object, not as an IntPtr, so callers must
		/// unbox it themselves.
		/// </summary>
		[DispId(1745027201)]
		object hWnd
		{
			[DispId(1745027201)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			[return: MarshalAs(UnmanagedType.Struct)]
			get;
		}
		/// <summary>
		/// MousePointer is a 16-bit short, and its setter is ref.
		/// </summary>
		[DispId(1745027200)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		short get_MousePointer();
		[DispId(1745027200)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void set_MousePointer([In][Out] ref short p0);
		[DispId(1745027204)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.VariantBool)]
		bool get_ItemMenuChecked([In][MarshalAs(UnmanagedType.BStr)] string sToolName);
		[DispId(1745027204)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void set_ItemMenuChecked([In][MarshalAs(UnmanagedType.BStr)] string sToolName, [In][MarshalAs(UnmanagedType.VariantBool)] bool p1);
		/// <summary>
		/// Coordinates are 32-bit floats, and the result is an int.
		/// </summary>
		[DispId(1610809515)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		int HitTest([In] float x, [In] float Y);
		/// <summary>
		/// The output object is passed by ref as IDispatch, so the object can put its own object
		/// into the caller's variable. The flag defaults to false, and the call returns
		/// VARIANT_BOOL.
		/// </summary>
		[DispId(1610809553)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.VariantBool)]
		bool ObterImpressao([In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object oObjImpressao, [In][MarshalAs(UnmanagedType.VariantBool)] bool bSomenteSelecionados = false);
		/// <summary>
		/// Same defaults pattern as SelecionarItem, but the text is a BSTR, the start item is
		/// absent and there are only two flags.
		/// </summary>
		[DispId(1610809600)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		int SelecionarAgrupando([In][MarshalAs(UnmanagedType.BStr)] string sTexto, [In] short iColuna = 0, [In][MarshalAs(UnmanagedType.VariantBool)] bool bDifMaiuscMinusc = false, [In][MarshalAs(UnmanagedType.VariantBool)] bool bPalavraInteira = false);
		[DispId(1610809614)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void SelecionarByKey([In][MarshalAs(UnmanagedType.Struct)] object Index);
		/// <summary>
		/// The index is a VARIANT, and the column defaults to 1 as in the other cell readers.
		/// </summary>
		[DispId(1745027337)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string get_Item([In][MarshalAs(UnmanagedType.Struct)] object Index, [In] short iColuna = 1);
		[DispId(1610809615)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void ListRemoveSelecionados();
		/// <summary>
		/// Keys are an optional ref VARIANT, while the start index is a by-value short defaulting
		/// to 0, unlike AdicionaItens.
		/// </summary>
		[DispId(1610809616)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void AdicionaItens2([In][Out] ref Array aElementos, [In][Out][Optional][MarshalAs(UnmanagedType.Struct)] ref object aChaves, [In] short iIndice = 0);
		/// <summary>
		/// Returns a 16-bit column index looked up by column name.
		/// </summary>
		[DispId(1745027336)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		short get_GetColumnIndex([In][MarshalAs(UnmanagedType.BStr)] string sColuna);
		/// <summary>
		/// Uses PrItemMenuListaEx records, a different record type from SetaMenuPersonalizado, so
		/// the two arrays are not interchangeable.
		/// </summary>
		[DispId(1610809626)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void SetaMenuPersonalizadoEx([In][Out][MarshalAs(UnmanagedType.SafeArray, SafeArraySubType = VarEnum.VT_RECORD, SafeArrayUserDefinedSubType = typeof(PrItemMenuListaEx))] ref Array vMenu);
		[DispId(1610809669)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void AjustaTamanhoColunas();
		[DispId(1745027405)]
		bool ShowInfoMouse
		{
			[DispId(1745027405)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			get;
			[DispId(1745027405)]
			[param: In]
			[MethodImpl(MethodImplOptions.InternalCall)]
			set;
		}
		/// <summary>
		/// Extends SelecionarAgrupando with a trailing accent flag. All four flags default to false
		/// and the column to 0.
		/// </summary>
		[DispId(1610809726)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		int SelecionarAgrupando2([In][MarshalAs(UnmanagedType.BStr)] string sTexto, [In] short iColuna = 0, [In][MarshalAs(UnmanagedType.VariantBool)] bool bDifMaiuscMinusc = false, [In][MarshalAs(UnmanagedType.VariantBool)] bool bPalavraInteira = false, [In][MarshalAs(UnmanagedType.VariantBool)] bool bConsideraAcentos = false);
		/// <summary>
		/// Returns a VARIANT, not an int, and adds the accent flag before the start item. It keeps
		/// the same defaults as SelecionarItem.
		/// </summary>
		[DispId(1610809727)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Struct)]
		object SelecionarItem2([In][MarshalAs(UnmanagedType.Struct)] object vProcurarConteudo, [In] short iColuna = 0, [In][MarshalAs(UnmanagedType.VariantBool)] bool bDiferenciarMaiuscMinusc = false, [In][MarshalAs(UnmanagedType.VariantBool)] bool bProcurarConteudoInteiro = false, [In][MarshalAs(UnmanagedType.VariantBool)] bool bConsideraAcentos = false, [In] int iApartirItem = 0);
		[DispId(1745027468)]
		bool BarraCriteriosAtiva
		{
			[DispId(1745027468)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			get;
			[DispId(1745027468)]
			[param: In]
			[MethodImpl(MethodImplOptions.InternalCall)]
			set;
		}
		[DispId(1745027467)]
		bool BarraCriteriosAutoOcultar
		{
			[DispId(1745027467)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			get;
			[DispId(1745027467)]
			[param: In]
			[MethodImpl(MethodImplOptions.InternalCall)]
			set;
		}
		/// <summary>
		/// The height is a 32-bit float property.
		/// </summary>
		[DispId(1745027466)]
		float BarraCriteriosAltura
		{
			[DispId(1745027466)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			get;
			[DispId(1745027466)]
			[param: In]
			[MethodImpl(MethodImplOptions.InternalCall)]
			set;
		}
		/// <summary>
		/// Both accessors are non-browsable and carry BSTR hints. Where the return attribute sits
		/// among the others does not matter.
		/// </summary>
		[DispId(1745027465)]
		string BarraCriteriosInfoMsg
		{
			[TypeLibFunc(1024)]
			[DispId(1745027465)]
			[return: MarshalAs(UnmanagedType.BStr)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			get;
			[TypeLibFunc(1024)]
			[DispId(1745027465)]
			[param: In]
			[param: MarshalAs(UnmanagedType.BStr)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			set;
		}
		[DispId(1745027464)]
		bool AncorarAoForm
		{
			[DispId(1745027464)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			get;
			[DispId(1745027464)]
			[param: In]
			[MethodImpl(MethodImplOptions.InternalCall)]
			set;
		}
		/// <summary>
		/// The icon key and the predefined flag both come back through ref parameters, so callers
		/// read results from their own variables.
		/// </summary>
		[DispId(1610809796)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void PegaIcone([In] int iLinha, [In] short iColuna, [In][Out][MarshalAs(UnmanagedType.Struct)] ref object vKey, [In][Out] ref bool bPreDefinido);
		[DispId(1610809865)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void ExecutaBotaoLocalizar();
		[DispId(1610809866)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void EscondeBarraCriterios();
		/// <summary>
		/// The items arrive as a single VARIANT by value, so the object gets a copy and nothing is
		/// written back.
		/// </summary>
		[DispId(1610809877)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void SetaMenuPersonalizadoEx2([In][MarshalAs(UnmanagedType.Struct)] object oItens);
		/// <summary>
		/// The control reference is ref IDispatch, while the hide flag is copied in as
		/// VARIANT_BOOL.
		/// </summary>
		[DispId(1610809940)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void SubstituiListView([In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object oControle, [In][MarshalAs(UnmanagedType.VariantBool)] bool bEscondeListView);
		[DispId(1745027678)]
		bool BarraCriteriosSemLocalizar
		{
			[DispId(1745027678)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			get;
			[DispId(1745027678)]
			[param: In]
			[MethodImpl(MethodImplOptions.InternalCall)]
			set;
		}
		[DispId(1745027677)]
		bool BotoesLaterais
		{
			[DispId(1745027677)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			get;
			[DispId(1745027677)]
			[param: In]
			[MethodImpl(MethodImplOptions.InternalCall)]
			set;
		}
		/// <summary>
		/// Returns a CItemMenuLista interface pointer for the named tool. A cast from the returned
		/// object is not needed.
		/// </summary>
		[DispId(1745027688)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		CItemMenuLista get_pItemMenu([In][MarshalAs(UnmanagedType.BStr)] string sToolName);
		/// <summary>
		/// Enum-typed property with a by-value setter.
		/// </summary>
		[DispId(1745027687)]
		PrCtrlBorderStyle BarraCriteriosBorderStyle
		{
			[DispId(1745027687)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			get;
			[DispId(1745027687)]
			[param: In]
			[MethodImpl(MethodImplOptions.InternalCall)]
			set;
		}
		[DispId(1745027697)]
		bool ColumnHeadersVisible
		{
			[DispId(1745027697)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			get;
			[DispId(1745027697)]
			[param: In]
			[MethodImpl(MethodImplOptions.InternalCall)]
			set;
		}
		[DispId(1745027706)]
		bool BotoesFecharAjuda
		{
			[DispId(1745027706)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			get;
			[DispId(1745027706)]
			[param: In]
			[MethodImpl(MethodImplOptions.InternalCall)]
			set;
		}
		[DispId(1610810052)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void AlteraTituloBotaoFechar([In][MarshalAs(UnmanagedType.BStr)] string sTitulo);
		/// <summary>
		/// Getter and setter for the same IDispatch object. The setter takes it by ref, so the
		/// caller's variable may be replaced.
		/// </summary>
		[DispId(1745027789)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.IDispatch)]
		object get_BarraCriteriosSSTab();
		[DispId(1745027789)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void set_BarraCriteriosSSTab([In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object p0);
		[DispId(1610810098)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void HabilitaFmTabs();
		/// <summary>
		/// The bool return has no MarshalAs hint, unlike the VARIANT_BOOL returns elsewhere.
		/// </summary>
		[DispId(1610810174)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		bool OrdenacaoAtualCrescente();
		/// <summary>
		/// Elements go in by ref, keys and icons as optional ref VARIANTs, and the start index as a
		/// by-value short defaulting to 0.
		/// </summary>
		[DispId(1610810191)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void AdicionaItens3([In][Out] ref Array aElementos, [In][Out][Optional][MarshalAs(UnmanagedType.Struct)] ref object aChaves, [In][Out][Optional][MarshalAs(UnmanagedType.Struct)] ref object aIcones, [In] short iIndice = 0);
		/// <summary>
		/// An optional ref flag with a default of false.
		/// </summary>
		[DispId(1610810229)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void MenuCopiarPlanilha([In][Out][Optional][DefaultParameterValue(false)] ref bool bAcionaExcel);
		[DispId(1610810312)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void Finaliza();
		/// <summary>
		/// Looks up a row by value in a column (default 1) and returns a 16-bit row index.
		/// </summary>
		[DispId(1745028049)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		short get_GetRowIndex([In][MarshalAs(UnmanagedType.BStr)] string sValor, [In] short iColuna = 1);
		/// <summary>
		/// This pair declares get before set, with no MarshalAs hints on either side.
		/// </summary>
		[DispId(1745028058)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		bool get_ForcarBotoesItensMenu();
		[DispId(1745028058)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void set_ForcarBotoesItensMenu([In][Out] ref bool p0);
		[DispId(1610810421)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void AtualizaResize();
		/// <summary>
		/// Property form with a by-value setter, like the other newer bool properties.
		/// </summary>
		[DispId(1745028150)]
		bool TotalizacaoAtiva
		{
			[DispId(1745028150)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			get;
			[DispId(1745028150)]
			[param: In]
			[MethodImpl(MethodImplOptions.InternalCall)]
			set;
		}
		/// <summary>
		/// The last declared member, so its two accessors take the final slots of the interface.
		/// </summary>
		[DispId(1745028151)]
		bool Dialogo
		{
			[DispId(1745028151)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			get;
			[DispId(1745028151)]
			[param: In]
			[MethodImpl(MethodImplOptions.InternalCall)]
			set;
		}
	}
}
