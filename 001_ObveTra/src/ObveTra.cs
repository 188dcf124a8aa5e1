/*
 * Exposes seven parameterless notifications from a COM object as .NET events, by subscribing
 * managed sinks to one of the object's connection points. The constructor only stores the object
 * as an IConnectionPointContainer. The first add_ call runs Init, which finds the connection point
 * for a fixed interface ID and creates the shared sink list. Each add_ method advises a fresh sink
 * carrying one handler and records its cookie, and each remove_ method unadvises the first sink
 * holding an equal handler. When the last sink of any kind is removed, the connection point is
 * released and both fields return to null, so a later add_ starts over through Init.
 */
using System;
using System.Collections;
using System.Runtime.InteropServices;
using System.Runtime.InteropServices.Expando;
using System.Runtime;
using System.Runtime.CompilerServices;
using System.Threading;

namespace ObveTra
{
    /// <summary>
    /// One handler type per event, all taking no parameters, so a subscriber learns only that the
    /// event happened and gets no data with it.
    /// </summary>
    public delegate void __CSysCom_EnviandoEventHandler();
    public delegate void __CSysCom_RecebendoEventHandler();
    public delegate void __CSysCom_RecebidoEventHandler();
    public delegate void __CSysCom_LogonInicioEventHandler();
    public delegate void __CSysCom_LogonFimEventHandler();
    public delegate void __CSysCom_LogoffEventHandler();
    public delegate void __CSysCom_TerminarEventHandler();

    /// <summary>
    /// Kept out of COM exposure; the DispId values 1 through 7 number the seven events in the same
    /// order as the handler types declared above.
    /// </summary>
    [ComVisible(false)]
    public interface __CSysCom_Event
    {
        [DispId(1)]
        event __CSysCom_EnviandoEventHandler Enviando;

        [DispId(2)]
        event __CSysCom_RecebendoEventHandler Recebendo;

        [DispId(3)]
        event __CSysCom_RecebidoEventHandler Recebido;

        [DispId(4)]
        event __CSysCom_LogonInicioEventHandler LogonInicio;

        [DispId(5)]
        event __CSysCom_LogonFimEventHandler LogonFim;

        [DispId(6)]
        event __CSysCom_LogoffEventHandler Logoff;

        [DispId(7)]
        event __CSysCom_TerminarEventHandler Terminar;
    }

    internal sealed partial class __CSysCom_EventProvider : __CSysCom_Event, IDisposable
    {
        /// <summary>
        /// Set once by the constructor and read only by Init. It is never reset, so the provider
        /// can look the connection point up again after a full release.
        /// </summary>
        private System.Runtime.InteropServices.ComTypes.IConnectionPointContainer m_ConnectionPointContainer;
        /// <summary>
        /// Holds the sinks advised so far for all seven events together. It is null before the
        /// first subscription and again after the last removal, and its count decides when the
        /// connection point is released.
        /// </summary>
        private ArrayList m_aEventSinkHelpers;

        /// <summary>
        /// Null until the first subscription and again after the last removal; every add_ method
        /// tests it to decide whether Init must run first.
        /// </summary>
        private System.Runtime.InteropServices.ComTypes.IConnectionPoint m_ConnectionPoint;

