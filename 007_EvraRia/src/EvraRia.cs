/*
 * Connects .NET event handlers to events raised by COM objects through the connection-point
 * mechanism, with five provider classes that each wrap one container object. Each provider keeps
 * the object's IConnectionPointContainer and does nothing else until a handler is added. On the
 * first add it looks up an IConnectionPoint by a fixed GUID and starts an empty list of sink
 * helpers. Every add creates a new sink helper, advises it, and stores the returned cookie and the
 * handler in it; every remove finds the first matching sink, unadvises its cookie and drops it.
 * When the last sink in a provider's list is removed, the connection point is released and both
 * lazy fields go back to null, and all add and remove methods lock on the provider instance.
 */
namespace EvraRia
{
    internal sealed partial class __CPMarca_EventProvider : EvraRia.__CPMarca_Event, System.IDisposable
    {
        /// <summary>
        /// The add methods call this while they hold the lock, and only when m_ConnectionPoint is
        /// null. It asks the container for the connection point matching the GUID built below and
        /// creates a new empty sink list. Both fields are assigned only after FindConnectionPoint
        /// returns, so if that call throws, m_ConnectionPoint stays null and the next add tries
        /// again.
        /// </summary>
        private void Init()
        {
            System.Runtime.InteropServices.ComTypes.IConnectionPoint connectionPoint = default(System.Runtime.InteropServices.ComTypes.IConnectionPoint);
            System.Guid eventsGuid = default(System.Guid);
            // The sixteen bytes go in order to the Guid(byte[]) constructor, which needs exactly
            // 16 bytes; the resulting GUID is the interface identifier requested from the
            // container.
            byte[] guidBytes = new byte[16];
            guidBytes[0] = 154;
            guidBytes[1] = 19;
            guidBytes[2] = 210;
            guidBytes[3] = 79;
            guidBytes[4] = 114;
            guidBytes[5] = 52;
            guidBytes[6] = 215;
            guidBytes[7] = 17;
            guidBytes[8] = 173;
            guidBytes[9] = 252;
            guidBytes[10] = 0;
            guidBytes[11] = 64;
            guidBytes[12] = 167;
            guidBytes[13] = 4;
            guidBytes[14] = 130;
            guidBytes[15] = 172;
            eventsGuid = new System.Guid(guidBytes);
            // The ComTypes declaration of FindConnectionPoint turns a failing HRESULT into an
            // exception. A container that does not expose this interface therefore makes the add
            // call throw instead of returning a null connection point.
            this.m_ConnectionPointContainer.FindConnectionPoint(ref eventsGuid, out connectionPoint);
            this.m_ConnectionPoint = (System.Runtime.InteropServices.ComTypes.IConnectionPoint)connectionPoint;
            // A fresh list replaces any earlier one; after the last removal the old list has
            // already been set to null along with the connection point.
            this.m_aEventSinkHelpers = new System.Collections.ArrayList();
            return;
        }
        
