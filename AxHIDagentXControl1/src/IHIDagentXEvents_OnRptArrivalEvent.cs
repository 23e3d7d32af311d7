/*
 * Holds the two indices of an OnRptArrival call, rptIndexInIntf and allRptIndex, copied unchanged
 * into public fields; one instance is made per call.
 */
namespace AxHIDagentXControl1 {

    using System.Runtime.InteropServices;
    using AxHost = System.Windows.Forms.AxHost;
    using Marshal = System.Runtime.InteropServices.Marshal;

    public class IHIDagentXEvents_OnRptArrivalEvent {
        
        public int rptIndexInIntf;
        
        public int allRptIndex;
        
        public IHIDagentXEvents_OnRptArrivalEvent(int rptIndexInIntf, int allRptIndex) {
            this.rptIndexInIntf = rptIndexInIntf;
            this.allRptIndex = allRptIndex;
        }
    }
}
