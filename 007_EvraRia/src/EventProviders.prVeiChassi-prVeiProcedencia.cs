/*
 * Connects .NET event handlers to COM connection points for two event sources, with one provider
 * class per source. Adding a handler looks up the connection point on the wrapped container the
 * first time, creates a sink helper, registers it with Advise and keeps the helper and its cookie
 * in a list. Removing a handler finds the first helper holding an equal delegate, drops it and
 * calls Unadvise. When that helper was the only one, the connection point is released and both it
 * and the list are cleared, so the next add runs Init again. Add and remove lock on the provider
 * instance, so calls on one provider run one at a time.
 */
namespace EvraRia
{
    internal sealed partial class __prVeiChassi_EventProvider : __prVeiChassi_Event, System.IDisposable
    {
        /// <summary>
        /// Set once by the constructor and used only by Init to look up the connection point.
        /// </summary>
        private System.Runtime.InteropServices.ComTypes.IConnectionPointContainer m_ConnectionPointContainer;

        /// <summary>
        /// Holds one sink helper per successful add, each carrying its cookie and one delegate;
        /// null before the first add and after the last helper is removed.
        /// </summary>
        private System.Collections.ArrayList m_aEventSinkHelpers;


        /// <summary>
        /// Null means not yet looked up or already released; every add checks this to decide
        /// whether Init must run first.
        /// </summary>
        private System.Runtime.InteropServices.ComTypes.IConnectionPoint m_ConnectionPoint;

        /// <summary>
        /// Looks up the event interface's connection point and starts an empty helper list; called
        /// lazily from the add methods, inside their lock.
        /// </summary>
        private void Init()
        {
            System.Runtime.InteropServices.ComTypes.IConnectionPoint tempConnectionPoint = null;
            System.Guid tempGuid;
            // The Guid byte-array constructor needs exactly 16 bytes.
            tempGuid = new System.Guid(new byte[] { 0x1D, 0x14, 0xD2, 0x4F, 0x72, 0x34, 0xD7, 0x11, 0xAD, 0xFC, 0x00, 0x40, 0xA7, 0x04, 0x82, 0xAC });
            m_ConnectionPointContainer.FindConnectionPoint(ref tempGuid, out tempConnectionPoint);
            m_ConnectionPoint = (System.Runtime.InteropServices.ComTypes.IConnectionPoint)tempConnectionPoint;
            m_aEventSinkHelpers = new System.Collections.ArrayList();
        }

