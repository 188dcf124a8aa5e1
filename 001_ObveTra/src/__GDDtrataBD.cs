/*
 * Declares the dispatch interface through which the GDDtrataBD server raises four events, one
 * delegate type per event, and the __GDDtrataBD_Event interface that clients subscribe to. Through
 * ComEventInterface, the runtime routes those subscriptions to __GDDtrataBD_EventProvider.
 */
namespace ObveTra
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// Source interface of GDDtrataBD's events; the GUID is the one the event provider looks up, the
    /// members are those the sink helper implements, numbered in its order.
    /// </summary>
    [ComImport, Guid("5A9F5647-1F7C-4462-AA87-A7E7AFDEA310"), InterfaceType(ComInterfaceType.InterfaceIsIDispatch), TypeLibType(TypeLibTypeFlags.FHidden)]
    public interface __GDDtrataBD
    {
        /// <summary>
        /// Each argument arrives as a VARIANT, so handlers receive boxed values of whatever type
        /// the server sends.
        /// </summary>
        [DispId(1), MethodImpl(MethodImplOptions.InternalCall)]
        void BarraProgresso([In, MarshalAs(UnmanagedType.Struct)] object progresso, [In, MarshalAs(UnmanagedType.Struct)] object total, [In, MarshalAs(UnmanagedType.Struct)] object texto, [In, MarshalAs(UnmanagedType.Struct)] object extra);

        /// <summary>
        /// The flag is passed In, Out by reference, so the value a handler leaves in cancelado goes
        /// back to the server after the call.
        /// </summary>
        [DispId(2), MethodImpl(MethodImplOptions.InternalCall)]
        void VerificaProgressoCancelado([In, Out] ref bool cancelado);

        [DispId(3), MethodImpl(MethodImplOptions.InternalCall)]
        void Logon();

        [DispId(4), MethodImpl(MethodImplOptions.InternalCall)]
        void DestruirClassesFilhas();
    }

    public delegate void __GDDtrataBD_BarraProgressoEventHandler(object progresso, object total, object texto, object extra);
    public delegate void __GDDtrataBD_VerificaProgressoCanceladoEventHandler(ref bool cancelado);
    public delegate void __GDDtrataBD_LogonEventHandler();
    public delegate void __GDDtrataBD_DestruirClassesFilhasEventHandler();

    /// <summary>
    /// ComVisible false keeps this .NET-only interface out of what is exported to COM.
    /// </summary>
    [ComEventInterface(typeof(__GDDtrataBD), typeof(__GDDtrataBD_EventProvider)), ComVisible(false)]
    public interface __GDDtrataBD_Event
    {
        event __GDDtrataBD_BarraProgressoEventHandler BarraProgresso;
        event __GDDtrataBD_VerificaProgressoCanceladoEventHandler VerificaProgressoCancelado;
        event __GDDtrataBD_LogonEventHandler Logon;
        event __GDDtrataBD_DestruirClassesFilhasEventHandler DestruirClassesFilhas;
    }
}
