/*
 * Lets .NET code subscribe delegates to four COM connection-point events of a preview source:
 * NovaPagina, MontaCabecalhoManual, MontaRodapeManual and MostraPagina. The constructor only
 * stores the source as a connection-point container. The first add runs Init to find the
 * connection point and create the helper list. Each add advises one new sink helper per delegate
 * and keeps its cookie. Each remove unadvises the first helper with an equal delegate for its
 * event. When the list's last helper goes, the connection point is released and both fields reset,
 * so the cycle can begin again. All these methods lock on this instance.
 */
using System;
using System.Collections;
using System.Runtime.InteropServices;
using System.Runtime.InteropServices.ComTypes;
using System.Threading;
namespace ObveTra
{
    internal sealed partial class __CPreview_EventProvider : __CPreview_Event, IDisposable
    {
        /// <summary>
        /// The source object cast in the constructor; Init calls FindConnectionPoint on it.
        /// </summary>
        private IConnectionPointContainer m_ConnectionPointContainer;
        /// <summary>
        /// One list for all four events' helpers, in subscription order. It is null until the first
        /// add and after the last remove.
        /// </summary>
        private ArrayList m_aEventSinkHelpers;
        /// <summary>
        /// Null until Init runs and after the final remove. Adds use that null to decide whether to
        /// connect.
        /// </summary>
        private IConnectionPoint m_ConnectionPoint;

        private void Init()
        {
            IConnectionPoint pICP = null;
            // Looks up the connection point by this fixed 16-byte interface identifier. If no such
            // point exists, the call throws before any field changes.
            Guid iid = new Guid(new byte[] { 238, 71, 169, 22, 176, 21, 105, 67, 150, 43, 196, 131, 2, 105, 248, 166 });
            m_ConnectionPointContainer.FindConnectionPoint(ref iid, out pICP);
            m_ConnectionPoint = (IConnectionPoint)pICP;
            m_aEventSinkHelpers = new ArrayList();
        }
        
