/*
 * Declares a COM interface through which .NET code reaches a vehicle record object that lives
 * outside this assembly, chosen by the Guid, with every call passing through the runtime's COM
 * wrapper. Most members are paired get/set properties holding the record's fields. Search and
 * select methods return only a bool, so any other data comes back through those properties or
 * through the QtdItensLista count and ItemLista indexer. Strings cross as BSTR, object arguments
 * as VARIANT and bool as VARIANT_BOOL.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace EvraRia
{
	/// <summary>
	/// ComImport with no InterfaceType attribute makes the runtime treat this as a dual interface,
	/// so early-bound calls go by vtable slot in declaration order. Inserting, removing or
	/// reordering any member shifts every later slot and sends calls to the wrong entry on the
	/// existing object, while the DispId values only steer late-bound IDispatch calls. FHidden only
	/// hides the interface in type library browsers.
	/// </summary>
	[ComImport]
	[TypeLibType(TypeLibTypeFlags.FHidden)]
	[Guid("4F38977B-BDA5-400C-894F-2D4A9B0C9CBF")]
	public interface CPVeiculo___v1
	{
		/// <summary>
		/// Each string property marshals as a BSTR both ways: the getter's BSTR is turned into a
		/// managed string and freed by the marshaler, and In on the setter means the value flows
		/// only to the object.
		/// </summary>
		[DispId(1073938434)]
		string Aviso { [return: MarshalAs(UnmanagedType.BStr)] [DispId(1073938434)] get; [param: In] [param: MarshalAs(UnmanagedType.BStr)] [DispId(1073938434)] set; }

		/// <summary>
		/// short maps to a 16-bit integer, so only -32768 to 32767 can be passed; a larger managed
		/// value must be checked before assignment or the cast will wrap.
		/// </summary>
		[DispId(1073938435)]
		short IndConsBIN { [DispId(1073938435)] get; [param: In] [DispId(1073938435)] set; }

		/// <summary>
		/// A bool in a COM interface marshals by default as VARIANT_BOOL, so the object receives -1
		/// for true and 0 for false, and any nonzero value it returns reads as true.
		/// </summary>
		[DispId(1073938436)]
		bool IndFurtado { [DispId(1073938436)] get; [param: In] [DispId(1073938436)] set; }

		[DispId(1073938437)]
		string UFplaca { [return: MarshalAs(UnmanagedType.BStr)] [DispId(1073938437)] get; [param: In] [param: MarshalAs(UnmanagedType.BStr)] [DispId(1073938437)] set; }

		[DispId(1073938438)]
		string Placa { [return: MarshalAs(UnmanagedType.BStr)] [DispId(1073938438)] get; [param: In] [param: MarshalAs(UnmanagedType.BStr)] [DispId(1073938438)] set; }

		[DispId(1073938439)]
		string PlacaEmNumeros { [return: MarshalAs(UnmanagedType.BStr)] [DispId(1073938439)] get; [param: In] [param: MarshalAs(UnmanagedType.BStr)] [DispId(1073938439)] set; }

		[DispId(1073938440)]
		string Chassi { [return: MarshalAs(UnmanagedType.BStr)] [DispId(1073938440)] get; [param: In] [param: MarshalAs(UnmanagedType.BStr)] [DispId(1073938440)] set; }

		[DispId(1073938441)]
		string RENAVAM { [return: MarshalAs(UnmanagedType.BStr)] [DispId(1073938441)] get; [param: In] [param: MarshalAs(UnmanagedType.BStr)] [DispId(1073938441)] set; }

		[DispId(1073938442)]
		short CodSitVeic { [DispId(1073938442)] get; [param: In] [DispId(1073938442)] set; }

		[DispId(1073938443)]
		string Motor { [return: MarshalAs(UnmanagedType.BStr)] [DispId(1073938443)] get; [param: In] [param: MarshalAs(UnmanagedType.BStr)] [DispId(1073938443)] set; }

		/// <summary>
		/// This code field is a 32-bit int, wider than the short code properties around it, so it
		/// takes values a short would not hold.
		/// </summary>
		[DispId(1073938444)]
		int CodMunicEmplac { [DispId(1073938444)] get; [param: In] [DispId(1073938444)] set; }

		[DispId(1073938445)]
		short CodTipo { [DispId(1073938445)] get; [param: In] [DispId(1073938445)] set; }

		[DispId(1073938446)]
		int codMarca { [DispId(1073938446)] get; [param: In] [DispId(1073938446)] set; }

		[DispId(1073938447)]
		short CodEspecie { [DispId(1073938447)] get; [param: In] [DispId(1073938447)] set; }

		[DispId(1073938448)]
		short CodCarroceria { [DispId(1073938448)] get; [param: In] [DispId(1073938448)] set; }

		[DispId(1073938449)]
		short CodCor { [DispId(1073938449)] get; [param: In] [DispId(1073938449)] set; }

		[DispId(1073938450)]
		short CodCombustivel { [DispId(1073938450)] get; [param: In] [DispId(1073938450)] set; }

		[DispId(1073938451)]
		short CodProcedencia { [DispId(1073938451)] get; [param: In] [DispId(1073938451)] set; }

		[DispId(1073938452)]
		short AnoFabricacao { [DispId(1073938452)] get; [param: In] [DispId(1073938452)] set; }

		[DispId(1073938453)]
		short AnoModelo { [DispId(1073938453)] get; [param: In] [DispId(1073938453)] set; }

		[DispId(1073938454)]
		string Potencia { [return: MarshalAs(UnmanagedType.BStr)] [DispId(1073938454)] get; [param: In] [param: MarshalAs(UnmanagedType.BStr)] [DispId(1073938454)] set; }

		[DispId(1073938455)]
		short Cilindradas { [DispId(1073938455)] get; [param: In] [DispId(1073938455)] set; }

		[DispId(1073938456)]
		string CMT { [return: MarshalAs(UnmanagedType.BStr)] [DispId(1073938456)] get; [param: In] [param: MarshalAs(UnmanagedType.BStr)] [DispId(1073938456)] set; }

		[DispId(1073938457)]
		string PBT { [return: MarshalAs(UnmanagedType.BStr)] [DispId(1073938457)] get; [param: In] [param: MarshalAs(UnmanagedType.BStr)] [DispId(1073938457)] set; }

		[DispId(1073938458)]
		string CapCarga { [return: MarshalAs(UnmanagedType.BStr)] [DispId(1073938458)] get; [param: In] [param: MarshalAs(UnmanagedType.BStr)] [DispId(1073938458)] set; }

		[DispId(1073938459)]
		string Lotacao { [return: MarshalAs(UnmanagedType.BStr)] [DispId(1073938459)] get; [param: In] [param: MarshalAs(UnmanagedType.BStr)] [DispId(1073938459)] set; }

		[DispId(1073938460)]
		string SAMDultAtualizacao { [return: MarshalAs(UnmanagedType.BStr)] [DispId(1073938460)] get; [param: In] [param: MarshalAs(UnmanagedType.BStr)] [DispId(1073938460)] set; }

		[DispId(1073938461)]
		short PropFisJur { [DispId(1073938461)] get; [param: In] [DispId(1073938461)] set; }

		[DispId(1073938462)]
		string PropCPFCNPJ { [return: MarshalAs(UnmanagedType.BStr)] [DispId(1073938462)] get; [param: In] [param: MarshalAs(UnmanagedType.BStr)] [DispId(1073938462)] set; }

		[DispId(1073938463)]
		string PropNome { [return: MarshalAs(UnmanagedType.BStr)] [DispId(1073938463)] get; [param: In] [param: MarshalAs(UnmanagedType.BStr)] [DispId(1073938463)] set; }

		[DispId(1073938464)]
		string PropEndereco { [return: MarshalAs(UnmanagedType.BStr)] [DispId(1073938464)] get; [param: In] [param: MarshalAs(UnmanagedType.BStr)] [DispId(1073938464)] set; }

		[DispId(1073938465)]
		string PropMunicipio { [return: MarshalAs(UnmanagedType.BStr)] [DispId(1073938465)] get; [param: In] [param: MarshalAs(UnmanagedType.BStr)] [DispId(1073938465)] set; }

		[DispId(1073938466)]
		int PropCodMunicipio { [DispId(1073938466)] get; [param: In] [DispId(1073938466)] set; }

		[DispId(1073938467)]
		string PropCEP { [return: MarshalAs(UnmanagedType.BStr)] [DispId(1073938467)] get; [param: In] [param: MarshalAs(UnmanagedType.BStr)] [DispId(1073938467)] set; }

		[DispId(1073938468)]
		string PropUF { [return: MarshalAs(UnmanagedType.BStr)] [DispId(1073938468)] get; [param: In] [param: MarshalAs(UnmanagedType.BStr)] [DispId(1073938468)] set; }

		[DispId(1073938469)]
		string DescrMarca { [return: MarshalAs(UnmanagedType.BStr)] [DispId(1073938469)] get; [param: In] [param: MarshalAs(UnmanagedType.BStr)] [DispId(1073938469)] set; }

		[DispId(1073938470)]
		string DescrProcedencia { [return: MarshalAs(UnmanagedType.BStr)] [DispId(1073938470)] get; [param: In] [param: MarshalAs(UnmanagedType.BStr)] [DispId(1073938470)] set; }

		[DispId(1073938471)]
		string DescrEspecie { [return: MarshalAs(UnmanagedType.BStr)] [DispId(1073938471)] get; [param: In] [param: MarshalAs(UnmanagedType.BStr)] [DispId(1073938471)] set; }

		[DispId(1073938472)]
		string DescrTipo { [return: MarshalAs(UnmanagedType.BStr)] [DispId(1073938472)] get; [param: In] [param: MarshalAs(UnmanagedType.BStr)] [DispId(1073938472)] set; }

		[DispId(1073938473)]
		string DescrCarroceria { [return: MarshalAs(UnmanagedType.BStr)] [DispId(1073938473)] get; [param: In] [param: MarshalAs(UnmanagedType.BStr)] [DispId(1073938473)] set; }

		[DispId(1073938474)]
		string DescrCor { [return: MarshalAs(UnmanagedType.BStr)] [DispId(1073938474)] get; [param: In] [param: MarshalAs(UnmanagedType.BStr)] [DispId(1073938474)] set; }

		[DispId(1073938475)]
		string DescrCombustivel { [return: MarshalAs(UnmanagedType.BStr)] [DispId(1073938475)] get; [param: In] [param: MarshalAs(UnmanagedType.BStr)] [DispId(1073938475)] set; }

		[DispId(1073938476)]
		string DescrSitVeiculo { [return: MarshalAs(UnmanagedType.BStr)] [DispId(1073938476)] get; [param: In] [param: MarshalAs(UnmanagedType.BStr)] [DispId(1073938476)] set; }

		[DispId(1073938477)]
		string DescrMunicEmplac { [return: MarshalAs(UnmanagedType.BStr)] [DispId(1073938477)] get; [param: In] [param: MarshalAs(UnmanagedType.BStr)] [DispId(1073938477)] set; }

		[DispId(1073938478)]
		bool VeiculoCadastrado { [DispId(1073938478)] get; [param: In] [DispId(1073938478)] set; }

		/// <summary>
		/// Read-only here: with no setter, assigning it from .NET fails to compile, and its value
		/// can only be read after the object has set it.
		/// </summary>
		[DispId(1745027074)]
		bool IndUsuarioComPrivilegio { [DispId(1745027074)] get; }

		/// <summary>
		/// The flag is passed by value, so the object cannot hand a changed value back through it,
		/// unlike the by-reference flags of Selecionar2 and Selecionar3. A failing HRESULT from
		/// this or any other member surfaces as an exception instead of a false result.
		/// </summary>
		[DispId(1610809348)]
		bool Selecionar([In] bool bAceitarVeiculoNaoExistente);

		/// <summary>
		/// With no arguments and no return value, the caller learns nothing from the call itself; a
		/// failure can only show up as the exception the runtime raises from the HRESULT.
		/// </summary>
		[DispId(1610809349)]
		void Limpa();

		/// <summary>
		/// A 16-bit count, so a list reported here holds at most 32767 entries.
		/// </summary>
		[DispId(1745027082)]
		short QtdItensLista { [DispId(1745027082)] get; }

		/// <summary>
		/// IndexerName makes the indexer's accessor appear as get_ItemLista in metadata, and its
		/// 16-bit index matches the width of QtdItensLista. Each element comes back as an interface
		/// pointer wrapped as EvraRia.CPVeiculo, a different type from this interface.
		/// </summary>
		[IndexerName("ItemLista")]
		[DispId(1745027081)]
		EvraRia.CPVeiculo this[[In] short iIndice] { [return: MarshalAs(UnmanagedType.Interface)] [DispId(1745027081)] get; }

		/// <summary>
		/// Each criterion is marshaled as a VARIANT, so callers may pass a string, another value or
		/// null, which arrives as an empty VARIANT; the signature itself does not say which of the
		/// three must be filled.
		/// </summary>
		[DispId(1610809357)]
		bool Localizar([In, MarshalAs(UnmanagedType.Struct)] object vPlaca, [In, MarshalAs(UnmanagedType.Struct)] object vChassi, [In, MarshalAs(UnmanagedType.Struct)] object vUFplaca);

		[DispId(1610809358)]
		bool MostraTela();

		/// <summary>
		/// These properties sit after MostraTela, so their vtable slots come after the methods;
		/// moving them up would renumber every slot from that point.
		/// </summary>
		[DispId(1073938483)]
		short CodCategoria { [DispId(1073938483)] get; [param: In] [DispId(1073938483)] set; }

		[DispId(1073938484)]
		string DescrCategoria { [return: MarshalAs(UnmanagedType.BStr)] [DispId(1073938484)] get; [param: In] [param: MarshalAs(UnmanagedType.BStr)] [DispId(1073938484)] set; }

		[DispId(1073938489)]
		string CaptionForm { [return: MarshalAs(UnmanagedType.BStr)] [DispId(1073938489)] get; [param: In] [param: MarshalAs(UnmanagedType.BStr)] [DispId(1073938489)] set; }

		[DispId(1073938490)]
		string CaptionBotao { [return: MarshalAs(UnmanagedType.BStr)] [DispId(1073938490)] get; [param: In] [param: MarshalAs(UnmanagedType.BStr)] [DispId(1073938490)] set; }

		[DispId(1073938491)]
		bool SemUF { [DispId(1073938491)] get; [param: In] [DispId(1073938491)] set; }

		[DispId(1073938496)]
		string JulTransBin { [return: MarshalAs(UnmanagedType.BStr)] [DispId(1073938496)] get; [param: In] [param: MarshalAs(UnmanagedType.BStr)] [DispId(1073938496)] set; }

		[DispId(1073938497)]
		string CodTransBin { [return: MarshalAs(UnmanagedType.BStr)] [DispId(1073938497)] get; [param: In] [param: MarshalAs(UnmanagedType.BStr)] [DispId(1073938497)] set; }

		[DispId(1073938498)]
		string SeqTransBin { [return: MarshalAs(UnmanagedType.BStr)] [DispId(1073938498)] get; [param: In] [param: MarshalAs(UnmanagedType.BStr)] [DispId(1073938498)] set; }

		/// <summary>
		/// A plain 32-bit int like the other numeric fields; nothing in the interface ties it to a
		/// managed reference or to the wrapper's own interface pointer.
		/// </summary>
		[DispId(1073938503)]
		int Pointer { [DispId(1073938503)] get; [param: In] [DispId(1073938503)] set; }

		[DispId(1073938509)]
		bool IndPlacaEspecial { [DispId(1073938509)] get; [param: In] [DispId(1073938509)] set; }

		[DispId(1073938510)]
		string PlacaQuente { [return: MarshalAs(UnmanagedType.BStr)] [DispId(1073938510)] get; [param: In] [param: MarshalAs(UnmanagedType.BStr)] [DispId(1073938510)] set; }

		/// <summary>
		/// Takes the same VARIANT criteria as Localizar plus one by-value flag; as a separate
		/// member with its own slot and DispId, it leaves Localizar's signature and slot as they
		/// were.
		/// </summary>
		[DispId(1610809365)]
		bool Localizar2([In, MarshalAs(UnmanagedType.Struct)] object vPlaca, [In, MarshalAs(UnmanagedType.Struct)] object vChassi, [In, MarshalAs(UnmanagedType.Struct)] object vUFplaca, [In] bool bLocalizarPlacasEspeciais);

		/// <summary>
		/// The second flag is passed by reference in both directions, so the object can overwrite
		/// it and the caller's variable holds the returned value after the call; the caller has to
		/// pass a variable, not a constant.
		/// </summary>
		[DispId(1610809366)]
		bool Selecionar2([In] bool bAceitarVeiculoNaoExistente, [In, Out] ref bool bLocalizarPlacasEspeciais);

		/// <summary>
		/// Declared after Selecionar2, so these slots follow the second set of search methods; keep
		/// them there for existing objects.
		/// </summary>
		[DispId(1073938516)]
		bool IndRestricaoAdministrativa { [DispId(1073938516)] get; [param: In] [DispId(1073938516)] set; }

		[DispId(1073938517)]
		bool IndRestricaoJudicial { [DispId(1073938517)] get; [param: In] [DispId(1073938517)] set; }

		/// <summary>
		/// Extends Localizar2 with one more by-value flag, again leaving the earlier signatures
		/// untouched.
		/// </summary>
		[DispId(1610809374)]
		bool Localizar3([In, MarshalAs(UnmanagedType.Struct)] object vPlaca, [In, MarshalAs(UnmanagedType.Struct)] object vChassi, [In, MarshalAs(UnmanagedType.Struct)] object vUFplaca, [In] bool bLocalizarPlacasEspeciais, [In] bool bLocalizarSomenteEmCirculacao);

		/// <summary>
		/// The third argument is a VARIANT passed by reference, so after the call the caller's
		/// object variable may hold whatever the object wrote back, possibly of another type than
		/// was passed in, and its type should be checked before casting.
		/// </summary>
		[DispId(1610809375)]
		bool Selecionar3([In] bool bAceitarVeiculoNaoExistente, [In, Out] ref bool bLocalizarPlacasEspeciais, [In, Out, MarshalAs(UnmanagedType.Struct)] ref object bLocalizarSomenteEmCirculacao);

		/// <summary>
		/// byte is unsigned 8-bit, so only 0 to 255 can be stored, unlike the signed short codes
		/// elsewhere.
		/// </summary>
		[DispId(1073938524)]
		byte PropTipoIdent { [DispId(1073938524)] get; [param: In] [DispId(1073938524)] set; }

		[DispId(1073938525)]
		string PropNroIdent { [return: MarshalAs(UnmanagedType.BStr)] [DispId(1073938525)] get; [param: In] [param: MarshalAs(UnmanagedType.BStr)] [DispId(1073938525)] set; }

		[DispId(1073938526)]
		string PropOrgaoIdent { [return: MarshalAs(UnmanagedType.BStr)] [DispId(1073938526)] get; [param: In] [param: MarshalAs(UnmanagedType.BStr)] [DispId(1073938526)] set; }

		[DispId(1073938527)]
		string PropUfIdent { [return: MarshalAs(UnmanagedType.BStr)] [DispId(1073938527)] get; [param: In] [param: MarshalAs(UnmanagedType.BStr)] [DispId(1073938527)] set; }
	}

}