        /// <summary>
        /// Subscribes a handler to the Retorna event. Each call creates its own sink helper and its
        /// own advise cookie, even for a handler that is already subscribed, so adding the same
        /// handler twice registers two sinks and needs two removes.
        /// </summary>
        public void add_Retorna(EvraRia.__CPMarca_RetornaEventHandler handler)
        {
            // Locking on the provider instance serializes this method with every other add and
            // remove on the same object. Init therefore runs once per empty state, and these
            // methods never change the list at the same time.
            System.Threading.Monitor.Enter(this);
            try
            {
                if ((this.m_ConnectionPoint == null))
                {
                    this.Init();
                }
                EvraRia.__CPMarca_SinkHelper sinkHelper = new EvraRia.__CPMarca_SinkHelper();
                int cookie = 0;
                // Advise hands the sink to the COM source and returns the cookie that Unadvise
                // needs later, so the cookie is kept inside the sink itself.
                this.m_ConnectionPoint.Advise(sinkHelper, out cookie);
                sinkHelper.m_dwCookie = cookie;
                // The handler is stored only after Advise succeeds. If Advise throws, nothing is
                // added to the list and the finally block still releases the lock.
                sinkHelper.m_RetornaDelegate = handler;
                this.m_aEventSinkHelpers.Add(sinkHelper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
            return;
        }
        
        /// <summary>
        /// Unsubscribes by scanning the sink list for the first sink whose Retorna delegate equals
        /// the handler. Delegate equality compares method and target, so a new delegate for the
        /// same method and object still matches. Nothing changes if no handler was ever added, if
        /// the handler is unknown or null, or if the list is null.
        /// </summary>
        public void remove_Retorna(EvraRia.__CPMarca_RetornaEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if ((this.m_aEventSinkHelpers != null))
                {
                    // size is read once, before any removal, and the loop stops right after its
                    // one removal. The indexes that RemoveAt shifts are never visited.
                    int size = this.m_aEventSinkHelpers.Count;
                    for (int i = 0; (i < size); i = (i + 1))
                    {
                        EvraRia.__CPMarca_SinkHelper sinkHelper = ((EvraRia.__CPMarca_SinkHelper)(this.m_aEventSinkHelpers[i]));
                        // add_Cancelado fills in only the Cancelado delegate on its sinks, so this
                        // null test and Equals are what keep those sinks from matching here.
                        if (((sinkHelper.m_RetornaDelegate != null) 
                                    && sinkHelper.m_RetornaDelegate.Equals(handler)))
                        {
                            // The sink leaves the list before Unadvise runs. If Unadvise throws,
                            // the sink is already gone and the lock is still released by the
                            // finally block.
                            this.m_aEventSinkHelpers.RemoveAt(i);
                            this.m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
                            // Worked case: with sinks [A, B, C], removing B sees size 3, so the
                            // loop breaks with [A, C] still advised and the connection point kept.
                            // Only when size was 1 does the list become empty and fall through to
                            // the release below.
                            if ((size > 1))
                            {
                                break;
                            }
                            // Releasing the connection point and nulling both fields puts the
                            // provider back in its state before the first add. The next add runs
                            // Init and looks the connection point up again.
                            System.Runtime.InteropServices.Marshal.ReleaseComObject(this.m_ConnectionPoint);
                            this.m_ConnectionPoint = null;
                            this.m_aEventSinkHelpers = null;
                            break;
                        }
                    }
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
            return;
        }
        
        /// <summary>
        /// Follows the same subscription path as add_Retorna but fills the sink's Cancelado slot.
        /// Retorna and Cancelado sinks share one list and one connection point.
        /// </summary>
        public void add_Cancelado(EvraRia.__CPMarca_CanceladoEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if ((this.m_ConnectionPoint == null))
                {
                    this.Init();
                }
                EvraRia.__CPMarca_SinkHelper sinkHelper = new EvraRia.__CPMarca_SinkHelper();
                int cookie = 0;
                this.m_ConnectionPoint.Advise(sinkHelper, out cookie);
                sinkHelper.m_dwCookie = cookie;
                sinkHelper.m_CanceladoDelegate = handler;
                this.m_aEventSinkHelpers.Add(sinkHelper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
            return;
        }
        
        /// <summary>
        /// Works like remove_Retorna but matches Cancelado handlers. The list is shared, so the
        /// last-sink check counts sinks of both events: removing a Cancelado sink while a Retorna
        /// sink remains keeps the connection point.
        /// </summary>
        public void remove_Cancelado(EvraRia.__CPMarca_CanceladoEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if ((this.m_aEventSinkHelpers != null))
                {
                    int size = this.m_aEventSinkHelpers.Count;
                    for (int i = 0; (i < size); i = (i + 1))
                    {
                        EvraRia.__CPMarca_SinkHelper sinkHelper = ((EvraRia.__CPMarca_SinkHelper)(this.m_aEventSinkHelpers[i]));
                        if (((sinkHelper.m_CanceladoDelegate != null) 
                                    && sinkHelper.m_CanceladoDelegate.Equals(handler)))
                        {
                            this.m_aEventSinkHelpers.RemoveAt(i);
                            this.m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
                            if ((size > 1))
                            {
                                break;
                            }
                            System.Runtime.InteropServices.Marshal.ReleaseComObject(this.m_ConnectionPoint);
                            this.m_ConnectionPoint = null;
                            this.m_aEventSinkHelpers = null;
                            break;
                        }
                    }
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
            return;
        }
        
        /// <summary>
        /// Only stores the container, and no connection point is looked up until the first handler
        /// is added. On a COM object the cast queries for the interface and throws
        /// InvalidCastException if the object does not support IConnectionPointContainer.
        /// </summary>
        public __CPMarca_EventProvider(object container)
        {
            m_ConnectionPointContainer =
                ((System.Runtime.InteropServices.ComTypes.IConnectionPointContainer)(container));
            return;
        }
        
        /// <summary>
        /// Calls the class's own Finalize method directly, then tells the garbage collector not to
        /// run the finalizer for this object later, so that cleanup does not run twice.
        /// </summary>
        public void Dispose()
        {
            this.Finalize();
            System.GC.SuppressFinalize(this);
            return;
        }
        
        /// <summary>
        /// Set once by the constructor; Init is the only method that reads it.
        /// </summary>
        private System.Runtime.InteropServices.ComTypes.IConnectionPointContainer m_ConnectionPointContainer;
        
        /// <summary>
        /// Holds one sink helper per successful add, in the order added. It is null before the
        /// first add and again after the last sink is removed.
        /// </summary>
        private System.Collections.ArrayList m_aEventSinkHelpers;
        
        /// <summary>
        /// Null means the connection point has not been looked up yet or has been released. The add
        /// methods test this field, not the list, to decide whether Init must run.
        /// </summary>
        private System.Runtime.InteropServices.ComTypes.IConnectionPoint m_ConnectionPoint;
    }

    internal sealed partial class __prVeiCombustivel_EventProvider : EvraRia.__prVeiCombustivel_Event, System.IDisposable
    {
        /// <summary>
        /// Performs the same lazy lookup as the other providers, using this container's own GUID:
        /// it finds the connection point and starts a fresh empty sink list.
        /// </summary>
        private void Init()
        {
            System.Runtime.InteropServices.ComTypes.IConnectionPoint connectionPoint = default(System.Runtime.InteropServices.ComTypes.IConnectionPoint);
            System.Guid eventsGuid = default(System.Guid);
            // The array must keep its length of 16, or the Guid(byte[]) constructor throws
            // ArgumentException.
            byte[] guidBytes = new byte[16];
            guidBytes[0] = 9;
            guidBytes[1] = 20;
            guidBytes[2] = 210;
            guidBytes[3] = 79;
            guidBytes[4] = 114;
            guidBytes[5] = 52;
            guidBytes[6] = 215;
            guidBytes[7] = 17;
            guidBytes[8] = 173;
            guidBytes[9] = 252;
            guidBytes[10] = 0;
            guidBytes[11] = 64;
            guidBytes[12] = 167;
            guidBytes[13] = 4;
            guidBytes[14] = 130;
            guidBytes[15] = 172;
            eventsGuid = new System.Guid(guidBytes);
            this.m_ConnectionPointContainer.FindConnectionPoint(ref eventsGuid, out connectionPoint);
            this.m_ConnectionPoint = (System.Runtime.InteropServices.ComTypes.IConnectionPoint)connectionPoint;
            this.m_aEventSinkHelpers = new System.Collections.ArrayList();
            return;
        }
        
        /// <summary>
        /// Every sink in this provider comes from this method, so each one carries a Change handler
        /// and its own cookie.
        /// </summary>
        public void add_Change(EvraRia.__prVeiCombustivel_ChangeEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                // The first add, or the first add after everything has been removed, runs Init
                // while the lock is held.
                if ((this.m_ConnectionPoint == null))
                {
                    this.Init();
                }
                EvraRia.__prVeiCombustivel_SinkHelper sinkHelper = new EvraRia.__prVeiCombustivel_SinkHelper();
                int cookie = 0;
                this.m_ConnectionPoint.Advise(sinkHelper, out cookie);
                sinkHelper.m_dwCookie = cookie;
                sinkHelper.m_ChangeDelegate = handler;
                this.m_aEventSinkHelpers.Add(sinkHelper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
            return;
        }
        
        /// <summary>
        /// Every sink here holds a Change handler, so the size test below simply asks whether this
        /// was the last subscription. Removing from a one-item list releases the connection point;
        /// removing from a longer list keeps it.
        /// </summary>
        public void remove_Change(EvraRia.__prVeiCombustivel_ChangeEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if ((this.m_aEventSinkHelpers != null))
                {
                    int size = this.m_aEventSinkHelpers.Count;
                    // Example: after two adds of handler H the list holds two sinks. The first
                    // remove takes index 0 and stops, leaving one sink advised; a second remove
                    // empties the list and releases the connection point.
                    for (int i = 0; (i < size); i = (i + 1))
                    {
                        EvraRia.__prVeiCombustivel_SinkHelper sinkHelper = ((EvraRia.__prVeiCombustivel_SinkHelper)(this.m_aEventSinkHelpers[i]));
                        if (((sinkHelper.m_ChangeDelegate != null) 
                                    && sinkHelper.m_ChangeDelegate.Equals(handler)))
                        {
                            this.m_aEventSinkHelpers.RemoveAt(i);
                            this.m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
                            // Compares the count taken before RemoveAt, so a value of 1 here means
                            // the list is now empty.
                            if ((size > 1))
                            {
                                break;
                            }
                            System.Runtime.InteropServices.Marshal.ReleaseComObject(this.m_ConnectionPoint);
                            this.m_ConnectionPoint = null;
                            this.m_aEventSinkHelpers = null;
                            break;
                        }
                    }
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
            return;
        }
        
        /// <summary>
        /// The cast makes a container without IConnectionPointContainer fail when the provider is
        /// built, not at the first add.
        /// </summary>
        public __prVeiCombustivel_EventProvider(object container)
        {
            m_ConnectionPointContainer =
                ((System.Runtime.InteropServices.ComTypes.IConnectionPointContainer)(container));
            return;
        }
        
        public void Dispose()
        {
            // Uses the same disposal pattern as the other providers: the class's own Finalize
            // first, then SuppressFinalize.
            this.Finalize();
            System.GC.SuppressFinalize(this);
            return;
        }
        
        private System.Runtime.InteropServices.ComTypes.IConnectionPointContainer m_ConnectionPointContainer;
        
        /// <summary>
        /// Null until the first add and after the last removal; remove_Change checks for that
        /// before scanning.
        /// </summary>
        private System.Collections.ArrayList m_aEventSinkHelpers;
        
        private System.Runtime.InteropServices.ComTypes.IConnectionPoint m_ConnectionPoint;
    }

    internal sealed partial class __prRelatorio_EventProvider : EvraRia.__prRelatorio_Event, System.IDisposable
    {
        /// <summary>
        /// Any of the three add methods can call this. The resulting connection point and list are
        /// shared by the NovaPagina, MontaCabecalhoManual and MontaRodapeManual sinks.
        /// </summary>
        private void Init()
        {
            System.Runtime.InteropServices.ComTypes.IConnectionPoint connectionPoint = default(System.Runtime.InteropServices.ComTypes.IConnectionPoint);
            System.Guid eventsGuid = default(System.Guid);
            // Sixteen fixed bytes in GUID byte order, converted below into the identifier passed
            // to FindConnectionPoint.
            byte[] guidBytes = new byte[16];
            guidBytes[0] = 162;
            guidBytes[1] = 72;
            guidBytes[2] = 4;
            guidBytes[3] = 23;
            guidBytes[4] = 157;
            guidBytes[5] = 110;
            guidBytes[6] = 227;
            guidBytes[7] = 68;
            guidBytes[8] = 130;
            guidBytes[9] = 11;
            guidBytes[10] = 96;
            guidBytes[11] = 251;
            guidBytes[12] = 3;
            guidBytes[13] = 159;
            guidBytes[14] = 121;
            guidBytes[15] = 7;
            eventsGuid = new System.Guid(guidBytes);
            this.m_ConnectionPointContainer.FindConnectionPoint(ref eventsGuid, out connectionPoint);
            this.m_ConnectionPoint = (System.Runtime.InteropServices.ComTypes.IConnectionPoint)connectionPoint;
            this.m_aEventSinkHelpers = new System.Collections.ArrayList();
            return;
        }
        
        /// <summary>
        /// Registers a NovaPagina handler. This method sets only the NovaPagina delegate on the new
        /// sink, so a sink from here never matches a removal for the other two events.
        /// </summary>
        public void add_NovaPagina(EvraRia.__prRelatorio_NovaPaginaEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if ((this.m_ConnectionPoint == null))
                {
                    this.Init();
                }
                EvraRia.__prRelatorio_SinkHelper sinkHelper = new EvraRia.__prRelatorio_SinkHelper();
                int cookie = 0;
                // The cookie is written into the sink after Advise returns, and the sink joins the
                // list last, so a failed Advise leaves the list unchanged.
                this.m_ConnectionPoint.Advise(sinkHelper, out cookie);
                sinkHelper.m_dwCookie = cookie;
                sinkHelper.m_NovaPaginaDelegate = handler;
                this.m_aEventSinkHelpers.Add(sinkHelper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
            return;
        }
        
        /// <summary>
        /// Removes the first sink whose NovaPagina delegate equals the handler. Sinks created by
        /// the other two add methods are passed over.
        /// </summary>
        public void remove_NovaPagina(EvraRia.__prRelatorio_NovaPaginaEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if ((this.m_aEventSinkHelpers != null))
                {
                    int size = this.m_aEventSinkHelpers.Count;
                    for (int i = 0; (i < size); i = (i + 1))
                    {
                        EvraRia.__prRelatorio_SinkHelper sinkHelper = ((EvraRia.__prRelatorio_SinkHelper)(this.m_aEventSinkHelpers[i]));
                        if (((sinkHelper.m_NovaPaginaDelegate != null) 
                                    && sinkHelper.m_NovaPaginaDelegate.Equals(handler)))
                        {
                            this.m_aEventSinkHelpers.RemoveAt(i);
                            this.m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
                            // With one NovaPagina sink and one MontaRodapeManual sink, removing
                            // the NovaPagina sink sees size 2 and keeps the connection point for
                            // the remaining sink.
                            if ((size > 1))
                            {
                                break;
                            }
                            System.Runtime.InteropServices.Marshal.ReleaseComObject(this.m_ConnectionPoint);
                            this.m_ConnectionPoint = null;
                            this.m_aEventSinkHelpers = null;
                            break;
                        }
                    }
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
            return;
        }
        
        /// <summary>
        /// Follows the same path as add_NovaPagina, storing the handler in the MontaCabecalhoManual
        /// slot of a new sink.
        /// </summary>
        public void add_MontaCabecalhoManual(EvraRia.__prRelatorio_MontaCabecalhoManualEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if ((this.m_ConnectionPoint == null))
                {
                    this.Init();
                }
                EvraRia.__prRelatorio_SinkHelper sinkHelper = new EvraRia.__prRelatorio_SinkHelper();
                int cookie = 0;
                this.m_ConnectionPoint.Advise(sinkHelper, out cookie);
                sinkHelper.m_dwCookie = cookie;
                sinkHelper.m_MontaCabecalhoManualDelegate = handler;
                this.m_aEventSinkHelpers.Add(sinkHelper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
            return;
        }
        
        /// <summary>
        /// A handler added twice is removed one sink per call, oldest first, because the scan
        /// starts at index 0 and stops at the first match.
        /// </summary>
        public void remove_MontaCabecalhoManual(EvraRia.__prRelatorio_MontaCabecalhoManualEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if ((this.m_aEventSinkHelpers != null))
                {
                    int size = this.m_aEventSinkHelpers.Count;
                    for (int i = 0; (i < size); i = (i + 1))
                    {
                        EvraRia.__prRelatorio_SinkHelper sinkHelper = ((EvraRia.__prRelatorio_SinkHelper)(this.m_aEventSinkHelpers[i]));
                        if (((sinkHelper.m_MontaCabecalhoManualDelegate != null) 
                                    && sinkHelper.m_MontaCabecalhoManualDelegate.Equals(handler)))
                        {
                            this.m_aEventSinkHelpers.RemoveAt(i);
                            this.m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
                            if ((size > 1))
                            {
                                break;
                            }
                            // Reached only when the removed sink was the single entry of the
                            // shared list, whichever of the three events it served.
                            System.Runtime.InteropServices.Marshal.ReleaseComObject(this.m_ConnectionPoint);
                            this.m_ConnectionPoint = null;
                            this.m_aEventSinkHelpers = null;
                            break;
                        }
                    }
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
            return;
        }
        
        /// <summary>
        /// Init runs only while m_ConnectionPoint is null, so a provider already holding sinks for
        /// the other two events reuses their connection point.
        /// </summary>
        public void add_MontaRodapeManual(EvraRia.__prRelatorio_MontaRodapeManualEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if ((this.m_ConnectionPoint == null))
                {
                    this.Init();
                }
                EvraRia.__prRelatorio_SinkHelper sinkHelper = new EvraRia.__prRelatorio_SinkHelper();
                int cookie = 0;
                this.m_ConnectionPoint.Advise(sinkHelper, out cookie);
                sinkHelper.m_dwCookie = cookie;
                sinkHelper.m_MontaRodapeManualDelegate = handler;
                this.m_aEventSinkHelpers.Add(sinkHelper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
            return;
        }
        
        /// <summary>
        /// Mirrors the other two removes for MontaRodapeManual handlers; an unmatched or null
        /// handler leaves the list and connection point as they were.
        /// </summary>
        public void remove_MontaRodapeManual(EvraRia.__prRelatorio_MontaRodapeManualEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if ((this.m_aEventSinkHelpers != null))
                {
                    int size = this.m_aEventSinkHelpers.Count;
                    for (int i = 0; (i < size); i = (i + 1))
                    {
                        EvraRia.__prRelatorio_SinkHelper sinkHelper = ((EvraRia.__prRelatorio_SinkHelper)(this.m_aEventSinkHelpers[i]));
                        if (((sinkHelper.m_MontaRodapeManualDelegate != null) 
                                    && sinkHelper.m_MontaRodapeManualDelegate.Equals(handler)))
                        {
                            this.m_aEventSinkHelpers.RemoveAt(i);
                            this.m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
                            // Here too size covers sinks of all three events, not just
                            // MontaRodapeManual ones.
                            if ((size > 1))
                            {
                                break;
                            }
                            System.Runtime.InteropServices.Marshal.ReleaseComObject(this.m_ConnectionPoint);
                            this.m_ConnectionPoint = null;
                            this.m_aEventSinkHelpers = null;
                            break;
                        }
                    }
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
            return;
        }
        
        /// <summary>
        /// Only stores the container; the shared connection point is looked up by the first of the
        /// three add methods to run.
        /// </summary>
        public __prRelatorio_EventProvider(object container)
        {
            m_ConnectionPointContainer =
                ((System.Runtime.InteropServices.ComTypes.IConnectionPointContainer)(container));
            return;
        }
        
        public void Dispose()
        {
            // The class's own Finalize runs here, and SuppressFinalize stops the garbage collector
            // from running it again.
            this.Finalize();
            System.GC.SuppressFinalize(this);
            return;
        }
        
        private System.Runtime.InteropServices.ComTypes.IConnectionPointContainer m_ConnectionPointContainer;
        
        /// <summary>
        /// Shared by the sinks of all three events, so its total Count, not a per-event count,
        /// decides when the connection point is released.
        /// </summary>
        private System.Collections.ArrayList m_aEventSinkHelpers;
        
        private System.Runtime.InteropServices.ComTypes.IConnectionPoint m_ConnectionPoint;
    }

    internal sealed partial class __prPainel_EventProvider : EvraRia.__prPainel_Event, System.IDisposable
    {
        /// <summary>
        /// Looks up the connection point for this container's GUID the first time a MouseUp handler
        /// is added, or again after the last one is removed.
        /// </summary>
        private void Init()
        {
            System.Runtime.InteropServices.ComTypes.IConnectionPoint connectionPoint = default(System.Runtime.InteropServices.ComTypes.IConnectionPoint);
            System.Guid eventsGuid = default(System.Guid);
            // The byte order matches what the Guid(byte[]) constructor expects; all sixteen
            // entries must be set, since unset ones would stay zero.
            byte[] guidBytes = new byte[16];
            guidBytes[0] = 35;
            guidBytes[1] = 16;
            guidBytes[2] = 186;
            guidBytes[3] = 224;
            guidBytes[4] = 47;
            guidBytes[5] = 160;
            guidBytes[6] = 159;
            guidBytes[7] = 71;
            guidBytes[8] = 190;
            guidBytes[9] = 77;
            guidBytes[10] = 36;
            guidBytes[11] = 88;
            guidBytes[12] = 194;
            guidBytes[13] = 119;
            guidBytes[14] = 68;
            guidBytes[15] = 237;
            eventsGuid = new System.Guid(guidBytes);
            this.m_ConnectionPointContainer.FindConnectionPoint(ref eventsGuid, out connectionPoint);
            this.m_ConnectionPoint = (System.Runtime.InteropServices.ComTypes.IConnectionPoint)connectionPoint;
            this.m_aEventSinkHelpers = new System.Collections.ArrayList();
            return;
        }
        
        /// <summary>
        /// Each MouseUp handler gets its own sink and cookie, even when the same handler is added
        /// twice.
        /// </summary>
        public void add_MouseUp(EvraRia.__prPainel_MouseUpEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if ((this.m_ConnectionPoint == null))
                {
                    this.Init();
                }
                EvraRia.__prPainel_SinkHelper sinkHelper = new EvraRia.__prPainel_SinkHelper();
                int cookie = 0;
                // If the connection point rejects the sink, Advise throws, and the new sink is
                // dropped without entering the list.
                this.m_ConnectionPoint.Advise(sinkHelper, out cookie);
                sinkHelper.m_dwCookie = cookie;
                sinkHelper.m_MouseUpDelegate = handler;
                this.m_aEventSinkHelpers.Add(sinkHelper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
            return;
        }
        
        /// <summary>
        /// Removes the first sink holding an equal MouseUp delegate and unadvises it. If that sink
        /// was the only one, it also releases the connection point.
        /// </summary>
        public void remove_MouseUp(EvraRia.__prPainel_MouseUpEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if ((this.m_aEventSinkHelpers != null))
                {
                    int size = this.m_aEventSinkHelpers.Count;
                    for (int i = 0; (i < size); i = (i + 1))
                    {
                        EvraRia.__prPainel_SinkHelper sinkHelper = ((EvraRia.__prPainel_SinkHelper)(this.m_aEventSinkHelpers[i]));
                        if (((sinkHelper.m_MouseUpDelegate != null) 
                                    && sinkHelper.m_MouseUpDelegate.Equals(handler)))
                        {
                            this.m_aEventSinkHelpers.RemoveAt(i);
                            this.m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
                            // size was read before RemoveAt, so 1 here means the list just became
                            // empty.
                            if ((size > 1))
                            {
                                break;
                            }
                            // The list and connection point are nulled together, which is what
                            // lets remove_MouseUp return early through its null check on later
                            // calls.
                            System.Runtime.InteropServices.Marshal.ReleaseComObject(this.m_ConnectionPoint);
                            this.m_ConnectionPoint = null;
                            this.m_aEventSinkHelpers = null;
                            break;
                        }
                    }
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
            return;
        }
        
        /// <summary>
        /// The cast queries the COM object for IConnectionPointContainer; no connection point
        /// exists yet.
        /// </summary>
        public __prPainel_EventProvider(object container)
        {
            m_ConnectionPointContainer =
                ((System.Runtime.InteropServices.ComTypes.IConnectionPointContainer)(container));
            return;
        }
        
        public void Dispose()
        {
            // Runs the class's own Finalize and then suppresses the finalizer so that cleanup is
            // not repeated by the garbage collector.
            this.Finalize();
            System.GC.SuppressFinalize(this);
            return;
        }
        
        private System.Runtime.InteropServices.ComTypes.IConnectionPointContainer m_ConnectionPointContainer;
        
        /// <summary>
        /// Every entry is a MouseUp sink, so the list length equals the number of active
        /// subscriptions.
        /// </summary>
        private System.Collections.ArrayList m_aEventSinkHelpers;
        
        private System.Runtime.InteropServices.ComTypes.IConnectionPoint m_ConnectionPoint;
    }

    internal sealed partial class __prLocalizaOrgao_EventProvider : EvraRia.__prLocalizaOrgao_Event, System.IDisposable
    {
        /// <summary>
        /// Lazily locates this container's connection point, shared by Selecionado and Change
        /// sinks, and starts an empty sink list.
        /// </summary>
        private void Init()
        {
            System.Runtime.InteropServices.ComTypes.IConnectionPoint connectionPoint = default(System.Runtime.InteropServices.ComTypes.IConnectionPoint);
            System.Guid eventsGuid = default(System.Guid);
            // As in the other providers, these sixteen bytes are the whole GUID; the array is used
            // once and then discarded.
            byte[] guidBytes = new byte[16];
            guidBytes[0] = 214;
            guidBytes[1] = 236;
            guidBytes[2] = 214;
            guidBytes[3] = 164;
            guidBytes[4] = 68;
            guidBytes[5] = 34;
            guidBytes[6] = 0;
            guidBytes[7] = 77;
            guidBytes[8] = 177;
            guidBytes[9] = 101;
            guidBytes[10] = 228;
            guidBytes[11] = 150;
            guidBytes[12] = 34;
            guidBytes[13] = 206;
            guidBytes[14] = 6;
            guidBytes[15] = 219;
            eventsGuid = new System.Guid(guidBytes);
            this.m_ConnectionPointContainer.FindConnectionPoint(ref eventsGuid, out connectionPoint);
            this.m_ConnectionPoint = (System.Runtime.InteropServices.ComTypes.IConnectionPoint)connectionPoint;
            this.m_aEventSinkHelpers = new System.Collections.ArrayList();
            return;
        }
        
        /// <summary>
        /// Subscribes a Selecionado handler through a new sink, advising it first and adding it to
        /// the shared list only once it holds its cookie.
        /// </summary>
        public void add_Selecionado(EvraRia.__prLocalizaOrgao_SelecionadoEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if ((this.m_ConnectionPoint == null))
                {
                    this.Init();
                }
                EvraRia.__prLocalizaOrgao_SinkHelper sinkHelper = new EvraRia.__prLocalizaOrgao_SinkHelper();
                int cookie = 0;
                this.m_ConnectionPoint.Advise(sinkHelper, out cookie);
                sinkHelper.m_dwCookie = cookie;
                sinkHelper.m_SelecionadoDelegate = handler;
                this.m_aEventSinkHelpers.Add(sinkHelper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
            return;
        }
        
        /// <summary>
        /// Scans for the first sink whose Selecionado delegate equals the handler. Change sinks are
        /// skipped because add_Change never sets their Selecionado delegate.
        /// </summary>
        public void remove_Selecionado(EvraRia.__prLocalizaOrgao_SelecionadoEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if ((this.m_aEventSinkHelpers != null))
                {
                    int size = this.m_aEventSinkHelpers.Count;
                    for (int i = 0; (i < size); i = (i + 1))
                    {
                        EvraRia.__prLocalizaOrgao_SinkHelper sinkHelper = ((EvraRia.__prLocalizaOrgao_SinkHelper)(this.m_aEventSinkHelpers[i]));
                        if (((sinkHelper.m_SelecionadoDelegate != null) 
                                    && sinkHelper.m_SelecionadoDelegate.Equals(handler)))
                        {
                            this.m_aEventSinkHelpers.RemoveAt(i);
                            this.m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
                            // The count spans both events, so removing the last Selecionado sink
                            // while a Change sink remains still keeps the connection point open.
                            if ((size > 1))
                            {
                                break;
                            }
                            System.Runtime.InteropServices.Marshal.ReleaseComObject(this.m_ConnectionPoint);
                            this.m_ConnectionPoint = null;
                            this.m_aEventSinkHelpers = null;
                            break;
                        }
                    }
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
            return;
        }
        
        /// <summary>
        /// Same as add_Selecionado, but fills the sink's Change slot. Init is skipped whenever a
        /// Selecionado sink has already caused the lookup.
        /// </summary>
        public void add_Change(EvraRia.__prLocalizaOrgao_ChangeEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if ((this.m_ConnectionPoint == null))
                {
                    this.Init();
                }
                EvraRia.__prLocalizaOrgao_SinkHelper sinkHelper = new EvraRia.__prLocalizaOrgao_SinkHelper();
                int cookie = 0;
                this.m_ConnectionPoint.Advise(sinkHelper, out cookie);
                sinkHelper.m_dwCookie = cookie;
                sinkHelper.m_ChangeDelegate = handler;
                this.m_aEventSinkHelpers.Add(sinkHelper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
            return;
        }
        
        /// <summary>
        /// Mirrors remove_Selecionado for Change handlers. Only one sink is removed per call, even
        /// if several hold equal delegates.
        /// </summary>
        public void remove_Change(EvraRia.__prLocalizaOrgao_ChangeEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if ((this.m_aEventSinkHelpers != null))
                {
                    int size = this.m_aEventSinkHelpers.Count;
                    for (int i = 0; (i < size); i = (i + 1))
                    {
                        EvraRia.__prLocalizaOrgao_SinkHelper sinkHelper = ((EvraRia.__prLocalizaOrgao_SinkHelper)(this.m_aEventSinkHelpers[i]));
                        if (((sinkHelper.m_ChangeDelegate != null) 
                                    && sinkHelper.m_ChangeDelegate.Equals(handler)))
                        {
                            this.m_aEventSinkHelpers.RemoveAt(i);
                            this.m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
                            if ((size > 1))
                            {
                                break;
                            }
                            // Runs only after the single remaining sink of either event has been
                            // unadvised, and leaves the provider ready for Init on the next add.
                            System.Runtime.InteropServices.Marshal.ReleaseComObject(this.m_ConnectionPoint);
                            this.m_ConnectionPoint = null;
                            this.m_aEventSinkHelpers = null;
                            break;
                        }
                    }
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
            return;
        }
        
        /// <summary>
        /// Keeps the container for later lookups; the cast fails immediately if the object does not
        /// expose IConnectionPointContainer.
        /// </summary>
        public __prLocalizaOrgao_EventProvider(object container)
        {
            m_ConnectionPointContainer =
                ((System.Runtime.InteropServices.ComTypes.IConnectionPointContainer)(container));
            return;
        }
        
        public void Dispose()
        {
            // Delegates cleanup to the class's own Finalize, then tells the garbage collector not
            // to finalize this object again.
            this.Finalize();
            System.GC.SuppressFinalize(this);
            return;
        }
        
        private System.Runtime.InteropServices.ComTypes.IConnectionPointContainer m_ConnectionPointContainer;
        
        /// <summary>
        /// Shared by Selecionado and Change sinks in the order they were added; null whenever no
        /// connection point is held.
        /// </summary>
        private System.Collections.ArrayList m_aEventSinkHelpers;
        
        private System.Runtime.InteropServices.ComTypes.IConnectionPoint m_ConnectionPoint;
    }
}
