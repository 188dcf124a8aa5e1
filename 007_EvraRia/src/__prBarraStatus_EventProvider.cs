/*
 * Finds one outgoing interface on a COM object that implements IConnectionPointContainer. The
 * constructor only casts and stores the container. Init builds the interface ID, asks the
 * container for the matching connection point and creates an empty sink list, and it must run
 * before either of those two fields is read. Dispose calls Finalize directly and then tells the GC
 * to skip it.
 */
namespace EvraRia
{

    using System.Runtime.InteropServices;
    [ComVisible(false)]
internal sealed partial class __prBarraStatus_EventProvider : __prBarraStatus_Event, System.IDisposable
    {
        
        #region Fields
        
        /// <summary>
        /// Init queries this container for the connection point.
        /// </summary>
        private System.Runtime.InteropServices.ComTypes.IConnectionPointContainer m_ConnectionPointContainer;
        
        /// <summary>
        /// Holds the sink list; it is null until Init creates it.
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
            tempByteArray[0] = 67;
            tempByteArray[1] = 79;
            tempByteArray[2] = 239;
            tempByteArray[3] = 67;
            tempByteArray[4] = 94;
            tempByteArray[5] = 208;
            tempByteArray[6] = 255;
            tempByteArray[7] = 76;
            tempByteArray[8] = 184;
            tempByteArray[9] = 161;
            tempByteArray[10] = 192;
            tempByteArray[11] = 145;
            tempByteArray[12] = 58;
            tempByteArray[13] = 113;
            tempByteArray[14] = 255;
            tempByteArray[15] = 205;
            // The Guid(byte[]) constructor needs exactly 16 bytes and reads the first three fields
            // in little-endian order, so the array is used exactly as laid out above.
            tempGuid = new System.Guid(tempByteArray);
            this.m_ConnectionPointContainer.FindConnectionPoint(ref tempGuid, out tempConnectionPoint);
            this.m_ConnectionPoint = ((System.Runtime.InteropServices.ComTypes.IConnectionPoint)(tempConnectionPoint));
            this.m_aEventSinkHelpers = new System.Collections.ArrayList();
        }
        
        public __prBarraStatus_EventProvider(object connectionPointContainerObject)
        {
            // Casting a COM wrapper queries it for the interface, so an object without
            // IConnectionPointContainer throws InvalidCastException here rather than later in
            // Init.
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
