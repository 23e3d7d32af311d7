/*
 * Holds the single index of an OnRptSelection call; a new instance is created for each call, and
 * nothing here checks its range.
 */
namespace AxHIDagentXControl1 {

    using System.Runtime.InteropServices;
    using AxHost = System.Windows.Forms.AxHost;
    using Marshal = System.Runtime.InteropServices.Marshal;

    public class IHIDagentXEvents_OnRptSelectionEvent {
        
        public int allRptIndex;
        
        public IHIDagentXEvents_OnRptSelectionEvent(int allRptIndex) {
            this.allRptIndex = allRptIndex;
        }
    }
}
