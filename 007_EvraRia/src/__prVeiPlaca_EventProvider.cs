/*
 * Manages subscriptions to a COM object's Change and KeyDown events through a single connection
 * point. Each add method runs Init on first use, registers a fresh sink helper with Advise and
 * appends it to the list. Each remove method unregisters the first helper holding an equal
 * delegate. When the list held only that helper, the remove method releases the connection point
 * and nulls both fields. Because the two events share the list and the point, the release happens
 * only once no subscription of either kind remains. Every add and remove locks on the instance.
 */
namespace EvraRia
{

    using System.Runtime.InteropServices;
    [ComVisible(false)]
internal sealed partial class __prVeiPlaca_EventProvider : __prVeiPlaca_Event, System.IDisposable
    {
        
        #region Fields
        
        private System.Runtime.InteropServices.ComTypes.IConnectionPointContainer m_ConnectionPointContainer;
        
        /// <summary>
        /// Shared by both events. add_Change sets only the Change delegate on its helper and
        /// add_KeyDown only the KeyDown one, which is why each remove method checks for null.
        /// </summary>
        private System.Collections.ArrayList m_aEventSinkHelpers;
        
        private System.Runtime.InteropServices.ComTypes.IConnectionPoint m_ConnectionPoint;
        
        #endregion
        
        #region Methods
        
        private void Init()
        {
            System.Runtime.InteropServices.ComTypes.IConnectionPoint tempConnectionPoint = null;
            System.Guid tempGuid;
            byte[] tempByteArray = new byte[16];
            tempByteArray[0] = 33;
            tempByteArray[1] = 20;
            tempByteArray[2] = 210;
            tempByteArray[3] = 79;
            tempByteArray[4] = 114;
            tempByteArray[5] = 52;
            tempByteArray[6] = 215;
            tempByteArray[7] = 17;
            tempByteArray[8] = 173;
            tempByteArray[9] = 252;
            tempByteArray[10] = 0;
            tempByteArray[11] = 64;
            tempByteArray[12] = 167;
            tempByteArray[13] = 4;
            tempByteArray[14] = 130;
            tempByteArray[15] = 172;
            tempGuid = new System.Guid(tempByteArray);
            // A throw here leaves m_ConnectionPoint null, so whichever add method runs next
            // retries Init.
            this.m_ConnectionPointContainer.FindConnectionPoint(ref tempGuid, out tempConnectionPoint);
            this.m_ConnectionPoint = ((System.Runtime.InteropServices.ComTypes.IConnectionPoint)(tempConnectionPoint));
            // Init only runs while m_ConnectionPoint is null, and both remove methods clear that
            // field together with this list, so existing helpers are not dropped.
            this.m_aEventSinkHelpers = new System.Collections.ArrayList();
        }
        
        public void add_Change(__prVeiPlaca_ChangeEventHandler obj)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if ((this.m_ConnectionPoint == null))
                {
                    this.Init();
                }
                EvraRia.__prVeiPlaca_SinkHelper tempSinkHelper = new EvraRia.__prVeiPlaca_SinkHelper();
                int tempCookie = 0;
                // Advise runs before the delegate is stored and the helper is listed, so a failed
                // call records nothing. Each call opens its own connection, even for a repeated
                // delegate.
                this.m_ConnectionPoint.Advise(tempSinkHelper, out tempCookie);
                // Unadvise takes only this cookie, so the cookie is kept on the helper.
                tempSinkHelper.m_dwCookie = tempCookie;
                tempSinkHelper.m_ChangeDelegate = obj;
                this.m_aEventSinkHelpers.Add(tempSinkHelper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }
        