        /// <summary>
        /// Runs under the instance lock, since its only callers are the add_ methods. If
        /// FindConnectionPoint throws, neither field is assigned, m_ConnectionPoint stays null, and
        /// the next add_ call tries again.
        /// </summary>
        private void Init()
        {
            System.Runtime.InteropServices.ComTypes.IConnectionPoint tmp;

            // Identifier of the outgoing event interface whose connection point is requested. It
            // is a local so it can be passed by ref, as FindConnectionPoint requires.
            Guid _g1 = new Guid(new byte[] {
                (0xdc),
                (0xfa),
                (0xd6),
                (0x8b),
                (0x60),
                (0xb6),
                (0xf7),
                (0x4e),
                (0xb5),
                (0xe8),
                (0xcc),
                (0x22),
                (0x5a),
                 (0xc9),
                 (0xf6),
                 (0x5c)
            });
            m_ConnectionPointContainer.FindConnectionPoint(ref _g1, out tmp);
            m_ConnectionPoint = tmp;

            // Init runs only while m_ConnectionPoint is null, so each new connection point is
            // paired with a new, empty sink list.
            m_aEventSinkHelpers = new ArrayList();
        }
        public void add_Enviando(__CSysCom_EnviandoEventHandler handler)
        {
            // Locks on the provider instance, so this call and every other add_ and remove_ call
            // on the same provider run one at a time. The finally block releases the lock even if
            // Init or Advise throws.
            Monitor.Enter(this);
            {
                try
                {
                    if (m_ConnectionPoint == null)
                    {
                        Init();
                    }
                    // Each subscription gets its own sink and its own Advise call. Subscribing the
                    // same handler twice therefore yields two sinks and two cookies, and the
                    // handler runs twice per notification.
                    __CSysCom_SinkHelper eventSinkHelper = new __CSysCom_SinkHelper();
                    int cookie;

                    // Advise hands the sink to the COM object and returns a cookie naming this one
                    // subscription. If it throws, the sink is never added to the list and the
                    // handler is not recorded.
                    m_ConnectionPoint.Advise(eventSinkHelper, out cookie);
                    // The cookie is kept on the sink because remove_Enviando needs it to unadvise
                    // exactly this subscription.
                    eventSinkHelper.m_dwCookie = cookie;
                    eventSinkHelper.m_EnviandoDelegate = handler;
                    // Only successfully advised sinks reach the list, so every entry has a cookie
                    // for the current connection point.
                    m_aEventSinkHelpers.Add(eventSinkHelper);
                }
                finally
                {
                    Monitor.Exit(this);
                }
            }
        }

        public void remove_Enviando(__CSysCom_EnviandoEventHandler handler)
        {
            Monitor.Enter(this);
            {
                try
                {
                    int index = 0;
                    int count = 0;

                    // A null list means nothing is subscribed, either because no add_ has run yet
                    // or because everything was removed, so the call does nothing. A handler that
                    // was never added is likewise ignored without error.
                    if (m_aEventSinkHelpers != null)
                    {
                        index = 0;
                        // Holds the list size before any removal. The check against 1 below uses
                        // it to detect that the sink being removed is the last one in the list.
                        count = m_aEventSinkHelpers.Count;
                        while (index < count)
                        {
                            __CSysCom_SinkHelper eventSinkHelper = (__CSysCom_SinkHelper)m_aEventSinkHelpers[index];
                            // Sinks created for other events have a null m_EnviandoDelegate and
                            // are skipped. The match uses delegate equality, so a separately
                            // created delegate for the same method and target also matches.
                            if ((eventSinkHelper.m_EnviandoDelegate != null) && (eventSinkHelper.m_EnviandoDelegate.Equals(handler)))
                            {
                                // The entry leaves the list before Unadvise runs. If Unadvise
                                // throws, the entry is already gone, and the finally block still
                                // releases the lock.
                                m_aEventSinkHelpers.RemoveAt(index);
                                m_ConnectionPoint.Unadvise(eventSinkHelper.m_dwCookie);

                                // Example: with one Enviando sink and one Logoff sink, count is 2,
                                // so removing the Enviando sink keeps the connection point.
                                // Removing the Logoff sink afterwards sees count 1 and releases
                                // it.
                                if (count == 1)
                                {
                                    // Drops this wrapper's reference to the connection point.
                                    // Nulling both fields makes the next add_ call run Init again,
                                    // so it gets a new connection point and a new list.
                                    Marshal.ReleaseComObject(m_ConnectionPoint);
                                    m_ConnectionPoint = null;
                                    m_aEventSinkHelpers = null;
                                }
                                // Stops after the first match, so a handler added twice needs two
                                // remove calls to be fully unsubscribed.
                                break;
                            }
                            index++;
                        }
                    }
                }
                finally
                {
                    Monitor.Exit(this);
                }
            }
        }

