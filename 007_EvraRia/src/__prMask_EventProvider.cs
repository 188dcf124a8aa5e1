/*
 * Forwards events from a COM connection point to .NET delegates for the __prMask events. Each add_
 * method connects on first use through Init, advises one new __prMask_SinkHelper per handler, and
 * keeps its cookie and delegate in a list that every event kind shares. Each remove_ method
 * unadvises the first helper whose slot for that event equals the delegate. When the last helper
 * of any kind goes, it releases the connection point and clears the state so a later add
 * reconnects. All add and remove calls lock on the provider instance.
 */
namespace EvraRia
{
    using Microsoft.VisualBasic;
    using Microsoft.VisualBasic.CompilerServices;
    using System;
    using System.Collections;
    using System.Reflection;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    using System.Runtime.InteropServices.ComTypes;
    using System.Threading;

    internal sealed partial class __prMask_EventProvider : __prMask_Event, IDisposable
    {
        /// <summary>
        /// Holds one entry per registered handler of any event; it is null before the first add and
        /// after the last removal.
        /// </summary>
        private ArrayList m_aEventSinkHelpers;
        /// <summary>
        /// Null means not connected, which tells the add_ methods to run Init first.
        /// </summary>
        private IConnectionPoint m_ConnectionPoint;
        private IConnectionPointContainer m_ConnectionPointContainer;

