/*
 * Bridges .NET delegate subscriptions to COM connection-point events raised by the source object
 * passed to the constructor, for the BarraProgresso and VerificaProgressoCancelado events. The
 * connection is made lazily: the first add call runs Init, which finds the connection point, and
 * every add then advises a new sink helper that carries one delegate and its cookie. A remove call
 * finds the first helper holding an equal delegate and unadvises its cookie. When that helper was
 * the last one of either event, it releases the connection point and resets state, so the next add
 * reconnects. All add and remove calls lock on this instance.
 */
using System;
using System.Collections;
using System.Runtime.InteropServices;
using System.Runtime.InteropServices.ComTypes;
using System.Threading;
namespace ObveTra
{
    internal sealed partial class __GDD_EventProvider : __GDD_Event, IDisposable
    {
        /// <summary>
        /// Set by the constructor; only Init reads it, to look up the connection point.
        /// </summary>
        private IConnectionPointContainer m_ConnectionPointContainer;
        /// <summary>
        /// Holds one helper per subscribed handler, for both events together. It is null before the
        /// first add and again after the last remove.
        /// </summary>
        private ArrayList m_aEventSinkHelpers;
        /// <summary>
        /// Null means not connected. Add calls Init when it sees null, and remove sets it back to
        /// null after releasing it.
        /// </summary>
        private IConnectionPoint m_ConnectionPoint;

        private void Init()
        {
            IConnectionPoint pICP = null;
            // The event interface is identified by this fixed 16-byte identifier. If
            // FindConnectionPoint throws, neither field is set, so the next add retries Init.
            Guid iid = new Guid(new byte[] { 189, 65, 92, 57, 67, 93, 33, 74, 175, 160, 151, 203, 202, 65, 89, 138 });
            m_ConnectionPointContainer.FindConnectionPoint(ref iid, out pICP);
            m_ConnectionPoint = (IConnectionPoint)pICP;
            m_aEventSinkHelpers = new ArrayList();
        }
        
        public void add_BarraProgresso(__GDD_BarraProgressoEventHandler value)
        {
            Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                    Init();
                __GDD_SinkHelper pNewHelper = new __GDD_SinkHelper();
                int nNewCookie = 0;
                // Each handler gets its own sink and cookie, so adding the same delegate twice
                // advises twice and needs two removes.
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
        public void remove_BarraProgresso(__GDD_BarraProgressoEventHandler value)
        {
            Monitor.Enter(this);
            try
            {
                // A null list means nothing is subscribed, so there is nothing to unadvise.
                if (m_aEventSinkHelpers == null)
                    return;
                int nCount = m_aEventSinkHelpers.Count;
                for (int i=0; i<nCount; i++)
                {
                    __GDD_SinkHelper pCur = (__GDD_SinkHelper)m_aEventSinkHelpers[i];
                    // Helpers created for the other event have this field null and are skipped.
                    // Delegate Equals compares target and method, so a new delegate for the same
                    // method on the same instance matches.
                    if (pCur.m_BarraProgressoDelegate != null &&  pCur.m_BarraProgressoDelegate.Equals(value))
                    {
                        m_aEventSinkHelpers.RemoveAt(i);
                        m_ConnectionPoint.Unadvise(pCur.m_dwCookie);
                        // nCount is the size before RemoveAt. For example, with helpers [A, B],
                        // removing A sees 2 and keeps the connection. Removing B next sees 1,
                        // which releases the connection point and nulls both fields.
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
        public void add_VerificaProgressoCancelado(__GDD_VerificaProgressoCanceladoEventHandler value)
        {
            Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                    Init();
                __GDD_SinkHelper pNewHelper = new __GDD_SinkHelper();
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
        public void remove_VerificaProgressoCancelado(__GDD_VerificaProgressoCanceladoEventHandler value)
        {
            Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers == null)
                    return;
                int nCount = m_aEventSinkHelpers.Count;
                for (int i=0; i<nCount; i++)
                {
                    __GDD_SinkHelper pCur = (__GDD_SinkHelper)m_aEventSinkHelpers[i];
                    // Matches the same way as remove_BarraProgresso, but on the
                    // VerificaProgressoCancelado field; only the first matching helper is removed.
                    if (pCur.m_VerificaProgressoCanceladoDelegate != null &&  pCur.m_VerificaProgressoCanceladoDelegate.Equals(value))
                    {
                        m_aEventSinkHelpers.RemoveAt(i);
                        m_ConnectionPoint.Unadvise(pCur.m_dwCookie);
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
            // Runs the finalization logic directly, then tells the garbage collector not to run it
            // again for this object.
            this.Finalize();
            GC.SuppressFinalize(this);
        }
        public __GDD_EventProvider(object pSource)
        {
            // The cast throws InvalidCastException if pSource lacks IConnectionPointContainer. No
            // connection is made here, only on the first add.
            m_ConnectionPointContainer = (IConnectionPointContainer)pSource;
        }
    }
}
