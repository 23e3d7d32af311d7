/*
 * Declares the managed wrapper for a COM ActiveX control identified by a fixed CLSID, so .NET code
 * can create it with new and call it like an ordinary object. Every member is extern and has no
 * managed body. The runtime routes each method call, property access and event subscription to the
 * COM object behind the instance. Members fall into a large dispatch interface, a one-method
 * control interface and an event-source interface, and each method or property carries the DispId
 * under which late-bound callers reach it. Whatever state links calls such as SetCurrentIntfNum
 * and CurrentIntf_VID lives in the COM object, not in this class.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace HIDagentXControl1
{
    /// <summary>
    /// ComImport with this Guid makes new HIDagentXClass() ask COM to create the object registered
    /// under that CLSID, so construction throws a COMException when it is not registered. FLicensed
    /// marks the class as licensed, so its class factory may demand a license before it creates an
    /// instance. ClassInterfaceType.None means no class interface is generated, so members are
    /// reached through the interfaces listed below. The ComSourceInterfaces string is a list
    /// separated by null characters and ended by two of them, naming one outgoing event interface.
    /// </summary>
    [ComImport, Guid("A9351B74-4B70-4253-A934-7A55FCBDFD5A"), TypeLibType(TypeLibTypeFlags.FCanCreate | TypeLibTypeFlags.FLicensed | TypeLibTypeFlags.FControl), ClassInterface(ClassInterfaceType.None), ComSourceInterfaces("HIDagentXControl1.IHIDagentXEvents\0\0")]
    public class HIDagentXClass : IHIDagentX, HIDagentX, IHIDagentXEvents_Event
    {
        #region IHIDagentX Members
        #region Methods
        /// <summary>
        /// MethodImplOptions.InternalCall on an extern method tells the runtime there is no IL body
        /// and that the call goes to the matching COM interface method. AvailableRptCount and
        /// AvailableRptNames form a count-plus-indexer pair; which Index values are accepted is
        /// decided inside the COM object.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1)]
        public extern virtual int AvailableRptCount();
        /// <summary>
        /// The COM side returns a BSTR. The runtime copies it into a managed string and frees the
        /// BSTR, so callers never release anything themselves.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(2)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public extern virtual string AvailableRptNames([In] int Index);
        /// <summary>
        /// In COM interop a bool return is marshaled as VARIANT_BOOL, where true is -1 and false is
        /// 0, and the runtime converts it to a managed bool.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(3)]
        public extern virtual bool BrowseIntfs();
        /// <summary>
        /// Getters and setters are declared as separate methods with their own dispatch ids (4 and
        /// 5 here) rather than as one indexed property. Callers must call the Set method explicitly
        /// to write a value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(4)]
        public extern virtual bool GetButton([In] int AllVarIndex);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(5)]
        public extern virtual void SetButton([In] int AllVarIndex, [In] bool newValue);
        /// <summary>
        /// The AllVarIndex and RptVarIndex parameter names mark two different index spaces. The COM
        /// object alone decides how an index in either one is resolved.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(6)]
        public extern virtual bool GetButtonInCurrentRpt([In] int RptVarIndex);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(7)]
        public extern virtual void SetButtonInCurrentRpt([In] int RptVarIndex, [In] bool newValue);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(8)]
        public extern virtual void CloseAllIntfs();
        /// <summary>
        /// CloseAnIntf takes both an index and a flag. The flag tells the COM object how to read
        /// AnIndex, so the same number can pick different interfaces depending on IsConnIndex.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(9)]
        public extern virtual bool CloseAnIntf([In] int AnIndex, [In] bool IsConnIndex);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(10)]
        public extern virtual int ConnectedIntfCount();
        /// <summary>
        /// ConnectedIntfNames, MatchingIntfNames and OpenedIntfNames each pair with a count method
        /// (ConnectedIntfCount, MatchingIntfCount, OpenedIntfCount). Each index is only meaningful
        /// against the list its own count describes.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(11)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public extern virtual string ConnectedIntfNames([In] int ConnIntfIndex);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(12)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public extern virtual string Copyright();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(13)]
        public extern virtual int CurrentIntf_Handle();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(14)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public extern virtual string CurrentIntf_Mfr();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(15)]
        public extern virtual int CurrentIntf_PID();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(16)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public extern virtual string CurrentIntf_Prod();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(17)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public extern virtual string CurrentIntf_Serial();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(18)]
        public extern virtual int CurrentIntf_Usg();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(19)]
        public extern virtual int CurrentIntf_UsgPg();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(20)]
        public extern virtual int CurrentIntf_Version();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(21)]
        public extern virtual int CurrentIntf_VID();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(22)]
        public extern virtual int GetCurrentIntfNum();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(23)]
        public extern virtual void SetCurrentIntfNum([In] int newValue);
        /// <summary>
        /// The dispatch ids jump from 23 to 25 here. No member of this class uses 24, 27, 31, 34,
        /// 37, 57 or 63, so gaps in the sequence are expected when comparing ids against the
        /// interface.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(25)]
        public extern virtual int GetCurrentRptNum();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(26)]
        public extern virtual void SetCurrentRptNum([In] int newValue);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(28)]
        public extern virtual int CurrentRptType();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(29)]
        public extern virtual int GetCurrRptNumInIntf();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(30)]
        public extern virtual void SetCurrRptNumInIntf([In] int newValue);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(32)]
        public extern virtual int GetCurrentVarNum();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(33)]
        public extern virtual void SetCurrentVarNum([In] int newValue);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(35)]
        public extern virtual int GetCurrVarNumInRpt();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(36)]
        public extern virtual void SetCurrVarNumInRpt([In] int newRptVarIndex);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(38)]
        public extern virtual bool CurrentVar_AbsNotRel();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(39)]
        public extern virtual bool CurrentVar_ArrayNotVar();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(40)]
        public extern virtual bool CurrentVar_BitsNotBuf();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(41)]
        public extern virtual int GetCurrentVar_BtnsDown([In] int Index);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(42)]
        public extern virtual void SetCurrentVar_BtnsDown([In] int Index, [In] int newValue);
        /// <summary>
        /// Unlike the other numeric accessors, this one uses byte, so each buffer element crosses
        /// the boundary as one unsigned byte in the range 0 to 255.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(43)]
        public extern virtual byte GetCurrentVar_BuffByte([In] int Index);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(44)]
        public extern virtual void SetCurrentVar_BuffByte([In] int Index, [In] byte newValue);
        /// <summary>
        /// CurrentVar_ClearBtns takes no arguments and returns nothing. Its effect can only be
        /// observed through later calls such as GetCurrentVar_BtnsDown or GetCurrentVar_NumDown.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(45)]
        public extern virtual void CurrentVar_ClearBtns();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(46)]
        public extern virtual int CurrentVar_CurrentArrayLen();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(47)]
        public extern virtual bool CurrentVar_DataNotConst();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(48)]
        public extern virtual bool CurrentVar_HasNullState();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(49)]
        public extern virtual bool CurrentVar_Linear();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(50)]
        public extern virtual int CurrentVar_LogMax();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(51)]
        public extern virtual int CurrentVar_LogMin();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(52)]
        public extern virtual int CurrentVar_MaxArrayLen();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(53)]
        public extern virtual bool CurrentVar_NoPrefState();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(54)]
        public extern virtual bool CurrentVar_NoWrap();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(55)]
        public extern virtual int GetCurrentVar_NumDown();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(56)]
        public extern virtual void SetCurrentVar_NumDown([In] int newValue);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(58)]
        public extern virtual int CurrentVar_PhysMax();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(59)]
        public extern virtual int CurrentVar_PhysMin();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(60)]
        public extern virtual int CurrentVar_RptType();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(61)]
        public extern virtual int GetCurrentVar_ScaleMode();
        /// <summary>
        /// The setter's parameter is named Value while other setters use newValue. The name has no
        /// effect on marshaling; only position and type matter to the COM call.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(62)]
        public extern virtual void SetCurrentVar_ScaleMode([In] int Value);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(64)]
        public extern virtual int CurrentVar_SizeInBits();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(65)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public extern virtual string CurrentVar_StrDescr();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(66)]
        public extern virtual int CurrentVar_UnitExp();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(67)]
        public extern virtual int CurrentVar_UnitsCode();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(68)]
        public extern virtual int GetCurrentVar_ValArray([In] int Index);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(69)]
        public extern virtual void SetCurrentVar_ValArray([In] int Index, [In] int newValue);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(70)]
        public extern virtual bool CurrentVar_Volatile();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(71)]
        public extern virtual void EmitIntfCapsSummary();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(72)]
        public extern virtual void EmitRptDataSummary();
        /// <summary>
        /// Apart from bool results, ErrorString is the only error text offered by this interface. A
        /// failing HRESULT from any of these calls is turned by the runtime into a COMException
        /// instead of a return value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(73)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public extern virtual string ErrorString();
        /// <summary>
        /// FindAVar passes four values straight through and returns whatever int the COM object
        /// computes. The parameter SeachAllIntfs keeps its spelling from the declaration.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(74)]
        public extern virtual int FindAVar([In] int UsgPage, [In] int UsageID, [In] int RptType, [In] bool SeachAllIntfs);
        /// <summary>
        /// StdUsageName and StdUsagePageName take plain ints and return BSTR-marshaled strings. No
        /// validation of UsgPage or UsgID happens on the managed side.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(75)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public extern virtual string StdUsageName([In] int UsgPage, [In] int UsgID);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(76)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public extern virtual string StdUsagePageName([In] int UsgPage);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(77)]
        public extern virtual bool IsButton([In] int AllVarIndex);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(78)]
        public extern virtual bool IsButtonInCurrentRpt([In] int RptVarIndex);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(79)]
        public extern virtual bool IsIntfOpen([In] int Index);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(80)]
        public extern virtual int MatchingIntfCount();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(81)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public extern virtual string MatchingIntfNames([In] int Index);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(82)]
        public extern virtual int NumRptsInCurrentIntf();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(83)]
        public extern virtual int NumVarsInCurrentRpt();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(84)]
        public extern virtual bool OpenAllMatchingIntfs();
        /// <summary>
        /// OpenAnIntf returns an int, while OpenFirstMatchingIntf and OpenAllMatchingIntfs return
        /// bool. Callers must check each kind of result on its own terms.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(85)]
        public extern virtual int OpenAnIntf([In] int ConnInterfaceIndex);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(86)]
        public extern virtual int OpenedIntfCount();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(87)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public extern virtual string OpenedIntfNames([In] int OpenIntfIndex);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(88)]
        public extern virtual bool OpenFirstMatchingIntf();
        /// <summary>
        /// PackAndSendRpt and ReadAndUnpackRpt report their outcome only as a bool, beyond any
        /// COMException from a failing HRESULT.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(89)]
        public extern virtual bool PackAndSendRpt();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(90)]
        public extern virtual bool ReadAndUnpackRpt();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(91)]
        public extern virtual int VarCount();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(92)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public extern virtual string RptNamesInCurrentIntf([In] int CurrIntfRptsIndex);
        /// <summary>
        /// GetScaledValue and GetUnscaledValue share the same AllVarIndex parameter and int result.
        /// They differ only in which dispatch id (93 or 98) the COM object receives.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(93)]
        public extern virtual int GetScaledValue([In] int AllVarIndex);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(94)]
        public extern virtual void SetScaledValue([In] int AllVarIndex, [In] int newValue);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(95)]
        public extern virtual int SelectOpenedIntf([In] int OpenIntfIndex);
        /// <summary>
        /// Shutdown and Startup take no arguments. The managed wrapper enforces no order between
        /// them or with any other call.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(96)]
        public extern virtual void Shutdown();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(97)]
        public extern virtual void Startup();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(98)]
        public extern virtual int GetUnscaledValue([In] int AllVarIndex);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(99)]
        public extern virtual void SetUnscaledValue([In] int AllVarIndex, [In] int newValue);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(100)]
        public extern virtual int GetUnscaledValueInCurrentRpt([In] int RptVarIndex);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(101)]
        public extern virtual void SetUnscaledValueInCurrentRpt([In] int RptVarIndex, [In] int newValue);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(102)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public extern virtual string GetVarName([In] int AllVarIndex);
        /// <summary>
        /// For the call, the runtime builds a BSTR from newName and frees it afterwards. A null
        /// string is passed as a null BSTR rather than an empty one.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(103)]
        public extern virtual void SetVarName([In] int AllVarIndex, [In, MarshalAs(UnmanagedType.BStr)] string newName);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(104)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public extern virtual string VarNamesInCurrentRpt([In] int RptVarIndex);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(105)]
        public extern virtual int FindRptIndex([In] int AllVarIndex);
        /// <summary>
        /// Search and trace settings; the ids match those declared on IHIDagentX.
        /// </summary>
        [DispId(106)]
        public extern virtual bool ShowOperations { [MethodImpl(MethodImplOptions.InternalCall)] get; [MethodImpl(MethodImplOptions.InternalCall)] set; }
        [DispId(107)]
        public extern virtual bool Verbose { [MethodImpl(MethodImplOptions.InternalCall)] get; [MethodImpl(MethodImplOptions.InternalCall)] set; }
        [DispId(108)]
        public extern virtual bool SearchOnPID { [MethodImpl(MethodImplOptions.InternalCall)] get; [MethodImpl(MethodImplOptions.InternalCall)] set; }
        [DispId(109)]
        public extern virtual bool SearchOnVID { [MethodImpl(MethodImplOptions.InternalCall)] get; [MethodImpl(MethodImplOptions.InternalCall)] set; }
        /// <summary>
        /// VID_To_Match and PID_to_Match are int properties whose names differ in letter case. Both
        /// names must be used exactly as declared.
        /// </summary>
        [DispId(110)]
        public extern virtual int VID_To_Match { [MethodImpl(MethodImplOptions.InternalCall)] get; [MethodImpl(MethodImplOptions.InternalCall)] set; }
        [DispId(111)]
        public extern virtual int PID_to_Match { [MethodImpl(MethodImplOptions.InternalCall)] get; [MethodImpl(MethodImplOptions.InternalCall)] set; }
        /// <summary>
        /// This second group uses dispatch ids 132 to 143, well apart from the 1 to 111 range
        /// above. The members have no parameters except SetSubComponent's bool.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(132)]
        public extern virtual int DrawTextBiDiModeFlagsReadingOnly();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(133)]
        public extern virtual void InitiateAction();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(134)]
        public extern virtual bool IsRightToLeft();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(137)]
        public extern virtual bool UseRightToLeftReading();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(138)]
        public extern virtual bool UseRightToLeftScrollBar();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(143)]
        public extern virtual void SetSubComponent([In] bool IsSubComponent);
        #endregion
        #endregion
        #region HIDagentX Members
        #region Methods
        /// <summary>
        /// DispId -552 is the standard ActiveX DISPID_ABOUTBOX, which containers invoke to show the
        /// control's About dialog. It is the only member of the HIDagentX interface declared here.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(-552)]
        public extern virtual void AboutBox();
        #endregion
        #endregion
        #region IHIDagentXEvents_Event Members
        /// <summary>
        /// The events are extern as well. Adding or removing a handler goes through the
        /// IHIDagentXEvents_Event interface, which connects it to the COM event source named in
        /// ComSourceInterfaces on the class. The handler then runs whenever the COM object raises
        /// that event.
        /// </summary>
        public extern virtual event IHIDagentXEvents_OnCloseIntfEventHandler OnCloseIntf;
        public extern virtual event IHIDagentXEvents_OnConnectEventHandler OnConnect;
        public extern virtual event IHIDagentXEvents_OnDisconnectEventHandler OnDisconnect;
        public extern virtual event IHIDagentXEvents_OnDisplayEventHandler OnDisplay;
        public extern virtual event IHIDagentXEvents_OnOpenIntfEventHandler OnOpenIntf;
        public extern virtual event IHIDagentXEvents_OnRptArrivalEventHandler OnRptArrival;
        public extern virtual event IHIDagentXEvents_OnRptSelectionEventHandler OnRptSelection;
        #endregion
    }
}
