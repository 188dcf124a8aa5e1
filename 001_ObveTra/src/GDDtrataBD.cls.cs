/*
 * Connects .NET delegates to COM connection-point events from a source object for four events:
 * BarraProgresso, VerificaProgressoCancelado, Logon and DestruirClassesFilhas. The first add of
 * any event runs Init to obtain the connection point. Each add then advises a fresh sink helper,
 * records its cookie and the single delegate it carries, and keeps it in one shared list. Removes
 * unadvise the first helper with an equal delegate for that event. The removal that empties the
 * list releases the connection point, so the provider returns to its unconnected state and a later
 * add starts over. Every add and remove holds the lock on this instance, so the list and
 * connection point change under one lock.
 */
using System;
using System.Collections;
using System.Runtime.InteropServices;
using System.Runtime.InteropServices.ComTypes;
using System.Threading;
namespace ObveTra
{
    internal sealed partial class __GDDtrataBD_EventProvider : __GDDtrataBD_Event, IDisposable
    {
        /// <summary>
        /// Set once in the constructor and read only by Init.
        /// </summary>
        private IConnectionPointContainer m_ConnectionPointContainer;
        /// <summary>
        /// Shared by all four events; an entry's event is known only by which delegate field on it
        /// is non-null. It is null whenever no handler is subscribed.
        /// </summary>
        private ArrayList m_aEventSinkHelpers;
        /// <summary>
        /// Serves as the "connected" flag: add checks it for null before advising, and the last
        /// remove releases and clears it.
        /// </summary>
        private IConnectionPoint m_ConnectionPoint;

        private void Init()
        {
            IConnectionPoint pICP = null;
            // Identifies the outgoing event interface by this fixed 16-byte identifier. A failure
            // here leaves both fields null, so the lazy setup runs again on the next add.
            Guid iid = new Guid(new byte[] { 71, 86, 159, 90, 124, 31, 98, 68, 170, 135, 167, 231, 175, 222, 163, 16 });
            m_ConnectionPointContainer.FindConnectionPoint(ref iid, out pICP);
            m_ConnectionPoint = (IConnectionPoint)pICP;
            m_aEventSinkHelpers = new ArrayList();
        }
        
