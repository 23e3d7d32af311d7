/*
 * Turns calls on the HIDagentX event interface into calls on an AxHIDagentX wrapper. Each
 * multicaster is bound to one parent. Each of its seven interface methods packs its arguments into
 * a matching event-args object and passes it to the parent's RaiseOn method for that event, with
 * the parent also given as the sender. The delegates at the end share that (sender, args) shape,
 * one per event.
 */
namespace AxHIDagentXControl1 {

    using System.Runtime.InteropServices;
    using AxHost = System.Windows.Forms.AxHost;
    using Marshal = System.Runtime.InteropServices.Marshal;

    /// <summary>
    /// With ClassInterfaceType.None no class interface is generated for interop, so outside callers
    /// reach this object only through IHIDagentXEvents.
    /// </summary>
    [ClassInterface(ClassInterfaceType.None)]
    public class AxHIDagentXEventMulticaster : HIDagentXControl1.IHIDagentXEvents {
        
        /// <summary>
        /// The target of every forwarded event; it is set once by the constructor and never
        /// reassigned.
        /// </summary>
        private AxHIDagentX parent;
        
        /// <summary>
        /// Stores the parent without a null check, so a null parent only shows up later as a
        /// NullReferenceException on the first event.
        /// </summary>
        public AxHIDagentXEventMulticaster(AxHIDagentX parent) {
            this.parent = parent;
        }
        
        /// <summary>
        /// Every handler follows this pattern: a new args object per call, arguments copied
        /// unchanged and unchecked, then exactly one call into the parent.
        /// </summary>
        public virtual void OnCloseIntf(int numStillOpen, string intfName, int intfHandle) {
            AxHIDagentXControl1.IHIDagentXEvents_OnCloseIntfEvent e = new AxHIDagentXControl1.IHIDagentXEvents_OnCloseIntfEvent(numStillOpen, intfName, intfHandle);
            this.parent.RaiseOnOnCloseIntf(parent, e);
        }
        
        public virtual void OnConnect(int numConnected, string newIntfName) {
            AxHIDagentXControl1.IHIDagentXEvents_OnConnectEvent e = new AxHIDagentXControl1.IHIDagentXEvents_OnConnectEvent(numConnected, newIntfName);
            this.parent.RaiseOnOnConnect(parent, e);
        }
        
        public virtual void OnDisconnect(int numConnected, string intfName) {
            AxHIDagentXControl1.IHIDagentXEvents_OnDisconnectEvent e = new AxHIDagentXControl1.IHIDagentXEvents_OnDisconnectEvent(numConnected, intfName);
            this.parent.RaiseOnOnDisconnect(parent, e);
        }
        
        public virtual void OnDisplay(string displayString) {
            AxHIDagentXControl1.IHIDagentXEvents_OnDisplayEvent e = new AxHIDagentXControl1.IHIDagentXEvents_OnDisplayEvent(displayString);
            this.parent.RaiseOnOnDisplay(parent, e);
        }
        
        public virtual void OnOpenIntf(int connIntfIndex, int openIntfIndex, int numOpen, string intfName) {
            AxHIDagentXControl1.IHIDagentXEvents_OnOpenIntfEvent e = new AxHIDagentXControl1.IHIDagentXEvents_OnOpenIntfEvent(connIntfIndex, openIntfIndex, numOpen, intfName);
            this.parent.RaiseOnOnOpenIntf(parent, e);
        }
        
        public virtual void OnRptArrival(int rptIndexInIntf, int allRptIndex) {
            AxHIDagentXControl1.IHIDagentXEvents_OnRptArrivalEvent e = new AxHIDagentXControl1.IHIDagentXEvents_OnRptArrivalEvent(rptIndexInIntf, allRptIndex);
            this.parent.RaiseOnOnRptArrival(parent, e);
        }
        
        public virtual void OnRptSelection(int allRptIndex) {
            AxHIDagentXControl1.IHIDagentXEvents_OnRptSelectionEvent e = new AxHIDagentXControl1.IHIDagentXEvents_OnRptSelectionEvent(allRptIndex);
            this.parent.RaiseOnOnRptSelection(parent, e);
        }
    }
    /// <summary>
    /// Each delegate pairs an object sender with one event-args class; the multicaster passes its
    /// parent as that sender argument.
    /// </summary>
    public delegate void IHIDagentXEvents_OnCloseIntfEventHandler(object sender, IHIDagentXEvents_OnCloseIntfEvent e);

    public delegate void IHIDagentXEvents_OnConnectEventHandler(object sender, IHIDagentXEvents_OnConnectEvent e);

    public delegate void IHIDagentXEvents_OnDisconnectEventHandler(object sender, IHIDagentXEvents_OnDisconnectEvent e);

    public delegate void IHIDagentXEvents_OnDisplayEventHandler(object sender, IHIDagentXEvents_OnDisplayEvent e);

    public delegate void IHIDagentXEvents_OnOpenIntfEventHandler(object sender, IHIDagentXEvents_OnOpenIntfEvent e);

    public delegate void IHIDagentXEvents_OnRptArrivalEventHandler(object sender, IHIDagentXEvents_OnRptArrivalEvent e);

    public delegate void IHIDagentXEvents_OnRptSelectionEventHandler(object sender, IHIDagentXEvents_OnRptSelectionEvent e);
}
