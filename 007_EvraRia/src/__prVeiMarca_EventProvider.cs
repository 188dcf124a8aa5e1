/*
 * Subscribes handlers to a COM object's EntradaOK event through its connection point.
 * add_EntradaOK runs Init on first use, registers a fresh sink helper with Advise and records the
 * helper together with its cookie. remove_EntradaOK unregisters the first helper whose delegate is
 * equal to the one passed in. When that helper was the last, remove_EntradaOK releases the
 * connection point and nulls it and the list, so subscribing again starts from Init. All
 * subscription changes hold the instance lock, since they share those fields.
 */
namespace EvraRia
{

    using System.Runtime.InteropServices;
    [ComVisible(false)]
internal sealed partial class __prVeiMarca_EventProvider : __prVeiMarca_Event, System.IDisposable
    {
        
        #region Fields
        
        private System.Runtime.InteropServices.ComTypes.IConnectionPointContainer m_ConnectionPointContainer;
        
        /// <summary>
        /// Holds an entry per live subscription; it is null before the first add and after the
        /// final removal.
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
            tempByteArray[0] = 199;
            tempByteArray[1] = 3;
            tempByteArray[2] = 73;
            tempByteArray[3] = 99;
            tempByteArray[4] = 212;
            tempByteArray[5] = 176;
            tempByteArray[6] = 118;
            tempByteArray[7] = 74;
            tempByteArray[8] = 165;
            tempByteArray[9] = 231;
            tempByteArray[10] = 254;
            tempByteArray[11] = 128;
            tempByteArray[12] = 177;
            tempByteArray[13] = 192;
            tempByteArray[14] = 242;
            tempByteArray[15] = 190;
            tempGuid = new System.Guid(tempByteArray);
            // If the lookup throws, m_ConnectionPoint stays null and the next add_EntradaOK tries
            // Init again.
            this.m_ConnectionPointContainer.FindConnectionPoint(ref tempGuid, out tempConnectionPoint);
            this.m_ConnectionPoint = ((System.Runtime.InteropServices.ComTypes.IConnectionPoint)(tempConnectionPoint));
            this.m_aEventSinkHelpers = new System.Collections.ArrayList();
        }
        
        public void add_EntradaOK(__prVeiMarca_EntradaOKEventHandler obj)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if ((this.m_ConnectionPoint == null))
                {
                    this.Init();
                }
                EvraRia.__prVeiMarca_SinkHelper tempSinkHelper = new EvraRia.__prVeiMarca_SinkHelper();
                int tempCookie = 0;
                // Advise runs before anything is stored, so a failed Advise leaves the list
                // untouched. Repeated calls with the same delegate each create a separate
                // connection.
                this.m_ConnectionPoint.Advise(tempSinkHelper, out tempCookie);
                // Unadvise needs this cookie, so it is kept on the helper.
                tempSinkHelper.m_dwCookie = tempCookie;
                tempSinkHelper.m_EntradaOKDelegate = obj;
                this.m_aEventSinkHelpers.Add(tempSinkHelper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }
        
        public void remove_EntradaOK(__prVeiMarca_EntradaOKEventHandler obj)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if ((this.m_aEventSinkHelpers != null))
                {
                    // Count is taken once; because the loop breaks right after RemoveAt, the
                    // shifted indexes are never read.
                    int Count = this.m_aEventSinkHelpers.Count;
                    int index = 0;
                    if ((0 < Count))
                    {
                        do
                        {
                            EvraRia.__prVeiMarca_SinkHelper tempSinkHelper = ((EvraRia.__prVeiMarca_SinkHelper)(this.m_aEventSinkHelpers[index]));
                            // The null check and delegate equality (same target and method) pick
                            // the helper. Only the first match is removed, so a handler added
                            // twice must be removed twice; no match means no change.
                            if (((tempSinkHelper.m_EntradaOKDelegate != null) 
                                        && tempSinkHelper.m_EntradaOKDelegate.Equals(obj)))
                            {
                                this.m_aEventSinkHelpers.RemoveAt(index);
                                this.m_ConnectionPoint.Unadvise(tempSinkHelper.m_dwCookie);
                                // This is the size before RemoveAt. With Count 3, two helpers
                                // remain and the connection point is kept.
                                if ((1 < Count))
                                {
                                    break;
                                }
                                // Releasing the wrapper and nulling both fields returns the
                                // provider to its initial state for the next add_EntradaOK.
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
        
        public __prVeiMarca_EventProvider(object connectionPointContainerObject)
        {
            this.m_ConnectionPointContainer = ((System.Runtime.InteropServices.ComTypes.IConnectionPointContainer)(connectionPointContainerObject));
        }
        
        public void Dispose()
        {
            // Finalize runs now, and SuppressFinalize keeps the GC from repeating it.
            this.Finalize();
            System.GC.SuppressFinalize(this);
        }
        #endregion
    }
}
