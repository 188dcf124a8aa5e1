/*
 * Bridges .NET handlers for the Change, Click and KeyPress events to a COM object's outgoing event
 * interface. Adding a handler locks the instance and connects on first use through Init. It then
 * registers a new __prVeiObservacao_SinkHelper with Advise and stores it, with its cookie, in one
 * list shared by the three events. Removing a handler detaches the first matching helper with
 * Unadvise. When the list held only that helper, it also releases the connection point and clears
 * both fields, so a later add reconnects.
 */
namespace EvraRia
{
    using System;
    using System.Collections;
    using System.Runtime.InteropServices;
    
    
    [ComVisible(false)]
    [TypeLibType(((short)(512)))]
    internal sealed partial class __prVeiObservacao_EventProvider : __prVeiObservacao_Event, IDisposable
    {
        /// <summary>
        /// Set by the constructor and read only by Init when it looks up the event connection
        /// point.
        /// </summary>
        private System.Runtime.InteropServices.ComTypes.IConnectionPointContainer m_ConnectionPointContainer;
        /// <summary>
        /// One helper per added handler, for all three events together. It is null until the first
        /// add and again after the last removal.
        /// </summary>
        private System.Collections.ArrayList m_aEventSinkHelpers;
        /// <summary>
        /// Null means not connected. The add_ methods test it to decide whether Init must run
        /// first.
        /// </summary>
        private System.Runtime.InteropServices.ComTypes.IConnectionPoint m_ConnectionPoint;
        /// <summary>
        /// Resolves the connection point for the interface whose IID comes from the byte array,
        /// then starts an empty helper list. It is called only under the lock while
        /// m_ConnectionPoint is null.
        /// </summary>
        private void Init()
        {
            System.Runtime.InteropServices.ComTypes.IConnectionPoint pCPOut;
            System.Guid RIID;
            pCPOut = null;
            RIID = new System.Guid(new byte[] {
                        176,
                        229,
                        149,
                        18,
                        81,
                        128,
                        196,
                        73,
                        174,
                        212,
                        194,
                        16,
                        141,
                        242,
                        88,
                        37});
            // A failing lookup throws here and leaves both fields as they were, so the next add
            // tries again.
            m_ConnectionPointContainer.FindConnectionPoint(ref RIID, out pCPOut);
            m_ConnectionPoint = ((System.Runtime.InteropServices.ComTypes.IConnectionPoint)(pCPOut));
            m_aEventSinkHelpers = new System.Collections.ArrayList();
        }
        
