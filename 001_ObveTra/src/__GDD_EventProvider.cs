/*
 * Exposes the two __GDD_Event events by forwarding their accessors to the add_ and remove_ methods
 * of this partial class. Finalize later uses the shared connection point, sink list and lock on
 * this to disconnect whatever is still registered.
 */
namespace ObveTra
{
    using System;
    using System.Runtime.InteropServices;
    using System.Threading;

    internal sealed partial class __GDD_EventProvider
    {
        /// <summary>
        /// An explicit implementation, so subscribers reach it only through a __GDD_Event
        /// reference.
        /// </summary>
        event __GDD_BarraProgressoEventHandler __GDD_Event.BarraProgresso
        {
            add { add_BarraProgresso(value); }
            remove { remove_BarraProgresso(value); }
        }

        event __GDD_VerificaProgressoCanceladoEventHandler __GDD_Event.VerificaProgressoCancelado
        {
            add { add_VerificaProgressoCancelado(value); }
            remove { remove_VerificaProgressoCancelado(value); }
        }

        /// <summary>
        /// Unadvises every sink still connected and releases the connection point; Dispose calls
        /// it.
        /// </summary>
        public void Finalize()
        {
            Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint != null)
                {
                    // The count is read once; the loop does not modify the list, so every index
                    // stays valid.
                    int count = m_aEventSinkHelpers.Count;
                    for (int index = 0; index < count; index++)
                    {
                        __GDD_SinkHelper eventSinkHelper = (__GDD_SinkHelper)m_aEventSinkHelpers[index];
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
