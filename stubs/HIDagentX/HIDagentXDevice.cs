// Stands in for the HIDagentX ActiveX control with team buzzer modules attached to it.
// It is a stand-in for the device, so that the program runs and is tested without the control or
// the hardware; it is not a rebuild of the control. It answers the calls the program makes as
// those calls expect (see MainForm.OpenOurHid, HIDagent_OnOpenIntf, IDMods, ReadRptsBtn_Click and
// TFourCh); the members the program never calls throw NotSupportedException.
//
// The device:
//   Every team module is one HID interface with vendor ID 6561 (&H19A1) and the model number as
//   product ID. Its input report holds Data1..Data4 (usage page 1, usages &H30..&H33, report type
//   0), its output report Command1 (usage &H3E, report type 1); values are 0..255. Module m (from
//   0) has the variables 5m..5m+4 (Data1..Data4, Command1) and the reports 2m (input) and 2m+1
//   (output).
//   Idle, a read gives Data1 = &HFF, Data2 = 0, Data3 = &HFF, Data4 = 0.
//   Command 123 makes the next read give the module's ID reply (the one IDMods expects of the
//   model). &H7D arms the module; &H7C clears a latched press and disarms it (model 712, which
//   ClearArm sends no &H7D, is armed by &H7C, and its next read is idle whatever). An armed
//   module latches the first press queued for it, if it has none yet, and gives it in every read
//   until &H7C. A press for a module that is not armed, or that already holds one, is dropped when
//   the module is next read or sent a command, as the buttons do nothing then. On a model 712,
//   &HF0 makes the receiver take the next command value as its channel, which later ID replies
//   give; a command named here is applied as that command and ends the code mode. All other
//   commands (&H7F, &H16, LEDs 1-4) are taken and do nothing here.
//
// Settings, read from environment variables when the class is first used and again by Reset():
//   HIDAGENTX_MODEL    the model number, reported as product ID (default 4097)
//   HIDAGENTX_MODULES  how many team modules are attached (default 2)
//   HIDAGENTX_CHANNEL  the receiver channel a model 712 gives in its ID reply (default 1)
//   HIDAGENTX_PRESSES  path of a text file; every line appended to it while the program runs is a
//                      press: "module data1 [data3 [data4]]", module from 1, values decimal, &HFD
//                      or 0xFD; data3 is &HFF and data4 0 when left out. Lines already in the file
//                      when the device starts (or is Reset) are skipped; "#" starts a comment line.
// Tests queue presses with HIDagentXDevice.Press and put the modules back to their start with
// HIDagentXDevice.Reset.

namespace HIDagentXStub
{
    using System;
    using System.Collections.Generic;
    using System.Globalization;
    using System.IO;
    using System.Text;
    using HIDagentXControl1;

    /// <summary>
    /// The control object with its team modules. The modules and the press queue are shared by
    /// every instance (there is one set of hardware); what is open and current belongs to the
    /// instance.
    /// </summary>
    public class HIDagentXDevice : IHIDagentX
    {
        public const int VendorID = 0x19A1;
        private const int VarsPerModule = 5;
        private const int HandleBase = 0x100;

        /// <summary>
        /// One team module. Hit holds Data1..Data4 of the latched press, or null.
        /// </summary>
        private class Module
        {
            public bool Armed, IdPending, IdleOwed, ChannelPending;
            public int[] Hit;
        }

        private static readonly object Gate = new object();
        // Each press: module (from 0), data1, data3, data4.
        private static readonly Queue<int[]> Presses = new Queue<int[]>();
        private static Module[] modules;
        private static int model, channel;
        private static string pressFile;
        private static long pressFilePos;

        static HIDagentXDevice()
        {
            Reset();
        }

