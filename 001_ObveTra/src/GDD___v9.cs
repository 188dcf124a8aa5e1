/*
 * Declares a second dual COM interface. Its members, signatures and DispIds match GDD___v8 one for
 * one, and only the GUID differs. A COM object may therefore answer a cast to one of the two
 * interfaces and not the other, and code holding either reference calls the same server methods.
 * Members are forwarded by the runtime, strings marshal as BSTRs, and arrays pass as SAFEARRAYs by
 * reference.
 */
using System;
using System.Diagnostics.CodeAnalysis;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
using Microsoft.CSharp;
using Microsoft.VisualBasic.CompilerServices;

namespace ObveTra
{
	/// <summary>
	/// This interface ID must match the server's. Because the interface is dual, member order here
	/// fixes the vtable slots, so any reordering breaks calls made through this type.
	/// </summary>
	[ComImport]
	[Guid("88A3B365-4DFF-459C-ADD4-A37D3F158DBD")]
	[TypeLibType(TypeLibTypeFlags.FHidden)]
	public interface GDD___v9
	{
		[DispId(1745027223)]
		bool pGDDemTransacao
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027223)]
			get;
		}

		/// <summary>
		/// The string result is returned as a BSTR, and the runtime converts it to a managed
		/// string.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809525)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string GetAbrevDominio([In] [MarshalAs(UnmanagedType.BStr)] string sModuloID, [In] short iVersaoModulo, [In] [MarshalAs(UnmanagedType.BStr)] string sCodTab, [In] short iCodDominio, [In] [MarshalAs(UnmanagedType.BStr)] string sCaminhoDefaultMDBs);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809527)]
		void RetornaArrayDominio([In] [Out] ref System.Array vArray, [In] [MarshalAs(UnmanagedType.BStr)] string sModuloID, [In] short iVersaoModulo, [In] [MarshalAs(UnmanagedType.BStr)] string sCodTab, [In] [MarshalAs(UnmanagedType.BStr)] string sCaminhoDefaultMDBs);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809538)]
		[return: MarshalAs(UnmanagedType.IDispatch)]
		object RetornaFormAlteracoesSistema([In] [MarshalAs(UnmanagedType.BStr)] string sNomeSistema, [In] [MarshalAs(UnmanagedType.BStr)] string sVersaoAPP, [In] bool bForcaAbertura);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809547)]
		[return: MarshalAs(UnmanagedType.Interface)]
		GDDtrataBD CreateTrataBD();

		/// <summary>
		/// The getter returns a COM interface pointer, which the runtime wraps as a CSysCom
		/// reference.
		/// </summary>
		[DispId(1745027222)]
		CSysCom pSysCom
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027222)]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
		}

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809557)]
		void ConsultaTabelasPorSistema([In] [MarshalAs(UnmanagedType.BStr)] string sModuloID, [In] [Out] ref System.Array sItensLista);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809571)]
		void ConsultaTabelasPorSistemaVersao([In] [MarshalAs(UnmanagedType.BStr)] string sModuloID, [In] short iVersaoModulo, [In] [Out] ref System.Array sItensLista);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809614)]
		[return: MarshalAs(UnmanagedType.IDispatch)]
		object CreateTransacaoGDD([In] prTipoTransGDD iTrans);

		/// <summary>
		/// This method has the same signature as CreateTrataBD but its own DispId and vtable slot,
		/// so the two are distinct server calls.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809659)]
		[return: MarshalAs(UnmanagedType.Interface)]
		GDDtrataBD CreateNewTrataBD();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809707)]
		void CancelaTransacao();

		/// <summary>
		/// ConsultaTabelasPorSistemaVersao has the same parameters, but this method has its own
		/// DispId. Callers choose between them by name, and for both the result arrives through the
		/// ref array.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809721)]
		void ConsultaTabelasPorSistemaVersao2([In] [MarshalAs(UnmanagedType.BStr)] string sModuloID, [In] short iVersaoModulo, [In] [Out] ref System.Array sItensLista);

		/// <summary>
		/// In COM interop, bool parameters and results marshal by default as VARIANT_BOOL, which
		/// the runtime converts to a managed bool.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809760)]
		bool CarregaDetalhesTabela([In] [MarshalAs(UnmanagedType.BStr)] string sCodTab, [In] short iVerTab);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809796)]
		void ForcaCargaModuloUsaTabela();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809798)]
		void ForcaCargaTabelasHost();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809844)]
		void MontaCboBancos([In] [Out] [MarshalAs(UnmanagedType.IDispatch)] ref object oCombo, [In] [Out] [Optional] [DefaultParameterValue(true)] ref bool bCodigoComDescricao, [In] [Out] [Optional] [DefaultParameterValue(true)] ref bool bLinhaEmBranco);

		/// <summary>
		/// iVersaoTabela is a short, so a version outside -32768 to 32767 cannot be passed.
		/// iSeqAtuDados is a 32-bit int.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809904)]
		void AtualizaSeqAtuDadosLocal([In] [MarshalAs(UnmanagedType.BStr)] string sCodTabela, [In] short iVersaoTabela, [In] int iSeqAtuDados);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809905)]
		int GetSeqAtuDadosLocal([In] [MarshalAs(UnmanagedType.BStr)] string sCodTabela, [In] short iVersaoTabela);
	}
}