        public void add_NovaPagina(__CPreview_NovaPaginaEventHandler value)
        {
            Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                    Init();
                __CPreview_SinkHelper pNewHelper = new __CPreview_SinkHelper();
                int nNewCookie = 0;
                // Every delegate gets a separate sink and cookie, even if the same delegate was
                // already added.
                m_ConnectionPoint.Advise(pNewHelper, out nNewCookie);
                pNewHelper.m_dwCookie = nNewCookie;
                pNewHelper.m_NovaPaginaDelegate = value;
                m_aEventSinkHelpers.Add(pNewHelper);
            }
            finally
            {
                Monitor.Exit(this);
            }
        }
        public void remove_NovaPagina(__CPreview_NovaPaginaEventHandler value)
        {
            Monitor.Enter(this);
            try
            {
                // Null list: no handler of any event is subscribed, so there is nothing to remove.
                if (m_aEventSinkHelpers == null)
                    return;
                int nCount = m_aEventSinkHelpers.Count;
                for (int i=0; i<nCount; i++)
                {
                    __CPreview_SinkHelper pCur = (__CPreview_SinkHelper)m_aEventSinkHelpers[i];
                    // Helpers for the other three events leave this field null and do not match.
                    if (pCur.m_NovaPaginaDelegate != null &&  pCur.m_NovaPaginaDelegate.Equals(value))
                    {
                        m_aEventSinkHelpers.RemoveAt(i);
                        m_ConnectionPoint.Unadvise(pCur.m_dwCookie);
                        // nCount was read before RemoveAt. For example, with three helpers,
                        // removing one sees 3 and keeps the connection; only a removal seeing 1
                        // releases it.
                        if (nCount == 1)
                        {
                            Marshal.ReleaseComObject(m_ConnectionPoint);
                            m_ConnectionPoint = null;
                            m_aEventSinkHelpers = null;
                        }
                        // Only one helper is removed per call, so a delegate subscribed twice
                        // needs two removes.
                        break;
                    }
                }
            }
            finally
            {
                Monitor.Exit(this);
            }
        }
        public void add_MontaCabecalhoManual(__CPreview_MontaCabecalhoManualEventHandler value)
        {
            Monitor.Enter(this);
            try
            {
                // Connects only on the first subscription; later adds reuse the same connection
                // point.
                if (m_ConnectionPoint == null)
                    Init();
                __CPreview_SinkHelper pNewHelper = new __CPreview_SinkHelper();
                int nNewCookie = 0;
                m_ConnectionPoint.Advise(pNewHelper, out nNewCookie);
                pNewHelper.m_dwCookie = nNewCookie;
                pNewHelper.m_MontaCabecalhoManualDelegate = value;
                m_aEventSinkHelpers.Add(pNewHelper);
            }
            finally
            {
                Monitor.Exit(this);
            }
        }
        public void remove_MontaCabecalhoManual(__CPreview_MontaCabecalhoManualEventHandler value)
        {
            Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers == null)
                    return;
                int nCount = m_aEventSinkHelpers.Count;
                for (int i=0; i<nCount; i++)
                {
                    __CPreview_SinkHelper pCur = (__CPreview_SinkHelper)m_aEventSinkHelpers[i];
                    // A delegate equal by method and target matches. An unknown handler leaves the
                    // list and connection as they were.
                    if (pCur.m_MontaCabecalhoManualDelegate != null &&  pCur.m_MontaCabecalhoManualDelegate.Equals(value))
                    {
                        m_aEventSinkHelpers.RemoveAt(i);
                        m_ConnectionPoint.Unadvise(pCur.m_dwCookie);
                        // This branch means the list held only this helper, so it is now empty and
                        // the connection point can be released.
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
        public void add_MontaRodapeManual(__CPreview_MontaRodapeManualEventHandler value)
        {
            Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                    Init();
                __CPreview_SinkHelper pNewHelper = new __CPreview_SinkHelper();
                int nNewCookie = 0;
                // The cookie from Advise is what Unadvise needs later, so it is saved on the
                // helper before the helper is listed.
                m_ConnectionPoint.Advise(pNewHelper, out nNewCookie);
                pNewHelper.m_dwCookie = nNewCookie;
                pNewHelper.m_MontaRodapeManualDelegate = value;
                m_aEventSinkHelpers.Add(pNewHelper);
            }
            finally
            {
                Monitor.Exit(this);
            }
        }
        public void remove_MontaRodapeManual(__CPreview_MontaRodapeManualEventHandler value)
        {
            Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers == null)
                    return;
                int nCount = m_aEventSinkHelpers.Count;
                for (int i=0; i<nCount; i++)
                {
                    __CPreview_SinkHelper pCur = (__CPreview_SinkHelper)m_aEventSinkHelpers[i];
                    // Only helpers made by add_MontaRodapeManual carry this field.
                    if (pCur.m_MontaRodapeManualDelegate != null &&  pCur.m_MontaRodapeManualDelegate.Equals(value))
                    {
                        m_aEventSinkHelpers.RemoveAt(i);
                        m_ConnectionPoint.Unadvise(pCur.m_dwCookie);
                        if (nCount == 1)
                        {
                            Marshal.ReleaseComObject(m_ConnectionPoint);
                            m_ConnectionPoint = null;
                            // Clearing the list makes later removes return early until an add runs
                            // Init again.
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
        /// Subscribes a MostraPagina handler through a new sink helper on the shared connection
        /// point.
        /// </summary>
        public void add_MostraPagina(__CPreview_MostraPaginaEventHandler value)
        {
            Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                    Init();
                __CPreview_SinkHelper pNewHelper = new __CPreview_SinkHelper();
                int nNewCookie = 0;
                // If Advise throws, the helper is not listed, and the finally block still releases
                // the lock.
                m_ConnectionPoint.Advise(pNewHelper, out nNewCookie);
                pNewHelper.m_dwCookie = nNewCookie;
                pNewHelper.m_MostraPaginaDelegate = value;
                m_aEventSinkHelpers.Add(pNewHelper);
            }
            finally
            {
                Monitor.Exit(this);
            }
        }
        public void remove_MostraPagina(__CPreview_MostraPaginaEventHandler value)
        {
            Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers == null)
                    return;
                int nCount = m_aEventSinkHelpers.Count;
                for (int i=0; i<nCount; i++)
                {
                    __CPreview_SinkHelper pCur = (__CPreview_SinkHelper)m_aEventSinkHelpers[i];
                    // Skips helpers for other events, whose MostraPagina field is null.
                    if (pCur.m_MostraPaginaDelegate != null &&  pCur.m_MostraPaginaDelegate.Equals(value))
                    {
                        m_aEventSinkHelpers.RemoveAt(i);
                        m_ConnectionPoint.Unadvise(pCur.m_dwCookie);
                        // Counts helpers of every event, so the connection stays open while any
                        // handler of any event remains.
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
            // Invokes the finalization logic now and then suppresses the garbage collector's own
            // call to it.
            this.Finalize();
            GC.SuppressFinalize(this);
        }
        public __CPreview_EventProvider(object pSource)
        {
            // Throws InvalidCastException if pSource does not implement IConnectionPointContainer.
            // No connection point is requested until the first add.
            m_ConnectionPointContainer = (IConnectionPointContainer)pSource;
        }
    }
}