        /// <summary>
        /// Puts the modules back to their start (unarmed, nothing latched), empties the press queue,
        /// skips what the press file holds so far and reads the settings again.
        /// </summary>
        public static void Reset()
        {
            lock (Gate)
            {
                model = Setting("HIDAGENTX_MODEL", 4097);
                channel = Setting("HIDAGENTX_CHANNEL", 1);
                modules = new Module[Math.Max(0, Setting("HIDAGENTX_MODULES", 2))];
                for (int m = 0; m < modules.Length; m++)
                    modules[m] = new Module();
                Presses.Clear();
                pressFile = Environment.GetEnvironmentVariable("HIDAGENTX_PRESSES");
                pressFilePos = string.IsNullOrEmpty(pressFile) || !File.Exists(pressFile) ? 0 : new FileInfo(pressFile).Length;
            }
        }

        /// <summary>
        /// Queues a press for team module <paramref name="module"/> (from 1), as the lines of the
        /// press file do. The module takes it when it is next read, if it is armed then.
        /// </summary>
        public static void Press(int module, int data1, int data3 = 0xFF, int data4 = 0)
        {
            lock (Gate)
            {
                if (module < 1 || module > modules.Length)
                    throw new ArgumentOutOfRangeException("module", module, "there are " + modules.Length + " team modules");
                Presses.Enqueue(new int[] { module - 1, data1 & 0xFF, data3 & 0xFF, data4 & 0xFF });
            }
        }

        private static int Setting(string name, int byDefault)
        {
            string text = Environment.GetEnvironmentVariable(name);
            if (string.IsNullOrEmpty(text))
                return byDefault;
            try
            {
                return ParseValue(text);
            }
            catch (FormatException)
            {
                Console.Error.WriteLine("HIDagentX stand-in: " + name + "=" + text + " is not a number; " + byDefault + " is used");
                return byDefault;
            }
        }

        private static int ParseValue(string text)
        {
            text = text.Trim();
            if (text.StartsWith("&H", StringComparison.OrdinalIgnoreCase) || text.StartsWith("0x", StringComparison.OrdinalIgnoreCase))
                return int.Parse(text.Substring(2), NumberStyles.AllowHexSpecifier, CultureInfo.InvariantCulture);
            return int.Parse(text, NumberStyles.AllowLeadingSign, CultureInfo.InvariantCulture);
        }

        /// <summary>
        /// Queues the presses of the lines that were ended in the press file since the last look.
        /// </summary>
        private static void ReadPressFile()
        {
            if (string.IsNullOrEmpty(pressFile) || !File.Exists(pressFile))
                return;
            byte[] bytes;
            using (FileStream stream = new FileStream(pressFile, FileMode.Open, FileAccess.Read, FileShare.ReadWrite | FileShare.Delete))
            {
                if (stream.Length < pressFilePos)
                    pressFilePos = 0; // the file was cut short or written anew
                if (stream.Length == pressFilePos)
                    return;
                stream.Position = pressFilePos;
                bytes = new byte[stream.Length - pressFilePos];
                int count = 0, n;
                while (count < bytes.Length && (n = stream.Read(bytes, count, bytes.Length - count)) > 0)
                    count += n;
            }
            int end = Array.LastIndexOf(bytes, (byte)'\n');
            if (end < 0)
                return; // the line is not ended yet
            pressFilePos += end + 1;
            foreach (string line in Encoding.UTF8.GetString(bytes, 0, end).Split('\n'))
            {
                string[] fields = line.Split(new char[] { ' ', '\t', ',', '\r' }, StringSplitOptions.RemoveEmptyEntries);
                if (fields.Length == 0 || fields[0].StartsWith("#"))
                    continue;
                try
                {
                    if (fields.Length > 4)
                        throw new FormatException("more than four values");
                    Press(ParseValue(fields[0]), ParseValue(fields[1]),
                        fields.Length > 2 ? ParseValue(fields[2]) : 0xFF, fields.Length > 3 ? ParseValue(fields[3]) : 0);
                }
                catch (Exception e)
                {
                    Console.Error.WriteLine("HIDagentX stand-in: press line \"" + line.Trim() + "\" ignored: " + e.Message);
                }
            }
        }