        /// <summary>
        /// Each call creates its own sink and its own Advise connection, so adding the same handler
        /// twice gives two helpers that need two removes.
        /// </summary>
        public void add_Change(__prVeiChassi_ChangeEventHandler handler)
        {
            // Locks on the provider itself, so add and remove on one instance never interleave and
            // Init cannot run twice at once.
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    Init();
                }
                __prVeiChassi_SinkHelper tempSinkHelper = new __prVeiChassi_SinkHelper();
                int tempCookie = 0;
                // Advise returns a cookie that identifies this sink's connection, and Unadvise
                // later needs that cookie.
                m_ConnectionPoint.Advise(tempSinkHelper, out tempCookie);
                tempSinkHelper.m_dwCookie = tempCookie;
                tempSinkHelper.m_ChangeDelegate = handler;
                // The helper is stored only after Advise succeeds, so a failed Advise leaves no
                // entry in the list.
                m_aEventSinkHelpers.Add(tempSinkHelper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Does nothing if no add has happened yet (list null) or no helper holds an equal
        /// delegate.
        /// </summary>
        public void remove_Change(__prVeiChassi_ChangeEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers != null)
                {
                    // The count is taken before any removal; the release check below compares
                    // against this starting count.
                    int tempUbound = m_aEventSinkHelpers.Count;
                    int tempIndex = 0;
                    if (0 < tempUbound)
                    {
                        do
                        {
                            __prVeiChassi_SinkHelper tempSinkHelper = (__prVeiChassi_SinkHelper)m_aEventSinkHelpers[tempIndex];
                            // Helpers made by add_KeyDown have a null Change delegate, so the null
                            // check skips them here.
                            if ((((tempSinkHelper.m_ChangeDelegate != null) && (tempSinkHelper.m_ChangeDelegate.Equals(handler))) ? 1 : 0) != 0)
                            {
                                m_aEventSinkHelpers.RemoveAt(tempIndex);
                                // Cancels only this sink's connection; the shared connection point
                                // stays in use for the other helpers.
                                m_ConnectionPoint.Unadvise(tempSinkHelper.m_dwCookie);

                                // Example: two helpers, remove one, starting count 2 > 1, so break
                                // and keep the point; removing the last, count 1, falls through to
                                // release.
                                if (tempUbound > 1)
                                {
                                    break;
                                }
                                // Releases the runtime wrapper for the connection point once no
                                // sinks are left.
                                System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);

                                /* So the next add restarts with a new connection point */
                                m_ConnectionPoint = null;

                                // Cleared together with the point so the next add sees a null
                                // point and Init builds a fresh list.
                                m_aEventSinkHelpers = null;
                                break;
                            }
                            tempIndex++;
                        }
                        while (tempIndex < tempUbound);
                    }
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Shares the connection point and helper list with the Change handlers, but a helper made
        /// here carries only the KeyDown delegate.
        /// </summary>
        public void add_KeyDown(__prVeiChassi_KeyDownEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    Init();
                }
                __prVeiChassi_SinkHelper tempSinkHelper = new __prVeiChassi_SinkHelper();
                int tempCookie = 0;
                m_ConnectionPoint.Advise(tempSinkHelper, out tempCookie);
                tempSinkHelper.m_dwCookie = tempCookie;
                tempSinkHelper.m_KeyDownDelegate = handler;
                m_aEventSinkHelpers.Add(tempSinkHelper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Follows the same steps as remove_Change but matches on the KeyDown delegate; removing
        /// the last helper of either kind releases the shared point.
        /// </summary>
        public void remove_KeyDown(__prVeiChassi_KeyDownEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers != null)
                {
                    int tempUbound = m_aEventSinkHelpers.Count;
                    int tempIndex = 0;
                    if (0 < tempUbound)
                    {
                        do
                        {
                            __prVeiChassi_SinkHelper tempSinkHelper = (__prVeiChassi_SinkHelper)m_aEventSinkHelpers[tempIndex];
                            if ((((tempSinkHelper.m_KeyDownDelegate != null) && (tempSinkHelper.m_KeyDownDelegate.Equals(handler))) ? 1 : 0) != 0)
                            {
                                m_aEventSinkHelpers.RemoveAt(tempIndex);
                                m_ConnectionPoint.Unadvise(tempSinkHelper.m_dwCookie);

                                if (tempUbound > 1)
                                {
                                    break;
                                }
                                System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);

                                /* So the next add restarts with a new connection point */
                                m_ConnectionPoint = null;

                                m_aEventSinkHelpers = null;
                                break;
                            }
                            tempIndex++;
                        }
                        while (tempIndex < tempUbound);
                    }
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }




        /// <summary>
        /// The cast throws InvalidCastException when the object does not implement
        /// IConnectionPointContainer; no connection point is looked up until the first add.
        /// </summary>
        public __prVeiChassi_EventProvider(object objectWithEvents)
        {
            m_ConnectionPointContainer = (System.Runtime.InteropServices.ComTypes.IConnectionPointContainer)objectWithEvents;
        }

        /// <summary>
        /// Runs the cleanup in Finalize now, then tells the garbage collector not to run the
        /// finalizer again for this object.
        /// </summary>
        public void Dispose()
        {
            Finalize();
            System.GC.SuppressFinalize(this);
        }
    }


