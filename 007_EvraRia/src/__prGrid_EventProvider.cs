/*
 * Bridges .NET handlers for eight grid events to a COM object's outgoing event interface. Each
 * add_ method locks the instance and connects on first use through Init. It then registers a fresh
 * __prGrid_SinkHelper with Advise and keeps it, with its cookie, in one list shared by every
 * event. Each remove_ method finds the first helper holding an equal delegate for its event and
 * detaches it with Unadvise. When that was the only helper left of any kind, it also releases the
 * connection point, so the next add connects again.
 */
namespace EvraRia
{
    using System;
    using System.Collections;
    using System.Runtime.InteropServices;
    
    
    [ComVisible(false)]
    [TypeLibType(((short)(512)))]
    internal sealed partial class __prGrid_EventProvider : __prGrid_Event, IDisposable
    {
        /// <summary>
        /// Set once by the constructor and read only by Init to look up the event connection point.
        /// </summary>
        private System.Runtime.InteropServices.ComTypes.IConnectionPointContainer m_ConnectionPointContainer;
        /// <summary>
        /// Holds one sink helper per added handler, for every event type together. It is null
        /// before the first add and again after the last helper is removed.
        /// </summary>
        private System.Collections.ArrayList m_aEventSinkHelpers;
        /// <summary>
        /// Null means not connected. Every add tests it to decide whether Init must run, and
        /// removing the last helper sets it back to null.
        /// </summary>
        private System.Runtime.InteropServices.ComTypes.IConnectionPoint m_ConnectionPoint;
        /// <summary>
        /// Resolves the connection point for the event interface named by the IID built from the
        /// byte array, then starts a new empty helper list. Every caller holds the lock and calls
        /// it only while m_ConnectionPoint is null.
        /// </summary>
        private void Init()
        {
            System.Runtime.InteropServices.ComTypes.IConnectionPoint pCPOut;
            System.Guid RIID;
            pCPOut = null;
            RIID = new System.Guid(new byte[] {
                        1,
                        218,
                        26,
                        170,
                        67,
                        213,
                        246,
                        71,
                        161,
                        171,
                        224,
                        123,
                        26,
                        128,
                        15,
                        74});
            // The ComTypes signature returns nothing, so a failing HRESULT surfaces as an
            // exception here. Both fields then keep their old values, and a later add tries the
            // lookup again.
            m_ConnectionPointContainer.FindConnectionPoint(ref RIID, out pCPOut);
            m_ConnectionPoint = ((System.Runtime.InteropServices.ComTypes.IConnectionPoint)(pCPOut));
            // Created only after the lookup, so a failed lookup never leaves a fresh list beside a
            // null connection point.
            m_aEventSinkHelpers = new System.Collections.ArrayList();
        }
        
