using System;
using System.Runtime.InteropServices;
using System.Collections;


namespace ZenreNix
{
internal sealed partial class _IGCIDIVEvents_EventProvider : _IGCIDIVEvents_Event, IDisposable
{
    // Connection-point container for connection-point interface.
    private System.Runtime.InteropServices.ComTypes.IConnectionPointContainer m_ConnectionPointContainer;

    // Connection-point object for connection-point interface.
    private System.Runtime.InteropServices.ComTypes.IConnectionPoint m_ConnectionPoint;

    // List of event sink helpers.
    private ArrayList m_aEventSinkHelpers;

    // Initializes the event provider.
    private void Init()
    {
        System.Runtime.InteropServices.ComTypes.IConnectionPoint pCP = null;

        // Query for the connection point.
        Guid eventsGuid = new Guid(new byte[] { 0x2d, 0xac, 0x45, 0x0d, 0x23, 0x72, 0xd6, 0x11, 0xa4, 0xd3, 0x00, 0x40, 0xa7, 0x04, 0x08, 0xdb });
        // A container that does not expose the event interface fails here with a COMException,
        // before the sink list is created.
        m_ConnectionPointContainer.FindConnectionPoint(ref eventsGuid, out pCP);
        m_ConnectionPoint = (System.Runtime.InteropServices.ComTypes.IConnectionPoint)pCP;

        // Initialize the array list of event sink helpers.
        m_aEventSinkHelpers = new ArrayList();
    }

    // Constructor.
    public _IGCIDIVEvents_EventProvider(object container)
    {
        // Throws InvalidCastException unless the object implements IConnectionPointContainer.
        m_ConnectionPointContainer = (System.Runtime.InteropServices.ComTypes.IConnectionPointContainer)container;
    }

    // Implementation of IDisposable::Dispose.
    public void Dispose()
    {
        // Runs the same cleanup as the finalizer; suppressing finalization afterwards keeps that
        // cleanup from running a second time.
        this.Finalize();
        System.GC.SuppressFinalize(this);
    }
} // class _IGCIDIVEvents_EventProvider
} // namespace ZenreNix
