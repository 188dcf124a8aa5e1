/*
 * Forwards events from a COM connection point to .NET delegates for the __prCommand events. Each
 * add_ method connects on first use through Init, then creates one __prCommand_SinkHelper per
 * handler. It registers that helper with Advise and stores the returned cookie and the delegate in
 * a list that every event kind shares. Each remove_ method finds the first helper whose slot for
 * its event equals the given delegate and unadvises it by cookie. When the last helper of any kind
 * is removed, the connection point is released and the state is reset, so a later add connects
 * again. Every add and remove locks on the provider instance, so the list and the connection point
 * are always changed under one lock.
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

    internal sealed partial class __prCommand_EventProvider : __prCommand_Event, IDisposable
    {
        /// <summary>
        /// Holds one entry per registered handler, whatever its event. It is null before the first
        /// add and again after the last removal, and the remove_ methods treat null as nothing to
        /// remove.
        /// </summary>
        private ArrayList m_aEventSinkHelpers;
        /// <summary>
        /// Null means not connected; each add_ method checks it to decide whether Init must run
        /// before Advise.
        /// </summary>
        private IConnectionPoint m_ConnectionPoint;
        /// <summary>
        /// Set once by the constructor; Init reads it whenever a connection has to be made or made
        /// again.
        /// </summary>
        private IConnectionPointContainer m_ConnectionPointContainer;

        /// <summary>
        /// Registers a Click handler as its own COM sink. Adding the same delegate twice creates
        /// two sinks with two cookies, and each remove_Click call drops only one of them.
        /// </summary>
        public void add_Click(__prCommand_ClickEventHandler value)
        {
            // Locks on the provider itself, so concurrent add and remove calls cannot interleave
            // their changes to the list and the connection point.
            Monitor.Enter(this);
            try
            {
                // This branch runs on the first subscription, or on the first one after the last
                // removal released the connection. If Init throws, the field stays null and the
                // next add tries again, and the finally still releases the lock.
                if (this.m_ConnectionPoint == null)
                {
                    this.Init();
                }
                __prCommand_SinkHelper element = new __prCommand_SinkHelper();
                int dwCookie = 0;
                // Advise hooks the new sink to the COM source and returns a cookie that identifies
                // this subscription. If Advise throws, the helper never reaches the list.
                this.m_ConnectionPoint.Advise(element, out dwCookie);
                // The cookie is kept on the helper because remove_Click must pass this exact value
                // to Unadvise to detach the same sink.
                element.m_dwCookie = dwCookie;
                element.m_ClickDelegate = value;
                // Helpers are tracked only after Advise succeeds, so every entry in the list
                // carries a cookie the connection point issued.
                this.m_aEventSinkHelpers.Add(element);
            }
            finally
            {
                Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Same steps as add_Click, but the delegate goes into the helper's KeyDown slot. The other
        /// slots stay unset, which is how the remove_ methods tell apart helpers made for different
        /// events.
        /// </summary>
        public void add_KeyDown(__prCommand_KeyDownEventHandler value)
        {
            Monitor.Enter(this);
            try
            {
                // Connects lazily here as well; a KeyDown handler registered alone is enough to
                // create and keep the shared connection.
                if (this.m_ConnectionPoint == null)
                {
                    this.Init();
                }
                __prCommand_SinkHelper element = new __prCommand_SinkHelper();
                int dwCookie = 0;
                this.m_ConnectionPoint.Advise(element, out dwCookie);
                element.m_dwCookie = dwCookie;
                // Only the KeyDown slot is filled; remove_KeyDown matches on this slot alone.
                element.m_KeyDownDelegate = value;
                this.m_aEventSinkHelpers.Add(element);
            }
            finally
            {
                Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Subscribes a KeyPress handler with its own sink and cookie, under the same instance lock
        /// as the other add_ methods.
        /// </summary>
        public void add_KeyPress(__prCommand_KeyPressEventHandler value)
        {
            Monitor.Enter(this);
            try
            {
                if (this.m_ConnectionPoint == null)
                {
                    this.Init();
                }
                __prCommand_SinkHelper element = new __prCommand_SinkHelper();
                int dwCookie = 0;
                // Each Advise call yields a separate cookie, so two KeyPress handlers can later be
                // detached one at a time.
                this.m_ConnectionPoint.Advise(element, out dwCookie);
                element.m_dwCookie = dwCookie;
                // remove_KeyPress looks only at this slot when searching for a match.
                element.m_KeyPressDelegate = value;
                this.m_aEventSinkHelpers.Add(element);
            }
            finally
            {
                Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Subscribes a KeyUp handler. It connects first if no handler of any kind is registered at
        /// the moment.
        /// </summary>
        public void add_KeyUp(__prCommand_KeyUpEventHandler value)
        {
            Monitor.Enter(this);
            try
            {
                if (this.m_ConnectionPoint == null)
                {
                    this.Init();
                }
                __prCommand_SinkHelper element = new __prCommand_SinkHelper();
                int dwCookie = 0;
                this.m_ConnectionPoint.Advise(element, out dwCookie);
                element.m_dwCookie = dwCookie;
                // The cookie set above and this delegate live on the same helper, which keeps each
                // subscription and its handler paired for removal.
                element.m_KeyUpDelegate = value;
                this.m_aEventSinkHelpers.Add(element);
            }
            finally
            {
                Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Subscribes a MouseDown handler through a fresh sink helper. Helpers are never shared
        /// between handlers.
        /// </summary>
        public void add_MouseDown(__prCommand_MouseDownEventHandler value)
        {
            Monitor.Enter(this);
            try
            {
                if (this.m_ConnectionPoint == null)
                {
                    this.Init();
                }
                __prCommand_SinkHelper element = new __prCommand_SinkHelper();
                int dwCookie = 0;
                this.m_ConnectionPoint.Advise(element, out dwCookie);
                element.m_dwCookie = dwCookie;
                // Filling only the MouseDown slot lets remove_MouseDown skip helpers added for
                // other events.
                element.m_MouseDownDelegate = value;
                this.m_aEventSinkHelpers.Add(element);
            }
            finally
            {
                Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Subscribes a MouseMove handler; the lazy connect, Advise and bookkeeping follow the same
        /// order as add_Click.
        /// </summary>
        public void add_MouseMove(__prCommand_MouseMoveEventHandler value)
        {
            Monitor.Enter(this);
            try
            {
                if (this.m_ConnectionPoint == null)
                {
                    this.Init();
                }
                __prCommand_SinkHelper element = new __prCommand_SinkHelper();
                int dwCookie = 0;
                this.m_ConnectionPoint.Advise(element, out dwCookie);
                element.m_dwCookie = dwCookie;
                // remove_MouseMove matches on this slot.
                element.m_MouseMoveDelegate = value;
                this.m_aEventSinkHelpers.Add(element);
            }
            finally
            {
                Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Subscribes a MouseUp handler under the instance lock; the lock is released in the
        /// finally even if Init or Advise throws.
        /// </summary>
        public void add_MouseUp(__prCommand_MouseUpEventHandler value)
        {
            Monitor.Enter(this);
            try
            {
                if (this.m_ConnectionPoint == null)
                {
                    this.Init();
                }
                __prCommand_SinkHelper element = new __prCommand_SinkHelper();
                int dwCookie = 0;
                this.m_ConnectionPoint.Advise(element, out dwCookie);
                element.m_dwCookie = dwCookie;
                // Only the MouseUp slot is set on this helper.
                element.m_MouseUpDelegate = value;
                this.m_aEventSinkHelpers.Add(element);
            }
            finally
            {
                Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Subscribes a ValidaClick handler with the same lazy connect and per-handler sink as the
        /// other add_ methods.
        /// </summary>
        public void add_ValidaClick(__prCommand_ValidaClickEventHandler value)
        {
            Monitor.Enter(this);
            try
            {
                if (this.m_ConnectionPoint == null)
                {
                    this.Init();
                }
                __prCommand_SinkHelper element = new __prCommand_SinkHelper();
                int dwCookie = 0;
                this.m_ConnectionPoint.Advise(element, out dwCookie);
                element.m_dwCookie = dwCookie;
                // remove_ValidaClick finds this helper again by comparing this slot.
                element.m_ValidaClickDelegate = value;
                this.m_aEventSinkHelpers.Add(element);
            }
            finally
            {
                Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Only stores the container and does not connect; connecting waits for the first add_
        /// call. The cast throws InvalidCastException if pContainer does not implement
        /// IConnectionPointContainer.
        /// </summary>
        public __prCommand_EventProvider(object pContainer)
        {
            this.m_ConnectionPointContainer = (IConnectionPointContainer) pContainer;
        }

        /// <summary>
        /// Finds the connection point for the interface id in riid and starts an empty sink list.
        /// The add_ methods call it only while m_ConnectionPoint is null.
        /// </summary>
        private void Init()
        {
            IConnectionPoint ppCP = null;
            // Interface id passed to FindConnectionPoint to select which outgoing interface this
            // provider connects to.
            Guid riid = new Guid(new byte[] { 70, 0xc4, 0xfc, 0x99, 8, 0x89, 220, 0x49, 0xbf, 0x44, 0xb0, 0x5c, 0x6d, 0x81, 0xd3, 0xb3 });
            this.m_ConnectionPointContainer.FindConnectionPoint(ref riid, out ppCP);
            this.m_ConnectionPoint = (IConnectionPoint) ppCP;
            // A new list replaces any previous one; nothing tracked before this call stays
            // reachable through the field.
            this.m_aEventSinkHelpers = new ArrayList();
        }

        /// <summary>
        /// Detaches the first helper whose Click slot equals value. If no handler is registered, or
        /// value matches nothing, everything stays unchanged.
        /// </summary>
        public void remove_Click(__prCommand_ClickEventHandler value)
        {
            Monitor.Enter(this);
            try
            {
                // A null list means no handler of any kind is registered, either never added or
                // all removed, so there is nothing to unadvise.
                if (this.m_aEventSinkHelpers != null)
                {
                    // Count is taken before any removal, so count <= 1 below means the list held
                    // only the helper now being removed.
                    int count = this.m_aEventSinkHelpers.Count;
                    int index = 0;
                    if (0 < count)
                    {
                        while (true)
                        {
                            __prCommand_SinkHelper helper = (__prCommand_SinkHelper) this.m_aEventSinkHelpers[index];
                            // Helpers added for other events have a null Click slot and are
                            // skipped. Delegate.Equals compares target and method, so a separately
                            // created delegate for the same method and object also matches.
                            if ((helper.m_ClickDelegate != null) && helper.m_ClickDelegate.Equals(value))
                            {
                                this.m_aEventSinkHelpers.RemoveAt(index);
                                // The helper is already out of the list; its stored cookie now
                                // detaches the matching sink from the COM source.
                                this.m_ConnectionPoint.Unadvise(helper.m_dwCookie);
                                // Example: with one Click and one KeyDown handler registered,
                                // count is 2, so removing Click keeps the connection for KeyDown.
                                // Removing KeyDown afterwards sees count 1 and releases it.
                                if (count <= 1)
                                {
                                    // Releasing the COM wrapper and nulling both fields returns
                                    // the provider to its unconnected state, so the next add_
                                    // method runs Init again.
                                    Marshal.ReleaseComObject(this.m_ConnectionPoint);
                                    this.m_ConnectionPoint = null;
                                    this.m_aEventSinkHelpers = null;
                                }
                                // Only the first match is removed on each call; a handler added
                                // twice needs two calls.
                                break;
                            }
                            index++;
                            // The scan stops once all count entries have been checked without a
                            // match.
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
        /// Removes one KeyDown registration by matching the helper's KeyDown slot, with the same
        /// scan and release rules as remove_Click.
        /// </summary>
        public void remove_KeyDown(__prCommand_KeyDownEventHandler value)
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
                            __prCommand_SinkHelper helper = (__prCommand_SinkHelper) this.m_aEventSinkHelpers[index];
                            // A null KeyDown slot marks a helper made for another event.
                            if ((helper.m_KeyDownDelegate != null) && helper.m_KeyDownDelegate.Equals(value))
                            {
                                this.m_aEventSinkHelpers.RemoveAt(index);
                                this.m_ConnectionPoint.Unadvise(helper.m_dwCookie);
                                if (count <= 1)
                                {
                                    // Releases only when the removed KeyDown helper was the last
                                    // entry of any kind.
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
        /// Removes one KeyPress registration; a value that was never added leaves the list and the
        /// connection untouched.
        /// </summary>
        public void remove_KeyPress(__prCommand_KeyPressEventHandler value)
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
                            __prCommand_SinkHelper helper = (__prCommand_SinkHelper) this.m_aEventSinkHelpers[index];
                            // Matching uses delegate equality, not reference identity of the
                            // helper.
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
        /// Removes one KeyUp registration and disconnects entirely if it was the last subscription.
        /// </summary>
        public void remove_KeyUp(__prCommand_KeyUpEventHandler value)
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
                            __prCommand_SinkHelper helper = (__prCommand_SinkHelper) this.m_aEventSinkHelpers[index];
                            // Only helpers with a KeyUp delegate can match.
                            if ((helper.m_KeyUpDelegate != null) && helper.m_KeyUpDelegate.Equals(value))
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
        /// Removes one MouseDown registration under the instance lock.
        /// </summary>
        public void remove_MouseDown(__prCommand_MouseDownEventHandler value)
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
                            __prCommand_SinkHelper helper = (__prCommand_SinkHelper) this.m_aEventSinkHelpers[index];
                            // Example: if MouseDown was added twice with the same delegate, the
                            // first call removes the helper at the lower index and the second
                            // removes the other.
                            if ((helper.m_MouseDownDelegate != null) && helper.m_MouseDownDelegate.Equals(value))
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
        /// Removes one MouseMove registration by matching its slot.
        /// </summary>
        public void remove_MouseMove(__prCommand_MouseMoveEventHandler value)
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
                            __prCommand_SinkHelper helper = (__prCommand_SinkHelper) this.m_aEventSinkHelpers[index];
                            if ((helper.m_MouseMoveDelegate != null) && helper.m_MouseMoveDelegate.Equals(value))
                            {
                                this.m_aEventSinkHelpers.RemoveAt(index);
                                this.m_ConnectionPoint.Unadvise(helper.m_dwCookie);
                                // Count was read before RemoveAt, so this is the state of the list
                                // before the removal.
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
        /// Removes one MouseUp registration; when the list is null, this returns without touching
        /// the connection point.
        /// </summary>
        public void remove_MouseUp(__prCommand_MouseUpEventHandler value)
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
                            __prCommand_SinkHelper helper = (__prCommand_SinkHelper) this.m_aEventSinkHelpers[index];
                            if ((helper.m_MouseUpDelegate != null) && helper.m_MouseUpDelegate.Equals(value))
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
        /// Removes one ValidaClick registration, following the same scan, unadvise and release
        /// steps as the other remove_ methods.
        /// </summary>
        public void remove_ValidaClick(__prCommand_ValidaClickEventHandler value)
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
                            __prCommand_SinkHelper helper = (__prCommand_SinkHelper) this.m_aEventSinkHelpers[index];
                            if ((helper.m_ValidaClickDelegate != null) && helper.m_ValidaClickDelegate.Equals(value))
                            {
                                this.m_aEventSinkHelpers.RemoveAt(index);
                                this.m_ConnectionPoint.Unadvise(helper.m_dwCookie);
                                // Once no helper of any kind remains, the connection point is
                                // released and the list becomes null.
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
        /// Runs the instance's Finalize through reflection; Finalize is a protected instance method
        /// of object, hence the NonPublic lookup. SuppressFinalize then stops the garbage collector
        /// from running it a second time.
        /// </summary>
        public void Dispose()
        {
            typeof(object).GetMethod("Finalize", BindingFlags.Instance | BindingFlags.NonPublic).Invoke(this, null);
            GC.SuppressFinalize(this);
        }
    }
}
