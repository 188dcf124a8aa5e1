/*
 * Handles subscriptions to a COM object's Change and KeyPress events, which share one connection
 * point and one helper list. add_Change and add_KeyPress run Init when no connection point is
 * held. Each then registers a new sink helper through Advise and records it with its cookie.
 * remove_Change and remove_KeyPress unregister the first helper carrying an equal delegate. The
 * remove method that takes out the last helper of either kind also releases the connection point
 * and resets both fields to null. All four methods hold the instance lock while touching that
 * state.
 */
namespace EvraRia
{

    using System.Runtime.InteropServices;
    [ComVisible(false)]
internal sealed partial class __prVeiTxtPad_EventProvider : __prVeiTxtPad_Event, System.IDisposable
    {
        
        #region Fields
        
        private System.Runtime.InteropServices.ComTypes.IConnectionPointContainer m_ConnectionPointContainer;
        
        /// <summary>
        /// Mixes helpers of both events. add_Change fills only the Change delegate and add_KeyPress
        /// only the KeyPress one, so each remove method checks its own delegate for null.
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
            tempByteArray[0] = 253;
            tempByteArray[1] = 19;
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
            // If FindConnectionPoint throws, m_ConnectionPoint is never assigned, and the next add
            // retries Init.
            this.m_ConnectionPointContainer.FindConnectionPoint(ref tempGuid, out tempConnectionPoint);
            this.m_ConnectionPoint = ((System.Runtime.InteropServices.ComTypes.IConnectionPoint)(tempConnectionPoint));
            // Init runs only while m_ConnectionPoint is null, and the remove methods clear it
            // together with this list, so no live helper is discarded.
            this.m_aEventSinkHelpers = new System.Collections.ArrayList();
        }
        
        public void add_Change(__prVeiTxtPad_ChangeEventHandler obj)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if ((this.m_ConnectionPoint == null))
                {
                    this.Init();
                }
                EvraRia.__prVeiTxtPad_SinkHelper tempSinkHelper = new EvraRia.__prVeiTxtPad_SinkHelper();
                int tempCookie = 0;
                // Advise happens before the delegate is stored and the helper is listed, so a
                // failed Advise leaves no trace. Each call makes a separate connection, even for a
                // repeated delegate.
                this.m_ConnectionPoint.Advise(tempSinkHelper, out tempCookie);
                // The cookie is what Unadvise needs later, so it stays with the helper.
                tempSinkHelper.m_dwCookie = tempCookie;
                tempSinkHelper.m_ChangeDelegate = obj;
                this.m_aEventSinkHelpers.Add(tempSinkHelper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }
        
        public void remove_Change(__prVeiTxtPad_ChangeEventHandler obj)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if ((this.m_aEventSinkHelpers != null))
                {
                    // This count covers KeyPress helpers as well as Change helpers.
                    int Count = this.m_aEventSinkHelpers.Count;
                    int index = 0;
                    if ((0 < Count))
                    {
                        do
                        {
                            EvraRia.__prVeiTxtPad_SinkHelper tempSinkHelper = ((EvraRia.__prVeiTxtPad_SinkHelper)(this.m_aEventSinkHelpers[index]));
                            // Skips KeyPress helpers, whose Change delegate is null. Delegates
                            // match on target and method, and only the first match is removed.
                            if (((tempSinkHelper.m_ChangeDelegate != null) 
                                        && tempSinkHelper.m_ChangeDelegate.Equals(obj)))
                            {
                                this.m_aEventSinkHelpers.RemoveAt(index);
                                this.m_ConnectionPoint.Unadvise(tempSinkHelper.m_dwCookie);
                                // Count is the size before RemoveAt, so 1 < Count means helpers of
                                // either event remain. With two Change helpers and one KeyPress
                                // helper, Count is 3, so removing one Change helper stops here and
                                // the point is kept.
                                if ((1 < Count))
                                {
                                    break;
                                }
                                // With the list now empty, the wrapper is released and both fields
                                // are cleared, so the next add of either event calls Init.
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
        
        public void add_KeyPress(__prVeiTxtPad_KeyPressEventHandler obj)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if ((this.m_ConnectionPoint == null))
                {
                    this.Init();
                }
                EvraRia.__prVeiTxtPad_SinkHelper tempSinkHelper = new EvraRia.__prVeiTxtPad_SinkHelper();
                int tempCookie = 0;
                // Follows the same order as add_Change: a throwing Advise leaves no entry.
                this.m_ConnectionPoint.Advise(tempSinkHelper, out tempCookie);
                tempSinkHelper.m_dwCookie = tempCookie;
                tempSinkHelper.m_KeyPressDelegate = obj;
                this.m_aEventSinkHelpers.Add(tempSinkHelper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }
        
        public void remove_KeyPress(__prVeiTxtPad_KeyPressEventHandler obj)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if ((this.m_aEventSinkHelpers != null))
                {
                    // This count also includes Change helpers, so KeyPress removals keep the
                    // connection point while any Change subscription is left.
                    int Count = this.m_aEventSinkHelpers.Count;
                    int index = 0;
                    if ((0 < Count))
                    {
                        do
                        {
                            EvraRia.__prVeiTxtPad_SinkHelper tempSinkHelper = ((EvraRia.__prVeiTxtPad_SinkHelper)(this.m_aEventSinkHelpers[index]));
                            // Change helpers have a null KeyPress delegate and are skipped; a
                            // handler added twice needs two removals.
                            if (((tempSinkHelper.m_KeyPressDelegate != null) 
                                        && tempSinkHelper.m_KeyPressDelegate.Equals(obj)))
                            {
                                this.m_aEventSinkHelpers.RemoveAt(index);
                                this.m_ConnectionPoint.Unadvise(tempSinkHelper.m_dwCookie);
                                // Uses the shared count from before RemoveAt: only a removal that
                                // empties the whole list reaches the release below.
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
        
        public __prVeiTxtPad_EventProvider(object connectionPointContainerObject)
        {
            this.m_ConnectionPointContainer = ((System.Runtime.InteropServices.ComTypes.IConnectionPointContainer)(connectionPointContainerObject));
        }
        
        public void Dispose()
        {
            // Finalize is called directly, and SuppressFinalize stops the GC from calling it
            // again.
            this.Finalize();
            System.GC.SuppressFinalize(this);
        }
        #endregion
    }
}
