/*
 * Forwards subscriptions to the four __GDDtrataBD_Event events into the add_ and remove_ methods
 * of this partial class. Finalize then walks the shared sink list under the lock on this,
 * unadvises each cookie, and releases the connection point.
 */
namespace ObveTra
{
    using System;
    using System.Runtime.InteropServices;
    using System.Threading;

    internal sealed partial class __GDDtrataBD_EventProvider
    {
        /// <summary>
        /// An explicit implementation, so the event is reachable only through a __GDDtrataBD_Event
        /// reference; the three events below are wired the same way.
        /// </summary>
        event __GDDtrataBD_BarraProgressoEventHandler __GDDtrataBD_Event.BarraProgresso
        {
            add { add_BarraProgresso(value); }
            remove { remove_BarraProgresso(value); }
        }

        event __GDDtrataBD_VerificaProgressoCanceladoEventHandler __GDDtrataBD_Event.VerificaProgressoCancelado
        {
            add { add_VerificaProgressoCancelado(value); }
            remove { remove_VerificaProgressoCancelado(value); }
        }

        event __GDDtrataBD_LogonEventHandler __GDDtrataBD_Event.Logon
        {
            add { add_Logon(value); }
            remove { remove_Logon(value); }
        }

        event __GDDtrataBD_DestruirClassesFilhasEventHandler __GDDtrataBD_Event.DestruirClassesFilhas
        {
            add { add_DestruirClassesFilhas(value); }
            remove { remove_DestruirClassesFilhas(value); }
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
                    int count = m_aEventSinkHelpers.Count;
                    for (int index = 0; index < count; index++)
                    {
                        __GDDtrataBD_SinkHelper eventSinkHelper = (__GDDtrataBD_SinkHelper)m_aEventSinkHelpers[index];
                        // The cookie recorded in each sink identifies the exact registration to
                        // undo.
                        m_ConnectionPoint.Unadvise(eventSinkHelper.m_dwCookie);
                    }
                    // Released only after the loop, because the loop still calls Unadvise on this
                    // connection point.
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
