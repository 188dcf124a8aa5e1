#pragma warning disable 1591

namespace EvraRia {
    
    internal sealed partial class __prVeiTipo_EventProvider : __prVeiTipo_Event, System.IDisposable {
        
        /// <summary>
        /// Set by the constructor and never changed, so Init can look the connection point up again
        /// after a full removal has released it.
        /// </summary>
        private System.Runtime.InteropServices.ComTypes.IConnectionPointContainer m_ConnectionPointContainer;

        /// <summary>
        /// One sink helper per successful add, in add order; null before the first add and again
        /// after the last helper is removed, which makes remove_Change do nothing.
        /// </summary>
        private System.Collections.ArrayList m_aEventSinkHelpers;

        /// <summary>
        /// Null means no subscription is open; add_Change tests this field, not the list, to decide
        /// whether Init must run.
        /// </summary>
        private System.Runtime.InteropServices.ComTypes.IConnectionPoint m_ConnectionPoint;
        
        /// <summary>
        /// Runs only under the provider's lock from add_Change while no connection point is held,
        /// and always starts a new, empty helper list.
        /// </summary>
        private void Init() {
            System.Runtime.InteropServices.ComTypes.IConnectionPoint pCP = null;
            // These 16 bytes are the identifier of the event interface to subscribe to; the
            // Guid(byte[]) constructor requires exactly 16 bytes.
            System.Guid guid = new System.Guid(new byte[] {
                        25,
                        20,
                        210,
                        79,
                        114,
                        52,
                        215,
                        17,
                        173,
                        252,
                        0,
                        64,
                        167,
                        4,
                        130,
                        172});
            // A failing HRESULT from this call is raised as an exception, so neither field is set;
            // a null container fails here with a NullReferenceException.
            m_ConnectionPointContainer.FindConnectionPoint(ref guid, out pCP);
            m_ConnectionPoint = ((System.Runtime.InteropServices.ComTypes.IConnectionPoint)(pCP));
            m_aEventSinkHelpers = new System.Collections.ArrayList();
        }
        
        /// <summary>
        /// Each call advises its own sink, so adding the same handler twice yields two helpers, two
        /// cookies and two invocations per event.
        /// </summary>
        public void add_Change(__prVeiTipo_ChangeEventHandler handler) {
            // All adds and removes on one provider run one at a time; any other code that locks on
            // this provider object shares this lock.
            System.Threading.Monitor.Enter(this);
            try {
                if ((this.m_ConnectionPoint == null)) {
                    this.Init();
                }
                __prVeiTipo_SinkHelper helper = new __prVeiTipo_SinkHelper();
                int cookie = 0;
                // Advise runs before the helper is stored: if it throws, the finally still
                // releases the lock and the helper is never listed, while a connection point just
                // found by Init stays held with an empty list.
                this.m_ConnectionPoint.Advise(helper, out cookie);
                // The cookie is the only key Unadvise accepts, so it must sit on the helper that
                // remove_Change will later find.
                helper.m_dwCookie = cookie;
                helper.m_ChangeDelegate = handler;
                this.m_aEventSinkHelpers.Add(helper);
            }
            finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// Matches by delegate equality (same target and method), removes only the first match, and
        /// leaves everything unchanged for an unknown handler or a null list.
        /// </summary>
        public void remove_Change(__prVeiTipo_ChangeEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if ((this.m_aEventSinkHelpers != null)) {
                    // The count is read once; each path that calls RemoveAt leaves the loop at
                    // once, so the shrinking list is never indexed past its new end.
                    int active_sinks = this.m_aEventSinkHelpers.Count;
                    int index = 0;
                    if ((0 < active_sinks)) {
                        do 
                        {
                            __prVeiTipo_SinkHelper helper = ((__prVeiTipo_SinkHelper)(this.m_aEventSinkHelpers[index]));
                            // Helpers with no delegate are passed over instead of being compared.
                            if (((helper.m_ChangeDelegate != null) 
                                        && helper.m_ChangeDelegate.Equals(handler))) {
                                this.m_aEventSinkHelpers.RemoveAt(index);
                                // The helper is already out of the list before Unadvise, so if
                                // Unadvise throws, the subscription is no longer tracked.
                                this.m_ConnectionPoint.Unadvise(helper.m_dwCookie);
                                // active_sinks is the count before removal: with 3 helpers,
                                // removing one leaves 2 and keeps the connection; with 1 helper
                                // the list is now empty and control falls through.
                                if ((active_sinks > 1)) {
                                    break;
                                }
                                // Releasing the connection point and nulling both fields puts the
                                // provider back in its state before the first add, so the next
                                // add_Change runs Init again.
                                System.Runtime.InteropServices.Marshal.ReleaseComObject(this.m_ConnectionPoint);
                                this.m_ConnectionPoint = null;
                                this.m_aEventSinkHelpers = null;
                                break;
                            }
                            index = (index + 1);
                        }
                        while ((index < active_sinks));
                    }
                }
            }
            finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// The explicit cast throws InvalidCastException for an object without
        /// IConnectionPointContainer; a null passes and only fails once Init runs.
        /// </summary>
        public __prVeiTipo_EventProvider(object Container) {
            this.m_ConnectionPointContainer = ((System.Runtime.InteropServices.ComTypes.IConnectionPointContainer)(Container));
        }

        /// <summary>
        /// Calls Finalize directly, then tells the GC not to call it again for this object.
        /// </summary>
        public void Dispose() {
            this.Finalize();
            System.GC.SuppressFinalize(this);
        }
    }
    
