/*
 * Wraps a COM connection-point container and finds the connection point for one event interface.
 * The constructor only stores the container, so Init must run before the connection point or
 * sink-helper list is used. Dispose runs the finalizer's cleanup, then keeps the collector from
 * finalizing again.
 */
namespace POWERPOINTVIEWERLib
{
    using System.Collections;
    using System.Runtime.InteropServices;
    using System.Runtime.InteropServices.ComTypes;
    internal sealed partial class _DPowerPointViewerEvents_EventProvider : global::POWERPOINTVIEWERLib._DPowerPointViewerEvents_Event, System.IDisposable
    {
        private IConnectionPointContainer m_ConnectionPointContainer;
        private ArrayList m_aEventSinkHelpers;
        private IConnectionPoint m_ConnectionPoint;
        private void Init()
        {
            IConnectionPoint pCP = null;
            // These bytes identify the event interface whose connection point is requested.
            System.Guid guid = new System.Guid(new byte[] { 
                0x21, 0x1c, 0x76, 0xed, 0x18, 0x38, 70, 70, 0x92, 0x3d, 0x7c, 0x5e, 0x94, 
                0x2c, 50, 0x53 });
            this.m_ConnectionPointContainer.FindConnectionPoint(ref guid, out pCP);
            this.m_ConnectionPoint = pCP;
            this.m_aEventSinkHelpers = new ArrayList();
        }

        public _DPowerPointViewerEvents_EventProvider(object pc)
        {
            // The cast throws if the object does not implement IConnectionPointContainer.
            this.m_ConnectionPointContainer = (IConnectionPointContainer) pc;
        }

        public void Dispose()
        {
            this.Finalize();
            System.GC.SuppressFinalize(this);
        }
    }
}
