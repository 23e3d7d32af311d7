/*
 * Holds the two arguments of an OnDisconnect call, copied unchanged by the constructor; it matches
 * the connect event's layout, but its name field is intfName.
 */
namespace AxHIDagentXControl1 {

    using System.Runtime.InteropServices;
    using AxHost = System.Windows.Forms.AxHost;
    using Marshal = System.Runtime.InteropServices.Marshal;

    public class IHIDagentXEvents_OnDisconnectEvent {
        
        public int numConnected;
        
        public string intfName;
        
        public IHIDagentXEvents_OnDisconnectEvent(int numConnected, string intfName) {
            this.numConnected = numConnected;
            this.intfName = intfName;
        }
    }
}
