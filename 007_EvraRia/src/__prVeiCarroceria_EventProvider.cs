/*
 * Connects handlers for a COM object's Change event through a connection point that is found only
 * when needed. add_Change triggers Init on the first subscription, then gives every handler its
 * own sink helper registered with Advise. remove_Change unregisters the first helper holding an
 * equal delegate. When that helper was the only one, remove_Change also releases the connection
 * point and resets the list and the point to null. Locking on the instance keeps the two methods
 * from interleaving on this shared state.
 */
namespace EvraRia
{

    using System.Runtime.InteropServices;
    [ComVisible(false)]
internal sealed partial class __prVeiCarroceria_EventProvider : __prVeiCarroceria_Event, System.IDisposable
    {
        
        #region Fields
        
        private System.Runtime.InteropServices.ComTypes.IConnectionPointContainer m_ConnectionPointContainer;
        
        /// <summary>
        /// Holds one sink helper per subscription; it is null when no subscription is active.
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
            tempByteArray[0] = 1;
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
            // A throw here leaves m_ConnectionPoint null, and add_Change checks exactly that, so
            // the lookup is retried on the next subscription.
            this.m_ConnectionPointContainer.FindConnectionPoint(ref tempGuid, out tempConnectionPoint);
            this.m_ConnectionPoint = ((System.Runtime.InteropServices.ComTypes.IConnectionPoint)(tempConnectionPoint));
            // Init only runs while m_ConnectionPoint is null, and remove_Change clears that field
            // together with this list, so live helpers are not discarded here.
            this.m_aEventSinkHelpers = new System.Collections.ArrayList();
        }
        
        public void add_Change(__prVeiCarroceria_ChangeEventHandler obj)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if ((this.m_ConnectionPoint == null))
                {
                    this.Init();
                }
                EvraRia.__prVeiCarroceria_SinkHelper tempSinkHelper = new EvraRia.__prVeiCarroceria_SinkHelper();
                int tempCookie = 0;
                // Advise comes first, so a failing call adds no entry. Every subscription gets its
                // own cookie, even when the same delegate is added twice.
                this.m_ConnectionPoint.Advise(tempSinkHelper, out tempCookie);
                tempSinkHelper.m_dwCookie = tempCookie;
                tempSinkHelper.m_ChangeDelegate = obj;
                this.m_aEventSinkHelpers.Add(tempSinkHelper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }
        
        public void remove_Change(__prVeiCarroceria_ChangeEventHandler obj)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if ((this.m_aEventSinkHelpers != null))
                {
                    // Count is captured before the scan; the loop ends right after a removal, so
                    // RemoveAt shifting later entries is harmless.
                    int Count = this.m_aEventSinkHelpers.Count;
                    int index = 0;
                    if ((0 < Count))
                    {
                        do
                        {
                            EvraRia.__prVeiCarroceria_SinkHelper tempSinkHelper = ((EvraRia.__prVeiCarroceria_SinkHelper)(this.m_aEventSinkHelpers[index]));
                            // The match uses delegate equality, meaning the same target and
                            // method. Only the first equal entry goes; an unmatched delegate
                            // leaves everything unchanged.
                            if (((tempSinkHelper.m_ChangeDelegate != null) 
                                        && tempSinkHelper.m_ChangeDelegate.Equals(obj)))
                            {
                                this.m_aEventSinkHelpers.RemoveAt(index);
                                this.m_ConnectionPoint.Unadvise(tempSinkHelper.m_dwCookie);
                                // Count still holds the size from before RemoveAt. With Count 2,
                                // one entry remains and the connection point stays; with Count 1
                                // the list is now empty.
                                if ((1 < Count))
                                {
                                    break;
                                }
                                // After the last subscription ends, the wrapper is released and
                                // both fields are nulled, so the next add_Change re-runs Init.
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
        
        public __prVeiCarroceria_EventProvider(object connectionPointContainerObject)
        {
            this.m_ConnectionPointContainer = ((System.Runtime.InteropServices.ComTypes.IConnectionPointContainer)(connectionPointContainerObject));
        }
        
        public void Dispose()
        {
            // Finalize is invoked directly, and SuppressFinalize prevents the GC from calling it
            // again.
            this.Finalize();
            System.GC.SuppressFinalize(this);
        }
        #endregion
    }
}
