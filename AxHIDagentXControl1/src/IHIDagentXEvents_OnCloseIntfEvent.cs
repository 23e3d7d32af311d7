/*
 * Holds the three arguments of an OnCloseIntf call as public, writable fields; the multicaster
 * builds one instance per call and copies the values unchanged, in parameter order.
 */
namespace AxHIDagentXControl1 {

    using System.Runtime.InteropServices;
    using AxHost = System.Windows.Forms.AxHost;
    using Marshal = System.Runtime.InteropServices.Marshal;

    public class IHIDagentXEvents_OnCloseIntfEvent {
        
        public int numStillOpen;
        
        public string intfName;
        
        public int intfHandle;
        
        public IHIDagentXEvents_OnCloseIntfEvent(int numStillOpen, string intfName, int intfHandle) {
            this.numStillOpen = numStillOpen;
            this.intfName = intfName;
            this.intfHandle = intfHandle;
        }
    }
}
