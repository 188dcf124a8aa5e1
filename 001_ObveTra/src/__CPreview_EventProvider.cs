/*
 * Routes subscriptions to the four __CPreview_Event events into the add_ and remove_ methods of
 * this partial class, and Finalize disconnects the sinks those methods left registered. Finalize
 * takes the same lock on this and works on the same m_ConnectionPoint and m_aEventSinkHelpers
 * fields that the add and remove methods use.
 */
namespace ObveTra
{
    using System;
    using System.Runtime.InteropServices;
    using System.Threading;

    internal sealed partial class __CPreview_EventProvider
    {
        /// <summary>
        /// An explicit implementation, so this event is reachable only through a __CPreview_Event
        /// reference; the other three events follow the same pattern.
        /// </summary>
        event __CPreview_NovaPaginaEventHandler __CPreview_Event.NovaPagina
        {
            add { add_NovaPagina(value); }
            remove { remove_NovaPagina(value); }
        }

        event __CPreview_MontaCabecalhoManualEventHandler __CPreview_Event.MontaCabecalhoManual
        {
            add { add_MontaCabecalhoManual(value); }
            remove { remove_MontaCabecalhoManual(value); }
        }

        event __CPreview_MontaRodapeManualEventHandler __CPreview_Event.MontaRodapeManual
        {
            add { add_MontaRodapeManual(value); }
            remove { remove_MontaRodapeManual(value); }
        }

        event __CPreview_MostraPaginaEventHandler __CPreview_Event.MostraPagina
        {
            add { add_MostraPagina(value); }
            remove { remove_MostraPagina(value); }
        }

        /// <summary>
        /// Unadvises every sink still connected and releases the connection point; Dispose calls
        /// it.
        /// </summary>
        public void Finalize()
        {
            // Entered before the try, so the Exit in finally runs only once the lock is actually
            // held.
            Monitor.Enter(this);
            try
            {
                // Null after an earlier Finalize, so a second call skips the whole block.
                if (m_ConnectionPoint != null)
                {
                    int count = m_aEventSinkHelpers.Count;
                    for (int index = 0; index < count; index++)
                    {
                        __CPreview_SinkHelper eventSinkHelper = (__CPreview_SinkHelper)m_aEventSinkHelpers[index];
                        m_ConnectionPoint.Unadvise(eventSinkHelper.m_dwCookie);
                    }
                    Marshal.ReleaseComObject(m_ConnectionPoint);
                    m_ConnectionPoint = null;
                    m_aEventSinkHelpers = null;
                }
            }
            catch (Exception)
            {
            }
            finally
            {
                Monitor.Exit(this);
            }
        }
    }
}
