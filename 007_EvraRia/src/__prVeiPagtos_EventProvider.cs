/*
 * Looks up one outgoing interface on a COM object through IConnectionPointContainer. The
 * constructor just casts and stores the container. Init turns a 16-byte array into the interface
 * ID, asks the container for the connection point and creates an empty list for sink helpers. Both
 * fields stay null until Init runs. Dispose calls Finalize immediately and then tells the GC not
 * to call it.
 */
namespace EvraRia
{

    using System.Runtime.InteropServices;
    [ComVisible(false)]
internal sealed partial class __prVeiPagtos_EventProvider : __prVeiPagtos_Event, System.IDisposable
    {
        
        #region Fields
        
        /// <summary>
        /// Init asks this container for the connection point.
        /// </summary>
        private System.Runtime.InteropServices.ComTypes.IConnectionPointContainer m_ConnectionPointContainer;
        
        /// <summary>
        /// Holds the sink helpers; it is null until Init assigns a new list.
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
            tempByteArray[0] = 59;
            tempByteArray[1] = 82;
            tempByteArray[2] = 120;
            tempByteArray[3] = 200;
            tempByteArray[4] = 67;
            tempByteArray[5] = 130;
            tempByteArray[6] = 94;
            tempByteArray[7] = 77;
            tempByteArray[8] = 174;
            tempByteArray[9] = 162;
            tempByteArray[10] = 91;
            tempByteArray[11] = 176;
            tempByteArray[12] = 250;
            tempByteArray[13] = 40;
            tempByteArray[14] = 79;
            tempByteArray[15] = 63;
            // Guid(byte[]) takes exactly 16 bytes and reads the first three fields little-endian,
            // so the byte order above is significant.
            tempGuid = new System.Guid(tempByteArray);
            this.m_ConnectionPointContainer.FindConnectionPoint(ref tempGuid, out tempConnectionPoint);
            this.m_ConnectionPoint = ((System.Runtime.InteropServices.ComTypes.IConnectionPoint)(tempConnectionPoint));
            this.m_aEventSinkHelpers = new System.Collections.ArrayList();
        }
        
        public __prVeiPagtos_EventProvider(object connectionPointContainerObject)
        {
            // Casting to IConnectionPointContainer throws InvalidCastException for an object that
            // lacks the interface, so the failure surfaces in the constructor.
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