    internal sealed partial class __prVeiCategoria_EventProvider : __prVeiCategoria_Event, System.IDisposable {
        
        /// <summary>
        /// Used as in the prVeiTipo provider: read only by Init, which may run again after every
        /// full removal.
        /// </summary>
        private System.Runtime.InteropServices.ComTypes.IConnectionPointContainer m_ConnectionPointContainer;

        /// <summary>
        /// Null whenever no handler is subscribed; each entry pairs one advise cookie with one
        /// handler.
        /// </summary>
        private System.Collections.ArrayList m_aEventSinkHelpers;

        private System.Runtime.InteropServices.ComTypes.IConnectionPoint m_ConnectionPoint;

        /// <summary>
        /// Same lookup as in the prVeiTipo provider, with this provider's own interface identifier.
        /// </summary>
        private void Init() {
            System.Runtime.InteropServices.ComTypes.IConnectionPoint pCP = null;
            System.Guid guid = new System.Guid(new byte[] {
                        5,
                        20,
                        210,
                        79,
                        114,
                        52,
                        215,
                        17,
                        173,
                        252,
                        0,
                        64,
                        167,
                        4,
                        130,
                        172});
            m_ConnectionPointContainer.FindConnectionPoint(ref guid, out pCP);
            m_ConnectionPoint = ((System.Runtime.InteropServices.ComTypes.IConnectionPoint)(pCP));
            m_aEventSinkHelpers = new System.Collections.ArrayList();
        }
        