        /// <summary>
        /// Reads the input report of module m: Data1..Data4.
        /// </summary>
        private static int[] ReadModule(int m)
        {
            lock (Gate)
            {
                ReadPressFile();
                int[] idle = new int[] { 0xFF, 0, 0xFF, 0 };
                if (m >= modules.Length)
                    return idle;
                Module module = modules[m];
                if (module.IdPending)
                {
                    module.IdPending = false;
                    return IdReply(m);
                }
                if (module.IdleOwed)
                {
                    module.IdleOwed = false;
                    return idle;
                }
                Settle(m);
                return module.Hit != null ? (int[])module.Hit.Clone() : idle;
            }
        }

        /// <summary>
        /// Module m takes its queued presses: an armed module with none latched latches the first;
        /// the others are dropped.
        /// </summary>
        private static void Settle(int m)
        {
            Module module = modules[m];
            for (int i = Presses.Count; i > 0; i--)
            {
                int[] press = Presses.Dequeue();
                if (press[0] != m)
                    Presses.Enqueue(press);
                else if (module.Armed && module.Hit == null)
                    module.Hit = new int[] { press[1], 0, press[2], press[3] };
            }
        }

        /// <summary>
        /// The answer of module m to the ID command, as IDMods decodes it for each model.
        /// </summary>
        private static int[] IdReply(int m)
        {
            int[] reply = new int[] { 0xFF, 0, 0xFF, 0 };
            switch (model)
            {
                case 4097:
                case 272:
                case 901: // Data1 And &HE0: &HE0 module 1, &HC0 module 2 ... &H20 module 7
                    reply[0] = (m < 7 ? 0xE0 - 0x20 * m : 0) | 0x1F;
                    break;
                case 2012: // &HE0 teams 1-2, &HA0 teams 3-4, &H80 teams 5-6
                    reply[0] = (m < 3 ? new int[] { 0xE0, 0xA0, 0x80 }[m] : 0) | 0x1F;
                    break;
                case 512: // Data4 And 7: 0 teams 1-2, 1 teams 3-4
                    reply[3] = m;
                    break;
                case 312: // Data4: &HE0 teams 1-3, &HA0 teams 4-6
                    reply[3] = m == 0 ? 0xE0 : m == 1 ? 0xA0 : 0;
                    break;
                case 712: // teams 1-2; Data4 is the receiver channel
                    reply[3] = channel & 0xFF;
                    break;
            }
            return reply;
        }

        /// <summary>
        /// Module m receives a command in its output report.
        /// </summary>
        private static void SendModule(int m, int command)
        {
            lock (Gate)
            {
                if (m >= modules.Length)
                    return;
                Module module = modules[m];
                ReadPressFile();
                Settle(m);
                if (module.ChannelPending)
                {
                    // After &HF0 the receiver takes the next value as its channel, unless it is a command.
                    module.ChannelPending = false;
                    if (Array.IndexOf(new int[] { 0x7C, 0x7D, 123, 0x7F, 0x16, 0xF0 }, command) < 0)
                    {
                        channel = command;
                        return;
                    }
                }
                switch (command)
                {
                    case 0xF0: // RF code mode (model 712)
                        module.ChannelPending = model == 712;
                        break;
                    case 123: // ID mode
                        module.IdPending = true;
                        break;
                    case 0x7C: // clear the latched press; a 712 is armed again, but reads idle once first
                        module.Hit = null;
                        module.Armed = module.IdleOwed = model == 712;
                        break;
                    case 0x7D: // arm
                        module.Armed = true;
                        break;
                }
            }
        }

        private readonly IHIDagentXEvents sink;
        private readonly List<int> opened = new List<int>();
        private readonly Dictionary<int, int> values = new Dictionary<int, int>();
        private int currentIntf = -1;
        private int currentRpt = -1;

        /// <summary>
        /// Takes the sink that receives the control's events (the wrapper's multicaster), or null.
        /// </summary>
        public HIDagentXDevice(IHIDagentXEvents sink)
        {
            this.sink = sink;
        }