        /// <summary>
        /// Registers a Change handler as its own sink; adding the same delegate twice gives two
        /// cookies, and each remove_Change drops one.
        /// </summary>
        public void add_Change(__prMask_ChangeEventHandler value)
        {
            // Locking on the instance keeps add and remove calls from interleaving their changes
            // to the shared list and connection point.
            Monitor.Enter(this);
            try
            {
                // Connects on the first subscription, or on the first after a full release. If
                // Init throws, the field stays null and the finally still releases the lock.
                if (this.m_ConnectionPoint == null)
                {
                    this.Init();
                }
                __prMask_SinkHelper element = new __prMask_SinkHelper();
                int dwCookie = 0;
                // Advise returns the cookie that identifies this sink; if it throws, the helper is
                // never added to the list.
                this.m_ConnectionPoint.Advise(element, out dwCookie);
                element.m_dwCookie = dwCookie;
                element.m_ChangeDelegate = value;
                // Tracked only after a successful Advise, so every entry holds a cookie the
                // connection point issued.
                this.m_aEventSinkHelpers.Add(element);
            }
            finally
            {
                Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Subscribes a Click handler with the same lazy connect and per-handler sink; only the
        /// Click slot is filled.
        /// </summary>
        public void add_Click(__prMask_ClickEventHandler value)
        {
            Monitor.Enter(this);
            try
            {
                if (this.m_ConnectionPoint == null)
                {
                    this.Init();
                }
                __prMask_SinkHelper element = new __prMask_SinkHelper();
                int dwCookie = 0;
                this.m_ConnectionPoint.Advise(element, out dwCookie);
                element.m_dwCookie = dwCookie;
                element.m_ClickDelegate = value;
                this.m_aEventSinkHelpers.Add(element);
            }
            finally
            {
                Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Subscribes a KeyDown handler; the unset slots let remove_ methods for other events skip
        /// this helper.
        /// </summary>
        public void add_KeyDown(__prMask_KeyDownEventHandler value)
        {
            Monitor.Enter(this);
            try
            {
                if (this.m_ConnectionPoint == null)
                {
                    this.Init();
                }
                __prMask_SinkHelper element = new __prMask_SinkHelper();
                int dwCookie = 0;
                this.m_ConnectionPoint.Advise(element, out dwCookie);
                element.m_dwCookie = dwCookie;
                element.m_KeyDownDelegate = value;
                this.m_aEventSinkHelpers.Add(element);
            }
            finally
            {
                Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Subscribes a KeyPress handler; this handler alone is enough to keep the shared
        /// connection alive.
        /// </summary>
        public void add_KeyPress(__prMask_KeyPressEventHandler value)
        {
            Monitor.Enter(this);
            try
            {
                if (this.m_ConnectionPoint == null)
                {
                    this.Init();
                }
                __prMask_SinkHelper element = new __prMask_SinkHelper();
                int dwCookie = 0;
                this.m_ConnectionPoint.Advise(element, out dwCookie);
                element.m_dwCookie = dwCookie;
                element.m_KeyPressDelegate = value;
                this.m_aEventSinkHelpers.Add(element);
            }
            finally
            {
                Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Stores the container without connecting; the cast throws InvalidCastException if
        /// pContainer lacks IConnectionPointContainer.
        /// </summary>
        public __prMask_EventProvider(object pContainer)
        {
            this.m_ConnectionPointContainer = (IConnectionPointContainer) pContainer;
        }

        /// <summary>
        /// Runs Finalize through reflection, via the NonPublic lookup on object, then suppresses a
        /// second run by the garbage collector.
        /// </summary>
        public void Dispose()
        {
            typeof(object).GetMethod("Finalize", BindingFlags.Instance | BindingFlags.NonPublic).Invoke(this, null);
            GC.SuppressFinalize(this);
        }

        /// <summary>
        /// Finds the connection point for riid and starts an empty list; the add_ methods call it
        /// only while m_ConnectionPoint is null.
        /// </summary>
        private void Init()
        {
            IConnectionPoint ppCP = null;
            // Interface id passed to FindConnectionPoint to select the outgoing interface.
            Guid riid = new Guid(new byte[] { 0xc9, 0x13, 210, 0x4f, 0x72, 0x34, 0xd7, 0x11, 0xad, 0xfc, 0, 0x40, 0xa7, 4, 130, 0xac });
            this.m_ConnectionPointContainer.FindConnectionPoint(ref riid, out ppCP);
            this.m_ConnectionPoint = (IConnectionPoint) ppCP;
            this.m_aEventSinkHelpers = new ArrayList();
        }

        /// <summary>
        /// Detaches the first helper whose Change slot equals value; a missing list or no match
        /// changes nothing.
        /// </summary>
        public void remove_Change(__prMask_ChangeEventHandler value)
        {
            Monitor.Enter(this);
            try
            {
                if (this.m_aEventSinkHelpers != null)
                {
                    // Count is read before removal, so count <= 1 below means the list held only
                    // the matched helper.
                    int count = this.m_aEventSinkHelpers.Count;
                    int index = 0;
                    if (0 < count)
                    {
                        while (true)
                        {
                            __prMask_SinkHelper helper = (__prMask_SinkHelper) this.m_aEventSinkHelpers[index];
                            // Delegate.Equals compares target and method; helpers made for other
                            // events have a null Change slot and are skipped.
                            if ((helper.m_ChangeDelegate != null) && helper.m_ChangeDelegate.Equals(value))
                            {
                                this.m_aEventSinkHelpers.RemoveAt(index);
                                this.m_ConnectionPoint.Unadvise(helper.m_dwCookie);
                                if (count <= 1)
                                {
                                    // Releasing the COM wrapper and nulling both fields makes the
                                    // next add_ method run Init again.
                                    Marshal.ReleaseComObject(this.m_ConnectionPoint);
                                    this.m_ConnectionPoint = null;
                                    this.m_aEventSinkHelpers = null;
                                }
                                break;
                            }
                            index++;
                            if (index >= count)
                            {
                                break;
                            }
                        }
                    }
                }
            }
            finally
            {
                Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Removes one Click registration, with the same scan and release rules as remove_Change.
        /// </summary>
        public void remove_Click(__prMask_ClickEventHandler value)
        {
            Monitor.Enter(this);
            try
            {
                if (this.m_aEventSinkHelpers != null)
                {
                    int count = this.m_aEventSinkHelpers.Count;
                    int index = 0;
                    if (0 < count)
                    {
                        while (true)
                        {
                            __prMask_SinkHelper helper = (__prMask_SinkHelper) this.m_aEventSinkHelpers[index];
                            if ((helper.m_ClickDelegate != null) && helper.m_ClickDelegate.Equals(value))
                            {
                                this.m_aEventSinkHelpers.RemoveAt(index);
                                this.m_ConnectionPoint.Unadvise(helper.m_dwCookie);
                                if (count <= 1)
                                {
                                    Marshal.ReleaseComObject(this.m_ConnectionPoint);
                                    this.m_ConnectionPoint = null;
                                    this.m_aEventSinkHelpers = null;
                                }
                                break;
                            }
                            index++;
                            if (index >= count)
                            {
                                break;
                            }
                        }
                    }
                }
            }
            finally
            {
                Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Removes one KeyDown registration; only the first matching helper is detached on each
        /// call.
        /// </summary>
        public void remove_KeyDown(__prMask_KeyDownEventHandler value)
        {
            Monitor.Enter(this);
            try
            {
                if (this.m_aEventSinkHelpers != null)
                {
                    int count = this.m_aEventSinkHelpers.Count;
                    int index = 0;
                    if (0 < count)
                    {
                        while (true)
                        {
                            __prMask_SinkHelper helper = (__prMask_SinkHelper) this.m_aEventSinkHelpers[index];
                            if ((helper.m_KeyDownDelegate != null) && helper.m_KeyDownDelegate.Equals(value))
                            {
                                this.m_aEventSinkHelpers.RemoveAt(index);
                                this.m_ConnectionPoint.Unadvise(helper.m_dwCookie);
                                if (count <= 1)
                                {
                                    Marshal.ReleaseComObject(this.m_ConnectionPoint);
                                    this.m_ConnectionPoint = null;
                                    this.m_aEventSinkHelpers = null;
                                }
                                break;
                            }
                            index++;
                            if (index >= count)
                            {
                                break;
                            }
                        }
                    }
                }
            }
            finally
            {
                Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Removes one KeyPress registration; once no helper remains, the connection point is
        /// released.
        /// </summary>
        public void remove_KeyPress(__prMask_KeyPressEventHandler value)
        {
            Monitor.Enter(this);
            try
            {
                if (this.m_aEventSinkHelpers != null)
                {
                    int count = this.m_aEventSinkHelpers.Count;
                    int index = 0;
                    if (0 < count)
                    {
                        while (true)
                        {
                            __prMask_SinkHelper helper = (__prMask_SinkHelper) this.m_aEventSinkHelpers[index];
                            if ((helper.m_KeyPressDelegate != null) && helper.m_KeyPressDelegate.Equals(value))
                            {
                                this.m_aEventSinkHelpers.RemoveAt(index);
                                this.m_ConnectionPoint.Unadvise(helper.m_dwCookie);
                                if (count <= 1)
                                {
                                    Marshal.ReleaseComObject(this.m_ConnectionPoint);
                                    this.m_ConnectionPoint = null;
                                    this.m_aEventSinkHelpers = null;
                                }
                                break;
                            }
                            index++;
                            // The scan ends after checking all count entries without a match.
                            if (index >= count)
                            {
                                break;
                            }
                        }
                    }
                }
            }
            finally
            {
                Monitor.Exit(this);
            }
        }
    }
}
