/*
 * Declares a COM interface with no InterfaceType attribute, so the runtime treats it as dual and
 * binds calls through the vtable; the declaration order must therefore match the COM interface.
 * Because PreserveSig is absent, a failing HRESULT is thrown as an exception rather than returned.
 */
namespace EvraRia
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    [ComImport(), TypeLibType((short) 0x10d0), Guid("E73C48E3-D120-4815-8E2E-01DA995C272A")]
    public interface _prBarraStatus
    {
        /// <summary>
        /// Both objects are marshaled as IDispatch and passed by reference, so the COM side may
        /// replace either one.
        /// </summary>
        [DispId(0x60030004), MethodImpl(MethodImplOptions.InternalCall)]
        void InicializaBarrasStatus([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oInterface, [In, Out, Optional, MarshalAs(UnmanagedType.IDispatch)] ref object oStatusAuxiliar);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030005)]
        void SetaMensagem([In] bool sMensagem);
        /// <summary>
        /// Callers may omit both arguments; C# then passes the declared defaults, an empty string
        /// and 1.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030006)]
        void AtivaProgressaoAutomatica([In, MarshalAs(UnmanagedType.BStr)] string sMensagem = "", [In] short iNivel = 1);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030007)]
        void DesativaProgressaoAutomatica();
        [DispId(0x6003000a), MethodImpl(MethodImplOptions.InternalCall)]
        bool OperacaoCancelada();
        [DispId(0x6003000e), MethodImpl(MethodImplOptions.InternalCall)]
        void Finaliza();
    }
}
