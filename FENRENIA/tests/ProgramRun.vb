Imports System.Reflection
Imports HIDagentXStub

''' <summary>
''' Runs the program in the test process as a fresh start would: the shared state and the default
''' form instances are cleared, the device stand-in is set up with the given model and module
''' count, and MainForm's default instance is shown. Message boxes are answered by Answer and
''' their texts kept in Messages.
''' </summary>
Module ProgramRun
    Public ReadOnly Messages As New List(Of String)
    Public Answer As DialogResult = DialogResult.OK
    ''' <summary>The file an Open or Save dialog chooses; Nothing cancels the dialog.</summary>
    Public FileToChoose As String
    Private WithEvents DialogTimer As New Timer With {.Interval = 50}

    Public ReadOnly SetUpFile As String = Path.Combine(My.Computer.FileSystem.SpecialDirectories.MyDocuments, "InqSetUp.txt")

    Public ReadOnly Property Forms As FENRENIA.My.MyProject.MyForms
        Get
            Return FENRENIA.My.MyProject.Forms
        End Get
    End Property

    Public Function Start(Optional model As Integer = 4097, Optional modules As Integer = 2) As FENRENIA.MainForm
        ' The set-up file of a user who has saved one: the shipped default for the model.
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, If(model = 712, "Inq5SetUp.txt", "Inq4SetUp.txt")), SetUpFile, True)
        Dim program As Assembly = GetType(FENRENIA.MainForm).Assembly
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            f.Dispose()
        Next
        For Each p In GetType(FENRENIA.My.MyProject.MyForms).GetProperties()
            If GetType(Form).IsAssignableFrom(p.PropertyType) Then p.SetValue(Forms, Nothing)
        Next
        For Each t In program.GetTypes()
            Dim def = t.GetField("m_vb6FormDefInstance", BindingFlags.Static Or BindingFlags.NonPublic)
            If def IsNot Nothing Then def.SetValue(Nothing, Nothing)
        Next
        For Each f In GetType(FENRENIA.PC_Consts).GetFields(BindingFlags.Static Or BindingFlags.Public)
            If f.FieldType.IsArray Then
                Array.Clear(CType(f.GetValue(Nothing), Array), 0, CType(f.GetValue(Nothing), Array).Length)
            ElseIf f.FieldType IsNot GetType(Object) Then
                f.SetValue(Nothing, If(f.FieldType.IsValueType, Activator.CreateInstance(f.FieldType), Nothing))
            End If
        Next
        Environment.SetEnvironmentVariable("HIDAGENTX_MODEL", model.ToString())
        Environment.SetEnvironmentVariable("HIDAGENTX_MODULES", modules.ToString())
        HIDagentXDevice.Reset()
        Messages.Clear()
        Answer = DialogResult.OK
        DialogTimer.Start()
        Forms.MainForm.Show()
        Pump()
        Return Forms.MainForm
    End Function

    ''' <summary>A fresh start, then the title screen's Done: the set-up form.</summary>
    Public Function OpenSetUp(Optional model As Integer = 4097, Optional modules As Integer = 2) As FENRENIA.MenuNew
        Start(model, modules).DoneBtn.PerformClick()
        Pump()
        Return Forms.MenuNew
    End Function

    ''' <summary>Lets the forms handle their pending events and timers for the given time.</summary>
    Public Sub Pump(Optional milliseconds As Integer = 100)
        Dim until = DateTime.Now.AddMilliseconds(milliseconds)
        Do
            Application.DoEvents()
            Threading.Thread.Sleep(5)
        Loop While DateTime.Now < until
    End Sub

    ''' <summary>A button press on a module, read by the program's polling.</summary>
    Public Sub Press(moduleNumber As Integer, data1 As Integer, Optional data3 As Integer = &HFF, Optional data4 As Integer = 0)
        HIDagentXDevice.Press(moduleNumber, data1, data3, data4)
        Pump(200)
    End Sub

    ''' <summary>
    ''' Goes from the set-up form to the play screen with the board chosen there (choice, when
    ''' given, is clicked first) and activates the board, as a desktop does when a window opens:
    ''' Xvfb has no window manager to do it.
    ''' </summary>
    Public Function GoToPlay(Optional choice As ToolStripMenuItem = Nothing) As Form
        If choice IsNot Nothing Then choice.PerformClick()
        Forms.MenuNew.btnHideMenu.PerformClick()
        Pump()
        Dim board As Form
        Select Case FENRENIA.PC_Consts.ScoreBoardFlag
            Case 2 : board = Forms.LeaderBoard
            Case 3 : board = Forms.CutThroat
            Case 4 : board = Forms.ScoreboardNew
            Case Else : board = Forms.ScoreBoard
        End Select
        Activate(board)
        Return board
    End Function

    ''' <summary>The form activated, as a desktop does when it comes to the front.</summary>
    Public Sub Activate(form As Form)
        Raise(form, "OnActivated", EventArgs.Empty)
    End Sub

    ''' <summary>A mouse button pressed on a control.</summary>
    Public Sub MouseDown(target As Control, Optional button As MouseButtons = MouseButtons.Left)
        Raise(target, "OnMouseDown", New MouseEventArgs(button, 1, 5, 5, 0))
    End Sub

    ''' <summary>A click on a control.</summary>
    Public Sub Click(target As Control)
        Raise(target, "OnClick", EventArgs.Empty)
    End Sub

    ''' <summary>The mouse moved over a control (or a form).</summary>
    Public Sub MouseMove(target As Control)
        Raise(target, "OnMouseMove", New MouseEventArgs(MouseButtons.None, 0, 5, 5, 0))
    End Sub

    ''' <summary>A key pressed while the control has the focus; its arguments as the handlers left them.</summary>
    Public Function KeyDown(target As Control, keyCode As Keys) As KeyEventArgs
        KeyDown = New KeyEventArgs(keyCode)
        Raise(target, "OnKeyDown", KeyDown)
    End Function

    ''' <summary>A control of a form by name, for the controls the forms keep Friend.</summary>
    Public Function Part(form As Form, name As String) As Control
        Return form.Controls.Find(name, True).Single()
    End Function

    ' Raises the event as the control's own input does, then lets the forms handle it.
    Private Sub Raise(target As Control, method As String, e As EventArgs)
        target.GetType().GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(target, {e})
        Pump(30)
    End Sub

    Private Sub DialogTimer_Tick(sender As Object, e As EventArgs) Handles DialogTimer.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If f.GetType().Name.Contains("MessageBox") Then
                Messages.Add(MessageText(f))
                f.DialogResult = Answer
            ElseIf f.GetType().Name = "DialogForm" AndAlso f.Visible Then
                Dim controls = AllControls(f)
                Dim fileName = controls.OfType(Of ComboBox).FirstOrDefault(Function(c) c.GetType() Is GetType(ComboBox) AndAlso c.DropDownStyle = ComboBoxStyle.DropDown)
                If fileName Is Nothing Then
                    f.DialogResult = Answer
                ElseIf FileToChoose Is Nothing Then
                    controls.OfType(Of Button).First(Function(b) b.Text.Replace("&", "") = "Cancel").PerformClick()
                Else
                    fileName.Text = FileToChoose
                    controls.OfType(Of Button).First(Function(b) b.Text.Replace("&", "") = "Open" OrElse b.Text.Replace("&", "") = "Save").PerformClick()
                End If
            End If
        Next
    End Sub

    Private Function AllControls(parent As Control) As List(Of Control)
        Dim found As New List(Of Control)
        For Each c As Control In parent.Controls
            found.Add(c)
            found.AddRange(AllControls(c))
        Next
        Return found
    End Function

    Private Function MessageText(box As Form) As String
        For Each field In box.GetType().GetFields(BindingFlags.Instance Or BindingFlags.NonPublic)
            If field.FieldType Is GetType(String) AndAlso field.GetValue(box) IsNot Nothing AndAlso field.GetValue(box) <> box.Text Then Return field.GetValue(box)
        Next
        Return box.Text
    End Function
End Module
