Option Strict Off
Option Explicit On
Imports System.Drawing.Printing
Friend Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Default instance returned by DefInstance; the constructor sets it when DefInstance itself is
    ''' creating the form or when this form's type holds the program's entry point.
    ''' </summary>
    Private Shared m_vb6FormDefInstance As MainForm
    ''' <summary>
    ''' True only while the DefInstance getter is running New, so the constructor adopts that object
    ''' without the entry-point check.
    ''' </summary>
    Private Shared m_InitializingDefInstance As Boolean

    ''' <summary>
    ''' Latest Data1 value from a read pass; for model 512 the two top bits of Data3 are added as
    ''' bits 8 and 9, so it can reach 1023. ParseModel and Host read it, and the 312/3123 branch of
    ''' ParseModel zeroes it after decoding.
    ''' </summary>
    Public RawData As Integer
    ''' <summary>
    ''' Latest Data3 value; for model 512 it is reduced to the 0, 256, 512 or 768 part that is added
    ''' to RawData.
    ''' </summary>
    Public HiRaw As Integer
    ''' <summary>
    ''' Latest Data2 value, written by ReadRptsBtn_Click and shown by Host; NopRead and IDMods
    ''' declare locals of the same name that hide it.
    ''' </summary>
    Public data2 As Integer

    '=======================================================================================
    'Notices;
    '(1)    Requires HIDAgent.ocx be installed on the PC used to develop and, run this app.
    '(2)    You must add the HIDAgent.ocx to the Components list and include it in you program to use it.
    '(3)    Attach the HIDAgent.ocx to your own form. This allows Visual Basic Automation to
    '       add the requires controls and variables.
    '(4)    The HIDAgent.ocx Control, is more efficient than making API calls, but should work either way
    '
    '       The HIDAgent Control :
    '               provides methods to open, close, and monitor HID interfaces,
    '                   detecting their insertion and removal into the USB system.
    '               lets you attach your Reports to these interfaces (read inputs, write outputs).
    '               watches your interfaces to show communcations going on in real-time.
    '
    '=======================================================================================
    Const HELP_FINDER As Short = &HBS
    Const HELP_CONTEXT As Short = &H1S

    Private RESULTSMEMO_HT_AS_DESIGNED As Short
    Private RESULTSMEMO_WD_AS_DESIGNED As Short
    Private MAINFORM_HT_AS_DESIGNED As Short
    Private MAINFORM_WD_AS_DESIGNED As Short


    ''' <summary>
    ''' True from construction through MainForm_Load; while it is set, OnConnect does not call
    ''' OpenAllMatchingIntfs, because OpenOurHid is already opening every matching interface.
    ''' </summary>
    Private JustStarting As Boolean = True
    Private FirstPass As Boolean = True
    ''' <summary>
    ''' Stops ContinuousCB_CheckStateChanged from toggling Timer1 and the buttons while
    ''' InitializeComponent assigns the designer's initial values.
    ''' </summary>
    Private IsInitializing As Boolean = True

    'Collection of the four channel report sets, one per open HID interface
    Private FourCh As New Collection

    ''' <summary>
    ''' Win32 WinHelp import (ANSI entry point) used by HelpBtn_Click; the window handle is passed
    ''' narrowed to 32 bits.
    ''' </summary>
    Private Declare Function WinHelp Lib "user32" Alias "WinHelpA" (ByVal hwnd As Integer, ByVal lpHelpFile As String, ByVal wCommand As Integer, ByVal dwData As Integer) As Integer

    ''' <summary>
    ''' Registers the default instance before InitializeComponent runs; any exception from the
    ''' reflection lookup is swallowed so construction still continues.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        If m_vb6FormDefInstance Is Nothing Then
            If m_InitializingDefInstance Then
                m_vb6FormDefInstance = Me
            Else
                Try
                    'For the start-up form, the first instance created is the default instance.
                    If System.Reflection.Assembly.GetExecutingAssembly.EntryPoint.DeclaringType Is Me.GetType Then
                        m_vb6FormDefInstance = Me
                    End If
                Catch
                End Try
            End If
        End If
        'This call is required by the Windows Form Designer.
        IsInitializing = True
        InitializeComponent()
        IsInitializing = False
    End Sub

    ''' <summary>
    ''' Creates the form lazily on first use and again after the stored one is disposed, so other
    ''' code can reach MainForm without holding a reference; the flag around New makes the
    ''' constructor adopt the new object.
    ''' </summary>
    Public Shared Property DefInstance() As MainForm
        Get
            If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
                m_InitializingDefInstance = True
                m_vb6FormDefInstance = New MainForm()
                m_InitializingDefInstance = False
            End If
            DefInstance = m_vb6FormDefInstance
        End Get
        Set(ByVal Value As MainForm)
            m_vb6FormDefInstance = Value
        End Set
    End Property

    ''' <summary>
    ''' Each time the window gains focus it is restored from minimized (DoneBtn_Click minimizes it)
    ''' and Playernumber is reset to 0.
    ''' </summary>
    Private Sub MainForm_Activated(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Activated
        WindowState = FormWindowState.Normal
        Playernumber = 0
    End Sub

    ''' <summary>
    ''' Raises EndFlag as soon as closing begins, before MainForm_Closed shuts HIDagent down.
    ''' </summary>
    Private Sub MainForm_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        EndFlag = True
    End Sub

    ''' <summary>
    ''' Returns True when any of four virtual tablet driver files is present, x86 or x64, under
    ''' either system folder; Or evaluates every File.Exists call rather than stopping at the first
    ''' match.
    ''' </summary>
    Private Function SmartVtabletPCExists() As Boolean
        If System.IO.File.Exists("c:\windows\system32\drivers\smartvtabletpcx86.sys") Or System.IO.File.Exists("c:\windows\system32\drivers\smartvtabletpcx64.sys") Or System.IO.File.Exists("c:\winnt\system32\drivers\smartvtabletpcx86.sys") Or System.IO.File.Exists("c:\winnt\system32\drivers\smartvtabletpcx64.sys") Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Start-up order matters: warn about the driver conflict before any module is requested, reset
    ''' the results memo, start HIDagent, and only then open interfaces. When OpenOurHid returns
    ''' False, meaning the user cancelled, Application.Exit is requested and the controls stay
    ''' disabled.
    ''' </summary>
    Private Sub MainForm_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        ' Sound effect files are played by BuzzSnd unless this flag is cleared elsewhere.
        SndEffectsFlag = True
        Dim MyMsgBox As String
        Dim ButtonClicked As Integer
        Dim nl As String = vbNewLine
        ' The warning asks the user to unplug the modules now; OpenOurHid prompts for them again
        ' later if none are found.
        If SmartVtabletPCExists() Then
            MyMsgBox = "Virtual Tablet PC software has been detected on this computer." + nl
            MyMsgBox += "This software is known to cause a conflict with the Inquisitor" + nl
            MyMsgBox += "program.  To avoid this conflict, please disconnect any" + nl
            MyMsgBox += "Inquisitor Team modules attached to the USB ports and wait" + nl
            MyMsgBox += "until prompted to attach them to the computer."
            ButtonClicked = MsgBox(MyMsgBox, MsgBoxStyle.Information)
        End If

        JustStarting = True
        'Put the beginning version number in the Title bar:
        Text = "Title Screen: Inquisitor NET"

        ' Writes the header with the current time first, so OnOpenIntf and IDMods messages are
        ' appended below it.
        ClearBtn_Click(ClearBtn, New System.EventArgs())
        ' HIDagent must be started before OpenOurHid calls OpenAllMatchingIntfs.
        CreateHidObjects()
        If OpenOurHid() Then
            ' Read, send and continuous controls become usable only after at least one interface
            ' has opened.
            EnableUserControls(True)
        Else
            Application.Exit()
        End If
        ' Seeds Rnd, which ParseModel uses to pick one player when several buttons are down at
        ' once.
        Randomize()
        JustStarting = False
    End Sub

    Private Sub MainForm_Closed(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Closed
        ' Shuts HIDagent down after the window has closed.
        DestroyHidObjects()
    End Sub

    Private Sub MainForm_Resize(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Resize
    End Sub

    ''' <summary>
    ''' Turns off the agent's own operation display and raw-operation logging, then starts it;
    ''' OpenOurHid depends on this having run.
    ''' </summary>
    Private Sub CreateHidObjects()
        ' This HIDAgent Control adds HID automation to your program.
        HIDagent.ShowOperations = False
        HIDagent.Verbose = False ' set this true when your ready to see each HID raw operation occuring
        HIDagent.Startup()
    End Sub

    ''' <summary>
    ''' Counterpart of CreateHidObjects, called from MainForm_Closed.
    ''' </summary>
    Private Sub DestroyHidObjects()
        HIDagent.Shutdown()
    End Sub

    ''' <summary>
    ''' Repeats the open attempt until at least one interface with the matching vendor ID opens or
    ''' the user clicks Cancel; returns True on success and False only when the user gives up.
    ''' </summary>
    Private Function OpenOurHid() As Boolean
        'THIS IS AN IMPORTANT CALL !  Alert the user to have their HID Interface attached to the Computer
        Dim AnyKey As Integer
        Dim GiveUp As Boolean
        Dim MyMsgBox As String
        Dim nl As String = vbNewLine

        Do
            'Search on the vendor ID only; the product ID is not used for matching
            HIDagent.VID_To_Match = 6561

            HIDagent.PID_to_Match = 4097
            HIDagent.SearchOnPID = False
            HIDagent.SearchOnVID = True

            GiveUp = False
            ' The result of OpenAllMatchingIntfs is both the return value and the loop's exit
            ' condition; each interface it opens raises OnOpenIntf.
            OpenOurHid = HIDagent.OpenAllMatchingIntfs()
            If Not OpenOurHid Then
                Beep()
                MyMsgBox = "Please attach Inquisitor Team modules at this time and click OK," + nl + "  or click Cancel to exit"
                AnyKey = MsgBox(MyMsgBox, MsgBoxStyle.OkCancel Or MsgBoxStyle.Information)
                ' The comparison is evaluated first, so GiveUp is True only for Cancel; OK loops
                ' back and searches again.
                GiveUp = AnyKey = MsgBoxResult.Cancel
            End If
        Loop Until OpenOurHid Or GiveUp
        OpenOurHid = OpenOurHid
    End Function

    ''' <summary>
    ''' Appends one line and a newline to the memo; every status, ID and disconnect message reaches
    ''' the user this way, and PrintBtn_Click later splits the memo on the same newline. The ByRef
    ''' argument is only read.
    ''' </summary>
    Public Sub AddToResults(ByRef aLine As String)
        ResultsMemo.Text = ResultsMemo.Text & aLine + vbNewLine
    End Sub

    Private Sub ClearBtn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ClearBtn.Click
        ' Replaces the whole memo with a header stamped by Now, discarding earlier results.
        ResultsMemo.Text = "Test results:  " & Now() & vbNewLine
    End Sub

    Private Sub HelpBtn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles HelpBtn.Click
        'this goes to the help file
        Dim HelpStr As String
        Dim PassResult As Integer

        HelpStr = "PCsideH.hlp"
        ' HELP_FINDER (&HB) opens the finder of the help file, which is named without a folder;
        ' PassResult receives the WinHelp result.
        PassResult = WinHelp(Me.Handle.ToInt32, HelpStr, HELP_FINDER, 0)
    End Sub

    'Begin print results
    Public Sub PrintBtn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PrintBtn.Click
        ' Snapshots the memo into LineArray and resets LineIndex before printing, so pd_PrintPage
        ' can continue across pages from these shared fields; the memo's font is used so printed
        ' lines match the screen. Any exception, from the dialog or the printer, is shown in a
        ' message box.
        Try
            printFont = ResultsMemo.Font
            Dim pd As PrintDocument = New PrintDocument()
            AddHandler pd.PrintPage, AddressOf Me.pd_PrintPage
            ' PrintDocument margins are in hundredths of an inch, so 25 is a quarter inch on the
            ' left and top.
            pd.DefaultPageSettings.Margins.Left = 25
            pd.DefaultPageSettings.Margins.Top = 25
            LineIndex = 0
            ' One entry per memo line; the newline that AddToResults writes after the last line
            ' leaves an empty final entry, which still counts in LineCount.
            LineArray = Split(ResultsMemo.Text, vbNewLine)
            LineCount = LineArray.Length
            Dim ppvw As PrintDialog = New PrintDialog
            ppvw.Document = pd

            ' Printing starts only when the user confirms the printer dialog.
            If ppvw.ShowDialog() = Windows.Forms.DialogResult.OK Then
                pd.Print()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Printing state shared between PrintBtn_Click and each pd_PrintPage call; LineIndex survives
    ''' between pages so each page starts where the previous one stopped.
    ''' </summary>
    Private printFont As Font
    Private LineIndex As Integer
    Private LineCount As Integer
    Private LineArray() As String
    ''' <summary>
    ''' Called by PrintDocument once per page; draws lines from LineIndex until the page is full or
    ''' the lines run out, then sets HasMorePages.
    ''' </summary>
    Private Sub pd_PrintPage(ByVal sender As Object, ByVal ev As PrintPageEventArgs)
        Dim linesPerPage As Single = 0
        Dim yPos As Single = 0
        Dim leftMargin As Single = ev.MarginBounds.Left
        Dim topMargin As Single = ev.MarginBounds.Top
        Dim line As String = Nothing

        ' Calculate the number of lines per page.
        linesPerPage = ev.MarginBounds.Height / printFont.GetHeight(ev.Graphics)

        ' Print each line of the file.
        Dim count As Integer = 0

        ' linesPerPage can be fractional. Example: a 1000-unit margin height and a 17.5-unit font
        ' height give about 57.1, so count 0 through 57 pass and 58 lines fit, the last starting
        ' at 997.5.
        While count < linesPerPage And LineIndex < LineCount
            line = LineArray(LineIndex)
            If line Is Nothing Then
                Exit While
            End If
            ' Each line starts one font height below the previous one, beginning at the top
            ' margin.
            yPos = topMargin + (count * printFont.GetHeight(ev.Graphics))
            ev.Graphics.DrawString(line, Me.printFont, _
            Brushes.Black, leftMargin, yPos, _
            New StringFormat())
            count += 1
            LineIndex = LineIndex + 1
        End While

        ' If more lines exist, print another page.
        If LineIndex < LineCount Then
            ' True makes PrintDocument raise PrintPage again, continuing from the current
            ' LineIndex.
            ev.HasMorePages = True
        Else
            ev.HasMorePages = False
        End If
    End Sub

    'End print results
    Public Sub SaveBtn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SaveBtn.Click
    End Sub

    ''' <summary>
    ''' Returns the most recently added report set (the Collection is 1-based, so Count is the last
    ''' index), or Nothing when FourCh is empty; OnOpenIntf calls it only after checking Count.
    ''' </summary>
    Private Function LatestFourCh() As TFourCh
        If FourCh.Count > 0 Then
            LatestFourCh = CType(FourCh.Item(FourCh.Count), TFourCh)
        Else
            LatestFourCh = Nothing
        End If
    End Function

    'We now use HIDAGENT to catch inserts, deletes, and changes to HID interfaces in our system
    'and now handle small events from it.
    Private Sub HIDagent_OnCloseIntf(ByVal eventSender As System.Object, ByVal eventArgs As AxHIDagentXControl1.IHIDagentXEvents_OnCloseIntfEvent) Handles HIDagent.OnCloseIntf
        ' Logs the closed interface, notifies every report set, removes the one that owns the
        ' closed handle, and then rebinds the remaining sets to the agent's opened interfaces in
        ' order.
        Dim FourChan As TFourCh
        Dim RetCode As Integer
        Dim MsgLine As String
        Dim i As Integer
        Beep()
        ' Hex prints the handle in hexadecimal after the 0x prefix.
        MsgLine = "+ + + " + eventArgs.intfName + "  (handle = 0x" + Hex(eventArgs.intfHandle) + ")  has just been CLOSED. + + + "
        AddToResults(MsgLine)
        MsgLine = "(There are now " + [Str](eventArgs.numStillOpen) + " HID interfaces open)"
        AddToResults(MsgLine)

        'Check our list of channel sets (1 based) for the closed interface and remove it
        For i = FourCh.Count() To 1 Step -1
            FourChan = CType(FourCh.Item(i), TFourCh)
            'Call this TFourCh object to set itself up
            FourChan.HidClosed(Me, eventArgs.numStillOpen, eventArgs.intfName, eventArgs.intfHandle)
            If FourChan.HasHandle(eventArgs.intfHandle) Then
                FourChan.Shutdown()
                ' Removing inside this loop is safe because it runs from Count down to 1: later
                ' items shift down, but they have already been visited.
                FourCh.Remove(i)
                FourChan = Nothing

                ' Unchecks Continuous, whose CheckStateChanged handler turns Timer1 off and
                ' re-enables Clear, Save and Print.
                ContinuousCB.CheckState = 0
            End If
        Next
        'Rebind the remaining channel sets to the agent
        For i = 1 To FourCh.Count()
            ' SelectOpenedIntf takes a zero-based index; with two sets left, set 1 rebinds to
            ' opened interface 0 and set 2 to opened interface 1.
            FourChan = CType(FourCh.Item(i), TFourCh)
            'change HIDagent to serve this device: sets were added one to each opened interface,
            'in order, so set i is the (i - 1)th interface still open
            Dim PC_model As Integer = HIDagent.SelectOpenedIntf(i - 1)
            ' The selected interface becomes current, and ReBind works with whichever interface is
            ' current at that moment.
            HIDagent.SetCurrentIntfNum(PC_model)
            RetCode = HIDagent.CurrentIntf_Handle()
            FourChan.ReBind(HIDagent)
        Next

    End Sub

    ''' <summary>
    ''' Opens newly connected devices only after start-up; during MainForm_Load OpenOurHid already
    ''' opens everything, and each successful open raises OnOpenIntf.
    ''' </summary>
    Private Sub HIDagent_OnConnect(ByVal eventSender As System.Object, ByVal eventArgs As AxHIDagentXControl1.IHIDagentXEvents_OnConnectEvent) Handles HIDagent.OnConnect
        Beep()
        If Not JustStarting Then
            'look for another interface or search for new HID VID/PIDs that weren't open earlier
            HIDagent.OpenAllMatchingIntfs()
        End If
    End Sub

    ''' <summary>
    ''' Logs the disconnect and stops continuous polling by disabling Timer1 directly; ContinuousCB
    ''' keeps its check, and report sets are removed only in OnCloseIntf.
    ''' </summary>
    Private Sub HIDagent_OnDisconnect(ByVal eventSender As System.Object, ByVal eventArgs As AxHIDagentXControl1.IHIDagentXEvents_OnDisconnectEvent) Handles HIDagent.OnDisconnect
        Dim ResultsLine As String
        Dim MyMsgBox As String
        Dim ButtonClicked As Integer
        MyMsgBox = ""

        Beep() ' to let user know of bad/good event happenings
        ResultsLine = "+ + + " + eventArgs.intfName + " has just been DISCONNECTED. + + +"
        AddToResults(ResultsLine)
        ResultsLine = "(There are now " + [Str](eventArgs.numConnected) + " HID interfaces connected)"
        AddToResults(ResultsLine)

        'Tell user what happened
        ResultsLine = "An Inquisitor Team Module has just been DISCONNECTED."
        AddToResults(ResultsLine)
        Timer1.Enabled = False
    End Sub

    Private Sub HIDagent_OnDisplay(ByVal eventSender As System.Object, ByVal eventArgs As AxHIDagentXControl1.IHIDagentXEvents_OnDisplayEvent) Handles HIDagent.OnDisplay
    End Sub

    ''' <summary>
    ''' Runs once per opened interface. The current interface's PID becomes nModel, the model number
    ''' that selects every decoding branch in ReadRptsBtn_Click, IDMods and ParseModel, so the most
    ''' recently opened interface sets it for all. A report set is bound and, if new, added to
    ''' FourCh; IDMods then queries the modules.
    ''' </summary>
    Private Sub HIDagent_OnOpenIntf(ByVal eventSender As System.Object, ByVal eventArgs As AxHIDagentXControl1.IHIDagentXEvents_OnOpenIntfEvent) Handles HIDagent.OnOpenIntf
        ' A new HID interface was attached to the PC; track and manage it here.
        Dim FourChan As TFourCh
        Dim PCModelLoaded As Boolean
        Dim ResultsLine As String
        Dim CurrentIntfPID As Integer
        Dim CurrentIntfVID As Integer
        Dim BoxCnt As Integer

        CurrentIntfPID = HIDagent.CurrentIntf_PID
        CurrentIntfVID = HIDagent.CurrentIntf_VID()

        '   Model #, VID #
        nModel = Val(CStr(CurrentIntfPID))
        TempModel = nModel
        LogoLabel.Text = " From Northwind Learning"
        'prints our VID to user screen
        VidLabel.Text = "USB Vendor ID#:" + Str(CurrentIntfVID)
        PidLabel.Text = "Model #:" + Str(nModel)
        If nModel = 712 Or nModel = 512 Or nModel = 312 Then
        End If
        Beep()
        BoxCnt = BoxCnt + 1
        ResultsLine = "Inquisitor model " & nModel & " has opened. (There are now " & Str(eventArgs.numOpen) & " HID interfaces open.)"
        AddToResults(ResultsLine)
        PCModelLoaded = True

        ' dev is indexed by numOpen, the open count reported with this event, and stores the
        ' agent's current interface number.
        dev(eventArgs.numOpen) = HIDagent.GetCurrentIntfNum
        ' RawData still holds the last read value here, 0 before any read; anything other than 0
        ' or 255 is shown in a message box.
        If RawData <> 255 And RawData <> 0 Then
            MsgBox(RawData)
        End If
        ' The first interface always gets a new set. A later one reuses the latest set only while
        ' that set still has unbound variables; PCModelLoaded is then cleared because that set is
        ' already in FourCh and must not be added twice.
        If FourCh.Count = 0 Then
            FourChan = New TFourCh
        Else
            If LatestFourCh().UnboundVarCount() = 0 Then
                'No variables to bind so dedicate all new device data variables to this new interface
                FourChan = New TFourCh
            Else
                'Bind the existing Device Data variables to this new interface in the Latest FourCh
                FourChan = LatestFourCh()
                PCModelLoaded = False
            End If
        End If
        'Bind the variables to the Agent belonging to the new interface
        If FourChan.BindVars(HIDagent) >= 0 Then
            If PCModelLoaded Then FourCh.Add(FourChan)
        End If
        ' IDMods runs after every open, with nModel now taken from this interface, and sends the
        ' ID-mode command to all sets.
        IDMods()
    End Sub

    ''' <summary>
    ''' Passes each arriving report to every set, newest first, with its index within the interface
    ''' and across all reports.
    ''' </summary>
    Private Sub HIDagent_OnRptArrival(ByVal eventSender As System.Object, ByVal eventArgs As AxHIDagentXControl1.IHIDagentXEvents_OnRptArrivalEvent) Handles HIDagent.OnRptArrival
        'We now use HIDAGENT to catch reads of value or Input reports (even though they might be just polled)
        Dim FourChan As TFourCh
        For i As Integer = FourCh.Count To 1 Step -1
            FourChan = CType(FourCh.Item(i), TFourCh)
            FourChan.HidRptArrived(Me, eventArgs.rptIndexInIntf, eventArgs.allRptIndex)
        Next
    End Sub

    Private Sub HIDagent_OnRptSelection(ByVal eventSender As System.Object, ByVal eventArgs As AxHIDagentXControl1.IHIDagentXEvents_OnRptSelectionEvent) Handles HIDagent.OnRptSelection
    End Sub

    ''' <summary>
    ''' Enables or disables the three controls that talk to the modules; MainForm_Load calls it with
    ''' True after OpenOurHid succeeds.
    ''' </summary>
    Private Sub EnableUserControls(ByRef EnabledState As Boolean)

        ReadRptsBtn.Enabled = EnabledState
        SendRptsBtn.Enabled = EnabledState
        ContinuousCB.Enabled = EnabledState
    End Sub

    Private Sub ContinuousCB_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ContinuousCB.CheckStateChanged
        If IsInitializing Then Exit Sub ' Don't execute code while only Initializing by setting .CheckState.

        ' Continuous mode turns Timer1 on and locks Clear, Save and Print so the memo is not
        ' cleared or printed while reads keep appending to it.
        Dim Checked As Boolean = ContinuousCB.CheckState = CheckState.Checked
        Timer1.Enabled = Checked
        ClearBtn.Enabled = Not Checked
        SaveBtn.Enabled = Not Checked
        PrintBtn.Enabled = Not Checked
    End Sub

    Private Sub Timer1_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timer1.Tick
        ' Each tick performs one full read pass; ParseModel turns Timer1 off when it decodes a
        ' hit, and ClearArm turns it back on.
        ReadRptsBtn_Click(ReadRptsBtn, New System.EventArgs())
    End Sub

    ''' <summary>
    ''' One-shot: BuzzSnd starts SndTimer after the speaker command, and the first tick sends the
    ''' stop command through EndSnd and disables the timer.
    ''' </summary>
    Private Sub SndTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SndTimer.Tick
        EndSnd()
        SndTimer.Enabled = False
    End Sub

    ''' <summary>
    ''' One polling pass over every report set: read Data1 to Data4, build RawData, then, by model,
    ''' send &amp;H7C, decode the hit with ParseModel and keep reading until the module returns to
    ''' its idle reading or a timeout ends the wait. Any exception ends the whole pass with a
    ''' model-specific message.
    ''' </summary>
    Private Sub ReadRptsBtn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ReadRptsBtn.Click
        Dim RptCnt As Integer
        ' Counter counts hits decoded in this pass, so a later model branch calls ParseModel only
        ' if the first branch has not; it is Static but reset to 0 at the end of each pass.
        Static Counter As Integer = 0
        Dim TimeDiff As Integer

        Try
            For RptCnt = 1 To FourCh.Count()
                If RptCnt = 1 Then
                End If

                ' FourCh(RptCnt) is late bound through the Collection's default Item, so Data1 and
                ' Command1 are resolved at run time; when ReadAllReports fails, the previous
                ' values stay in the fields.
                If FourCh(RptCnt).ReadAllReports() Then
                    RawData = FourCh(RptCnt).Data1.UnScaledValue
                    data2 = FourCh(RptCnt).Data2.UnScaledValue
                    HiRaw = FourCh(RptCnt).Data3.UnScaledValue
                    SimpUnit = FourCh(RptCnt).Data4.UnScaledValue
                End If
                If RptCnt = 0 Then
                    RptCnt = 128
                End If
                If nModel = 512 Then
                    'Combine the two high input bits with the low byte
                    HiRaw = HiRaw And &HC0S
                    ' Example: Data3 &HC5 keeps &HC0 = 192; 192 / 64 = 3, times 256 = 768; with
                    ' Data1 = 255, RawData becomes 1023.
                    HiRaw = (HiRaw / 64) * 256
                    RawData = RawData + HiRaw

                End If

                ' 1023 is the model 512 idle value and 255 the 8-bit one. This branch is not
                ' limited to model 512, so for other models any Data1 other than 255 enters here
                ' as well as the model branch below.
                If Not (RawData = 255) And Not (RawData = 1023) Then

                    ' &H7C is written before decoding; Clear, ClearArm and ResetMods send the same
                    ' command.
                    FourCh(RptCnt).Command1.UnScaledValue = &H7CS
                    FourCh(RptCnt).WriteAllReports()
                    EndSnd()
                    If RawData = 255 And SimpUnit = 0 Then
                        SimpUnit = &HC0
                    End If
                    ' ParseModel reads RawData, HiRaw and SimpUnit as set above and disables
                    ' Timer1, so continuous polling stops after a hit.
                    Call ParseModel()
                    Counter = Counter + 1

                    ' There is no timeout here: a failed read keeps the previous RawData, so the
                    ' loop keeps waiting until 255 or 1023 is read.
                    Do
                        'Keep reading while the trigger is still held or the card is still in
                        If FourCh(RptCnt).ReadAllReports() Then

                            RawData = FourCh(RptCnt).Data1.UnScaledValue
                            HiRaw = FourCh(RptCnt).Data3.UnScaledValue
                            If nModel = 512 Then
                                HiRaw = HiRaw And &HC0S
                                HiRaw = (HiRaw / 64) * 256
                                RawData = RawData + HiRaw
                            End If
                        End If
                    Loop While Not (RawData = 255) And Not (RawData = 1023)
                End If

                ' Models 712, 2012 and 4097 wait until both Data1 and Data3 read 255; Counter
                ' keeps ParseModel from decoding the same hit twice when the branch above already
                ' ran.
                If (nModel = 712 Or nModel = 2012 Or nModel = 4097) And Not (RawData = 255) Then

                    FourCh(RptCnt).Command1.UnScaledValue = &H7CS
                    FourCh(RptCnt).WriteAllReports()
                    EndSnd()

                    If Counter = 0 Then ParseModel()
                    Do
                        If FourCh(RptCnt).ReadAllReports() Then
                            RawData = FourCh(RptCnt).Data1.UnScaledValue
                            HiRaw = FourCh(RptCnt).Data3.UnScaledValue
                        End If
                    Loop While Not (HiRaw = 255) Or Not (RawData = 255)
                End If

                ' Model 312 lights the LED for the pressed button once, then reads for at most
                ' Timer2.Interval milliseconds or until Data1 is 255.
                If nModel = 312 And Not (RawData = 255) Then

                    FourCh(RptCnt).Command1.UnScaledValue = &H7CS
                    FourCh(RptCnt).WriteAllReports()
                    EndSnd()

                    If Counter = 0 Then
                        Call ParseModel()
                        ' LightLed writes only to this set, using the Data1 value that was just
                        ' decoded.
                        Call LightLed(RptCnt, RawData)
                    End If
                    ' Timer2 is a 2500 ms one-shot whose Tick clears Enabled; the read loop below
                    ' also ends once Enabled is False. Tick cannot run while the loop holds the UI
                    ' thread, so the loop clears Enabled itself once the interval has passed.
                    Timer2.Enabled = True
                    ' Start time in milliseconds for the timed wait below.
                    TimeDiff = Environment.TickCount

                    Do
                        If FourCh(RptCnt).ReadAllReports() Then
                            RawData = FourCh(RptCnt).Data1.UnScaledValue
                            HiRaw = FourCh(RptCnt).Data3.UnScaledValue
                        End If
                        ' Example: with Interval 2500 and a start of 10000, the loop ends once
                        ' TickCount reaches 12500, even if Data1 never returns to 255.
                        If Environment.TickCount - TimeDiff >= Timer2.Interval Then Timer2.Enabled = False
                    Loop While Not (RawData = 255) And Timer2.Enabled

                End If

                ' Model 3123 uses the same timed wait as 312 but keeps reading while either Data1
                ' or Data3 is not 255.
                If nModel = 3123 And (Not (HiRaw = 255) Or Not (RawData = 255)) Then


                    FourCh(RptCnt).Command1.UnScaledValue = &H7CS
                    FourCh(RptCnt).WriteAllReports()
                    EndSnd()

                    If Counter = 0 Then
                        Call ParseModel()
                        Call LightLed(RptCnt, RawData)
                    End If
                    Timer2.Enabled = True
                    TimeDiff = Environment.TickCount
                    Do
                        If FourCh(RptCnt).ReadAllReports() Then
                            RawData = FourCh(RptCnt).Data1.UnScaledValue
                            HiRaw = FourCh(RptCnt).Data3.UnScaledValue
                        End If
                        If Environment.TickCount - TimeDiff >= Timer2.Interval Then Timer2.Enabled = False
                    Loop While Timer2.Enabled And (Not (HiRaw = 255) Or Not (RawData = 255))
                End If

            Next
        Catch
            ' Any exception from the reads and writes ends the pass for all remaining sets; model
            ' 312 gets a message about the team module ports.
            If nModel = 312 Then
                MsgBox("USB communications error detected. Check all cables. Team 3 and Team 2 modules must be plugged in to the correct ports on the Team 1 module. Click OK to continue.")
            Else
                MsgBox("USB communications error. Please check USB cable, re-connent Inquisitor interface, wait for module to initialize, and THEN click OK")
            End If
        End Try

        ' Counter is cleared on both the normal and the error path so the next pass starts from
        ' zero.
        Counter = 0
    End Sub

    ''' <summary>
    ''' Writes the shared Cmd1 to Command1 of every set in FourCh order; a failed write only beeps
    ''' and the remaining sets are still written. The command helpers below all set Cmd1 first and
    ''' then call this.
    ''' </summary>
    Private Sub SendRptsBtn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SendRptsBtn.Click
        Dim RptCnt As Integer
        For RptCnt = 1 To FourCh.Count()
            ' Send the same command to all interfaces.
            FourCh(RptCnt).Command1.UnScaledValue = Cmd1
            If Not FourCh(RptCnt).WriteAllReports() Then

                Beep()
            End If
        Next
    End Sub

    ' ----------button specific 
    Public Sub ClearArm()
        ' For model 712, sends &H7C, then polls with NopRead until the modules report the cleared
        ' state; other models get &H7C followed by &H7D without polling. Both paths restart
        ' Timer1.
        If nModel = 712 Then
            Cmd1 = &H7C
            SendRptsBtn_Click(SendRptsBtn, New System.EventArgs())
            NopRead()
            Timer1.Enabled = True

        Else
            Cmd1 = &H7C
            SendRptsBtn_Click(SendRptsBtn, New System.EventArgs())
            Cmd1 = &H7D
            SendRptsBtn_Click(SendRptsBtn, New System.EventArgs())
            Timer1.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Sends &amp;H7C first except on model 712, then always &amp;H7D; unlike ClearArm it leaves
    ''' Timer1 as it is.
    ''' </summary>
    Public Sub Clear()
        If nModel <> 712 Then
            Cmd1 = &H7C
            SendRptsBtn_Click(SendRptsBtn, New System.EventArgs())
        End If
        Cmd1 = &H7D
        SendRptsBtn_Click(SendRptsBtn, New System.EventArgs())

    End Sub

    ''' <summary>
    ''' Runs ClearArm, which sends the clear commands and restarts continuous polling through
    ''' Timer1.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ClearArm()
    End Sub

    Private Sub DoneBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DoneBtn.Click
        ' Shows MenuNew and minimizes this window; reactivating it restores it through
        ' MainForm_Activated.
        MenuNew.Show()
        Me.WindowState = FormWindowState.Minimized
    End Sub

    ''' <summary>
    ''' SoundNum is a file path. With SndInqFlag the speaker command &amp;H16 is sent and SndTimer
    ''' schedules the stop; with SndEffectsFlag the file plays only if it exists. For every model
    ''' except 4097, EndSnd then sends the stop command straight away.
    ''' </summary>
    Public Sub BuzzSnd(ByVal SoundNum As String)
        If SndInqFlag Then
            Cmd1 = &H16 'sound through the inquisitor speaker
            SendRptsBtn_Click(SendRptsBtn, New System.EventArgs())
            SndTimer.Enabled = True
        End If

        If SndEffectsFlag Then
            If My.Computer.FileSystem.FileExists(SoundNum) Then

                ' Background play returns at once, so the caller continues while the file plays.
                My.Computer.Audio.Play(SoundNum, AudioPlayMode.Background)
            End If

        End If

        If Not nModel = 4097 Then EndSnd()

    End Sub

    ''' <summary>
    ''' Overwrites Cmd1, so a command set before calling EndSnd must already have been sent.
    ''' </summary>
    Public Sub EndSnd()
        Cmd1 = &H7F 'Stop any running sounds
        SendRptsBtn_Click(SendRptsBtn, New System.EventArgs())
    End Sub

    ''' <summary>
    ''' Reads every set until the last successful read shows Data1 = &amp;HFF or Data2 = 0, with
    ''' label 1 as the retry point. h counts passes; on the third pass a fatal-error message is
    ''' shown, and polling continues afterwards. With no sets, or no successful read, data2 stays 0
    ''' and the first pass ends it.
    ''' </summary>
    Public Sub NopRead()
        Dim h As Integer
        Dim data As Integer
        Dim data2 As Integer
        Dim data3 As Integer
        Dim data4 As Integer
        Dim j As Integer
        Dim rcrate As Object = 0
1:
        h = h + 1
        For j = 1 To FourCh.Count()
            If FourCh(j).ReadAllReports() Then
                data = FourCh(j).Data1.UnScaledValue
                data2 = FourCh(j).Data2.UnScaledValue
                data3 = FourCh(j).Data3.UnScaledValue
                data4 = FourCh(j).Data4.UnScaledValue
            End If
        Next
        If h = 3 Then MsgBox("FATAL ERROR -Inqisitor USB interface not responding to Clear command -msg sent from NopRead")
        ' Example: data 255 ends the loop; data 200 with data2 0 also ends it; data 200 with data2
        ' 5 polls again.
        If Not (data = &HFF) And Not (data2 = &H0) Then
            'Poll again until the modules report the cleared state
            GoTo 1
        End If
    End Sub

    ''' <summary>
    ''' Turns the pressed button's bit into command 1 to 4 and writes it to one set. Example:
    ''' &amp;HFB masks to &amp;H1B and flips to 4, so Cmd1 becomes 2. Any other result, including 0
    ''' or two bits at once, leaves Cmd1 unchanged and that value is written again.
    ''' </summary>
    Public Sub LightLed(ByVal DevNum As Integer, ByVal Rawdata As Integer)
        Rawdata = Rawdata And &H1F 'Need only bottom 5 bits
        Rawdata = Rawdata Xor &H1F 'Flip
        Select Case Rawdata
            Case 2
                Cmd1 = 1
            Case 4
                Cmd1 = 2
            Case 8
                Cmd1 = 3
            Case 16
                Cmd1 = 4
        End Select
        FourCh(DevNum).Command1.UnScaledValue = Cmd1
        FourCh(DevNum).WriteAllReports()
    End Sub

    ''' <summary>
    ''' Sends &amp;H7C to every set; ReportReader calls it before its read.
    ''' </summary>
    Public Sub ResetMods()

        Cmd1 = &H7C
        SendRptsBtn_Click(SendRptsBtn, New System.EventArgs())
    End Sub
    Public Sub ChangeRvcCode()

        Cmd1 = &HF0 'id mode for rf client module
        SendRptsBtn_Click(SendRptsBtn, New System.EventArgs())
    End Sub
    ''' <summary>
    ''' Resends whatever Cmd1 currently holds to every set, so the caller must set Cmd1 first.
    ''' </summary>
    Public Sub ChangeUnitCode()

        SendRptsBtn_Click(SendRptsBtn, New System.EventArgs())
    End Sub

    ''' <summary>
    ''' Puts every module into ID mode with command 123, reads each set once and decodes its team
    ''' from bits chosen by nModel, marking bolTeams and logging one line per set. An unmatched
    ''' response jumps back to label 1, resending ID mode and rereading from set 1, at most four
    ''' times in total (j 0 to 3); after that the raw value is logged.
    ''' </summary>
    Public Sub IDMods()
        Dim j As Integer
        Dim Response2 As String = "   "
        Dim i As Integer
        Dim data As Integer
        Dim data3 As Integer
        Dim Mask As Integer
        Dim data2 As Integer
        Dim data4 As Integer
