/*
 * Wraps the HIDagentX device object in a Windows Forms Control so that a form can host it. The
 * constructor builds the device with an event multicaster bound to this wrapper. Every property
 * and method then passes straight through to that device. The device's events come back through
 * the multicaster into the RaiseOn methods, which fire the wrapper's own public events. Apart from
 * the stored OcxState, no state is kept here, so all values live in the device.
 */
namespace AxHIDagentXControl1 {
    using System.ComponentModel;
    using System.Windows.Forms;

    /// <summary>
    /// The HIDagentX control as a form places it. Under Mono an AxHost can't be shown, so this is a
    /// plain Control: it keeps the designer's OcxState, forwards every member the program calls to
    /// the control object behind it, and raises that object's events, which reach it through an
    /// AxHIDagentXEventMulticaster.
    /// </summary>
    public class AxHIDagentX : Control, ISupportInitialize {

        /// <summary>
        /// There is no COM here: the object behind the wrapper is the device stand-in of
        /// stubs/HIDagentX, made by the wrapper itself with the multicaster as its event sink.
        /// </summary>
        private HIDagentXControl1.IHIDagentX ocx;

        public AxHIDagentX() {
            // The field is assigned only here and never cleared, so every forwarded member below
            // reaches the same device for the wrapper's whole life without a null check. Events
            // the device raises return through the multicaster built around this instance.
            this.ocx = new HIDagentXStub.HIDagentXDevice(new AxHIDagentXEventMulticaster(this));
        }

        /// <summary>
        /// The persisted state the designer assigns; only stored.
        /// </summary>
        public AxHost.State OcxState { get; set; }

        public event IHIDagentXEvents_OnCloseIntfEventHandler OnCloseIntf;
        public event IHIDagentXEvents_OnConnectEventHandler OnConnect;
        public event IHIDagentXEvents_OnDisconnectEventHandler OnDisconnect;
        public event IHIDagentXEvents_OnDisplayEventHandler OnDisplay;
        public event IHIDagentXEvents_OnOpenIntfEventHandler OnOpenIntf;
        public event IHIDagentXEvents_OnRptArrivalEventHandler OnRptArrival;
        public event IHIDagentXEvents_OnRptSelectionEventHandler OnRptSelection;

        /// <summary>
        /// Empty, so designer code that brackets property setup with BeginInit and EndInit changes
        /// nothing. Each property set in between reaches the device at once instead of waiting for
        /// EndInit.
        /// </summary>
        public void BeginInit() {
        }

        public void EndInit() {
        }

        /// <summary>
        /// None of these properties keeps a copy: each get reads the device and each set writes it.
        /// The value seen is whatever the device holds, and no range or consistency check happens
        /// here.
        /// </summary>
        public virtual bool ShowOperations {
            get { return this.ocx.ShowOperations; }
            set { this.ocx.ShowOperations = value; }
        }

        public virtual bool Verbose {
            get { return this.ocx.Verbose; }
            set { this.ocx.Verbose = value; }
        }

        public virtual bool SearchOnPID {
            get { return this.ocx.SearchOnPID; }
            set { this.ocx.SearchOnPID = value; }
        }

        public virtual bool SearchOnVID {
            get { return this.ocx.SearchOnVID; }
            set { this.ocx.SearchOnVID = value; }
        }

        /// <summary>
        /// Any int, negative values included, is passed to the device unchanged.
        /// </summary>
        public virtual int VID_To_Match {
            get { return this.ocx.VID_To_Match; }
            set { this.ocx.VID_To_Match = value; }
        }

        public virtual int PID_to_Match {
            get { return this.ocx.PID_to_Match; }
            set { this.ocx.PID_to_Match = value; }
        }