        /// <summary>
        /// Follows the same locked sequence as add_Enviando: Init if needed, then advise a new
        /// sink, keep its cookie, and store the handler in m_RecebendoDelegate.
        /// </summary>
        public void add_Recebendo(__CSysCom_RecebendoEventHandler handler)
        {
            Monitor.Enter(this);
            {
                try
                {
                    if (m_ConnectionPoint == null)
                    {
                        Init();
                    }

                    __CSysCom_SinkHelper eventSinkHelper = new __CSysCom_SinkHelper();
                    int cookie;

                    m_ConnectionPoint.Advise(eventSinkHelper, out cookie);
                    eventSinkHelper.m_dwCookie = cookie;
                    eventSinkHelper.m_RecebendoDelegate = handler;
                    m_aEventSinkHelpers.Add(eventSinkHelper);
                }
                finally
                {
                    Monitor.Exit(this);
                }
            }
        }

        /// <summary>
        /// Mirrors remove_Enviando, but matches on m_RecebendoDelegate, so sinks holding handlers
        /// for other events are passed over.
        /// </summary>
        public void remove_Recebendo(__CSysCom_RecebendoEventHandler handler)
        {
            Monitor.Enter(this);
            {
                try
                {
                    int index = 0;
                    int count = 0;

                    if (m_aEventSinkHelpers != null)
                    {
                        index = 0;
                        count = m_aEventSinkHelpers.Count;
                        while (index < count)
                        {
                            __CSysCom_SinkHelper eventSinkHelper = (__CSysCom_SinkHelper)m_aEventSinkHelpers[index];
                            if ((eventSinkHelper.m_RecebendoDelegate != null) && (eventSinkHelper.m_RecebendoDelegate.Equals(handler)))
                            {
                                m_aEventSinkHelpers.RemoveAt(index);
                                m_ConnectionPoint.Unadvise(eventSinkHelper.m_dwCookie);

                                // Example: with three sinks in the list, count is 3, so only the
                                // matched sink is unadvised and the connection point stays open
                                // for the other two.
                                if (count == 1)
                                {
                                    Marshal.ReleaseComObject(m_ConnectionPoint);
                                    m_ConnectionPoint = null;
                                    m_aEventSinkHelpers = null;
                                }
                                break;
                            }
                            index++;
                        }
                    }
                }
                finally
                {
                    Monitor.Exit(this);
                }
            }
        }

        /// <summary>
        /// Same steps as the other add_ methods, with the handler stored in m_RecebidoDelegate. The
        /// cookie is saved before the sink joins the list.
        /// </summary>
        public void add_Recebido(__CSysCom_RecebidoEventHandler handler)
        {
            Monitor.Enter(this);
            {
                try
                {
                    if (m_ConnectionPoint == null)
                    {
                        Init();
                    }

                    __CSysCom_SinkHelper eventSinkHelper = new __CSysCom_SinkHelper();
                    int cookie;

                    m_ConnectionPoint.Advise(eventSinkHelper, out cookie);
                    eventSinkHelper.m_dwCookie = cookie;
                    eventSinkHelper.m_RecebidoDelegate = handler;
                    m_aEventSinkHelpers.Add(eventSinkHelper);
                }
                finally
                {
                    Monitor.Exit(this);
                }
            }
        }

