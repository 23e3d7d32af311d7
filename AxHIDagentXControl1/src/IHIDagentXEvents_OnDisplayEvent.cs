/*
 * Wraps the single string of an OnDisplay call; the constructor copies the reference as given, so
 * a null string stays null.
 */
namespace AxHIDagentXControl1 {

    using System.Runtime.InteropServices;
    using AxHost = System.Windows.Forms.AxHost;
    using Marshal = System.Runtime.InteropServices.Marshal;

    public class IHIDagentXEvents_OnDisplayEvent {
        
        public string displayString;
        
        public IHIDagentXEvents_OnDisplayEvent(string displayString) {
            this.displayString = displayString;
        }
    }
}
