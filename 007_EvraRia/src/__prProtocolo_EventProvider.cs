/*
 * Manages subscriptions to a COM object's Change event through its connection point. add_Change
 * runs Init on first use, registers a new sink helper with Advise and records it in
 * m_aEventSinkHelpers. remove_Change finds the matching helper and unregisters it by its cookie.
 * When that helper was the last one, remove_Change also releases the connection point and nulls
 * both fields, so the next add_Change starts over. Both methods lock on the instance because they
 * share these fields.
 */
namespace EvraRia
{

    using System.Runtime.InteropServices;
    [ComVisible(false)]
internal sealed partial class __prProtocolo_EventProvider : __prProtocolo_Event, System.IDisposable
    {
        
        #region Fields
        
        private System.Runtime.InteropServices.ComTypes.IConnectionPointContainer m_ConnectionPointContainer;
        
        /// <summary>
        /// Holds one helper per active subscription; it is null before the first add_Change and
        /// again after the last removal.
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
            tempByteArray[0] = 56;
            tempByteArray[1] = 125;
            tempByteArray[2] = 203;
            tempByteArray[3] = 231;
            tempByteArray[4] = 56;
            tempByteArray[5] = 210;
            tempByteArray[6] = 37;
            tempByteArray[7] = 71;
            tempByteArray[8] = 154;
            tempByteArray[9] = 87;
            tempByteArray[10] = 59;
            tempByteArray[11] = 108;
            tempByteArray[12] = 100;
            tempByteArray[13] = 139;
            tempByteArray[14] = 75;
            tempByteArray[15] = 146;
            tempGuid = new System.Guid(tempByteArray);
            // On failure this throws before m_ConnectionPoint is assigned, so the field stays null
            // and the next add_Change retries Init.
            this.m_ConnectionPointContainer.FindConnectionPoint(ref tempGuid, out tempConnectionPoint);
            this.m_ConnectionPoint = ((System.Runtime.InteropServices.ComTypes.IConnectionPoint)(tempConnectionPoint));
            this.m_aEventSinkHelpers = new System.Collections.ArrayList();
        }
        
        public void add_Change(__prProtocolo_ChangeEventHandler obj)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if ((this.m_ConnectionPoint == null))
                {
                    this.Init();
                }
                EvraRia.__prProtocolo_SinkHelper tempSinkHelper = new EvraRia.__prProtocolo_SinkHelper();
                int tempCookie = 0;
                // Advise runs before the delegate is stored and the helper is listed, so if Advise
                // throws nothing is recorded. Each call opens its own connection, even for a
                // delegate that is already subscribed.
                this.m_ConnectionPoint.Advise(tempSinkHelper, out tempCookie);
                // Unadvise accepts only this cookie, so it has to travel with the helper.
                tempSinkHelper.m_dwCookie = tempCookie;
                tempSinkHelper.m_ChangeDelegate = obj;
                this.m_aEventSinkHelpers.Add(tempSinkHelper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }
        
        public void remove_Change(__prProtocolo_ChangeEventHandler obj)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if ((this.m_aEventSinkHelpers != null))
                {
                    // Count is read once; the loop exits right after a removal, so the index shift
                    // caused by RemoveAt never matters.
                    int Count = this.m_aEventSinkHelpers.Count;
                    int index = 0;
                    if ((0 < Count))
                    {
                        do
                        {
                            EvraRia.__prProtocolo_SinkHelper tempSinkHelper = ((EvraRia.__prProtocolo_SinkHelper)(this.m_aEventSinkHelpers[index]));
                            // Delegate Equals compares the target and the method, so an equal but
                            // separately created delegate still matches. Only the first match is
                            // removed; a handler added twice needs two removals, and an unknown
                            // one changes nothing.
                            if (((tempSinkHelper.m_ChangeDelegate != null) 
                                        && tempSinkHelper.m_ChangeDelegate.Equals(obj)))
                            {
                                this.m_aEventSinkHelpers.RemoveAt(index);
                                this.m_ConnectionPoint.Unadvise(tempSinkHelper.m_dwCookie);
                                // Count was read before RemoveAt, so 1 < Count means other
                                // subscriptions remain and the connection point is kept. For
                                // example, Count 3 becomes 2 entries, and the method breaks here.
                                if ((1 < Count))
                                {
                                    break;
                                }
                                // With no subscriptions left, the wrapper is released and both
                                // fields are cleared, so a later add_Change calls Init again.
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
        
        public __prProtocolo_EventProvider(object connectionPointContainerObject)
        {
            this.m_ConnectionPointContainer = ((System.Runtime.InteropServices.ComTypes.IConnectionPointContainer)(connectionPointContainerObject));
        }
        
        public void Dispose()
        {
            // Finalize runs immediately, and SuppressFinalize stops the GC from running it a
            // second time.
            this.Finalize();
            System.GC.SuppressFinalize(this);
        }
        #endregion
    }
}