        /// <summary>
        /// Searches the shared list for the first sink whose m_RecebidoDelegate equals the handler,
        /// unadvises it by its cookie, and releases the connection point only if it was the sole
        /// remaining entry.
        /// </summary>
        public void remove_Recebido(__CSysCom_RecebidoEventHandler handler)
        {
            Monitor.Enter(this);
            {
                try
                {
                    int index = 0;
                    int count = 0;

                    if (m_aEventSinkHelpers != null)
                    {
                        index = 0;
                        count = m_aEventSinkHelpers.Count;
                        while (index < count)
                        {
                            __CSysCom_SinkHelper eventSinkHelper = (__CSysCom_SinkHelper)m_aEventSinkHelpers[index];
                            if ((eventSinkHelper.m_RecebidoDelegate != null) && (eventSinkHelper.m_RecebidoDelegate.Equals(handler)))
                            {
                                m_aEventSinkHelpers.RemoveAt(index);
                                m_ConnectionPoint.Unadvise(eventSinkHelper.m_dwCookie);

                                if (count == 1)
                                {
                                    Marshal.ReleaseComObject(m_ConnectionPoint);
                                    m_ConnectionPoint = null;
                                    m_aEventSinkHelpers = null;
                                }
                                break;
                            }
                            index++;
                        }
                    }
                }
                finally
                {
                    Monitor.Exit(this);
                }
            }
        }

        /// <summary>
        /// Subscribes a LogonInicio handler by advising its own sink. The first subscription of any
        /// kind also triggers Init here.
        /// </summary>
        public void add_LogonInicio(__CSysCom_LogonInicioEventHandler handler)
        {
            Monitor.Enter(this);
            {
                try
                {
                    if (m_ConnectionPoint == null)
                    {
                        Init();
                    }
                    __CSysCom_SinkHelper eventSinkHelper = new __CSysCom_SinkHelper();
                    int cookie;

                    m_ConnectionPoint.Advise(eventSinkHelper, out cookie);
                    eventSinkHelper.m_dwCookie = cookie;
                    eventSinkHelper.m_LogonInicioDelegate = handler;
                    m_aEventSinkHelpers.Add(eventSinkHelper);
                }
                finally
                {
                    Monitor.Exit(this);
                }
            }
        }

        /// <summary>
        /// Removal for LogonInicio. A handler registered under a different event is never matched
        /// here, even if it is the same delegate instance.
        /// </summary>
        public void remove_LogonInicio(__CSysCom_LogonInicioEventHandler handler)
        {
            Monitor.Enter(this);
            {
                try
                {
                    int index = 0;
                    int count = 0;

                    if (m_aEventSinkHelpers != null)
                    {
                        index = 0;
                        count = m_aEventSinkHelpers.Count;
                        while (index < count)
                        {
                            __CSysCom_SinkHelper eventSinkHelper = (__CSysCom_SinkHelper)m_aEventSinkHelpers[index];
                            if ((eventSinkHelper.m_LogonInicioDelegate != null) && (eventSinkHelper.m_LogonInicioDelegate.Equals(handler)))
                            {
                                m_aEventSinkHelpers.RemoveAt(index);
                                m_ConnectionPoint.Unadvise(eventSinkHelper.m_dwCookie);

                                if (count == 1)
                                {
                                    Marshal.ReleaseComObject(m_ConnectionPoint);
                                    m_ConnectionPoint = null;
                                    m_aEventSinkHelpers = null;
                                }
                                break;
                            }
                            index++;
                        }
                    }
                }
                finally
                {
                    Monitor.Exit(this);
                }
            }
        }

        /// <summary>
        /// Adds a LogonFim subscription under the lock. If Advise throws, m_ConnectionPoint may
        /// already have been set by Init while the list stays empty, and a later add_ reuses them.
        /// </summary>
        public void add_LogonFim(__CSysCom_LogonFimEventHandler handler)
        {
            Monitor.Enter(this);
            {
                try
                {
                    if (m_ConnectionPoint == null)
                    {
                        Init();
                    }

                    __CSysCom_SinkHelper eventSinkHelper = new __CSysCom_SinkHelper();
                    int cookie;

                    m_ConnectionPoint.Advise(eventSinkHelper, out cookie);
                    eventSinkHelper.m_dwCookie = cookie;
                    eventSinkHelper.m_LogonFimDelegate = handler;
                    m_aEventSinkHelpers.Add(eventSinkHelper);
                }
                finally
                {
                    Monitor.Exit(this);
                }
            }
        }