        /// <summary>
        /// Adding while a connection point is held skips Init and reuses both the connection point
        /// and the existing list.
        /// </summary>
        public void add_Change(__prVeiCategoria_ChangeEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if ((this.m_ConnectionPoint == null)) {
                    this.Init();
                }
                __prVeiCategoria_SinkHelper helper = new __prVeiCategoria_SinkHelper();
                int cookie = 0;
                this.m_ConnectionPoint.Advise(helper, out cookie);
                helper.m_dwCookie = cookie;
                helper.m_ChangeDelegate = handler;
                this.m_aEventSinkHelpers.Add(helper);
            }
            finally {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Example: with helpers holding handlers [A, B, A], removing A drops index 0 and leaves
        /// [B, A], so the second A stays subscribed until another remove.
        /// </summary>
        public void remove_Change(__prVeiCategoria_ChangeEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if ((this.m_aEventSinkHelpers != null)) {
                    int active_sinks = this.m_aEventSinkHelpers.Count;
                    int index = 0;
                    if ((0 < active_sinks)) {
                        do 
                        {
                            __prVeiCategoria_SinkHelper helper = ((__prVeiCategoria_SinkHelper)(this.m_aEventSinkHelpers[index]));
                            if (((helper.m_ChangeDelegate != null) 
                                        && helper.m_ChangeDelegate.Equals(handler))) {
                                this.m_aEventSinkHelpers.RemoveAt(index);
                                this.m_ConnectionPoint.Unadvise(helper.m_dwCookie);
                                // More than one helper before removal means others remain, so the
                                // connection point is kept.
                                if ((active_sinks > 1)) {
                                    break;
                                }
                                // Only the removal of the last helper releases the connection
                                // point; the list is set to null too, so a stray remove finds
                                // nothing to do.
                                System.Runtime.InteropServices.Marshal.ReleaseComObject(this.m_ConnectionPoint);
                                this.m_ConnectionPoint = null;
                                this.m_aEventSinkHelpers = null;
                                break;
                            }
                            index = (index + 1);
                        }
                        while ((index < active_sinks));
                    }
                }
            }
            finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// Only stores the container; no COM call happens until the first add_Change.
        /// </summary>
        public __prVeiCategoria_EventProvider(object Container) {
            this.m_ConnectionPointContainer = ((System.Runtime.InteropServices.ComTypes.IConnectionPointContainer)(Container));
        }
        
        /// <summary>
        /// Finalize runs first, then finalization is suppressed, so the GC will not call it a
        /// second time.
        /// </summary>
        public void Dispose() {
            this.Finalize();
            System.GC.SuppressFinalize(this);
        }
    }
    
    internal sealed partial class __ucTipoLancamento_EventProvider : __ucTipoLancamento_Event, System.IDisposable {
        
        /// <summary>
        /// Source for the connection point lookup; held for the provider's whole life.
        /// </summary>
        private System.Runtime.InteropServices.ComTypes.IConnectionPointContainer m_ConnectionPointContainer;

        /// <summary>
        /// Holds click sink helpers; never empty while non-null except when an Advise that followed
        /// Init has just failed.
        /// </summary>
        private System.Collections.ArrayList m_aEventSinkHelpers;

        private System.Runtime.InteropServices.ComTypes.IConnectionPoint m_ConnectionPoint;

        /// <summary>
        /// Looks up the click event interface by its own 16-byte identifier; the list it creates is
        /// empty.
        /// </summary>
        private void Init() {
            System.Runtime.InteropServices.ComTypes.IConnectionPoint pCP = null;
            System.Guid guid = new System.Guid(new byte[] {
                        236,
                        226,
                        70,
                        81,
                        98,
                        146,
                        11,
                        70,
                        146,
                        208,
                        165,
                        5,
                        161,
                        187,
                        143,
                        112});
            m_ConnectionPointContainer.FindConnectionPoint(ref guid, out pCP);
            m_ConnectionPoint = ((System.Runtime.InteropServices.ComTypes.IConnectionPoint)(pCP));
            m_aEventSinkHelpers = new System.Collections.ArrayList();
        }
        