        public void add_BarraProgresso(__GDDtrataBD_BarraProgressoEventHandler value)
        {
            Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                    Init();
                __GDDtrataBD_SinkHelper pNewHelper = new __GDDtrataBD_SinkHelper();
                int nNewCookie = 0;
                // Advise returns a cookie that is stored on the helper; remove later passes that
                // cookie to Unadvise.
                m_ConnectionPoint.Advise(pNewHelper, out nNewCookie);
                pNewHelper.m_dwCookie = nNewCookie;
                pNewHelper.m_BarraProgressoDelegate = value;
                m_aEventSinkHelpers.Add(pNewHelper);
            }
            finally
            {
                Monitor.Exit(this);
            }
        }
        public void remove_BarraProgresso(__GDDtrataBD_BarraProgressoEventHandler value)
        {
            Monitor.Enter(this);
            try
            {
                // With no list, no handler of any event is subscribed, so the call does nothing.
                if (m_aEventSinkHelpers == null)
                    return;
                int nCount = m_aEventSinkHelpers.Count;
                for (int i=0; i<nCount; i++)
                {
                    __GDDtrataBD_SinkHelper pCur = (__GDDtrataBD_SinkHelper)m_aEventSinkHelpers[i];
                    // Only helpers created by add_BarraProgresso have this field set; others have
                    // it null and are passed over.
                    if (pCur.m_BarraProgressoDelegate != null &&  pCur.m_BarraProgressoDelegate.Equals(value))
                    {
                        m_aEventSinkHelpers.RemoveAt(i);
                        m_ConnectionPoint.Unadvise(pCur.m_dwCookie);
                        // The count includes helpers of all four events. For example, one Logon
                        // and one BarraProgresso handler give 2, so removing the BarraProgresso
                        // one keeps the connection for Logon.
                        if (nCount == 1)
                        {
                            Marshal.ReleaseComObject(m_ConnectionPoint);
                            m_ConnectionPoint = null;
                            m_aEventSinkHelpers = null;
                        }
                        // The break stops after one removal, so the loop never reads past the
                        // shortened list. A delegate added twice stays subscribed once.
                        break;
                    }
                }
            }
            finally
            {
                Monitor.Exit(this);
            }
        }
        public void add_VerificaProgressoCancelado(__GDDtrataBD_VerificaProgressoCanceladoEventHandler value)
        {
            Monitor.Enter(this);
            try
            {
                // On an already connected provider this is skipped, and the new helper joins the
                // existing list.
                if (m_ConnectionPoint == null)
                    Init();
                __GDDtrataBD_SinkHelper pNewHelper = new __GDDtrataBD_SinkHelper();
                int nNewCookie = 0;
                m_ConnectionPoint.Advise(pNewHelper, out nNewCookie);
                pNewHelper.m_dwCookie = nNewCookie;
                pNewHelper.m_VerificaProgressoCanceladoDelegate = value;
                m_aEventSinkHelpers.Add(pNewHelper);
            }
            finally
            {
                Monitor.Exit(this);
            }
        }
        public void remove_VerificaProgressoCancelado(__GDDtrataBD_VerificaProgressoCanceladoEventHandler value)
        {
            Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers == null)
                    return;
                int nCount = m_aEventSinkHelpers.Count;
                for (int i=0; i<nCount; i++)
                {
                    __GDDtrataBD_SinkHelper pCur = (__GDDtrataBD_SinkHelper)m_aEventSinkHelpers[i];
                    // Compares by delegate equality (same method and target). A handler not in the
                    // list leaves everything unchanged.
                    if (pCur.m_VerificaProgressoCanceladoDelegate != null &&  pCur.m_VerificaProgressoCanceladoDelegate.Equals(value))
                    {
                        m_aEventSinkHelpers.RemoveAt(i);
                        m_ConnectionPoint.Unadvise(pCur.m_dwCookie);
                        // A count of 1 means this helper was the only subscription left, so the
                        // connection point is released and the list dropped.
                        if (nCount == 1)
                        {
                            Marshal.ReleaseComObject(m_ConnectionPoint);
                            m_ConnectionPoint = null;
                            m_aEventSinkHelpers = null;
                        }
                        break;
                    }
                }
            }
            finally
            {
                Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Subscribes a Logon handler through its own sink helper and cookie, sharing the
        /// connection point with the other events.
        /// </summary>
        public void add_Logon(__GDDtrataBD_LogonEventHandler value)
        {
            Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                    Init();
                __GDDtrataBD_SinkHelper pNewHelper = new __GDDtrataBD_SinkHelper();
                int nNewCookie = 0;
                // If Advise throws, nothing is added to the list, and the lock is still released
                // by the finally block.
                m_ConnectionPoint.Advise(pNewHelper, out nNewCookie);
                pNewHelper.m_dwCookie = nNewCookie;
                pNewHelper.m_LogonDelegate = value;
                m_aEventSinkHelpers.Add(pNewHelper);
            }
            finally
            {
                Monitor.Exit(this);
            }
        }
        public void remove_Logon(__GDDtrataBD_LogonEventHandler value)
        {
            Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers == null)
                    return;
                int nCount = m_aEventSinkHelpers.Count;
                for (int i=0; i<nCount; i++)
                {
                    __GDDtrataBD_SinkHelper pCur = (__GDDtrataBD_SinkHelper)m_aEventSinkHelpers[i];
                    // Skips helpers for the other three events, whose Logon field is null.
                    if (pCur.m_LogonDelegate != null &&  pCur.m_LogonDelegate.Equals(value))
                    {
                        m_aEventSinkHelpers.RemoveAt(i);
                        m_ConnectionPoint.Unadvise(pCur.m_dwCookie);
                        if (nCount == 1)
                        {
                            Marshal.ReleaseComObject(m_ConnectionPoint);
                            m_ConnectionPoint = null;
                            // With the list null again, later removes return at once and the next
                            // add runs Init.
                            m_aEventSinkHelpers = null;
                        }
                        break;
                    }
                }
            }
            finally
            {
                Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Subscribes a DestruirClassesFilhas handler, using the same lazy connect and per-handler
        /// cookie as the other adds.
        /// </summary>
        public void add_DestruirClassesFilhas(__GDDtrataBD_DestruirClassesFilhasEventHandler value)
        {
            Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                    Init();
                __GDDtrataBD_SinkHelper pNewHelper = new __GDDtrataBD_SinkHelper();
                int nNewCookie = 0;
                m_ConnectionPoint.Advise(pNewHelper, out nNewCookie);
                pNewHelper.m_dwCookie = nNewCookie;
                pNewHelper.m_DestruirClassesFilhasDelegate = value;
                m_aEventSinkHelpers.Add(pNewHelper);
            }
            finally
            {
                Monitor.Exit(this);
            }
        }
        public void remove_DestruirClassesFilhas(__GDDtrataBD_DestruirClassesFilhasEventHandler value)
        {
            Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers == null)
                    return;
                int nCount = m_aEventSinkHelpers.Count;
                for (int i=0; i<nCount; i++)
                {
                    __GDDtrataBD_SinkHelper pCur = (__GDDtrataBD_SinkHelper)m_aEventSinkHelpers[i];
                    // Only the first helper whose DestruirClassesFilhas delegate equals value is
                    // unadvised and removed.
                    if (pCur.m_DestruirClassesFilhasDelegate != null &&  pCur.m_DestruirClassesFilhasDelegate.Equals(value))
                    {
                        m_aEventSinkHelpers.RemoveAt(i);
                        m_ConnectionPoint.Unadvise(pCur.m_dwCookie);
                        // Reached only when this was the last helper overall; then i is 0 and the
                        // list is now empty.
                        if (nCount == 1)
                        {
                            Marshal.ReleaseComObject(m_ConnectionPoint);
                            m_ConnectionPoint = null;
                            m_aEventSinkHelpers = null;
                        }
                        break;
                    }
                }
            }
            finally
            {
                Monitor.Exit(this);
            }
        }
        public void Dispose()
        {
            // Runs the finalization logic immediately, then stops the garbage collector from
            // calling it later.
            this.Finalize();
            GC.SuppressFinalize(this);
        }
        public __GDDtrataBD_EventProvider(object pSource)
        {
            // The source must implement IConnectionPointContainer, or the cast throws
            // InvalidCastException. Connecting waits until the first add.
            m_ConnectionPointContainer = (IConnectionPointContainer)pSource;
        }
    }
}
