/*
 * Declares a COM interface through which managed code calls an external COM object. The runtime
 * forwards every call to the native object because of the ComImport and InternalCall markings, so
 * no member has a managed body. MarshalAs attributes fix the native type of each value: BStr for
 * strings, Struct for VARIANT and IDispatch for automation objects.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace ObveTra
{
	/// <summary>
	/// With no InterfaceType attribute the interface is treated as dual, so early-bound calls use
	/// vtable slots in declaration order; reordering, inserting or removing members would send
	/// calls to the wrong native method.
	/// </summary>
	[TypeLibType((short)16)]
	[Guid("991DC70B-7479-44AA-B990-D1A14D31D76C")]
	[ComImport]
	public interface CPaths___v2
	{
		/// <summary>
		/// The return is marshaled as a VARIANT, so the object may hold any type the native code
		/// puts in it, and callers must check it before casting.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809345)]
		[return: MarshalAs(UnmanagedType.Struct)]
		object TipoArquivo([In] PRtiposArquivos iTipoArq);

		[DispId(1610809346)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		bool ModuloEhPathComum([MarshalAs(UnmanagedType.BStr), In] string sNome);

		/// <summary>
		/// This property has only a getter. The value comes back as an IDispatch pointer wrapped in
		/// a runtime callable wrapper, and can be used only through late binding or a cast to a
		/// known interface.
		/// </summary>
		[DispId(1745027072)]
		object Modulos
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027072)]
			[return: MarshalAs(UnmanagedType.IDispatch)]
			get;
		}

		[DispId(1610809347)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string RetornaPai([MarshalAs(UnmanagedType.BStr), In] string sModulo);

		[DispId(1610809348)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Struct)]
		object RetornaCaminhoPadrao([MarshalAs(UnmanagedType.BStr), In] string sModulo);

		[DispId(1610809349)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.IDispatch)]
		object MeuObjetoAPP();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		[DispId(1610809350)]
		string RetornaCliente();

		/// <summary>
		/// The parameter is a VARIANT, so a string, number or null passed here is converted to the
		/// matching VARIANT type; the native side decides which types it accepts.
		/// </summary>
		[DispId(1610809351)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void GravaCliente([MarshalAs(UnmanagedType.Struct), In] object sCliente);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809352)]
		int RetornaNroMicro();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809353)]
		void GravaNroMicro([MarshalAs(UnmanagedType.Struct), In] object iNroMicro);

		/// <summary>
		/// The enum crosses the boundary as its underlying integer value; a value with no named
		/// member is still passed through unchanged.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809354)]
		GIDtiposConexaoRecComp RetornaTipoConexao();

		[DispId(1610809355)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void GravaTipoConexao([In] GIDtiposConexaoRecComp iTipoConexao);

		[return: MarshalAs(UnmanagedType.BStr)]
		[DispId(1610809356)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		string RetornaPathCentral();

		[DispId(1610809357)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void GravaPathCentral([MarshalAs(UnmanagedType.Struct), In] object sPath);

		[return: MarshalAs(UnmanagedType.BStr)]
		[DispId(1610809358)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		string RetornaCaminhoServidor();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809359)]
		void GravaCaminhoServidor([MarshalAs(UnmanagedType.Struct), In] object sPath);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809360)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string RetornaCaminhoServicoServidor();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809361)]
		void GravaCaminhoServicoServidor([MarshalAs(UnmanagedType.Struct), In] object sPath);

		/// <summary>
		/// The array is marshaled as a SAFEARRAY in both directions. The native code may resize or
		/// replace it, so the caller must read the array from the ref variable after the call.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Struct)]
		[DispId(1610809362)]
		object ListaCaminhosVersaoAntiga([In, Out] ref Array sLista);

		[return: MarshalAs(UnmanagedType.Struct)]
		[DispId(1610809363)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		object ListaCaminhos([In, Out] ref Array sLista);

		/// <summary>
		/// When sModulo is omitted, the compiler inserts the empty string at the call site; the
		/// native method always receives a BSTR.
		/// </summary>
		[return: MarshalAs(UnmanagedType.BStr)]
		[DispId(1610809365)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		string RetornaCaminho([In] GIDpaths iPath, [MarshalAs(UnmanagedType.BStr), In] string sModulo = "");

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809366)]
		void GravaCaminho([In] GIDpaths iPath, [MarshalAs(UnmanagedType.BStr), In] string sPathApp, [MarshalAs(UnmanagedType.BStr), In] string sModulo = "");

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809367)]
		void RetornaTiposArquivos([In, Out] ref Array sTipos ) ;

		[DispId(1610809368)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void GravaCaminhoModulo([MarshalAs(UnmanagedType.BStr), In] string sModulo, [MarshalAs(UnmanagedType.BStr), In] string sPath);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809369)]
		bool MontaArvoreDiretorios([MarshalAs(UnmanagedType.BStr), In] string sPath);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809370)]
		bool ModuloInstalado([MarshalAs(UnmanagedType.Struct), In] object sModulo);

		[DispId(1610809382)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string PegaDiretorioComum([MarshalAs(UnmanagedType.BStr), In] string sNomeArquivo);

		[DispId(1610809386)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		GIDtiposConexaoRecComp RetornaTipoRecComp();

		/// <summary>
		/// sPath is passed by reference as a BSTR, so the native code may replace the caller's
		/// string.
		/// </summary>
		[DispId(1610809411)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Struct)]
		object CriaCaminho([MarshalAs(UnmanagedType.BStr), In, Out] ref string sPath);
	}
}