        /// <summary>
        /// The helper stores the handler in its click slot; each call adds one more advised sink
        /// even for a handler already present.
        /// </summary>
        public void add_Click(__ucTipoLancamento_ClickEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if ((this.m_ConnectionPoint == null)) {
                    this.Init();
                }
                __ucTipoLancamento_SinkHelper helper = new __ucTipoLancamento_SinkHelper();
                int cookie = 0;
                this.m_ConnectionPoint.Advise(helper, out cookie);
                helper.m_dwCookie = cookie;
                helper.m_ClickDelegate = handler;
                this.m_aEventSinkHelpers.Add(helper);
            }
            finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// Searches the list from index 0, so among duplicate handlers the earliest added is
        /// removed first.
        /// </summary>
        public void remove_Click(__ucTipoLancamento_ClickEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if ((this.m_aEventSinkHelpers != null)) {
                    int active_sinks = this.m_aEventSinkHelpers.Count;
                    int index = 0;
                    if ((0 < active_sinks)) {
                        do 
                        {
                            __ucTipoLancamento_SinkHelper helper = ((__ucTipoLancamento_SinkHelper)(this.m_aEventSinkHelpers[index]));
                            // A helper is only removed when it has a delegate that is equal to
                            // handler.
                            if (((helper.m_ClickDelegate != null) 
                                        && helper.m_ClickDelegate.Equals(handler))) {
                                this.m_aEventSinkHelpers.RemoveAt(index);
                                this.m_ConnectionPoint.Unadvise(helper.m_dwCookie);
                                // Breaks while other helpers are still listed, leaving their
                                // subscriptions open.
                                if ((active_sinks > 1)) {
                                    break;
                                }
                                // With no helpers left, the connection point is released and
                                // forgotten until the next add_Click.
                                System.Runtime.InteropServices.Marshal.ReleaseComObject(this.m_ConnectionPoint);
                                this.m_ConnectionPoint = null;
                                this.m_aEventSinkHelpers = null;
                                break;
                            }
                            index = (index + 1);
                        }
                        while ((index < active_sinks));
                    }
                }
            }
            finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// A container that does not implement IConnectionPointContainer makes this cast throw
        /// InvalidCastException.
        /// </summary>
        public __ucTipoLancamento_EventProvider(object Container) {
            this.m_ConnectionPointContainer = ((System.Runtime.InteropServices.ComTypes.IConnectionPointContainer)(Container));
        }
        
        /// <summary>
        /// The GC is told to skip this object's finalizer once Finalize has been called here.
        /// </summary>
        public void Dispose() {
            this.Finalize();
            System.GC.SuppressFinalize(this);
        }
    }
    
    internal sealed partial class __prVeiCor_EventProvider : __prVeiCor_Event, System.IDisposable {
        
        /// <summary>
        /// Kept so the connection point can be looked up again after it is released.
        /// </summary>
        private System.Runtime.InteropServices.ComTypes.IConnectionPointContainer m_ConnectionPointContainer;

        private System.Collections.ArrayList m_aEventSinkHelpers;

        private System.Runtime.InteropServices.ComTypes.IConnectionPoint m_ConnectionPoint;

        /// <summary>
        /// Same steps as the other Init methods, with this provider's own interface identifier.
        /// </summary>
        private void Init() {
            System.Runtime.InteropServices.ComTypes.IConnectionPoint pCP = null;
            System.Guid guid = new System.Guid(new byte[] {
                        13,
                        20,
                        210,
                        79,
                        114,
                        52,
                        215,
                        17,
                        173,
                        252,
                        0,
                        64,
                        167,
                        4,
                        130,
                        172});
            m_ConnectionPointContainer.FindConnectionPoint(ref guid, out pCP);
            m_ConnectionPoint = ((System.Runtime.InteropServices.ComTypes.IConnectionPoint)(pCP));
            m_aEventSinkHelpers = new System.Collections.ArrayList();
        }
        
