/*
 * Holds the COM connection-point state for __prImagem_Event subscribers. The constructor stores
 * the container, and Init finds the connection point by interface id and starts an empty sink
 * list. Dispose runs Finalize once, then suppresses finalization.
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

    internal sealed partial class __prImagem_EventProvider : __prImagem_Event, IDisposable
    {
        private ArrayList m_aEventSinkHelpers;
        private IConnectionPoint m_ConnectionPoint;
        private IConnectionPointContainer m_ConnectionPointContainer;

        public __prImagem_EventProvider(object pContainer)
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
            Guid riid = new Guid(new byte[] { 0xaf, 0xb9, 0x24, 40, 0x7d, 0x2b, 0xb0, 0x41, 0xb2, 0x47, 0x7b, 0xa3, 0x30, 0xe9, 0xb1, 0xff });
            this.m_ConnectionPointContainer.FindConnectionPoint(ref riid, out ppCP);
            this.m_ConnectionPoint = (IConnectionPoint) ppCP;
            this.m_aEventSinkHelpers = new ArrayList();
        }
    }
}