        public bool ShowOperations { get; set; }
        public bool Verbose { get; set; }
        public bool SearchOnPID { get; set; }
        public bool SearchOnVID { get; set; }
        public int VID_To_Match { get; set; }
        public int PID_to_Match { get; set; }

        private static int ModuleCount
        {
            get { lock (Gate) return modules.Length; }
        }

        private bool IsCurrentOpen
        {
            get { return opened.Contains(currentIntf); }
        }

        public void Startup() { }

        public void Shutdown()
        {
            opened.Clear();
            currentIntf = -1;
            currentRpt = -1;
        }

        /// <summary>
        /// Opens every module not yet open whose IDs fit the search settings; each one in turn
        /// becomes the current interface and is reported by OnOpenIntf. True when any opened.
        /// </summary>
        public bool OpenAllMatchingIntfs()
        {
            bool any = false;
            bool matches = (!SearchOnVID || VID_To_Match == VendorID) && (!SearchOnPID || PID_to_Match == model);
            for (int m = 0; matches && m < ModuleCount; m++)
            {
                if (opened.Contains(m))
                    continue;
                opened.Add(m);
                currentIntf = m;
                any = true;
                if (sink != null)
                    sink.OnOpenIntf(m, opened.Count - 1, opened.Count, "Team module " + (m + 1));
            }
            return any;
        }

        public int ConnectedIntfCount() { return ModuleCount; }
        public bool IsIntfOpen(int Index) { return opened.Contains(Index); }
        public int OpenedIntfCount() { return opened.Count; }

        public int SelectOpenedIntf(int OpenIntfIndex)
        {
            currentIntf = opened[OpenIntfIndex];
            return currentIntf;
        }

        public int GetCurrentIntfNum() { return currentIntf; }
        public void SetCurrentIntfNum(int newValue) { currentIntf = newValue; }
        public int CurrentIntf_Handle() { return IsCurrentOpen ? HandleBase + currentIntf : 0; }
        public int CurrentIntf_VID() { return IsCurrentOpen ? VendorID : 0; }
        public int CurrentIntf_PID() { return IsCurrentOpen ? model : 0; }
        // The maker and product strings are the ones TFourCh compares.
        public string CurrentIntf_Mfr() { return IsCurrentOpen ? "Educational Technologies" : ""; }
        public string CurrentIntf_Prod() { return IsCurrentOpen ? "Inquisitor USB" : ""; }
        public int CurrentIntf_Version() { return IsCurrentOpen ? 1 : 0; }
        public string CurrentIntf_Serial() { return ""; }

        /// <summary>
        /// The variable of usage page 1 with the usage and report type asked for, in the current
        /// interface (or, searching all, the first opened one); -1 when there is none.
        /// </summary>
        public int FindAVar(int UsgPage, int UsageID, int RptType, bool SeachAllIntfs)
        {
            int m = SeachAllIntfs && opened.Count > 0 ? opened[0] : currentIntf;
            if (!opened.Contains(m) || UsgPage != 1)
                return -1;
            if (RptType == 0 && UsageID >= 0x30 && UsageID <= 0x33)
                return m * VarsPerModule + UsageID - 0x30;
            if (RptType == 1 && UsageID == 0x3E)
                return m * VarsPerModule + 4;
            return -1;
        }

        public int FindRptIndex(int AllVarIndex)
        {
            CheckVar(AllVarIndex);
            return AllVarIndex / VarsPerModule * 2 + (AllVarIndex % VarsPerModule == 4 ? 1 : 0);
        }

        public int VarCount() { return ModuleCount * VarsPerModule; }

        public int GetUnscaledValue(int AllVarIndex)
        {
            CheckVar(AllVarIndex);
            int value;
            return values.TryGetValue(AllVarIndex, out value) ? value : 0;
        }

        public void SetUnscaledValue(int AllVarIndex, int newValue)
        {
            CheckVar(AllVarIndex);
            values[AllVarIndex] = newValue & 0xFF;
        }

