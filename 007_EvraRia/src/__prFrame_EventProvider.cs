/*
 * Holds the COM connection-point state for __prFrame_Event subscribers. The constructor stores the
 * container, and Init finds the connection point by interface id and starts an empty sink list.
 * Dispose runs Finalize once, then suppresses finalization.
 */
namespace EvraRia
{
    using Microsoft.VisualBasic;
    using Microsoft.VisualBasic.CompilerServices;
    using System;
    using System.Collections;
    using System.Reflection;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    using System.Runtime.InteropServices.ComTypes;

    internal sealed partial class __prFrame_EventProvider : __prFrame_Event, IDisposable
    {
        private ArrayList m_aEventSinkHelpers;
        private IConnectionPoint m_ConnectionPoint;
        private IConnectionPointContainer m_ConnectionPointContainer;

        public __prFrame_EventProvider(object pContainer)
        {
            // The cast throws InvalidCastException if pContainer is not an
            // IConnectionPointContainer.
            this.m_ConnectionPointContainer = (IConnectionPointContainer) pContainer;
        }

        public void Dispose()
        {
            typeof(object).GetMethod("Finalize", BindingFlags.Instance | BindingFlags.NonPublic).Invoke(this, null);
            GC.SuppressFinalize(this);
        }

        private void Init()
        {
            IConnectionPoint ppCP = null;
            // Interface id that selects the connection point; Init also replaces any sink list
            // with a new empty one.
            Guid riid = new Guid(new byte[] { 0xc9, 0x1a, 0x57, 0xc4, 0xd4, 0xb3, 0xd7, 0x11, 0xae, 0x48, 0, 0x40, 0xa7, 4, 130, 0xac });
            this.m_ConnectionPointContainer.FindConnectionPoint(ref riid, out ppCP);
            this.m_ConnectionPoint = (IConnectionPoint) ppCP;
            this.m_aEventSinkHelpers = new ArrayList();
        }
    }
}