        /// <summary>
        /// Only the first add, or the first after a full removal, performs the connection point
        /// lookup.
        /// </summary>
        public void add_Change(__prVeiCor_ChangeEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if ((this.m_ConnectionPoint == null)) {
                    this.Init();
                }
                __prVeiCor_SinkHelper helper = new __prVeiCor_SinkHelper();
                int cookie = 0;
                this.m_ConnectionPoint.Advise(helper, out cookie);
                helper.m_dwCookie = cookie;
                helper.m_ChangeDelegate = handler;
                this.m_aEventSinkHelpers.Add(helper);
            }
            finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// Example: with two helpers [A, B], removing B skips index 0, removes index 1 and breaks
        /// because active_sinks was 2, keeping A's connection.
        /// </summary>
        public void remove_Change(__prVeiCor_ChangeEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if ((this.m_aEventSinkHelpers != null)) {
                    int active_sinks = this.m_aEventSinkHelpers.Count;
                    int index = 0;
                    if ((0 < active_sinks)) {
                        do 
                        {
                            __prVeiCor_SinkHelper helper = ((__prVeiCor_SinkHelper)(this.m_aEventSinkHelpers[index]));
                            if (((helper.m_ChangeDelegate != null) 
                                        && helper.m_ChangeDelegate.Equals(handler))) {
                                this.m_aEventSinkHelpers.RemoveAt(index);
                                this.m_ConnectionPoint.Unadvise(helper.m_dwCookie);
                                // A count above one before removal keeps the connection point; a
                                // count of one means the last helper is gone.
                                if ((active_sinks > 1)) {
                                    break;
                                }
                                System.Runtime.InteropServices.Marshal.ReleaseComObject(this.m_ConnectionPoint);
                                this.m_ConnectionPoint = null;
                                this.m_aEventSinkHelpers = null;
                                break;
                            }
                            index = (index + 1);
                        }
                        while ((index < active_sinks));
                    }
                }
            }
            finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// No COM call is made here; a bad container surfaces either at this cast or at the first
        /// Init.
        /// </summary>
        public __prVeiCor_EventProvider(object Container) {
            this.m_ConnectionPointContainer = ((System.Runtime.InteropServices.ComTypes.IConnectionPointContainer)(Container));
        }
        
        /// <summary>
        /// Runs Finalize and then removes this object from the GC's finalization queue.
        /// </summary>
        public void Dispose() {
            this.Finalize();
            System.GC.SuppressFinalize(this);
        }
    }
    
    internal sealed partial class __prUF_EventProvider : __prUF_Event, System.IDisposable {
        
        /// <summary>
        /// The only container reference, read each time Init runs.
        /// </summary>
        private System.Runtime.InteropServices.ComTypes.IConnectionPointContainer m_ConnectionPointContainer;

        /// <summary>
        /// Shared by Change and KeyDown helpers, so the list can hold both kinds in any order.
        /// </summary>
        private System.Collections.ArrayList m_aEventSinkHelpers;

        /// <summary>
        /// One connection point serves both events; it stays open while any helper of either kind
        /// is listed.
        /// </summary>
        private System.Runtime.InteropServices.ComTypes.IConnectionPoint m_ConnectionPoint;
        
        /// <summary>
        /// Run by whichever of add_Change or add_KeyDown first finds no connection point.
        /// </summary>
        private void Init() {
            System.Runtime.InteropServices.ComTypes.IConnectionPoint pCP = null;
            System.Guid guid = new System.Guid(new byte[] {
                        238,
                        77,
                        137,
                        40,
                        246,
                        107,
                        76,
                        71,
                        185,
                        57,
                        106,
                        215,
                        114,
                        105,
                        237,
                        104});
            m_ConnectionPointContainer.FindConnectionPoint(ref guid, out pCP);
            m_ConnectionPoint = ((System.Runtime.InteropServices.ComTypes.IConnectionPoint)(pCP));
            m_aEventSinkHelpers = new System.Collections.ArrayList();
        }
        
