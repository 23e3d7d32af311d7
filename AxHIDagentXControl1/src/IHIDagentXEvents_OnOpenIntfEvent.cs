/*
 * Holds the four arguments of an OnOpenIntf call as public fields, one instance per call from the
 * multicaster.
 */
namespace AxHIDagentXControl1 {

    using System.Runtime.InteropServices;
    using AxHost = System.Windows.Forms.AxHost;
    using Marshal = System.Runtime.InteropServices.Marshal;

    public class IHIDagentXEvents_OnOpenIntfEvent {
        
        public int connIntfIndex;
        
        public int openIntfIndex;
        
        public int numOpen;
        
        public string intfName;
        
        /// <summary>
        /// Parameters map one-to-one onto fields in order; the two indices and the count are stored
        /// unchecked, so any int value passes through.
        /// </summary>
        public IHIDagentXEvents_OnOpenIntfEvent(int connIntfIndex, int openIntfIndex, int numOpen, string intfName) {
            this.connIntfIndex = connIntfIndex;
            this.openIntfIndex = openIntfIndex;
            this.numOpen = numOpen;
            this.intfName = intfName;
        }
    }
}