1:
        ' The Do only gives GoTo 1 a place to restart; Exit Sub after the For means each attempt
        ' runs the body once.
        Do
            'Put the wired modules into ID mode
            Cmd1 = 123 '- ID Mode.
            SendRptsBtn_Click(SendRptsBtn, New System.EventArgs())
            'Read the ID response of each module
            For i = 1 To FourCh.Count()
                If FourCh(i).ReadAllReports() Then
                    data = FourCh(i).Data1.UnScaledValue
                    ' data2 and data4 both take Data4: the 312 branch tests data2 whole, while the
                    ' 512 and 712 branches use data4.
                    data2 = FourCh(i).Data4.UnScaledValue
                    data4 = FourCh(i).Data4.UnScaledValue
                    ' Mask keeps the top three bits of Data1; e.g. Data1 &HC7 gives &HC0.
                    Mask = data And &HE0

                    ' For model 2012 each ID covers a pair of team modules; e.g. Mask &HA0 marks
                    ' teams 3 and 4 at indexes 2 and 3.
                    If nModel = 2012 Then
                        Select Case Mask
                            Case &HE0
                                Response2 = "Team Modules 1-2 are connected and working."
                                bolTeams(0) = True
                                bolTeams(1) = True
                            Case &HA0
                                Response2 = "Team Modules 3-4 are connected and working."
                                bolTeams(2) = True
                                bolTeams(3) = True
                            Case &H80
                                Response2 = "Team Modules 5-6 are connected and working."
                                bolTeams(4) = True
                                bolTeams(5) = True
                            Case Else
                                If j < 4 Then
                                    j = j + 1
                                    GoTo 1
                                End If
                        End Select
                    End If

                    If nModel = 512 Then
                        ' Model 512 reports the pair in the low three bits of Data4; e.g. Data4
                        ' &H09 gives 1, teams 3 and 4.
                        data4 = data4 And &H7
                        Select Case data4
                            Case 0
                                Response2 = "Team Modules 1-2 are connected and working."
                                bolTeams(0) = True
                                bolTeams(1) = True
                            Case 1
                                Response2 = "Team Modules 3-4 are connected and working."
                                bolTeams(2) = True
                                bolTeams(3) = True
                            ' As in ParseModel, 2 or 3 in the low three bits is the team 5-6 module.
                            Case 2, 3
                                Response2 = "Team Modules 5-6 are connected and working."
                                bolTeams(4) = True
                                bolTeams(5) = True
                            Case Else
                                If j < 4 Then
                                    j = j + 1
                                    GoTo 1
                                End If
                                Response2 = [Str](data4)
                        End Select
                    End If

                    ' One team per module: Mask &HE0 down to 32, in steps of 32, maps to team
                    ' modules 1 to 7, so Mask 0 is not recognized and triggers a retry.
                    If nModel = 4097 Or nModel = 272 Or nModel = 901 Then

                        Mask = Mask And &HE0

                        'Mask identifies the team module
                        Select Case Mask
                            Case &HE0
                                Response2 = "Team Module 1 is connected and working."
                                bolTeams(0) = True
                            Case &HC0
                                Response2 = "Team Module 2 is connected and working."
                                bolTeams(1) = True
                            Case &HA0
                                Response2 = "Team Module 3 is connected and working."
                                bolTeams(2) = True
                            Case &H80
                                Response2 = "Team Module 4 is connected and working."
                                bolTeams(3) = True
                            Case &H60
                                Response2 = "Team Module 5 is connected and working."
                                bolTeams(4) = True
                            Case &H40
                                Response2 = "Team Module 6 is connected and working."
                                bolTeams(5) = True
                            Case 32
                                Response2 = "Team Module 7 is connected and working."
                                bolTeams(6) = True

                            Case Else
                                If j < 4 Then
                                    j = j + 1
                                    GoTo 1
                                End If
                                Response2 = [Str](Mask)
                        End Select


                    End If
                    ' Model 712 marks teams 1 and 2 and reads Data4 as the receiver channel,
                    ' showing 255 as channel 0.
                    If nModel = 712 Then
                        bolTeams(0) = True
                        bolTeams(1) = True
                        RFChannel = data4
                        If RFChannel = 255 Then RFChannel = 0
                        Response2 = "Inquisitor RF Module is connected and working. Reciever Channel:" + Str(RFChannel)
                    End If
                    ' Model 312 compares the whole of Data4 with &HE0 and &HA0, each covering
                    ' three teams; an unmatched value logs Mask from Data1.
                    If nModel = 312 Then
                        Select Case data2
                            Case &HE0
                                Response2 = "Team Modules 1-2 -3 are connected and working."
                                bolTeams(0) = True
                                bolTeams(1) = True
                                bolTeams(2) = True
                            Case &HA0
                                Response2 = "Team Modules 4-5-6 are connected and working."
                                bolTeams(3) = True
                                bolTeams(4) = True
                                bolTeams(5) = True
                            Case Else
                                If j < 4 Then
                                    j = j + 1
                                    GoTo 1
                                End If
                                Response2 = [Str](Mask)
                        End Select

                    End If

                    'WhoseWho is the array that has the ID of each team
                    WhoseWho(i) = Mask
                    AddToResults(Response2)
                    ' Every retry restarts at set 1, so sets before the unmatched one are logged
                    ' and counted again.
                    InterfaceCount = InterfaceCount + 1
                    data3 = FourCh(i).Data2.UnScaledValue
                    data3 = FourCh(i).Data3.UnScaledValue
                    data3 = FourCh(i).Data4.UnScaledValue
                Else
                    ' A failed read only beeps; that set gets no WhoseWho entry and no log line on
                    ' this attempt.
                    Beep()
                End If
            Next
            Exit Sub
        Loop
    End Sub

    ''' <summary>
    ''' Decodes the hit held in RawData, HiRaw and SimpUnit into team W and Playernumber for the
    ''' current nModel, then passes them to the board chosen by ScoreBoardFlag. Each model branch
    ''' tests one bit or value per button; redbox counts matches and OneReport records them, and
    ''' with several matches one is picked at random. Timer1 stops first, so polling waits until
    ''' something such as ClearArm restarts it.
    ''' </summary>
    Public Sub ParseModel()
        Dim redbox As Short
        Dim TeamFlag As Integer
        Dim Holder As Integer
        Dim Mask As Short
        Dim RedFlag As Short
        ' A fresh local array on every call, indexed by player slot 1 to 12.
        Dim OneReport() As Boolean = New Boolean(20) {}
        Dim RedFlags As Short
        Dim AutoPlayer As Short
        Dim TestPlayer As Short
        Dim Black1 As Short

        Timer1.Enabled = False

        If nModel = 512 Then
            ' Model 512 takes the base team from the low three bits of SimpUnit: 0 gives W 0, 1
            ' gives 2, and 2 or 3 give 4; players above 5 later add one to W.
            SimpUnit = SimpUnit And &H7S
            If SimpUnit = 0 Then W = 0
            If SimpUnit = 1 Then W = 2
            If SimpUnit = 2 Then W = 4
            If SimpUnit = 3 Then W = 4
            ' Xor with &H3FF flips all ten bits so a pressed button reads 1; e.g. RawData 1022
            ' gives Black1 1, which is player 3.
            Black1 = RawData Xor &H3FFS

            If (Black1 And &H1S) = &H1S Then
                Playernumber = 3
                redbox = redbox + 1
                OneReport(3) = True
            End If
            If (Black1 And &H2S) = &H2S Then
                Playernumber = 4
                redbox = redbox + 1
                OneReport(4) = True
            End If
            If (Black1 And &H4S) = &H4S Then
                Playernumber = 5
                redbox = redbox + 1
                OneReport(5) = True
            End If
            If (Black1 And &H200S) = &H200S Then
                Playernumber = 2
                redbox = redbox + 1
                OneReport(2) = True
            End If
            If (Black1 And &H100S) = &H100S Then
                Playernumber = 1
                redbox = redbox + 1
                OneReport(1) = True
            End If
            If (Black1 And &H40S) = &H40S Then
                Playernumber = 6
                redbox = redbox + 1
                OneReport(6) = True
            End If
            If (Black1 And &H80S) = &H80S Then
                Playernumber = 7
                redbox = redbox + 1
                OneReport(7) = True
            End If
            If (Black1 And &H20S) = &H20S Then
                Playernumber = 8
                redbox = redbox + 1
                OneReport(8) = True
            End If
            If (Black1 And &H10S) = &H10S Then
                Playernumber = 9
                redbox = redbox + 1
                OneReport(9) = True
            End If
            If (Black1 And &H8S) = &H8S Then
                Playernumber = 10
                redbox = redbox + 1
                OneReport(10) = True
            End If


            ' Rnd returns values from 0 up to but not including 1, so AutoPlayer is 1 to 12; a
            ' draw landing on an unflagged slot is drawn again.
            If redbox > 1 Then
                'More than one hit: pick one of them at random
1:
                AutoPlayer = CShort(CType(Int(Rnd() * 12) + 1, Single))
                If OneReport(AutoPlayer) = False Then
                    GoTo 1
                End If
                Playernumber = AutoPlayer
            End If
            ' Example: player 7 with W 2 becomes player 2 with W 3.
            If Playernumber > 5 Then
                Playernumber = Playernumber - 5
                W = W + 1
            End If
            'erase the array holding the red lights historical values
            For TestPlayer = 1 To 12
                OneReport(TestPlayer) = False
            Next
        End If
        ' Models 312 and 3123 read players 1 to 8 from Data1 and 9 to 12 from patterns in Data3;
        ' the W assigned on each match is replaced by the final mapping below.
        If nModel = 312 Or nModel = 3123 Then
            ' DisplayData keeps the inverted low byte of the reading.
            DisplayData = RawData
            DisplayData = DisplayData Xor &HFF

            If SimpUnit = 0 Then W = 0
            If SimpUnit = 128 Then W = 3
            If SimpUnit = 64 Then W = 6
            If SimpUnit = 192 Then W = 6
            Black1 = RawData Xor &H3FFS
            ' Holder keeps bit 7 and bits 0 to 2 of HiRaw; e.g. HiRaw &H86 selects player 10 and
            ' &H07 player 9.
            Holder = HiRaw And &H87S
            ' Players 1 and 2 need the whole byte to equal &HFE or &HFD, so they count only when
            ' no other Data1 bit is low; players 3 to 8 test single flipped bits.
            If RawData = &HFE Then
                Playernumber = 1
                W = 0
                redbox = redbox + 1
                OneReport(1) = True
            End If

            If RawData = &HFD Then
                Playernumber = 2
                W = 0
                redbox = redbox + 1
                OneReport(2) = True
            End If

            If (Black1 And &H4S) = &H4S Then
                Playernumber = 3
                W = 0
                redbox = redbox + 1
                OneReport(3) = True
            End If
            If (Black1 And &H8S) = &H8S Then
                Playernumber = 4
                W = 0
                redbox = redbox + 1
                OneReport(4) = True
            End If
            If (Black1 And &H10S) = &H10S Then
                Playernumber = 5
                W = 1
                redbox = redbox + 1
                OneReport(5) = True
            End If
            If (Black1 And &H20S) = &H20S Then
                Playernumber = 6
                W = 1
                redbox = redbox + 1
                OneReport(6) = True
            End If
            If (Black1 And &H40S) = &H40S Then
                Playernumber = 8
                W = 1
                redbox = redbox + 1
                OneReport(8) = True
            End If
            If (Black1 And &H80S) = &H80S Then
                Playernumber = 7
                redbox = redbox + 1
                OneReport(7) = True
            End If
            If Holder = &H7 Then
                Playernumber = 9
                W = 2
                redbox = redbox + 1
                OneReport(9) = True
            End If

            If Holder = &H86 Then
                Playernumber = 10
                W = 2
                redbox = redbox + 1
                OneReport(10) = True
            End If
            If Holder = &H85 Then
                Playernumber = 11
                W = 2
                redbox = redbox + 1
                OneReport(11) = True
            End If
            If Holder = &H83 Then
                Playernumber = 12
                W = 2
                redbox = redbox + 1
                OneReport(12) = True
            End If
            If redbox > 1 Then
2:
                AutoPlayer = CShort(CType(Int(Rnd() * 12) + 1, Single))
                If OneReport(AutoPlayer) = False Then
                    GoTo 2
                End If
                Playernumber = AutoPlayer
                'erase the array holding the red lights historical values
                For TestPlayer = 1 To 12
                    OneReport(TestPlayer) = False
                Next
            End If
            ' Final mapping: 1 to 4 stay on W 0, 5 to 8 become 1 to 4 on W 1, and 9 to 12 become 1
            ' to 4 on W 2; e.g. player 11 becomes player 3 on W 2.
            If Playernumber < 5 Then
                Playernumber = CType(Playernumber, Integer)
                W = 0
            End If

            If Playernumber > 4 And Playernumber < 9 Then
                Playernumber = Playernumber - 4
                W = 1
            End If
            If Playernumber > 8 Then
                Playernumber = Playernumber - 8
                W = 2
            End If
            ' Only this branch clears the reading after decoding.
            RawData = 0
            HiRaw = 0

        End If

        ' Model 2012 decodes eight bits to players 1 to 8; SimpUnit 0, 128, or 64/192 gives base W
        ' 0, 2 or 4, and players above 4 move to W + 1. Example: SimpUnit 128 with Black1 &H20
        ' (player 6) gives player 2 on W 3.
        If nModel = 2012 Then
            DisplayData = RawData
            DisplayData = DisplayData Xor &HFF
            If SimpUnit = 0 Then W = 0
            If SimpUnit = 128 Then W = 2
            If SimpUnit = 64 Then W = 4
            If SimpUnit = 192 Then W = 4
            Black1 = RawData Xor &H3FFS
            If (Black1 And &H1S) = &H1S Then
                Playernumber = 1
                redbox = redbox + 1
                OneReport(1) = True
            End If
            If (Black1 And &H2S) = &H2S Then
                Playernumber = 2
                redbox = redbox + 1
                OneReport(2) = True
            End If
            If (Black1 And &H4S) = &H4S Then
                Playernumber = 3
                redbox = redbox + 1
                OneReport(3) = True
            End If
            If (Black1 And &H8S) = &H8S Then
                Playernumber = 4
                redbox = redbox + 1
                OneReport(4) = True
            End If
            If (Black1 And &H10S) = &H10S Then
                Playernumber = 5
                redbox = redbox + 1
                OneReport(5) = True
            End If
            If (Black1 And &H20S) = &H20S Then
                Playernumber = 6
                redbox = redbox + 1
                OneReport(6) = True
            End If
            If (Black1 And &H40S) = &H40S Then
                Playernumber = 8
                redbox = redbox + 1
                OneReport(8) = True
            End If
            If (Black1 And &H80S) = &H80S Then
                Playernumber = 7
                redbox = redbox + 1
                OneReport(7) = True
            End If
            If redbox > 1 Then
3:
                AutoPlayer = CShort(CType(Int(Rnd() * 12) + 1, Single))
                If OneReport(AutoPlayer) = False Then
                    GoTo 3
                End If
                Playernumber = AutoPlayer
                'erase the array holding the red lights historical values
                For TestPlayer = 1 To 12
                    OneReport(TestPlayer) = False
                Next
            End If

            If Playernumber > 4 Then
                Playernumber = Playernumber - 4
                W = W + 1
            End If
        End If

        If nModel = 4097 Then

            Mask = RawData And &HE0
            'The top three bits identify the team

            If Mask = 224 Then W = 0
            ' Each step of 32 in the top three bits is one team, from 224 as W 0 down to 0 as W 7;
            ' e.g. RawData &HBD keeps &HA0, so W is 2.
            If Mask = 192 Then W = 1
            If Mask = 160 Then W = 2
            If Mask = 128 Then W = 3
            If Mask = 96 Then W = 4
            If Mask = 64 Then W = 5
            If Mask = 32 Then W = 6
            If Mask = 0 Then W = 7
            TeamFlag = W

            ' Xor &H1F flips the five button bits: bit 0 is player 5 in slot 1, and bits 1 to 4
            ' are players 1 to 4 in slots 2 to 5. Example: RawData &HBD leaves Black1 with low
            ' bits 2, player 1.
            Black1 = RawData Xor &H1FS
            If (Black1 And &H1S) = &H1S Then
                Playernumber = 5
                redbox = redbox + 1
                OneReport(1) = True
            End If
            If (Black1 And &H2S) = &H2S Then
                Playernumber = 1
                redbox = redbox + 1
                OneReport(2) = True
            End If
            If (Black1 And &H4S) = &H4S Then
                Playernumber = 2
                redbox = redbox + 1
                OneReport(3) = True
            End If
            If (Black1 And &H8S) = &H8S Then
                Playernumber = 3
                redbox = redbox + 1
                OneReport(4) = True
            End If
            If (Black1 And &H10S) = &H10S Then
                Playernumber = 4
                redbox = redbox + 1
                OneReport(5) = True
            End If
            If redbox > 1 Then
                ' With more than one button down, start at a random slot from 1 to 5 and take the
                ' first flagged slot going round. Slots 6 to 10 wrap back to 1 to 5. Example:
                ' AutoPlayer 4 checks slots 4, 5, 1, 2 and 3. Slot 1 is player 5 and slots 2 to 5 are
                ' players 1 to 4.
                AutoPlayer = CShort(CType(Int(Rnd() * 5) + 1, Single))
                For RedFlag = (AutoPlayer) To (AutoPlayer + 5)
                    RedFlags = RedFlag
                    If RedFlag > 5 Then RedFlags = RedFlag - 5
                    If OneReport(RedFlags) Then
                        Exit For
                    End If
                Next
                ' Example: RedFlags 1 gives (1 + 3) Mod 5 + 1 = 5, and RedFlags 3 gives 2,
                ' matching the slot-to-player table above.
                Playernumber = (RedFlags + 3) Mod 5 + 1
            End If
        End If
        ' Same decoding as model 4097 except that bit 0 is never tested, so slot 1 is never
        ' flagged.
        If nModel = 272 Or nModel = 901 Then 'Second Bunker Inquisitor-4 space unit
            Mask = RawData And &HE0
            'The top three bits identify the team
            If Mask = 224 Then W = 0
            If Mask = 192 Then W = 1
            If Mask = 160 Then W = 2
            If Mask = 128 Then W = 3
            If Mask = 96 Then W = 4
            If Mask = 64 Then W = 5
            If Mask = 32 Then W = 6
            If Mask = 0 Then W = 7
            TeamFlag = W

            Black1 = RawData Xor &H1FS
            If (Black1 And &H2S) = &H2S Then
                Playernumber = 1
                redbox = redbox + 1
                OneReport(2) = True
            End If
            If (Black1 And &H4S) = &H4S Then
                Playernumber = 2
                redbox = redbox + 1
                OneReport(3) = True
            End If
            If (Black1 And &H8S) = &H8S Then
                Playernumber = 3
                redbox = redbox + 1
                OneReport(4) = True
            End If
            If (Black1 And &H10S) = &H10S Then
                Playernumber = 4
                redbox = redbox + 1
                OneReport(5) = True
            End If
            If redbox > 1 Then
                AutoPlayer = CShort(CType(Int(Rnd() * 5) + 1, Single))
                For RedFlag = (AutoPlayer) To (AutoPlayer + 5)
                    RedFlags = RedFlag
                    If RedFlag > 5 Then RedFlags = RedFlag - 5
                    If OneReport(RedFlags) Then
                        Exit For
                    End If
                Next
                Playernumber = (RedFlags + 3) Mod 5 + 1
            End If

        End If
        ' Data1 carries the player index directly, five players per team; e.g. 13 gives W 2 and
        ' player 3. A value of 31 or more leaves W as it was.
        If nModel = 712 Then ' Inq-4 space unit
            Holder = RawData
            If Holder < 6 Then W = 0
            If Holder > 5 And Holder < 11 Then W = 1
            If Holder > 10 And Holder < 16 Then W = 2
            If Holder > 15 And Holder < 21 Then W = 3
            If Holder > 20 And Holder < 26 Then W = 4
            If Holder > 25 And Holder < 31 Then W = 5
            Playernumber = Holder - (W * 5)

        End If
        If HitCounter = 0 Then 'Single pass flag. Prevents rescroll from top on outputs
            ' Only ScoreBoardFlag 1 to 4 hands the hit to a board; any other value sends nothing.
            Select Case ScoreBoardFlag
                Case 1
                    ScoreBoard.USBwired(W, Playernumber)
                Case 2
                    LeaderBoard.USBwired(W, Playernumber)
                Case 3
                    CutThroat.USBwired(W, Playernumber)
                Case 4
                    ScoreboardNew.USBwired(W, Playernumber)
            End Select
        End If
        ' Each hit goes into row HitCounter of TeamPlayerList, with the player in column 1 and the
        ' team in column 2. When rows 0 and 1 hold different teams, the label showing the second
        ' team's name turns yellow on the classic board in use. That name is at
        ' strName(W * 6 + 1, 1); for example, team 2 uses row 13.
        If SecondResponderFlag Then
            TeamPlayerList(HitCounter, 1) = Playernumber
            TeamPlayerList(HitCounter, 2) = W
            HitCounter = HitCounter + 1

            If TeamPlayerList(0, 2) <> TeamPlayerList(1, 2) Then
                W = TeamPlayerList(1, 2)
                ' Board is an Object so the same label names are reached by late binding on either
                ' form; flag 4 selects ScoreboardNew, any other value ScoreBoard.
                Dim Board As Object = If(ScoreBoardFlag = 4, CObj(ScoreboardNew), ScoreBoard)
                If Board.Labelalpha.Text = strName((W * 6) + 1, 1) Then Board.Labelalpha.BackColor = System.Drawing.Color.Yellow
                If Board.LabelBeta.Text = strName((W * 6) + 1, 1) Then Board.LabelBeta.BackColor = System.Drawing.Color.Yellow
                If Board.LabelGamma.Text = strName((W * 6) + 1, 1) Then Board.LabelGamma.BackColor = System.Drawing.Color.Yellow
            End If
            ' The board still shows the first responder, so the score clicks go to that player.
            W = TeamPlayerList(0, 2) : Playernumber = TeamPlayerList(0, 1)


        End If

    End Sub

    ''' <summary>
    ''' Sends &amp;H7C to every set, then reads one set and copies its Data4 into SimpUnit; the
    ''' other values stay in locals.
    ''' </summary>
    Private Sub ReportReader(ByVal DevNum As Integer)
        ResetMods()
        If FourCh(DevNum).ReadAllReports() Then
            Dim resultsline As String
            resultsline = "  Data1 " + [Str](FourCh(DevNum).Data1.UnScaledValue)
            Dim Url As Long
            Url = FourCh(DevNum).Data1.UnScaledValue ' RawData
            SimpUnit = FourCh(DevNum).Data4.UnScaledValue

        End If
    End Sub

    Private Sub DeadCode()
        Dim ErrMsg As String = ""
        Try
            Exit Sub
        Catch ex As System.Exception
            ErrMsg = MessageBox.Show("An Inquisitor interface module has disconnected or is no longer working.  Please check USB cables and the click Retry to attempt to re-estabish USB conmmunications. Cacel to exit program", "USB Error", MessageBoxButtons.RetryCancel, MessageBoxIcon.Question)
        Finally
            If ErrMsg = "Retry then" Then
                MainForm_Load(Me, New System.EventArgs())
            Else
                End
            End If
        End Try
    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        Timer2.Enabled = False

    End Sub

    'show raw data on the scoreboard
    Public Sub Host()

        ' Copies the last values from ReadRptsBtn_Click onto four ScoreBoard labels; for model 512
        ' RawData already includes the high bits and HiRaw holds the multiple of 256.
        ScoreBoard.Label6.Text = Str(RawData)
        ScoreBoard.Label8.Text = Str(data2)
        ScoreBoard.Label9.Text = Str(HiRaw)
        ScoreBoard.Label10.Text = Str(SimpUnit)
    End Sub

    ''' <summary>
    ''' Sets W 2 and Playernumber 6 directly, without reading any module.
    ''' </summary>
    Public Sub Guest()
        W = 2
        Playernumber = 6
    End Sub
End Class 'End MainForm Class