        public void remove_Change(__prVeiPlaca_ChangeEventHandler obj)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if ((this.m_aEventSinkHelpers != null))
                {
                    // Count includes helpers of both events, not only the Change helpers.
                    int Count = this.m_aEventSinkHelpers.Count;
                    int index = 0;
                    if ((0 < Count))
                    {
                        do
                        {
                            EvraRia.__prVeiPlaca_SinkHelper tempSinkHelper = ((EvraRia.__prVeiPlaca_SinkHelper)(this.m_aEventSinkHelpers[index]));
                            // Helpers from add_KeyDown fail the null check. Equality means the
                            // same target and method, and only the first match is removed.
                            if (((tempSinkHelper.m_ChangeDelegate != null) 
                                        && tempSinkHelper.m_ChangeDelegate.Equals(obj)))
                            {
                                this.m_aEventSinkHelpers.RemoveAt(index);
                                this.m_ConnectionPoint.Unadvise(tempSinkHelper.m_dwCookie);
                                // Count predates RemoveAt, so 1 < Count means helpers of either
                                // event remain. For example, one Change and one KeyDown
                                // subscription give Count 2, so removing Change stops here.
                                // Removing KeyDown later then sees Count 1 and releases.
                                if ((1 < Count))
                                {
                                    break;
                                }
                                // Releasing the wrapper and nulling both fields lets either add
                                // method start again from Init.
                                System.Runtime.InteropServices.Marshal.ReleaseComObject(this.m_ConnectionPoint);
                                this.m_ConnectionPoint = null;
                                this.m_aEventSinkHelpers = null;
                                break;
                            }
                            index = (index + 1);
                        }
                        while ((index < Count));
                    }
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }
        
        public void add_KeyDown(__prVeiPlaca_KeyDownEventHandler obj)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if ((this.m_ConnectionPoint == null))
                {
                    this.Init();
                }
                EvraRia.__prVeiPlaca_SinkHelper tempSinkHelper = new EvraRia.__prVeiPlaca_SinkHelper();
                int tempCookie = 0;
                // Uses the same order as add_Change: a failed Advise leaves no entry behind.
                this.m_ConnectionPoint.Advise(tempSinkHelper, out tempCookie);
                tempSinkHelper.m_dwCookie = tempCookie;
                tempSinkHelper.m_KeyDownDelegate = obj;
                this.m_aEventSinkHelpers.Add(tempSinkHelper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }
        
        public void remove_KeyDown(__prVeiPlaca_KeyDownEventHandler obj)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if ((this.m_aEventSinkHelpers != null))
                {
                    // This total also counts Change helpers, which the scan skips but which still
                    // keep the connection point alive.
                    int Count = this.m_aEventSinkHelpers.Count;
                    int index = 0;
                    if ((0 < Count))
                    {
                        do
                        {
                            EvraRia.__prVeiPlaca_SinkHelper tempSinkHelper = ((EvraRia.__prVeiPlaca_SinkHelper)(this.m_aEventSinkHelpers[index]));
                            // Helpers from add_Change have a null KeyDown delegate and are
                            // skipped; an unmatched delegate changes nothing.
                            if (((tempSinkHelper.m_KeyDownDelegate != null) 
                                        && tempSinkHelper.m_KeyDownDelegate.Equals(obj)))
                            {
                                this.m_aEventSinkHelpers.RemoveAt(index);
                                this.m_ConnectionPoint.Unadvise(tempSinkHelper.m_dwCookie);
                                // Applies the same rule as in remove_Change, based on the shared
                                // count taken before RemoveAt.
                                if ((1 < Count))
                                {
                                    break;
                                }
                                System.Runtime.InteropServices.Marshal.ReleaseComObject(this.m_ConnectionPoint);
                                this.m_ConnectionPoint = null;
                                this.m_aEventSinkHelpers = null;
                                break;
                            }
                            index = (index + 1);
                        }
                        while ((index < Count));
                    }
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }
        
        public __prVeiPlaca_EventProvider(object connectionPointContainerObject)
        {
            this.m_ConnectionPointContainer = ((System.Runtime.InteropServices.ComTypes.IConnectionPointContainer)(connectionPointContainerObject));
        }
        
        public void Dispose()
        {
            // Finalize runs immediately, and SuppressFinalize keeps the GC from running it again.
            this.Finalize();
            System.GC.SuppressFinalize(this);
        }
        #endregion
    }
}