        /// <summary>
        /// Uses the shared list and connection point; if KeyDown is already subscribed, no lookup
        /// happens.
        /// </summary>
        public void add_Change(__prUF_ChangeEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if ((this.m_ConnectionPoint == null)) {
                    this.Init();
                }
                __prUF_SinkHelper helper = new __prUF_SinkHelper();
                int cookie = 0;
                this.m_ConnectionPoint.Advise(helper, out cookie);
                helper.m_dwCookie = cookie;
                helper.m_ChangeDelegate = handler;
                this.m_aEventSinkHelpers.Add(helper);
            }
            finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// Searches the shared list, so KeyDown helpers are visited too and never match here.
        /// </summary>
        public void remove_Change(__prUF_ChangeEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if ((this.m_aEventSinkHelpers != null)) {
                    int active_sinks = this.m_aEventSinkHelpers.Count;
                    int index = 0;
                    if ((0 < active_sinks)) {
                        do 
                        {
                            __prUF_SinkHelper helper = ((__prUF_SinkHelper)(this.m_aEventSinkHelpers[index]));
                            // The null test lets this loop pass over helpers that carry no Change
                            // delegate.
                            if (((helper.m_ChangeDelegate != null) 
                                        && helper.m_ChangeDelegate.Equals(handler))) {
                                this.m_aEventSinkHelpers.RemoveAt(index);
                                this.m_ConnectionPoint.Unadvise(helper.m_dwCookie);
                                // The count includes both kinds: with one Change and one KeyDown
                                // helper, removing the Change helper sees 2 and keeps the
                                // connection for KeyDown.
                                if ((active_sinks > 1)) {
                                    break;
                                }
                                // Reached only when the removed helper was the last of either
                                // kind.
                                System.Runtime.InteropServices.Marshal.ReleaseComObject(this.m_ConnectionPoint);
                                this.m_ConnectionPoint = null;
                                this.m_aEventSinkHelpers = null;
                                break;
                            }
                            index = (index + 1);
                        }
                        while ((index < active_sinks));
                    }
                }
            }
            finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// Advises a separate sink for KeyDown on the same connection point that Change uses.
        /// </summary>
        public void add_KeyDown(__prUF_KeyDownEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if ((this.m_ConnectionPoint == null)) {
                    this.Init();
                }
                __prUF_SinkHelper helper = new __prUF_SinkHelper();
                int cookie = 0;
                this.m_ConnectionPoint.Advise(helper, out cookie);
                helper.m_dwCookie = cookie;
                helper.m_KeyDownDelegate = handler;
                this.m_aEventSinkHelpers.Add(helper);
            }
            finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// Same search as remove_Change but compares the KeyDown delegate, removing only the first
        /// equal one.
        /// </summary>
        public void remove_KeyDown(__prUF_KeyDownEventHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if ((this.m_aEventSinkHelpers != null)) {
                    int active_sinks = this.m_aEventSinkHelpers.Count;
                    int index = 0;
                    if ((0 < active_sinks)) {
                        do 
                        {
                            __prUF_SinkHelper helper = ((__prUF_SinkHelper)(this.m_aEventSinkHelpers[index]));
                            // Helpers without a KeyDown delegate are passed over here.
                            if (((helper.m_KeyDownDelegate != null) 
                                        && helper.m_KeyDownDelegate.Equals(handler))) {
                                this.m_aEventSinkHelpers.RemoveAt(index);
                                this.m_ConnectionPoint.Unadvise(helper.m_dwCookie);
                                // Any helper left, of either kind, keeps the shared connection
                                // point open.
                                if ((active_sinks > 1)) {
                                    break;
                                }
                                // After the last helper is gone, the shared connection point is
                                // released and both fields go back to null.
                                System.Runtime.InteropServices.Marshal.ReleaseComObject(this.m_ConnectionPoint);
                                this.m_ConnectionPoint = null;
                                this.m_aEventSinkHelpers = null;
                                break;
                            }
                            index = (index + 1);
                        }
                        while ((index < active_sinks));
                    }
                }
            }
            finally {
                System.Threading.Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// Stores the container for Init; both events use this one container.
        /// </summary>
        public __prUF_EventProvider(object Container) {
            this.m_ConnectionPointContainer = ((System.Runtime.InteropServices.ComTypes.IConnectionPointContainer)(Container));
        }
        
        /// <summary>
        /// Calls Finalize and then suppresses the GC's own call to it.
        /// </summary>
        public void Dispose() {
            this.Finalize();
            System.GC.SuppressFinalize(this);
        }
    }
}