        private static void CheckVar(int AllVarIndex)
        {
            if (AllVarIndex < 0 || AllVarIndex >= ModuleCount * VarsPerModule)
                throw new ArgumentOutOfRangeException("AllVarIndex", AllVarIndex, "no such variable");
        }

        public int GetCurrentRptNum() { return currentRpt; }
        public void SetCurrentRptNum(int newValue) { currentRpt = newValue; }

        /// <summary>
        /// Reads the current report, which must be the input report of an open module, into
        /// Data1..Data4 and tells the sink with OnRptArrival.
        /// </summary>
        public bool ReadAndUnpackRpt()
        {
            int m = currentRpt / 2;
            if (currentRpt < 0 || currentRpt % 2 != 0 || !opened.Contains(m))
                return false;
            int[] data = ReadModule(m);
            for (int i = 0; i < 4; i++)
                values[m * VarsPerModule + i] = data[i];
            if (sink != null)
                sink.OnRptArrival(0, currentRpt);
            return true;
        }

        /// <summary>
        /// Sends the current report, which must be the output report of an open module: its
        /// Command1.
        /// </summary>
        public bool PackAndSendRpt()
        {
            int m = currentRpt / 2;
            if (currentRpt < 0 || currentRpt % 2 != 1 || !opened.Contains(m))
                return false;
            int command;
            values.TryGetValue(m * VarsPerModule + 4, out command);
            SendModule(m, command);
            return true;
        }

        private static Exception Unsupported()
        {
            return new NotSupportedException("the HIDagentX stand-in does not do this");
        }

