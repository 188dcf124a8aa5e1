/*
 * Wraps a COM class. Constructing it with new creates the native object by its GUID, and it
 * exposes the members of both interfaces it implements.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace ObveTra
{
	[Guid("FB35EBDC-4044-448D-9BF6-E962CEE7BB65")]
	[ComImport]
	[ClassInterface(ClassInterfaceType.None)]
	public class CPesoWSClass : _CPesoWS, CPesoWS
	{
		[DispId(1745027074)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		public virtual extern bool get_EJB();

		[SpecialName]
		[DispId(1745027074)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void set_EJB([In, Out] ref bool p0);

		[DispId(1610809351)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void TrataErro();

		/// <summary>
		/// tela and parametros are passed by reference, so the native code may replace the caller's
		/// object or array.
		/// </summary>
		[DispId(1610809352)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern bool Metodo([MarshalAs(UnmanagedType.IDispatch), In, Out] ref object tela, [MarshalAs(UnmanagedType.BStr), In] string sMetodo, [In, Out] ref object[] parametros);
	}
}
