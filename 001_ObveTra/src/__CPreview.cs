/*
 * Lets .NET handlers receive CPreview's four events. The component calls this dispatch source
 * interface by DispId, and __CPreview_Event exposes the same calls as .NET events, wired through
 * __CPreview_EventProvider. Each delegate mirrors its source method's signature.
 */
namespace ObveTra
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// Source interface of CPreview's events; the GUID is the one the event provider looks up, the
    /// members are those the sink helper implements, numbered in its order.
    /// </summary>
    [ComImport, Guid("16A947EE-15B0-4369-962B-C4830269F8A6"), InterfaceType(ComInterfaceType.InterfaceIsIDispatch), TypeLibType(TypeLibTypeFlags.FHidden)]
    public interface __CPreview
    {
        [DispId(1), MethodImpl(MethodImplOptions.InternalCall)]
        void NovaPagina();

        /// <summary>
        /// cabecalho is by reference, so a handler can hand a header back to the component.
        /// MontaRodapeManual's rodape is passed by value, so changes to it stay inside the handler.
        /// </summary>
        [DispId(2), MethodImpl(MethodImplOptions.InternalCall)]
        void MontaCabecalhoManual([In, Out, MarshalAs(UnmanagedType.Struct)] ref object cabecalho);

        [DispId(3), MethodImpl(MethodImplOptions.InternalCall)]
        void MontaRodapeManual([In, MarshalAs(UnmanagedType.Struct)] object rodape);

        [DispId(4), MethodImpl(MethodImplOptions.InternalCall)]
        void MostraPagina([In, Out, MarshalAs(UnmanagedType.Struct)] ref object pagina);
    }

    public delegate void __CPreview_NovaPaginaEventHandler();
    /// <summary>
    /// The ref in the delegate carries the by-ref VARIANT of the source method, so a value the
    /// handler assigns reaches the component.
    /// </summary>
    public delegate void __CPreview_MontaCabecalhoManualEventHandler(ref object cabecalho);
    public delegate void __CPreview_MontaRodapeManualEventHandler(object rodape);
    public delegate void __CPreview_MostraPaginaEventHandler(ref object pagina);

    /// <summary>
    /// ComVisible(false) keeps this .NET-side event interface from being exported to COM; the
    /// component sees only __CPreview.
    /// </summary>
    [ComEventInterface(typeof(__CPreview), typeof(__CPreview_EventProvider)), ComVisible(false)]
    public interface __CPreview_Event
    {
        event __CPreview_NovaPaginaEventHandler NovaPagina;
        event __CPreview_MontaCabecalhoManualEventHandler MontaCabecalhoManual;
        event __CPreview_MontaRodapeManualEventHandler MontaRodapeManual;
        event __CPreview_MostraPaginaEventHandler MostraPagina;
    }
}
