/*
 * Declares the managed side of a COM control. IHIDagentX lists the control's methods and
 * properties. HIDagentX is the type a program instantiates. The event interfaces and delegates
 * bring the control's callbacks back as .NET events. None of these types has a managed body or
 * fields, so every call goes through the runtime's COM wrapper to the control object, and any
 * state lives there. A program creates an HIDagentX, which the CoClass attribute turns into an
 * HIDagentXClass instance, then calls IHIDagentX members on it and subscribes to the
 * IHIDagentXEvents_Event events. Declaration order and DispIds are both part of the binary
 * contract with the control.
 */
namespace HIDagentXControl1
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// The Guid is the IID the runtime asks for with QueryInterface when a COM object is cast to
    /// this interface; if the object does not answer to it, the cast fails with
    /// InvalidCastException. With no InterfaceType attribute, a ComImport interface is treated as
    /// dual, so early-bound calls go through the vtable and DispIds serve only IDispatch callers.
    /// </summary>
    [ComImport, Guid("45DBB058-0C0A-4349-B17E-9347F125BAE4"), TypeLibType(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FDual)]
    public interface IHIDagentX
    {
        /// <summary>
        /// Each InternalCall/Runtime member has no managed body: the runtime forwards the call to
        /// the vtable slot given by declaration order, after the seven IUnknown and IDispatch
        /// slots. So AvailableRptCount is slot 7 and AvailableRptNames slot 8, and inserting,
        /// removing or reordering any member shifts every later slot and sends calls to the wrong
        /// native method.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1)]
        int AvailableRptCount();
        /// <summary>
        /// Strings come back as BSTRs by default; the runtime copies each into a managed string and
        /// frees the BSTR. None of these members uses PreserveSig, so a failing HRESULT from the
        /// control surfaces as a COMException, and the declared return type is the method's retval
        /// out parameter.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(2)]
        string AvailableRptNames([In] int Index);
        /// <summary>
        /// bool is marshaled as VARIANT_BOOL by default in COM interop, so the control's true
        /// arrives as -1 and 0 is false; the runtime maps any nonzero value to true.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(3)]
        bool BrowseIntfs();
        /// <summary>
        /// Get and set are declared as two plain methods with their own DispIds, 4 and 5, not as
        /// one property, so IDispatch callers invoke them as methods; the same holds for the other
        /// Get/Set pairs in this interface.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(4)]
        bool GetButton([In] int AllVarIndex);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(5)]
        void SetButton([In] int AllVarIndex, [In] bool newValue);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(6)]
        bool GetButtonInCurrentRpt([In] int RptVarIndex);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(7)]
        void SetButtonInCurrentRpt([In] int RptVarIndex, [In] bool newValue);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(8)]
        void CloseAllIntfs();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(9)]
        bool CloseAnIntf([In] int AnIndex, [In] bool IsConnIndex);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(10)]
        int ConnectedIntfCount();
        /// <summary>
        /// Count and name-by-index members come in pairs like ConnectedIntfCount and this one; the
        /// int index is handed to the control with no check on the managed side, so any range rule
        /// is enforced, if at all, by the control.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(11)]
        string ConnectedIntfNames([In] int ConnIntfIndex);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(12)]
        string Copyright();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(13)]
        int CurrentIntf_Handle();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(14)]
        string CurrentIntf_Mfr();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(15)]
        int CurrentIntf_PID();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(16)]
        string CurrentIntf_Prod();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(17)]
        string CurrentIntf_Serial();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(18)]
        int CurrentIntf_Usg();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(19)]
        int CurrentIntf_UsgPg();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(20)]
        int CurrentIntf_Version();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(21)]
        int CurrentIntf_VID();
        /// <summary>
        /// DispIds jump from 23 to 25 after this pair and likewise after later setters; they only
        /// have to equal the ids the control itself exposes, and changing them breaks late-bound
        /// calls while leaving vtable calls untouched.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(22)]
        int GetCurrentIntfNum();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(23)]
        void SetCurrentIntfNum([In] int newValue);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(25)]
        int GetCurrentRptNum();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(26)]
        void SetCurrentRptNum([In] int newValue);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(28)]
        int CurrentRptType();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(29)]
        int GetCurrRptNumInIntf();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(30)]
        void SetCurrRptNumInIntf([In] int newValue);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(32)]
        int GetCurrentVarNum();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(33)]
        void SetCurrentVarNum([In] int newValue);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(35)]
        int GetCurrVarNumInRpt();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(36)]
        void SetCurrVarNumInRpt([In] int newRptVarIndex);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(38)]
        bool CurrentVar_AbsNotRel();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(39)]
        bool CurrentVar_ArrayNotVar();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(40)]
        bool CurrentVar_BitsNotBuf();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(41)]
        int GetCurrentVar_BtnsDown([In] int Index);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(42)]
        void SetCurrentVar_BtnsDown([In] int Index, [In] int newValue);
        /// <summary>
        /// byte maps to an unsigned 8-bit value, so this getter returns and the matching setter
        /// takes values from 0 to 255; C# requires an explicit cast to pass an int to
        /// SetCurrentVar_BuffByte.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(43)]
        byte GetCurrentVar_BuffByte([In] int Index);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(44)]
        void SetCurrentVar_BuffByte([In] int Index, [In] byte newValue);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(45)]
        void CurrentVar_ClearBtns();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(46)]
        int CurrentVar_CurrentArrayLen();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(47)]
        bool CurrentVar_DataNotConst();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(48)]
        bool CurrentVar_HasNullState();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(49)]
        bool CurrentVar_Linear();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(50)]
        int CurrentVar_LogMax();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(51)]
        int CurrentVar_LogMin();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(52)]
        int CurrentVar_MaxArrayLen();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(53)]
        bool CurrentVar_NoPrefState();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(54)]
        bool CurrentVar_NoWrap();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(55)]
        int GetCurrentVar_NumDown();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(56)]
        void SetCurrentVar_NumDown([In] int newValue);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(58)]
        int CurrentVar_PhysMax();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(59)]
        int CurrentVar_PhysMin();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(60)]
        int CurrentVar_RptType();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(61)]
        int GetCurrentVar_ScaleMode();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(62)]
        void SetCurrentVar_ScaleMode([In] int Value);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(64)]
        int CurrentVar_SizeInBits();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(65)]
        string CurrentVar_StrDescr();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(66)]
        int CurrentVar_UnitExp();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(67)]
        int CurrentVar_UnitsCode();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(68)]
        int GetCurrentVar_ValArray([In] int Index);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(69)]
        void SetCurrentVar_ValArray([In] int Index, [In] int newValue);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(70)]
        bool CurrentVar_Volatile();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(71)]
        void EmitIntfCapsSummary();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(72)]
        void EmitRptDataSummary();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(73)]
        string ErrorString();
        /// <summary>
        /// Parameter names, including SeachAllIntfs as spelled, play no part in early-bound calls,
        /// which pass arguments by position; renaming them affects only C# call sites that use
        /// named arguments.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(74)]
        int FindAVar([In] int UsgPage, [In] int UsageID, [In] int RptType, [In] bool SeachAllIntfs);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(75)]
        string StdUsageName([In] int UsgPage, [In] int UsgID);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(76)]
        string StdUsagePageName([In] int UsgPage);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(77)]
        bool IsButton([In] int AllVarIndex);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(78)]
        bool IsButtonInCurrentRpt([In] int RptVarIndex);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(79)]
        bool IsIntfOpen([In] int Index);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(80)]
        int MatchingIntfCount();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(81)]
        string MatchingIntfNames([In] int Index);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(82)]
        int NumRptsInCurrentIntf();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(83)]
        int NumVarsInCurrentRpt();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(84)]
        bool OpenAllMatchingIntfs();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(85)]
        int OpenAnIntf([In] int ConnInterfaceIndex);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(86)]
        int OpenedIntfCount();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(87)]
        string OpenedIntfNames([In] int OpenIntfIndex);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(88)]
        bool OpenFirstMatchingIntf();
        /// <summary>
        /// PackAndSendRpt and ReadAndUnpackRpt can fail in two ways a caller must handle
        /// separately: a false result returned by the control, and a COMException raised from a
        /// failing HRESULT.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(89)]
        bool PackAndSendRpt();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(90)]
        bool ReadAndUnpackRpt();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(91)]
        int VarCount();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(92)]
        string RptNamesInCurrentIntf([In] int CurrIntfRptsIndex);
        /// <summary>
        /// Scaled and unscaled accessors share the same int-in, int-out shape; whatever conversion
        /// separates them happens inside the control, not in these declarations.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(93)]
        int GetScaledValue([In] int AllVarIndex);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(94)]
        void SetScaledValue([In] int AllVarIndex, [In] int newValue);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(95)]
        int SelectOpenedIntf([In] int OpenIntfIndex);
        /// <summary>
        /// Declaration order here is vtable order, not call order: Shutdown sits before Startup and
        /// must stay there whatever order a program calls them in.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(96)]
        void Shutdown();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(97)]
        void Startup();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(98)]
        int GetUnscaledValue([In] int AllVarIndex);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(99)]
        void SetUnscaledValue([In] int AllVarIndex, [In] int newValue);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(100)]
        int GetUnscaledValueInCurrentRpt([In] int RptVarIndex);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(101)]
        void SetUnscaledValueInCurrentRpt([In] int RptVarIndex, [In] int newValue);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(102)]
        string GetVarName([In] int AllVarIndex);
        /// <summary>
        /// MarshalAs BStr matches the default for string parameters on COM interfaces. The runtime
        /// allocates a BSTR copy for the call and frees it afterwards, so under COM's in-parameter
        /// rule the control must copy the name if it keeps it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(103)]
        void SetVarName([In] int AllVarIndex, [In, MarshalAs(UnmanagedType.BStr)] string newName);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(104)]
        string VarNamesInCurrentRpt([In] int RptVarIndex);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(105)]
        int FindRptIndex([In] int AllVarIndex);
        /// <summary>
        /// Search and trace settings that the program sets before Startup and OpenAllMatchingIntfs.
        /// Their ids are not known from the control's type library here; 106 to 111 are simply
        /// free in this list.
        /// </summary>
        [DispId(106)]
        bool ShowOperations { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(106)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(106)] set; }
        /// <summary>
        /// A property's get and set share one DispId, which IDispatch callers tell apart by the
        /// property-get or property-put invoke flag. In the vtable, each property takes two slots,
        /// getter then setter, in the order the properties appear.
        /// </summary>
        [DispId(107)]
        bool Verbose { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(107)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(107)] set; }
        [DispId(108)]
        bool SearchOnPID { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(108)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(108)] set; }
        [DispId(109)]
        bool SearchOnVID { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(109)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(109)] set; }
        /// <summary>
        /// Both match values are 32-bit ints passed to the control unchanged; nothing on the
        /// managed side limits their range.
        /// </summary>
        [DispId(110)]
        int VID_To_Match { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(110)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(110)] set; }
        [DispId(111)]
        int PID_to_Match { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(111)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(111)] set; }
        /// <summary>
        /// DispIds jump from the property block to 132 and later to 143; like the others, they must
        /// equal the control's ids, while vtable calls rely only on these members following the
        /// properties in exactly this order.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(132)]
        int DrawTextBiDiModeFlagsReadingOnly();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(133)]
        void InitiateAction();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(134)]
        bool IsRightToLeft();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(137)]
        bool UseRightToLeftReading();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(138)]
        bool UseRightToLeftScrollBar();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(143)]
        void SetSubComponent([In] bool IsSubComponent);
        /// <summary>
        /// -552 is the standard OLE DISPID_ABOUTBOX, the id containers use to show a control's
        /// About dialog through IDispatch, so it must keep this value. As the last member, AboutBox
        /// also takes the final vtable slot.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(-552)]
        void AboutBox();
    }

    /// <summary>
    /// The coclass interface: a variable of this type is created as HIDagentXClass. It takes the
    /// Guid of the default interface IHIDagentX and adds the events.
    /// </summary>
    [ComImport, Guid("45DBB058-0C0A-4349-B17E-9347F125BAE4"), CoClass(typeof(HIDagentXClass))]
    public interface HIDagentX : IHIDagentX, IHIDagentXEvents_Event
    {
    }

    /// <summary>
    /// The control's outgoing (event) interface, implemented by the sink that receives the calls.
    /// Its IID and dispatch ids are not known here; nothing reaches it through COM in this build.
    /// </summary>
    [InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    public interface IHIDagentXEvents
    {
        /// <summary>
        /// Arguments reach a sink through IDispatch::Invoke as VARIANTs, which the runtime converts
        /// to the int and string parameters declared here; parameter order must match the order in
        /// which the control passes them.
        /// </summary>
        void OnCloseIntf(int numStillOpen, string intfName, int intfHandle);
        void OnConnect(int numConnected, string newIntfName);
        void OnDisconnect(int numConnected, string intfName);
        void OnDisplay(string displayString);
        /// <summary>
        /// OnOpenIntf carries three ints and then the name; the matching delegate below repeats
        /// this exact order, and swapping the ints would still compile but mix up the values.
        /// </summary>
        void OnOpenIntf(int connIntfIndex, int openIntfIndex, int numOpen, string intfName);
        void OnRptArrival(int rptIndexInIntf, int allRptIndex);
        void OnRptSelection(int allRptIndex);
    }

    /// <summary>
    /// The events of IHIDagentXEvents as .NET events, one delegate per event method with the same
    /// parameters.
    /// </summary>
    [ComVisible(false)]
    public interface IHIDagentXEvents_Event
    {
        /// <summary>
        /// Each event's delegate type has exactly the parameters of the same-named IHIDagentXEvents
        /// method. HIDagentX inherits this interface, so handlers attach to the created object with
        /// += and detach with -=, and the implementing class supplies the add and remove accessors.
        /// </summary>
        event IHIDagentXEvents_OnCloseIntfEventHandler OnCloseIntf;
        event IHIDagentXEvents_OnConnectEventHandler OnConnect;
        event IHIDagentXEvents_OnDisconnectEventHandler OnDisconnect;
        event IHIDagentXEvents_OnDisplayEventHandler OnDisplay;
        event IHIDagentXEvents_OnOpenIntfEventHandler OnOpenIntf;
        event IHIDagentXEvents_OnRptArrivalEventHandler OnRptArrival;
        event IHIDagentXEvents_OnRptSelectionEventHandler OnRptSelection;
    }

    /// <summary>
    /// ComVisible(false) keeps these delegates, like the event interface above, out of what is
    /// exposed to COM; they serve only managed handlers and never cross the interop boundary
    /// themselves.
    /// </summary>
    [ComVisible(false)]
    public delegate void IHIDagentXEvents_OnCloseIntfEventHandler(int numStillOpen, string intfName, int intfHandle);
    [ComVisible(false)]
    public delegate void IHIDagentXEvents_OnConnectEventHandler(int numConnected, string newIntfName);
    [ComVisible(false)]
    public delegate void IHIDagentXEvents_OnDisconnectEventHandler(int numConnected, string intfName);
    [ComVisible(false)]
    public delegate void IHIDagentXEvents_OnDisplayEventHandler(string displayString);
    /// <summary>
    /// Same four parameters in the same order as IHIDagentXEvents.OnOpenIntf, so a sink can forward
    /// its arguments straight to a handler of this type.
    /// </summary>
    [ComVisible(false)]
    public delegate void IHIDagentXEvents_OnOpenIntfEventHandler(int connIntfIndex, int openIntfIndex, int numOpen, string intfName);
    [ComVisible(false)]
    public delegate void IHIDagentXEvents_OnRptArrivalEventHandler(int rptIndexInIntf, int allRptIndex);
    /// <summary>
    /// One int parameter, matching OnRptSelection in IHIDagentXEvents parameter for parameter.
    /// </summary>
    [ComVisible(false)]
    public delegate void IHIDagentXEvents_OnRptSelectionEventHandler(int allRptIndex);
}