        /// <summary>
        /// Removes one LogonFim subscription. When the list was already null, the loop is skipped
        /// and the method returns after releasing the lock.
        /// </summary>
        public void remove_LogonFim(__CSysCom_LogonFimEventHandler handler)
        {
            Monitor.Enter(this);
            {
                try
                {
                    int index = 0;
                    int count = 0;

                    if (m_aEventSinkHelpers != null)
                    {
                        index = 0;
                        count = m_aEventSinkHelpers.Count;
                        while (index < count)
                        {
                            __CSysCom_SinkHelper eventSinkHelper = (__CSysCom_SinkHelper)m_aEventSinkHelpers[index];
                            if ((eventSinkHelper.m_LogonFimDelegate != null) && (eventSinkHelper.m_LogonFimDelegate.Equals(handler)))
                            {
                                m_aEventSinkHelpers.RemoveAt(index);
                                m_ConnectionPoint.Unadvise(eventSinkHelper.m_dwCookie);

                                if (count == 1)
                                {
                                    Marshal.ReleaseComObject(m_ConnectionPoint);
                                    m_ConnectionPoint = null;
                                    m_aEventSinkHelpers = null;
                                }
                                break;
                            }
                            index++;
                        }
                    }
                }
                finally
                {
                    Monitor.Exit(this);
                }
            }
        }

        /// <summary>
        /// Registers a Logoff handler on a newly advised sink and appends the sink to the shared
        /// list.
        /// </summary>
        public void add_Logoff(__CSysCom_LogoffEventHandler handler)
        {
            Monitor.Enter(this);
            {
                try
                {
                    if (m_ConnectionPoint == null)
                    {
                        Init();
                    }

                    __CSysCom_SinkHelper eventSinkHelper = new __CSysCom_SinkHelper();
                    int cookie;

                    m_ConnectionPoint.Advise(eventSinkHelper, out cookie);
                    eventSinkHelper.m_dwCookie = cookie;
                    eventSinkHelper.m_LogoffDelegate = handler;
                    m_aEventSinkHelpers.Add(eventSinkHelper);
                }
                finally
                {
                    Monitor.Exit(this);
                }
            }
        }

        /// <summary>
        /// Unsubscribes the first sink whose m_LogoffDelegate equals the handler. Once the last
        /// entry goes, m_aEventSinkHelpers is null, so further removals do nothing until a new add_
        /// call.
        /// </summary>
        public void remove_Logoff(__CSysCom_LogoffEventHandler handler)
        {
            Monitor.Enter(this);
            {
                try
                {
                    int index = 0;
                    int count = 0;

                    if (m_aEventSinkHelpers != null)
                    {
                        index = 0;
                        count = m_aEventSinkHelpers.Count;
                        while (index < count)
                        {
                            __CSysCom_SinkHelper eventSinkHelper = (__CSysCom_SinkHelper)m_aEventSinkHelpers[index];
                            if ((eventSinkHelper.m_LogoffDelegate != null) && (eventSinkHelper.m_LogoffDelegate.Equals(handler)))
                            {
                                m_aEventSinkHelpers.RemoveAt(index);
                                m_ConnectionPoint.Unadvise(eventSinkHelper.m_dwCookie);

                                if (count == 1)
                                {
                                    Marshal.ReleaseComObject(m_ConnectionPoint);
                                    m_ConnectionPoint = null;
                                    m_aEventSinkHelpers = null;
                                }
                                break;
                            }
                            index++;
                        }
                    }
                }
                finally
                {
                    Monitor.Exit(this);
                }
            }
        }