    internal sealed partial class __prVeiProcedencia_EventProvider : __prVeiProcedencia_Event, System.IDisposable
    {
        /// <summary>
        /// Same layout as the first provider, but only for Change events, using its own event
        /// interface id.
        /// </summary>
        private System.Runtime.InteropServices.ComTypes.IConnectionPointContainer m_ConnectionPointContainer;

        private System.Collections.ArrayList m_aEventSinkHelpers;


        private System.Runtime.InteropServices.ComTypes.IConnectionPoint m_ConnectionPoint;

        private void Init()
        {
            System.Runtime.InteropServices.ComTypes.IConnectionPoint tempConnectionPoint = null;
            System.Guid tempGuid;
            // The byte array is a different interface id from the first provider's, so each
            // provider connects to its own event interface.
            tempGuid = new System.Guid(new byte[] { 0x15, 0x14, 0xD2, 0x4F, 0x72, 0x34, 0xD7, 0x11, 0xAD, 0xFC, 0x00, 0x40, 0xA7, 0x04, 0x82, 0xAC });
            m_ConnectionPointContainer.FindConnectionPoint(ref tempGuid, out tempConnectionPoint);
            m_ConnectionPoint = (System.Runtime.InteropServices.ComTypes.IConnectionPoint)tempConnectionPoint;
            m_aEventSinkHelpers = new System.Collections.ArrayList();
        }

        /// <summary>
        /// Same path as the first provider's add_Change: Init on first use, one sink and one Advise
        /// per call.
        /// </summary>
        public void add_Change(__prVeiProcedencia_ChangeEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    Init();
                }
                __prVeiProcedencia_SinkHelper tempSinkHelper = new __prVeiProcedencia_SinkHelper();
                int tempCookie = 0;
                m_ConnectionPoint.Advise(tempSinkHelper, out tempCookie);
                tempSinkHelper.m_dwCookie = tempCookie;
                tempSinkHelper.m_ChangeDelegate = handler;
                m_aEventSinkHelpers.Add(tempSinkHelper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Removes only the first helper whose delegate equals the given handler, then stops
        /// searching.
        /// </summary>
        public void remove_Change(__prVeiProcedencia_ChangeEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers != null)
                {
                    int tempUbound = m_aEventSinkHelpers.Count;
                    int tempIndex = 0;
                    if (0 < tempUbound)
                    {
                        do
                        {
                            __prVeiProcedencia_SinkHelper tempSinkHelper = (__prVeiProcedencia_SinkHelper)m_aEventSinkHelpers[tempIndex];
                            if ((((tempSinkHelper.m_ChangeDelegate != null) && (tempSinkHelper.m_ChangeDelegate.Equals(handler))) ? 1 : 0) != 0)
                            {
                                m_aEventSinkHelpers.RemoveAt(tempIndex);
                                m_ConnectionPoint.Unadvise(tempSinkHelper.m_dwCookie);

                                // Starting count above one means other sinks remain, so the
                                // connection point is kept.
                                if (tempUbound > 1)
                                {
                                    break;
                                }
                                System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);

                                /* So the next add restarts with a new connection point */
                                m_ConnectionPoint = null;

                                m_aEventSinkHelpers = null;
                                break;
                            }
                            tempIndex++;
                        }
                        while (tempIndex < tempUbound);
                    }
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Only stores the container; the lookup waits for the first add_Change.
        /// </summary>
        public __prVeiProcedencia_EventProvider(object objectWithEvents)
        {
            m_ConnectionPointContainer = (System.Runtime.InteropServices.ComTypes.IConnectionPointContainer)objectWithEvents;
        }

        /// <summary>
        /// Same order as the first provider: run the finalizer's cleanup now, then suppress the
        /// later finalizer call.
        /// </summary>
        public void Dispose()
        {
            Finalize();
            System.GC.SuppressFinalize(this);
        }
    }
}