        public int AvailableRptCount() { throw Unsupported(); }
        public string AvailableRptNames(int Index) { throw Unsupported(); }
        public bool BrowseIntfs() { throw Unsupported(); }
        public bool GetButton(int AllVarIndex) { throw Unsupported(); }
        public void SetButton(int AllVarIndex, bool newValue) { throw Unsupported(); }
        public bool GetButtonInCurrentRpt(int RptVarIndex) { throw Unsupported(); }
        public void SetButtonInCurrentRpt(int RptVarIndex, bool newValue) { throw Unsupported(); }
        public void CloseAllIntfs() { throw Unsupported(); }
        public bool CloseAnIntf(int AnIndex, bool IsConnIndex) { throw Unsupported(); }
        public string ConnectedIntfNames(int ConnIntfIndex) { throw Unsupported(); }
        public string Copyright() { throw Unsupported(); }
        public int CurrentIntf_Usg() { throw Unsupported(); }
        public int CurrentIntf_UsgPg() { throw Unsupported(); }
        public int CurrentRptType() { throw Unsupported(); }
        public int GetCurrRptNumInIntf() { throw Unsupported(); }
        public void SetCurrRptNumInIntf(int newValue) { throw Unsupported(); }
        public int GetCurrentVarNum() { throw Unsupported(); }
        public void SetCurrentVarNum(int newValue) { throw Unsupported(); }
        public int GetCurrVarNumInRpt() { throw Unsupported(); }
        public void SetCurrVarNumInRpt(int newRptVarIndex) { throw Unsupported(); }
        public bool CurrentVar_AbsNotRel() { throw Unsupported(); }
        public bool CurrentVar_ArrayNotVar() { throw Unsupported(); }
        public bool CurrentVar_BitsNotBuf() { throw Unsupported(); }
        public int GetCurrentVar_BtnsDown(int Index) { throw Unsupported(); }
        public void SetCurrentVar_BtnsDown(int Index, int newValue) { throw Unsupported(); }
        public byte GetCurrentVar_BuffByte(int Index) { throw Unsupported(); }
        public void SetCurrentVar_BuffByte(int Index, byte newValue) { throw Unsupported(); }
        public void CurrentVar_ClearBtns() { throw Unsupported(); }
        public int CurrentVar_CurrentArrayLen() { throw Unsupported(); }
        public bool CurrentVar_DataNotConst() { throw Unsupported(); }
        public bool CurrentVar_HasNullState() { throw Unsupported(); }
        public bool CurrentVar_Linear() { throw Unsupported(); }
        public int CurrentVar_LogMax() { throw Unsupported(); }
        public int CurrentVar_LogMin() { throw Unsupported(); }
        public int CurrentVar_MaxArrayLen() { throw Unsupported(); }
        public bool CurrentVar_NoPrefState() { throw Unsupported(); }
        public bool CurrentVar_NoWrap() { throw Unsupported(); }
        public int GetCurrentVar_NumDown() { throw Unsupported(); }
        public void SetCurrentVar_NumDown(int newValue) { throw Unsupported(); }
        public int CurrentVar_PhysMax() { throw Unsupported(); }
        public int CurrentVar_PhysMin() { throw Unsupported(); }
        public int CurrentVar_RptType() { throw Unsupported(); }
        public int GetCurrentVar_ScaleMode() { throw Unsupported(); }
        public void SetCurrentVar_ScaleMode(int Value) { throw Unsupported(); }
        public int CurrentVar_SizeInBits() { throw Unsupported(); }
        public string CurrentVar_StrDescr() { throw Unsupported(); }
        public int CurrentVar_UnitExp() { throw Unsupported(); }
        public int CurrentVar_UnitsCode() { throw Unsupported(); }
        public int GetCurrentVar_ValArray(int Index) { throw Unsupported(); }
        public void SetCurrentVar_ValArray(int Index, int newValue) { throw Unsupported(); }
        public bool CurrentVar_Volatile() { throw Unsupported(); }
        public void EmitIntfCapsSummary() { throw Unsupported(); }
        public void EmitRptDataSummary() { throw Unsupported(); }
        public string ErrorString() { throw Unsupported(); }
        public string StdUsageName(int UsgPage, int UsgID) { throw Unsupported(); }
        public string StdUsagePageName(int UsgPage) { throw Unsupported(); }
        public bool IsButton(int AllVarIndex) { throw Unsupported(); }
        public bool IsButtonInCurrentRpt(int RptVarIndex) { throw Unsupported(); }
        public int MatchingIntfCount() { throw Unsupported(); }
        public string MatchingIntfNames(int Index) { throw Unsupported(); }
        public int NumRptsInCurrentIntf() { throw Unsupported(); }
        public int NumVarsInCurrentRpt() { throw Unsupported(); }
        public int OpenAnIntf(int ConnInterfaceIndex) { throw Unsupported(); }
        public string OpenedIntfNames(int OpenIntfIndex) { throw Unsupported(); }
        public bool OpenFirstMatchingIntf() { throw Unsupported(); }
        public string RptNamesInCurrentIntf(int CurrIntfRptsIndex) { throw Unsupported(); }
        public int GetScaledValue(int AllVarIndex) { throw Unsupported(); }
        public void SetScaledValue(int AllVarIndex, int newValue) { throw Unsupported(); }
        public int GetUnscaledValueInCurrentRpt(int RptVarIndex) { throw Unsupported(); }
        public void SetUnscaledValueInCurrentRpt(int RptVarIndex, int newValue) { throw Unsupported(); }
        public string GetVarName(int AllVarIndex) { throw Unsupported(); }
        public void SetVarName(int AllVarIndex, string newName) { throw Unsupported(); }
        public string VarNamesInCurrentRpt(int RptVarIndex) { throw Unsupported(); }
        public int DrawTextBiDiModeFlagsReadingOnly() { throw Unsupported(); }
        public void InitiateAction() { throw Unsupported(); }
        public bool IsRightToLeft() { throw Unsupported(); }
        public bool UseRightToLeftReading() { throw Unsupported(); }
        public bool UseRightToLeftScrollBar() { throw Unsupported(); }
        public void SetSubComponent(bool IsSubComponent) { throw Unsupported(); }
        public void AboutBox() { throw Unsupported(); }
    }
}
