// Example: PowerPointViewerExample.exe <file.ppt or file.pptx> shows the file and steps its slides.
// It needs Windows with the viewer's ActiveX control installed (registered); under Mono no AxHost
// can host a control, so it does not run there.
using System;
using System.Drawing;
using System.IO;
using System.Windows.Forms;
using AxPOWERPOINTVIEWERLib;

namespace PowerPointViewerExample
{
    public class ViewerForm : Form
    {
        readonly AxPowerPointViewer viewer = new AxPowerPointViewer();
        readonly Label slideLabel = new Label();
        readonly string file;

        public ViewerForm(string file)
        {
            this.file = file;
            Text = "PowerPoint viewer example";
            ClientSize = new Size(800, 640);
            viewer.SetBounds(0, 0, 800, 600);
            viewer.Anchor = AnchorStyles.Top | AnchorStyles.Bottom | AnchorStyles.Left | AnchorStyles.Right;
            var previous = new Button { Text = "Previous", Location = new Point(8, 608), Anchor = AnchorStyles.Bottom | AnchorStyles.Left };
            var next = new Button { Text = "Next", Location = new Point(90, 608), Anchor = AnchorStyles.Bottom | AnchorStyles.Left };
            slideLabel.SetBounds(172, 613, 300, 20);
            slideLabel.Anchor = AnchorStyles.Bottom | AnchorStyles.Left;
            previous.Click += (s, e) => { viewer.Previous(); ShowSlide(); };
            next.Click += (s, e) => { viewer.Next(); ShowSlide(); };
            Controls.AddRange(new Control[] { viewer, previous, next, slideLabel });
        }

        protected override void OnLoad(EventArgs e)
        {
            base.OnLoad(e);
            // The control exists by now: the wrapper's members throw before it is created.
            if (!viewer.InitControl() || !viewer.LoadFile(file))
                MessageBox.Show(this, "Could not load " + file);
            ShowSlide();
        }

        void ShowSlide()
        {
            slideLabel.Text = "Current slide: " + viewer.GetCurrentSlideNo() + "   Slide count: " + viewer.GetSlideCount();
        }
    }

    static class Program
    {
        [STAThread]
        static void Main(string[] args)
        {
            if (args.Length == 0)
            {
                MessageBox.Show("Usage: PowerPointViewerExample <file.ppt or file.pptx>");
                return;
            }
            Application.EnableVisualStyles();
            Application.Run(new ViewerForm(Path.GetFullPath(args[0])));
        }
    }
}