        /// <summary>
        /// Subscribes one handler. It connects on first use, registers a new sink with the COM
        /// source and records it so remove_HabilitaMenu can find it. Adding the same delegate twice
        /// creates two helpers and two registrations, and each needs its own remove call.
        /// </summary>
        public void add_HabilitaMenu(__prGrid_HabilitaMenuEventHandler handler)
        {
            // Locking on the instance serialises every add and remove in this class. Two threads
            // therefore cannot both see a null connection point and run Init, or change the list
            // at the same moment.
            System.Threading.Monitor.Enter(this);
            try
            {
                // Lazy connection: the lookup happens on the first add, or on the first add after
                // the last helper released the connection.
                if ((m_ConnectionPoint == null))
                {
                    this.Init();
                }
                __prGrid_SinkHelper sinkHelper = new __prGrid_SinkHelper();
                int aspNetHack;
                // Advise returns the cookie for this one registration. It is kept on the helper
                // because Unadvise needs exactly that value to detach it.
                this.m_ConnectionPoint.Advise(sinkHelper, out aspNetHack);
                sinkHelper.m_dwCookie = aspNetHack;
                // Only this event's delegate field is set on the helper. remove_HabilitaMenu later
                // searches by this same field.
                sinkHelper.m_HabilitaMenuDelegate = handler;
                // Reached only after Advise succeeded, so a failed registration leaves no helper
                // in the list. The finally block releases the lock either way.
                this.m_aEventSinkHelpers.Add(sinkHelper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// Unsubscribes one handler. It scans the helpers in insertion order for the first whose
        /// HabilitaMenu delegate equals handler, removes it from the list, calls Unadvise with its
        /// cookie and stops. A handler never added, a null handler, or a call before any add
        /// changes nothing.
        /// </summary>
        public void remove_HabilitaMenu(__prGrid_HabilitaMenuEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                // A null list means nothing is connected, either before the first add or after the
                // last helper released the connection point.
                if ((m_aEventSinkHelpers != null))
                {
                    // count is read before any RemoveAt. The loop breaks right after a removal, so
                    // the stale value never drives another iteration.
                    int count = m_aEventSinkHelpers.Count;
                    int index = 0;
                    if ((0 < count))
                    {
                        do
                        {
                            __prGrid_SinkHelper sinkHelper = ((__prGrid_SinkHelper)(this.m_aEventSinkHelpers[index]));
                            // Delegate equality compares the method and the target, so a
                            // separately built delegate for the same method and object still
                            // matches. The null check skips helpers that hold no delegate for this
                            // event.
                            if (((sinkHelper.m_HabilitaMenuDelegate != null) 
                                        && ((sinkHelper.m_HabilitaMenuDelegate.Equals(((object)(handler))) == true))))
                            {
                                this.m_aEventSinkHelpers.RemoveAt(index);
                                this.m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
                                // count is the list size before this removal and counts helpers of
                                // every event, so 1 means the list is now empty. Example: after
                                // add_HabilitaMenu and add_MenuClick, removing MenuClick sees
                                // count 2 and keeps the connection. Removing HabilitaMenu then
                                // sees count 1 and releases it.
                                if ((count == 1))
                                {
                                    // Releases the runtime wrapper for the connection point. Both
                                    // fields are then nulled, which returns the provider to its
                                    // unconnected state so the next add runs Init again.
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
        /// Follows the same lock, connect, Advise and record order as add_HabilitaMenu, storing the
        /// handler in the helper's MenuClick field.
        /// </summary>
        public void add_MenuClick(__prGrid_MenuClickEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if ((m_ConnectionPoint == null))
                {
                    this.Init();
                }
                __prGrid_SinkHelper sinkHelper = new __prGrid_SinkHelper();
                int aspNetHack;
                // Each helper gets its own Advise call, so the COM source holds one registration
                // per helper in the list and each has its own cookie.
                this.m_ConnectionPoint.Advise(sinkHelper, out aspNetHack);
                sinkHelper.m_dwCookie = aspNetHack;
                sinkHelper.m_MenuClickDelegate = handler;
                this.m_aEventSinkHelpers.Add(sinkHelper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// Mirrors remove_HabilitaMenu but matches only on the MenuClick field. Helpers added
        /// through other events' add_ methods are left in place.
        /// </summary>
        public void remove_MenuClick(__prGrid_MenuClickEventHandler handler)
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
                            __prGrid_SinkHelper sinkHelper = ((__prGrid_SinkHelper)(this.m_aEventSinkHelpers[index]));
                            if (((sinkHelper.m_MenuClickDelegate != null) 
                                        && ((sinkHelper.m_MenuClickDelegate.Equals(((object)(handler))) == true))))
                            {
                                this.m_aEventSinkHelpers.RemoveAt(index);
                                this.m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
                                // The size test covers helpers of all events. Removing the last
                                // MenuClick handler therefore keeps the connection while any other
                                // event still has a helper.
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
        /// Registers an AntesdeExibirControle handler. The null test on m_ConnectionPoint happens
        /// inside the lock, so a concurrent add cannot slip between the test and Init.
        /// </summary>
        public void add_AntesdeExibirControle(__prGrid_AntesdeExibirControleEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if ((m_ConnectionPoint == null))
                {
                    this.Init();
                }
                __prGrid_SinkHelper sinkHelper = new __prGrid_SinkHelper();
                int aspNetHack;
                // If Advise throws, the new helper is dropped before it reaches the list.
                // m_ConnectionPoint stays set from Init, so the next add skips the lookup.
                this.m_ConnectionPoint.Advise(sinkHelper, out aspNetHack);
                sinkHelper.m_dwCookie = aspNetHack;
                sinkHelper.m_AntesdeExibirControleDelegate = handler;
                this.m_aEventSinkHelpers.Add(sinkHelper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// Removes at most one helper per call. If the same handler was added twice, two calls are
        /// needed, and the first takes the earlier entry.
        /// </summary>
        public void remove_AntesdeExibirControle(__prGrid_AntesdeExibirControleEventHandler handler)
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
                            __prGrid_SinkHelper sinkHelper = ((__prGrid_SinkHelper)(this.m_aEventSinkHelpers[index]));
                            // Matching uses Equals on the stored delegate, so passing null as
                            // handler never matches and leaves the list unchanged.
                            if (((sinkHelper.m_AntesdeExibirControleDelegate != null) 
                                        && ((sinkHelper.m_AntesdeExibirControleDelegate.Equals(((object)(handler))) == true))))
                            {
                                this.m_aEventSinkHelpers.RemoveAt(index);
                                this.m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
                                // A list of one at entry means this was the final helper of any
                                // event, so the connection point is released and the list
                                // discarded.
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
        /// Registers an AntesdeAlterarCelula handler. Init also creates a fresh list, which is why
        /// it runs only while the connection point is null.
        /// </summary>
        public void add_AntesdeAlterarCelula(__prGrid_AntesdeAlterarCelulaEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if ((m_ConnectionPoint == null))
                {
                    this.Init();
                }
                __prGrid_SinkHelper sinkHelper = new __prGrid_SinkHelper();
                int aspNetHack;
                this.m_ConnectionPoint.Advise(sinkHelper, out aspNetHack);
                sinkHelper.m_dwCookie = aspNetHack;
                // The helper carries only this handler. Several handlers for the same event each
                // get a separate helper rather than a combined delegate.
                sinkHelper.m_AntesdeAlterarCelulaDelegate = handler;
                this.m_aEventSinkHelpers.Add(sinkHelper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// Scans forward from index 0. The do-while body runs only because the enclosing test has
        /// already shown count to be positive.
        /// </summary>
        public void remove_AntesdeAlterarCelula(__prGrid_AntesdeAlterarCelulaEventHandler handler)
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
                            __prGrid_SinkHelper sinkHelper = ((__prGrid_SinkHelper)(this.m_aEventSinkHelpers[index]));
                            if (((sinkHelper.m_AntesdeAlterarCelulaDelegate != null) 
                                        && ((sinkHelper.m_AntesdeAlterarCelulaDelegate.Equals(((object)(handler))) == true))))
                            {
                                this.m_aEventSinkHelpers.RemoveAt(index);
                                this.m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
                                // Releasing happens only on the removal that empties the list.
                                // Earlier removals just Unadvise and leave the connection for the
                                // remaining helpers.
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
        /// Registers an AposAlterarCelula handler with its own helper and cookie, in the same
        /// order: lock, connect if needed, Advise, then record.
        /// </summary>
        public void add_AposAlterarCelula(__prGrid_AposAlterarCelulaEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if ((m_ConnectionPoint == null))
                {
                    this.Init();
                }
                __prGrid_SinkHelper sinkHelper = new __prGrid_SinkHelper();
                int aspNetHack;
                this.m_ConnectionPoint.Advise(sinkHelper, out aspNetHack);
                sinkHelper.m_dwCookie = aspNetHack;
                sinkHelper.m_AposAlterarCelulaDelegate = handler;
                this.m_aEventSinkHelpers.Add(sinkHelper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// Detaches the first helper whose AposAlterarCelula delegate equals handler. Entries after
        /// it shift down one index, which is harmless because the loop exits straight away.
        /// </summary>
        public void remove_AposAlterarCelula(__prGrid_AposAlterarCelulaEventHandler handler)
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
                            __prGrid_SinkHelper sinkHelper = ((__prGrid_SinkHelper)(this.m_aEventSinkHelpers[index]));
                            if (((sinkHelper.m_AposAlterarCelulaDelegate != null) 
                                        && ((sinkHelper.m_AposAlterarCelulaDelegate.Equals(((object)(handler))) == true))))
                            {
                                this.m_aEventSinkHelpers.RemoveAt(index);
                                this.m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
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
        /// Registers an AdicionouLinha handler. Its helper joins the shared list and counts toward
        /// keeping the connection open for every event.
        /// </summary>
        public void add_AdicionouLinha(__prGrid_AdicionouLinhaEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if ((m_ConnectionPoint == null))
                {
                    this.Init();
                }
                __prGrid_SinkHelper sinkHelper = new __prGrid_SinkHelper();
                int aspNetHack;
                // The cookie is written to the helper right after Advise and before the helper is
                // listed, so every listed helper has the cookie its removal will pass to Unadvise.
                this.m_ConnectionPoint.Advise(sinkHelper, out aspNetHack);
                sinkHelper.m_dwCookie = aspNetHack;
                sinkHelper.m_AdicionouLinhaDelegate = handler;
                this.m_aEventSinkHelpers.Add(sinkHelper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// Unsubscribes an AdicionouLinha handler. Without a matching helper, the scan runs to
        /// count and ends with nothing changed.
        /// </summary>
        public void remove_AdicionouLinha(__prGrid_AdicionouLinhaEventHandler handler)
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
                            __prGrid_SinkHelper sinkHelper = ((__prGrid_SinkHelper)(this.m_aEventSinkHelpers[index]));
                            if (((sinkHelper.m_AdicionouLinhaDelegate != null) 
                                        && ((sinkHelper.m_AdicionouLinhaDelegate.Equals(((object)(handler))) == true))))
                            {
                                this.m_aEventSinkHelpers.RemoveAt(index);
                                this.m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
                                // Example: with a single AdicionouLinha helper in the list, count
                                // is 1, so after Unadvise the connection point is released and
                                // both fields go back to null.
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
        /// Registers an AlterouSelecao handler. As with every add_ method, the lock is released in
        /// finally even when Init or Advise throws.
        /// </summary>
        public void add_AlterouSelecao(__prGrid_AlterouSelecaoEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if ((m_ConnectionPoint == null))
                {
                    this.Init();
                }
                __prGrid_SinkHelper sinkHelper = new __prGrid_SinkHelper();
                int aspNetHack;
                this.m_ConnectionPoint.Advise(sinkHelper, out aspNetHack);
                sinkHelper.m_dwCookie = aspNetHack;
                sinkHelper.m_AlterouSelecaoDelegate = handler;
                this.m_aEventSinkHelpers.Add(sinkHelper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// Unsubscribes an AlterouSelecao handler by delegate equality. Only the first match is
        /// removed, even if later helpers hold an equal delegate.
        /// </summary>
        public void remove_AlterouSelecao(__prGrid_AlterouSelecaoEventHandler handler)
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
                            __prGrid_SinkHelper sinkHelper = ((__prGrid_SinkHelper)(this.m_aEventSinkHelpers[index]));
                            if (((sinkHelper.m_AlterouSelecaoDelegate != null) 
                                        && ((sinkHelper.m_AlterouSelecaoDelegate.Equals(((object)(handler))) == true))))
                            {
                                this.m_aEventSinkHelpers.RemoveAt(index);
                                this.m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
                                // Checking the size at entry, rather than after RemoveAt, is what
                                // turns count 1 into "the list is now empty".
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
        /// Registers an AntesdeImprimir handler through the same lazy connection and per-handler
        /// helper used by the other events.
        /// </summary>
        public void add_AntesdeImprimir(__prGrid_AntesdeImprimirEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if ((m_ConnectionPoint == null))
                {
                    this.Init();
                }
                __prGrid_SinkHelper sinkHelper = new __prGrid_SinkHelper();
                int aspNetHack;
                this.m_ConnectionPoint.Advise(sinkHelper, out aspNetHack);
                sinkHelper.m_dwCookie = aspNetHack;
                sinkHelper.m_AntesdeImprimirDelegate = handler;
                this.m_aEventSinkHelpers.Add(sinkHelper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// Unsubscribes an AntesdeImprimir handler. A null list, meaning never connected or already
        /// released, makes the call return without doing anything.
        /// </summary>
        public void remove_AntesdeImprimir(__prGrid_AntesdeImprimirEventHandler handler)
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
                            __prGrid_SinkHelper sinkHelper = ((__prGrid_SinkHelper)(this.m_aEventSinkHelpers[index]));
                            if (((sinkHelper.m_AntesdeImprimirDelegate != null) 
                                        && ((sinkHelper.m_AntesdeImprimirDelegate.Equals(((object)(handler))) == true))))
                            {
                                this.m_aEventSinkHelpers.RemoveAt(index);
                                this.m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
                                if ((count == 1))
                                {
                                    // After this release, m_ConnectionPoint is null again, so any
                                    // later add_ call for any event repeats the lookup in Init.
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
        /// Stores the wrapper as a connection point container and connects nothing; no event
        /// interface is looked up until the first add. An object that is not a container throws
        /// InvalidCastException here.
        /// </summary>
        public __prGrid_EventProvider(object RCWFromObject)
        {
            m_ConnectionPointContainer = ((System.Runtime.InteropServices.ComTypes.IConnectionPointContainer)(RCWFromObject));
        }
        
        /// <summary>
        /// Runs Finalize directly, then suppresses the finalizer so that clean-up happens once, at
        /// the point Dispose is called.
        /// </summary>
        public void Dispose()
        {
            this.Finalize();
            System.GC.SuppressFinalize(this);
        }
    }
}
