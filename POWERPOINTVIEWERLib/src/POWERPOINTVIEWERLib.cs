/*
 * Declares .NET bindings for a COM ActiveX control that opens a presentation file, moves between
 * its slides, reports the current slide and the slide count, and exports slides to an output
 * directory. Writing `new PowerPointViewer()` creates PowerPointViewerClass through the CoClass
 * link, and its extern members reach the control through the _DPowerPointViewer dispatch interface
 * by DispId. No logic runs in this code; each call goes straight to the COM object. The event
 * interfaces declare no members, so the sink helper holds only a connection cookie.
 */
namespace POWERPOINTVIEWERLib
{
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    ///   Tên lớp ẩn để xử lý các nguồn sự kiện _DPowerPointViewer.
    /// </summary>
    [ClassInterface(ClassInterfaceType.None)]
    [TypeLibType(TypeLibTypeFlags.FHidden)]
    public sealed class _DPowerPointViewerEvents_SinkHelper : _DPowerPointViewerEvents
    {
        /// <summary>
        /// Connection-point cookie for this sink. It is public so event-wiring code can read and
        /// write it, and zero means no cookie has been stored yet.
        /// </summary>
        public int m_dwCookie;

        /// <summary>
        /// The constructor is internal, so only code in this assembly can create a sink.
        /// </summary>
        internal _DPowerPointViewerEvents_SinkHelper()
        {
            m_dwCookie = 0;
        }
    }

    /// <summary>
    ///   Lớp PowerPointViewerClass thể hiện một đối tượng COM có thể tạo được.
    /// </summary>
    [ComSourceInterfaces("POWERPOINTVIEWERLib._DPowerPointViewerEvents\0\0")]
    [Guid("6C86E55F-32DA-414D-87E2-CBB2B89C9D60")]
    [ClassInterface(ClassInterfaceType.None)]
    [ComImport()]
    [TypeLibType(TypeLibTypeFlags.FControl | TypeLibTypeFlags.FLicensed | TypeLibTypeFlags.FCanCreate)]
    public class PowerPointViewerClass : _DPowerPointViewer, PowerPointViewer,
        _DPowerPointViewerEvents_Event
    {
        //
        // Giao diện công khai từ cotype PowerPointViewer
        //
        [DispId(1)]
        public virtual extern string LicenseKey
        {
            // The getter and setter both marshal the key as a BSTR. The class also carries
            // FLicensed, which marks it as a licensed control; that marking is separate from this
            // property.
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }

        /// <summary>
        /// PreserveSig keeps each signature exactly as declared, so callers get the declared return
        /// value rather than a converted HRESULT.
        /// </summary>
        [DispId(2)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern void Next();

        [DispId(3)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern void Previous();

        /// <summary>
        /// Slide numbers come back as a 16-bit short, so values above 32767 cannot be represented.
        /// </summary>
        [DispId(4)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern short GetCurrentSlideNo();

        /// <summary>
        /// The three strings are marshalled as BSTRs. Width and height are shorts, so each must be
        /// between -32768 and 32767. Success or failure is reported only through the bool result.
        /// </summary>
        [DispId(5)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool Export([MarshalAs(UnmanagedType.BStr)] string
            strInputPPTFile, [MarshalAs(UnmanagedType.BStr)] string strOutputDir,
            [MarshalAs(UnmanagedType.BStr)] string strOutputType, short iWidth, short iHeight);

        [DispId(6)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool InitControl();

        /// <summary>
        /// The path is passed through unchanged as a BSTR, and the bool result is the only sign of
        /// whether the load worked.
        /// </summary>
        [DispId(7)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool LoadFile([MarshalAs(UnmanagedType.BStr)] string
            strPPTFile);

        [DispId(8)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern short GetSlideCount();

        [DispId(9)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern void Quit();

        /// <summary>
        /// -552 is the standard OLE DispId for a control's About box. It must stay the same here
        /// and in the interface.
        /// </summary>
        [DispId(-552)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern void AboutBox();
    }

    /// <summary>
    /// IDispatch-based interface: calls are resolved by DispId, not by vtable slot. The DispIds
    /// here must match the ones on PowerPointViewerClass, or a call will reach the wrong control
    /// method.
    /// </summary>
    [InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    [TypeLibType(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FHidden)]
    [Guid("5E0BBB25-6F8D-4FDB-9AC1-90F0B6613A44")]
    [ComImport()]
    public interface _DPowerPointViewer
    {
        /// <summary>
        /// DispId 1 matches the class property. As in the class, the value crosses as a BSTR in
        /// both directions.
        /// </summary>
        [DispId(1)]
        string LicenseKey
        {
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }

        [DispId(2)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void Next();

        [DispId(3)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void Previous();

        [DispId(4)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        short GetCurrentSlideNo();

        [DispId(5)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        bool Export([MarshalAs(UnmanagedType.BStr)] string strInputPPTFile,
            [MarshalAs(UnmanagedType.BStr)] string strOutputDir,
            [MarshalAs(UnmanagedType.BStr)] string strOutputType, short iWidth, short iHeight);

        [DispId(6)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        bool InitControl();

        [DispId(7)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        bool LoadFile([MarshalAs(UnmanagedType.BStr)] string strPPTFile);

        [DispId(8)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        short GetSlideCount();

        [DispId(9)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void Quit();

        /// <summary>
        /// Carries the same DispId and attributes as the class member, so both routes reach the
        /// same dispatch entry.
        /// </summary>
        [DispId(-552)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void AboutBox();
    }

    /// <summary>
    /// The coclass interface: "new PowerPointViewer()" creates PowerPointViewerClass.
    /// </summary>
    [ComImport()]
    [Guid("5E0BBB25-6F8D-4FDB-9AC1-90F0B6613A44")]
    [CoClass(typeof(PowerPointViewerClass))]
    public interface PowerPointViewer : _DPowerPointViewer, _DPowerPointViewerEvents_Event
    {
    }

    /// <summary>
    /// The control's event dispatch interface; it declares no events that any caller handles.
    /// </summary>
    [InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    [TypeLibType(TypeLibTypeFlags.FHidden)]
    [Guid("ED761C21-3818-4646-923D-7C5E942C3253")]
    [ComImport()]
    public interface _DPowerPointViewerEvents
    {
    }

    /// <summary>
    /// The .NET event view of _DPowerPointViewerEvents, served by the event provider.
    /// </summary>
    [ComEventInterface(typeof(_DPowerPointViewerEvents), typeof(_DPowerPointViewerEvents_EventProvider))]
    [TypeLibType(TypeLibTypeFlags.FHidden)]
    public interface _DPowerPointViewerEvents_Event
    {
    }
}
