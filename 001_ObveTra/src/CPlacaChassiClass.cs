/*
 * Wraps a COM class that handles plate and chassis data. Constructing it with new creates the
 * native object by its GUID. Carrega methods fill arrays passed by reference, and Grava methods
 * take VARIANTs by reference.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace ObveTra
{
	[Guid("997214F2-23BD-11D7-ADEA-0040A70482AC")]
	[ComImport]
	[ClassInterface(ClassInterfaceType.None)]
	[TypeLibType((short)2)]
	public class CPlacaChassiClass : _CPlacaChassi, CPlacaChassi
	{
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809344)]
		[return: MarshalAs(UnmanagedType.BStr)]
		public virtual extern string NomeArquivoHistoricos();

		/// <summary>
		/// The SAFEARRAY is in/out, so the caller must read the result from vPlacas after the call;
		/// the array passed in may be replaced.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809345)]
		public virtual extern void CarregaPlaca([In, Out] ref Array vPlacas);

		/// <summary>
		/// vPlaca is a VARIANT passed by reference, so the native code may change what the caller's
		/// variable holds.
		/// </summary>
		[DispId(1610809346)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void GravaPlaca([MarshalAs(UnmanagedType.Struct), In, Out] ref object vPlaca);

		[DispId(1610809347)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void CarregaChassi([In, Out] ref Array vChassi);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809348)]
		public virtual extern void GravaChassi([MarshalAs(UnmanagedType.Struct), In, Out] ref object vChassi);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809351)]
		public virtual extern bool ValidaPlacaBR([MarshalAs(UnmanagedType.BStr), In] string sPlaca);

		/// <summary>
		/// The input is a VARIANT, so any value type is accepted at compile time; the native code
		/// decides which inputs are valid.
		/// </summary>
		[DispId(1610809352)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		public virtual extern string CalculaPlacaEmNumeros([MarshalAs(UnmanagedType.Struct), In] object placa);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		[DispId(1610809353)]
		public virtual extern string CalculaPlacaNormal([MarshalAs(UnmanagedType.Struct), In] object PlacaEmNumeros);
	}
}
