/*
 * Wraps a COM object as a connection point container. Init looks up the connection point for one
 * outgoing event interface by its IID and starts an empty sink helper list. Dispose hands clean-up
 * to Finalize.
 */
namespace EvraRia
{
    using System;
    using System.Collections;
    using System.Runtime.InteropServices;
    
    
    [ComVisible(false)]
    [TypeLibType(((short)(512)))]
    internal sealed partial class __prFisJur_EventProvider : __prFisJur_Event, IDisposable
    {
        private System.Runtime.InteropServices.ComTypes.IConnectionPointContainer m_ConnectionPointContainer;
        private System.Collections.ArrayList m_aEventSinkHelpers;
        private System.Runtime.InteropServices.ComTypes.IConnectionPoint m_ConnectionPoint;
        /// <summary>
        /// Looks up the connection point whose IID is built from the 16 bytes below, then starts an
        /// empty helper list. The constructor must have set the container first.
        /// </summary>
        private void Init()
        {
            System.Runtime.InteropServices.ComTypes.IConnectionPoint pCPOut;
            System.Guid RIID;
            pCPOut = null;
            RIID = new System.Guid(new byte[] {
                        128,
                        212,
                        203,
                        127,
                        135,
                        87,
                        83,
                        71,
                        140,
                        117,
                        106,
                        250,
                        169,
                        25,
                        33,
                        77});
            m_ConnectionPointContainer.FindConnectionPoint(ref RIID, out pCPOut);
            m_ConnectionPoint = ((System.Runtime.InteropServices.ComTypes.IConnectionPoint)(pCPOut));
            m_aEventSinkHelpers = new System.Collections.ArrayList();
        }
        
        /// <summary>
        /// Only casts the wrapper and connects nothing yet. An object that is not a connection
        /// point container fails here with an InvalidCastException.
        /// </summary>
        public __prFisJur_EventProvider(object RCWFromObject)
        {
            m_ConnectionPointContainer = ((System.Runtime.InteropServices.ComTypes.IConnectionPointContainer)(RCWFromObject));
        }
        
        /// <summary>
        /// Runs the finalization logic now, then tells the garbage collector to skip the finalizer
        /// so that logic does not run a second time.
        /// </summary>
        public void Dispose()
        {
            this.Finalize();
            System.GC.SuppressFinalize(this);
        }
    }
}