        /// <summary>
        /// Subscribes a Change handler. It locks, connects if needed, registers a new helper with
        /// Advise and keeps it with its cookie. Adding the same delegate twice yields two helpers.
        /// </summary>
        public void add_Change(__prVeiObservacao_ChangeEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if ((m_ConnectionPoint == null))
                {
                    this.Init();
                }
                __prVeiObservacao_SinkHelper sinkHelper = new __prVeiObservacao_SinkHelper();
                int aspNetHack;
                // The cookie identifies this registration alone. Unadvise needs it later to detach
                // exactly this helper.
                this.m_ConnectionPoint.Advise(sinkHelper, out aspNetHack);
                sinkHelper.m_dwCookie = aspNetHack;
                sinkHelper.m_ChangeDelegate = handler;
                this.m_aEventSinkHelpers.Add(sinkHelper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// Removes the first helper whose Change delegate equals handler, then Unadvises it. A null
        /// handler, an unknown handler or a null list changes nothing.
        /// </summary>
        public void remove_Change(__prVeiObservacao_ChangeEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if ((m_aEventSinkHelpers != null))
                {
                    // Read before RemoveAt; the loop stops after the first removal, so the
                    // outdated count is never used again.
                    int count = m_aEventSinkHelpers.Count;
                    int index = 0;
                    if ((0 < count))
                    {
                        do
                        {
                            __prVeiObservacao_SinkHelper sinkHelper = ((__prVeiObservacao_SinkHelper)(this.m_aEventSinkHelpers[index]));
                            if (((sinkHelper.m_ChangeDelegate != null) 
                                        && ((sinkHelper.m_ChangeDelegate.Equals(((object)(handler))) == true))))
                            {
                                this.m_aEventSinkHelpers.RemoveAt(index);
                                this.m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
                                // count covers every event's helpers. Example: with one Change and
                                // one Click helper, removing Change sees count 2 and stays
                                // connected. Removing Click afterwards sees 1 and releases the
                                // connection.
                                if ((count == 1))
                                {
                                    System.Runtime.InteropServices.Marshal.ReleaseComObject(this.m_ConnectionPoint);
                                    m_ConnectionPoint=(System.Runtime.InteropServices.ComTypes.IConnectionPoint)null;
                                    m_aEventSinkHelpers=(System.Collections.ArrayList)null;
                                }
                                break;
                            }
                            index = (index + 1);
                        }
                        while ((index < count));
                    }
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// Subscribes a Click handler through the same lazy connection, one helper per handler and
        /// one cookie per helper.
        /// </summary>
        public void add_Click(__prVeiObservacao_ClickEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if ((m_ConnectionPoint == null))
                {
                    this.Init();
                }
                __prVeiObservacao_SinkHelper sinkHelper = new __prVeiObservacao_SinkHelper();
                int aspNetHack;
                this.m_ConnectionPoint.Advise(sinkHelper, out aspNetHack);
                sinkHelper.m_dwCookie = aspNetHack;
                sinkHelper.m_ClickDelegate = handler;
                this.m_aEventSinkHelpers.Add(sinkHelper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// Unsubscribes a Click handler. Only helpers whose Click field holds an equal delegate can
        /// match; other helpers fail the null check or the comparison.
        /// </summary>
        public void remove_Click(__prVeiObservacao_ClickEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if ((m_aEventSinkHelpers != null))
                {
                    int count = m_aEventSinkHelpers.Count;
                    int index = 0;
                    if ((0 < count))
                    {
                        do
                        {
                            __prVeiObservacao_SinkHelper sinkHelper = ((__prVeiObservacao_SinkHelper)(this.m_aEventSinkHelpers[index]));
                            if (((sinkHelper.m_ClickDelegate != null) 
                                        && ((sinkHelper.m_ClickDelegate.Equals(((object)(handler))) == true))))
                            {
                                this.m_aEventSinkHelpers.RemoveAt(index);
                                this.m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
                                // Reached only when this removal empties the list, so releasing
                                // the connection point cannot cut off another event's handler.
                                if ((count == 1))
                                {
                                    System.Runtime.InteropServices.Marshal.ReleaseComObject(this.m_ConnectionPoint);
                                    m_ConnectionPoint=(System.Runtime.InteropServices.ComTypes.IConnectionPoint)null;
                                    m_aEventSinkHelpers=(System.Collections.ArrayList)null;
                                }
                                break;
                            }
                            index = (index + 1);
                        }
                        while ((index < count));
                    }
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// Subscribes a KeyPress handler. The lock makes the connect-and-register sequence one step
        /// with respect to the other add and remove calls.
        /// </summary>
        public void add_KeyPress(__prVeiObservacao_KeyPressEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if ((m_ConnectionPoint == null))
                {
                    this.Init();
                }
                __prVeiObservacao_SinkHelper sinkHelper = new __prVeiObservacao_SinkHelper();
                int aspNetHack;
                this.m_ConnectionPoint.Advise(sinkHelper, out aspNetHack);
                sinkHelper.m_dwCookie = aspNetHack;
                sinkHelper.m_KeyPressDelegate = handler;
                this.m_aEventSinkHelpers.Add(sinkHelper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// Unsubscribes one KeyPress handler per call. Equal handlers added twice need two calls,
        /// and the earliest added goes first.
        /// </summary>
        public void remove_KeyPress(__prVeiObservacao_KeyPressEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if ((m_aEventSinkHelpers != null))
                {
                    int count = m_aEventSinkHelpers.Count;
                    int index = 0;
                    if ((0 < count))
                    {
                        do
                        {
                            __prVeiObservacao_SinkHelper sinkHelper = ((__prVeiObservacao_SinkHelper)(this.m_aEventSinkHelpers[index]));
                            if (((sinkHelper.m_KeyPressDelegate != null) 
                                        && ((sinkHelper.m_KeyPressDelegate.Equals(((object)(handler))) == true))))
                            {
                                this.m_aEventSinkHelpers.RemoveAt(index);
                                this.m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
                                if ((count == 1))
                                {
                                    // Releases the wrapper and nulls both fields, so the next add
                                    // starts again with Init.
                                    System.Runtime.InteropServices.Marshal.ReleaseComObject(this.m_ConnectionPoint);
                                    m_ConnectionPoint=(System.Runtime.InteropServices.ComTypes.IConnectionPoint)null;
                                    m_aEventSinkHelpers=(System.Collections.ArrayList)null;
                                }
                                break;
                            }
                            index = (index + 1);
                        }
                        while ((index < count));
                    }
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// Only stores the wrapper as a connection point container. A non-container object throws
        /// InvalidCastException here, and connecting waits for the first add.
        /// </summary>
        public __prVeiObservacao_EventProvider(object RCWFromObject)
        {
            m_ConnectionPointContainer = ((System.Runtime.InteropServices.ComTypes.IConnectionPointContainer)(RCWFromObject));
        }
        
        /// <summary>
        /// Calls Finalize at once and then suppresses the finalizer, so the same clean-up does not
        /// run again later.
        /// </summary>
        public void Dispose()
        {
            this.Finalize();
            System.GC.SuppressFinalize(this);
        }
    }
}
