/*
 * Disconnects the __CSysCom event sinks that are still registered and releases the connection
 * point. It does this under the same lock on this that guards m_ConnectionPoint and
 * m_aEventSinkHelpers.
 */
namespace ObveTra
{
    using System;
    using System.Runtime.InteropServices;
    using System.Threading;

    internal sealed partial class __CSysCom_EventProvider
    {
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
                        __CSysCom_SinkHelper eventSinkHelper = (__CSysCom_SinkHelper)m_aEventSinkHelpers[index];
                        // The cookie stored in each sink identifies which Advise call to undo.
                        m_ConnectionPoint.Unadvise(eventSinkHelper.m_dwCookie);
                    }
                    Marshal.ReleaseComObject(m_ConnectionPoint);
                    // Cleared so that a repeated call skips this block.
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
