using System;
using System.ComponentModel;
using System.Runtime.InteropServices;
using System.Security.Permissions;
using System.Windows.Forms;
namespace AxPOWERPOINTVIEWERLib
{
    /// <summary>
    /// This id and the string passed to the base constructor must stay identical, because AxHost
    /// creates the ActiveX control from the string.
    /// </summary>
    [AxHost.ClsidAttribute("{6c86e55f-32da-414d-87e2-cbb2b89c9d60}")]
    [DesignTimeVisible(true)]
    public class AxPowerPointViewer : AxHost
    {
        public AxPowerPointViewer()
            : base("6c86e55f-32da-414d-87e2-cbb2b89c9d60")
        {
            // This routes the designer's About command for the control to AboutBox.
            SetAboutBoxDelegate(new AboutBoxDelegate(AboutBox));
        }

        /// <summary>
        /// This stays null until AttachInterfaces succeeds, so every wrapper member throws
        /// InvalidActiveXStateException before the control is created or when the cast fails.
        /// </summary>
        POWERPOINTVIEWERLib._DPowerPointViewer ocx;
        AxPowerPointViewerEventMulticaster eventMulticaster;
        AxHost.ConnectionPointCookie cookie;

        /// <summary>
        /// The setting is hidden from designer serialization because the getter throws whenever ocx
        /// is null, which includes design time before the control exists.
        /// </summary>
        [DispId(0x00000001), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual string LicenseKey
        {
            get
            {
                // The check runs before the call, so reading the key never reaches a null
                // interface.
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("LicenseKey", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.LicenseKey;
            }
            set
            {
                if (ocx == null)
                    throw new AxHost.InvalidActiveXStateException("LicenseKey", AxHost.ActiveXInvokeKind.PropertySet);

                ocx.LicenseKey = value;

            }
        }

        #region Methods
        #region Next
        /// <summary>
        /// Next
        /// --------
        /// 
        /// <h3>Summary</h3>
        /// Load to next slide.
        /// 
        /// <h3>Parameters</h3>
        /// [in] No parameter.
        /// 
        /// <h3>Returns</h3>
        /// No return value.
        /// 
        /// <h3>Remarks</h3>
        /// If it is already the last slide, no thing is changed after calling this function.
        /// </summary>
        public virtual void Next()
        {
            if (ocx == null)
                throw new AxHost.InvalidActiveXStateException("Next", AxHost.ActiveXInvokeKind.MethodInvoke);

            ocx.Next();

        }
        #endregion

        #region Previous
        /// <summary>
        /// Previous
        /// --------
        /// <h3>Summary</h3>
        /// Load to previous slide.
        /// 
        /// <h3>Parameters</h3>
        /// [in] No parameter.
        /// 
        /// <h3>Returns</h3>
        /// No return value.
        /// <h3>Remarks</h3>
        /// If it is already the frist slide, no thing is changed after calling this function.
        /// </summary>
        public virtual void Previous()
        {
            if (ocx == null)
                throw new AxHost.InvalidActiveXStateException("Previous", AxHost.ActiveXInvokeKind.MethodInvoke);

            ocx.Previous();

        }
        #endregion

        #region GetCurrentSlideNo
        /// <summary>
        /// GetCurrentSlideNo
        /// --------
        /// <h3>Summary</h3>
        /// Retrieves the number of the current slide.
        /// 
        /// <h3>Parameters</h3>
        /// [in] No parameter.
        /// 
        /// <h3>Returns</h3>
        /// Type: short
        /// 
        /// Number of the current slide.
        /// 
        /// <h3>Remarks</h3>
        /// Slides are with the natural order starting from 0.
        /// </summary>
        public virtual short GetCurrentSlideNo()
        {
            // The initial zero is never returned, because the null check either throws or the
            // value is replaced by the control's answer.
            short slideNo = 0;
            if (ocx == null)
                throw new AxHost.InvalidActiveXStateException("GetCurrentSlideNo", AxHost.ActiveXInvokeKind.MethodInvoke);

            slideNo = ocx.GetCurrentSlideNo();
            return slideNo;
        }
        #endregion

        #region Export
        /// <summary>
        /// Export
        /// --------
        /// <h3>Summary</h3>
        /// Export all pages of input PPT file to one or several image files with the custom resolution.
        /// Currently supported format: JPG, PNG.
        /// 
        /// <h3>Parameters</h3>
        /// [in] strInputPPTFile
        /// The full path of the input PPT file.
        /// 
        /// [in] strOutputDir
        /// The full path of the directory for the output image files. Null to use the directory of the input PPT file.
        /// 
        /// [in] strOutputType
        /// The output type, currently support "JPG" and "PNG", null to use JPG.
        /// 
        /// [in] iWidth
        /// The width of the output images.
        /// 
        /// [in] iHeight
        /// The height of the output images.
        /// 
        /// <h3>Returns</h3>
        /// Type: boolean
        /// 
        /// true if success; false otherwise.
        /// 
        /// <h3>Remarks</h3>
        /// You can export without loading the PPT file first.
        /// 
        /// The output image files have the name "SlideX.jpg" where X is slide index starting from 1.
        /// </summary>
        public virtual bool Export(string strInputPPTFile, string strOutputDir, string strOutputType, short iWidth, short iHeight)
        {
            bool suc = false;
            if (ocx == null)
                throw new AxHost.InvalidActiveXStateException("Export", AxHost.ActiveXInvokeKind.MethodInvoke);

            // Width and height are shorts, so neither can exceed 32767 pixels; for example, 1920
            // by 1080 fits, but 40000 cannot be passed.
            suc = ocx.Export(strInputPPTFile, strOutputDir, strOutputType, iWidth, iHeight);
            return suc;
        }
        #endregion

        #region InitControl
        /// <summary>
        /// InitControl
        /// --------
        /// <h3>Summary</h3>
        /// Initialize the control
        /// <h3>Parameters</h3>
        /// No parameters.
        /// 
        /// <h3>Returns</h3>
        /// Type: boolean
        /// 
        /// true if success; false otherwise.
        /// 
        /// <h3>Remarks</h3>
        /// You must call InitControl() again to reload another PPT file.
        /// </summary>
        public virtual bool InitControl()
        {
            bool suc = false;
            if (ocx == null)
                throw new AxHost.InvalidActiveXStateException("InitControl", AxHost.ActiveXInvokeKind.MethodInvoke);

            suc = ocx.InitControl();
            return suc;
        }
        #endregion

        #region LoadFile
        /// <summary>
        /// LoadFile
        /// --------
        /// <h3>Summary</h3>
        /// Open a PPT file and show the first slide.
        /// 
        /// <h3>Parameters</h3>
        /// [in] strPPTFile
        /// The full path of a PPT file, typically with extensions "PPT" or "PPTX".
        /// 
        /// <h3>Returns</h3>
        /// Type: boolean
        /// 
        /// true if success; false otherwise.
        /// 
        /// <h3>Invalid License</h3>
        /// If your control has invalid license, even it can load the PPT file, no further operation is effective. You need to get a valid license for these operations.
        /// </summary>
        public virtual bool LoadFile(string strPPTFile)
        {
            bool suc = false;
            if (ocx == null)
                throw new AxHost.InvalidActiveXStateException("LoadFile", AxHost.ActiveXInvokeKind.MethodInvoke);

            suc = ocx.LoadFile(strPPTFile);
            return suc;
        }
        #endregion

        #region GetSlideCount
        /// <summary>
        /// GetSlideCount
        /// --------
        /// <h3>Summary</h3>
        /// Retrieves the number of slides in the PPT instance or which has been loaded to the control.
        /// 
        /// <h3>Parameters</h3>
        /// [in] No parameter.
        /// 
        /// <h3>Returns</h3>
        /// Type: short
        /// 
        /// Number of slides of the PPT instance.
        /// 
        /// <h3>Remarks</h3>
        /// There are not slides if you call GetSlideCount before the control loads a PPT file by calling LoadFile().
        /// 
        /// The thumbnail view count the same number of slides.
        /// </summary>
        public virtual short GetSlideCount()
        {
            // The initial zero is never returned for the same reason, since the control's count
            // always replaces it.
            short slideCount = 0;
            if (ocx == null)
                throw new AxHost.InvalidActiveXStateException("GetSlideCount", AxHost.ActiveXInvokeKind.MethodInvoke);

            slideCount = ocx.GetSlideCount();
            return slideCount;
        }
        #endregion

        #region Quit
        /// <summary>
        /// Quit
        /// --------
        /// <h3>Summary</h3>
        /// Release the PPT instance.
        /// 
        /// <h3>Parameters</h3>
        /// No parameter.
        /// 
        /// <h3>Returns</h3>
        /// No return value.
        /// </summary>
        public virtual void Quit()
        {
            if (ocx == null)
                throw new AxHost.InvalidActiveXStateException("Quit", AxHost.ActiveXInvokeKind.MethodInvoke);

            // Quit leaves ocx set, so later calls still pass the null check and reach the control.
            ocx.Quit();

        }
        #endregion

        #region AboutBox
        /// <summary>
        /// AboutBox
        /// --------
        /// <h3>Summary</h3>
        /// Displays a splash screen, usually showing author, version and copyright info.
        /// 
        /// <h3>Parameters</h3>
        /// No parameters.
        /// 
        /// <h3>Returns</h3>
        /// No value returned.
        /// </summary>
        public virtual void AboutBox()
        {
            if (ocx == null)
                throw new AxHost.InvalidActiveXStateException("AboutBox", AxHost.ActiveXInvokeKind.MethodInvoke);

            ocx.AboutBox();
        }
        #endregion
        #endregion
        /// <summary>
        /// The multicaster is created and connected to the control's event connection point. Any
        /// failure is swallowed, so the control still works but receives no event sink, and cookie
        /// may stay null.
        /// </summary>
        protected override void CreateSink()
        {
            try
            {
                eventMulticaster = new AxPowerPointViewerEventMulticaster(this);
                cookie = new AxHost.ConnectionPointCookie(ocx, eventMulticaster, typeof(POWERPOINTVIEWERLib._DPowerPointViewerEvents));
            }
            catch (Exception)
            {
            }
        }

        /// <summary>
        /// When CreateSink failed, cookie is null here, and the resulting exception is swallowed
        /// together with any Disconnect failure.
        /// </summary>
        protected override void DetachSink()
        {
            try
            {
                cookie.Disconnect();
            }
            catch (Exception)
            {
            }
        }

        /// <summary>
        /// The control's interface is fetched once the ActiveX instance exists. If the cast fails,
        /// the exception is discarded and ocx stays null.
        /// </summary>
        protected override void AttachInterfaces()
        {
            try
            {
                ocx = (POWERPOINTVIEWERLib._DPowerPointViewer)GetOcx();
            }
            catch (Exception)
            {
            }
        }
        
    }

    /// <summary>
    /// With no class interface generated, COM sees only the implemented events interface on this
    /// object.
    /// </summary>
    [ClassInterface(ClassInterfaceType.None)]
    public class AxPowerPointViewerEventMulticaster : POWERPOINTVIEWERLib._DPowerPointViewerEvents
    {
        AxPowerPointViewer parent;

        public AxPowerPointViewerEventMulticaster(AxPowerPointViewer parent)
        {
            this.parent = parent;
        }
    }
}
