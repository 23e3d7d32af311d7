namespace AxHIDagentXControl1 {
    using System.Windows.Forms;
}
