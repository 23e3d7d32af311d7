/*
 * Holds the connected count and new interface name from an OnConnect call; a new instance is made
 * per call, and its public fields stay writable afterwards.
 */
namespace AxHIDagentXControl1 {

    using System.Runtime.InteropServices;
    using AxHost = System.Windows.Forms.AxHost;
    using Marshal = System.Runtime.InteropServices.Marshal;

    public class IHIDagentXEvents_OnConnectEvent {
        
        public int numConnected;
        
        public string newIntfName;
        
        public IHIDagentXEvents_OnConnectEvent(int numConnected, string newIntfName) {
            this.numConnected = numConnected;
            this.newIntfName = newIntfName;
        }
    }
}
