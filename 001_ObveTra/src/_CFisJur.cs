/*
 * Declares a COM-imported interface whose calls the runtime forwards to an external COM object. No
 * member has a managed body, so all behaviour lives in that component. Each object parameter is
 * marshalled as a VARIANT, and strings cross as BSTRs.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace ObveTra
{
	/// <summary>
	/// The GUID must match the COM interface's IID, or casting the COM object to this interface
	/// fails.
	/// </summary>
	[TypeLibType(4304)]
	[ComImport]
	[Guid("2C2EEE03-8634-4A80-9CA1-4FFAB5A7906E")]
	public interface _CFisJur
	{
		/// <summary>
		/// bOficio is passed by reference in both directions, so the component may write a value
		/// back into the caller's variable.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809346)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string DescrFisJur([In][MarshalAs(UnmanagedType.Struct)] object iCodigo, [Optional][In][Out][DefaultParameterValue(false)] ref bool bOficio);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809347)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string DescrOrgaoProfissional([In][MarshalAs(UnmanagedType.Struct)] object iCodigo);

		/// <summary>
		/// If bTitulo is omitted, C# passes Missing, which interop sends as an absent VARIANT
		/// argument.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809348)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string FormataCPFCGC([In] short nTpPess, [In][MarshalAs(UnmanagedType.BStr)] string sCpfCgc, [Optional][In][MarshalAs(UnmanagedType.Struct)] object bTitulo, [In] bool bTituloComp = false);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809349)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string TipoIdentidade([In][MarshalAs(UnmanagedType.Struct)] object Codigo);

		/// <summary>
		/// When Uf is omitted, "RS" is sent.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809350)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string FormataIdentidade([In][MarshalAs(UnmanagedType.Struct)] object Tipo, [In][MarshalAs(UnmanagedType.Struct)] object Nro, [In][MarshalAs(UnmanagedType.Struct)] object Orgao, [Optional][In][DefaultParameterValue("RS")][MarshalAs(UnmanagedType.Struct)] object Uf);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809351)]
		bool ValidaCNPJ([In][MarshalAs(UnmanagedType.Struct)] object CNPJ);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809352)]
		bool ValidaCPF([In][MarshalAs(UnmanagedType.Struct)] object CPF);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809353)]
		bool ValidaCiRS([In][MarshalAs(UnmanagedType.Struct)] object NroIdentidade);

		/// <summary>
		/// bModNovo defaults to true when omitted.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809355)]
		bool ValidaCNH([In][MarshalAs(UnmanagedType.BStr)] string sNro, [In] bool bModNovo = true);
	}
}