        /// <summary>
        /// Adds a Terminar handler by the same advise-then-record sequence used for every other
        /// event.
        /// </summary>
        public void add_Terminar(__CSysCom_TerminarEventHandler handler)
        {
            Monitor.Enter(this);
            {
                try
                {
                    if (m_ConnectionPoint == null)
                    {
                        Init();
                    }

                    __CSysCom_SinkHelper eventSinkHelper = new __CSysCom_SinkHelper();
                    int cookie;

                    m_ConnectionPoint.Advise(eventSinkHelper, out cookie);
                    eventSinkHelper.m_dwCookie = cookie;
                    eventSinkHelper.m_TerminarDelegate = handler;
                    m_aEventSinkHelpers.Add(eventSinkHelper);
                }
                finally
                {
                    Monitor.Exit(this);
                }
            }
        }

        /// <summary>
        /// Last of the seven removal methods, matching on m_TerminarDelegate. Like the others, it
        /// releases the connection point only when the shared list held exactly one sink.
        /// </summary>
        public void remove_Terminar(__CSysCom_TerminarEventHandler handler)
        {
            Monitor.Enter(this);
            {
                try
                {
                    int index = 0;
                    int count = 0;

                    if (m_aEventSinkHelpers != null)
                    {
                        index = 0;
                        count = m_aEventSinkHelpers.Count;
                        while (index < count)
                        {
                            __CSysCom_SinkHelper eventSinkHelper = (__CSysCom_SinkHelper)m_aEventSinkHelpers[index];
                            if ((eventSinkHelper.m_TerminarDelegate != null) && (eventSinkHelper.m_TerminarDelegate.Equals(handler)))
                            {
                                m_aEventSinkHelpers.RemoveAt(index);
                                m_ConnectionPoint.Unadvise(eventSinkHelper.m_dwCookie);

                                if (count == 1)
                                {
                                    Marshal.ReleaseComObject(m_ConnectionPoint);
                                    m_ConnectionPoint = null;
                                    m_aEventSinkHelpers = null;
                                }
                                break;
                            }
                            index++;
                        }
                    }
                }
                finally
                {
                    Monitor.Exit(this);
                }
            }
        }

        /// <summary>
        /// Explicit interface implementations route += and -= through the interface to the public
        /// add_ and remove_ methods, so both ways of subscribing take the same locked path and
        /// share one sink list.
        /// </summary>
        event __CSysCom_EnviandoEventHandler __CSysCom_Event.Enviando
        {
            add { add_Enviando(value); }
            remove { remove_Enviando(value); }
        }

        event __CSysCom_RecebendoEventHandler __CSysCom_Event.Recebendo
        {
            add { add_Recebendo(value); }
            remove { remove_Recebendo(value); }
        }

        event __CSysCom_RecebidoEventHandler __CSysCom_Event.Recebido
        {
            add { add_Recebido(value); }
            remove { remove_Recebido(value); }
        }

        event __CSysCom_LogonInicioEventHandler __CSysCom_Event.LogonInicio
        {
            add { add_LogonInicio(value); }
            remove { remove_LogonInicio(value); }
        }

        event __CSysCom_LogonFimEventHandler __CSysCom_Event.LogonFim
        {
            add { add_LogonFim(value); }
            remove { remove_LogonFim(value); }
        }

        event __CSysCom_LogoffEventHandler __CSysCom_Event.Logoff
        {
            add { add_Logoff(value); }
            remove { remove_Logoff(value); }
        }

        event __CSysCom_TerminarEventHandler __CSysCom_Event.Terminar
        {
            add { add_Terminar(value); }
            remove { remove_Terminar(value); }
        }

        /// <summary>
        /// Only converts the object. The cast throws InvalidCastException if the object does not
        /// expose IConnectionPointContainer. No connection point is looked up until the first
        /// subscription.
        /// </summary>
        public __CSysCom_EventProvider(object RCWObject)
        {
            m_ConnectionPointContainer = (System.Runtime.InteropServices.ComTypes.IConnectionPointContainer)RCWObject;
        }

        /// <summary>
        /// Calls Finalize directly, then SuppressFinalize, which keeps the garbage collector from
        /// running this object's finalizer afterwards.
        /// </summary>
        public void Dispose()
        {
            Finalize();
            GC.SuppressFinalize(this);
        }
    }
}
