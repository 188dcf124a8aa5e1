/*
 * Imports a COM coclass that implements _CSoapWS and CSoapWS with no class interface of its own,
 * so members are reached only through those interfaces. Both methods are extern and run inside the
 * component.
 */
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
using VBA;
using VBRUN;

namespace ObveTra
{
    [ClassInterface(ClassInterfaceType.None)]
    [Guid("ECB272FC-7A04-445E-BE26-53FB6C4CC3DF")]
    [ComImport]
    public class CSoapWSClass : _CSoapWS, CSoapWS
    {
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809350)]
        public virtual extern void TrataErro();

        /// <summary>
        /// tela and parametros are by-ref, so the component may replace the caller's object or
        /// array.
        /// </summary>
        [DispId(1610809351)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool Metodo([In] [Out] [MarshalAs(UnmanagedType.IDispatch)] ref object tela, [In] [MarshalAs(UnmanagedType.BStr)] string sMetodo, [In] [Out] ref object[] parametros);
    }
}
