/*
 * Finds one outgoing interface of a COM object through its connection point container. The
 * constructor only keeps the cast container. Init derives the interface ID from a fixed 16-byte
 * array, looks up the connection point and starts an empty sink list. Until Init has run,
 * m_ConnectionPoint and m_aEventSinkHelpers are null. Dispose calls Finalize at once and then
 * suppresses it.
 */
namespace EvraRia
{

    using System.Runtime.InteropServices;
    [ComVisible(false)]
internal sealed partial class __prIndividuo_EventProvider : __prIndividuo_Event, System.IDisposable
    {
        
        #region Fields
        
        /// <summary>
        /// This is the container that Init searches for the connection point.
        /// </summary>
        private System.Runtime.InteropServices.ComTypes.IConnectionPointContainer m_ConnectionPointContainer;
        
        /// <summary>
        /// Holds one entry per sink; it is null before Init.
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
            tempByteArray[0] = 201;
            tempByteArray[1] = 50;
            tempByteArray[2] = 174;
            tempByteArray[3] = 175;
            tempByteArray[4] = 119;
            tempByteArray[5] = 252;
            tempByteArray[6] = 41;
            tempByteArray[7] = 71;
            tempByteArray[8] = 180;
            tempByteArray[9] = 28;
            tempByteArray[10] = 188;
            tempByteArray[11] = 70;
            tempByteArray[12] = 131;
            tempByteArray[13] = 113;
            tempByteArray[14] = 108;
            tempByteArray[15] = 56;
            // Guid(byte[]) requires exactly 16 bytes and treats the first three fields as
            // little-endian, so reordering the array changes the ID.
            tempGuid = new System.Guid(tempByteArray);
            this.m_ConnectionPointContainer.FindConnectionPoint(ref tempGuid, out tempConnectionPoint);
            this.m_ConnectionPoint = ((System.Runtime.InteropServices.ComTypes.IConnectionPoint)(tempConnectionPoint));
            this.m_aEventSinkHelpers = new System.Collections.ArrayList();
        }
        
        public __prIndividuo_EventProvider(object connectionPointContainerObject)
        {
            // The cast throws InvalidCastException when the object lacks
            // IConnectionPointContainer, so a wrong argument fails at construction.
            this.m_ConnectionPointContainer = ((System.Runtime.InteropServices.ComTypes.IConnectionPointContainer)(connectionPointContainerObject));
        }
        
        public void Dispose()
        {
            this.Finalize();
            System.GC.SuppressFinalize(this);
        }
        #endregion
    }
}