        /// <summary>
        /// These methods forward arguments and results unchanged and add no checks, so what happens
        /// for an out-of-range index is decided by the device alone.
        /// </summary>
        public virtual void Startup() { this.ocx.Startup(); }
        public virtual void Shutdown() { this.ocx.Shutdown(); }
        public virtual bool OpenAllMatchingIntfs() { return this.ocx.OpenAllMatchingIntfs(); }
        public virtual int OpenedIntfCount() { return this.ocx.OpenedIntfCount(); }
        public virtual int SelectOpenedIntf(int OpenIntfIndex) { return this.ocx.SelectOpenedIntf(OpenIntfIndex); }
        public virtual int GetCurrentIntfNum() { return this.ocx.GetCurrentIntfNum(); }
        public virtual void SetCurrentIntfNum(int newValue) { this.ocx.SetCurrentIntfNum(newValue); }
        public virtual int CurrentIntf_Handle() { return this.ocx.CurrentIntf_Handle(); }
        public virtual int CurrentIntf_PID() { return this.ocx.CurrentIntf_PID(); }
        public virtual int CurrentIntf_VID() { return this.ocx.CurrentIntf_VID(); }
        public virtual string CurrentIntf_Mfr() { return this.ocx.CurrentIntf_Mfr(); }
        public virtual string CurrentIntf_Prod() { return this.ocx.CurrentIntf_Prod(); }
        public virtual int CurrentIntf_Version() { return this.ocx.CurrentIntf_Version(); }
        public virtual string CurrentIntf_Serial() { return this.ocx.CurrentIntf_Serial(); }
        public virtual void SetCurrentRptNum(int newValue) { this.ocx.SetCurrentRptNum(newValue); }
        public virtual bool ReadAndUnpackRpt() { return this.ocx.ReadAndUnpackRpt(); }
        public virtual bool PackAndSendRpt() { return this.ocx.PackAndSendRpt(); }
        /// <summary>
        /// SeachAllIntfs is forwarded under that spelling, and the result is returned as the device
        /// produces it, with no mapping of not-found values.
        /// </summary>
        public virtual int FindAVar(int UsgPage, int UsageID, int RptType, bool SeachAllIntfs) { return this.ocx.FindAVar(UsgPage, UsageID, RptType, SeachAllIntfs); }
        public virtual int FindRptIndex(int AllVarIndex) { return this.ocx.FindRptIndex(AllVarIndex); }
        public virtual int GetUnscaledValue(int AllVarIndex) { return this.ocx.GetUnscaledValue(AllVarIndex); }
        public virtual void SetUnscaledValue(int AllVarIndex, int newValue) { this.ocx.SetUnscaledValue(AllVarIndex, newValue); }

        /// <summary>
        /// Called by the multicaster, one for each event; sender is this wrapper.
        /// </summary>
        public virtual void RaiseOnOnCloseIntf(object sender, IHIDagentXEvents_OnCloseIntfEvent e) {
            // The null check skips the call when no handler is attached. With several handlers,
            // the delegate invokes them in subscription order. An exception from one handler stops
            // the rest and propagates to the caller of this method.
            if (this.OnCloseIntf != null) this.OnCloseIntf(sender, e);
        }

        public virtual void RaiseOnOnConnect(object sender, IHIDagentXEvents_OnConnectEvent e) {
            if (this.OnConnect != null) this.OnConnect(sender, e);
        }

        public virtual void RaiseOnOnDisconnect(object sender, IHIDagentXEvents_OnDisconnectEvent e) {
            if (this.OnDisconnect != null) this.OnDisconnect(sender, e);
        }

        public virtual void RaiseOnOnDisplay(object sender, IHIDagentXEvents_OnDisplayEvent e) {
            if (this.OnDisplay != null) this.OnDisplay(sender, e);
        }

        public virtual void RaiseOnOnOpenIntf(object sender, IHIDagentXEvents_OnOpenIntfEvent e) {
            if (this.OnOpenIntf != null) this.OnOpenIntf(sender, e);
        }

        public virtual void RaiseOnOnRptArrival(object sender, IHIDagentXEvents_OnRptArrivalEvent e) {
            // As in the other Raise methods, the event arguments object is handed on as received,
            // so handlers see exactly what the device put in it.
            if (this.OnRptArrival != null) this.OnRptArrival(sender, e);
        }

        public virtual void RaiseOnOnRptSelection(object sender, IHIDagentXEvents_OnRptSelectionEvent e) {
            if (this.OnRptSelection != null) this.OnRptSelection(sender, e);
        }
    }
}
