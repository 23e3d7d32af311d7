Partial Class MainForm
#Region "Windows Form Designer generated code "
    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub

	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.HIDagent = New AxHIDagentXControl1.AxHIDagentX
        Me.HelpBtn = New System.Windows.Forms.Button
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.SaveBtn = New System.Windows.Forms.Button
        Me.PrintBtn = New System.Windows.Forms.Button
        Me.ClearBtn = New System.Windows.Forms.Button
        Me.ContinuousCB = New System.Windows.Forms.CheckBox
        Me.SendRptsBtn = New System.Windows.Forms.Button
        Me.ReadRptsBtn = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.DoneBtn = New System.Windows.Forms.Button
        Me.PidLabel = New System.Windows.Forms.Label
        Me.LogoLabel = New System.Windows.Forms.Label
        Me.VidLabel = New System.Windows.Forms.Label
        Me.Labelstatus = New System.Windows.Forms.Label
        Me.LabelTitle = New System.Windows.Forms.Label
        Me.SndTimer = New System.Windows.Forms.Timer(Me.components)
        Me.ResultsMemo = New System.Windows.Forms.Label
        Me.AxWindowsMediaPlayer2 = New AxWMPLib.AxWindowsMediaPlayer
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        CType(Me.HIDagent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxWindowsMediaPlayer2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'HIDagent
        '
        Me.HIDagent.Location = New System.Drawing.Point(102, 517)
        Me.HIDagent.Name = "HIDagent"
        Me.HIDagent.OcxState = CType(resources.GetObject("HIDagent.OcxState"), System.Windows.Forms.AxHost.State)
        Me.HIDagent.Size = New System.Drawing.Size(24, 24)
        Me.HIDagent.TabIndex = 8
        Me.HIDagent.Visible = False
        '
        'HelpBtn
        '
        Me.HelpBtn.BackColor = System.Drawing.SystemColors.Control
        Me.HelpBtn.Cursor = System.Windows.Forms.Cursors.Default
        Me.HelpBtn.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpBtn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HelpBtn.Location = New System.Drawing.Point(455, 484)
        Me.HelpBtn.Name = "HelpBtn"
        Me.HelpBtn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.HelpBtn.Size = New System.Drawing.Size(105, 25)
        Me.HelpBtn.TabIndex = 9
        Me.HelpBtn.Text = "Help"
        Me.HelpBtn.UseVisualStyleBackColor = False
        Me.HelpBtn.Visible = False
        '
        'Timer1
        '
        Me.Timer1.Interval = 5
        '
        'SaveBtn
        '
        Me.SaveBtn.BackColor = System.Drawing.SystemColors.Control
        Me.SaveBtn.Cursor = System.Windows.Forms.Cursors.Default
        Me.SaveBtn.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SaveBtn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SaveBtn.Location = New System.Drawing.Point(447, 524)
        Me.SaveBtn.Name = "SaveBtn"
        Me.SaveBtn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SaveBtn.Size = New System.Drawing.Size(121, 17)
        Me.SaveBtn.TabIndex = 7
        Me.SaveBtn.Text = "SAVE  Results to File"
        Me.SaveBtn.UseVisualStyleBackColor = False
        Me.SaveBtn.Visible = False
        '
        'PrintBtn
        '
        Me.PrintBtn.BackColor = System.Drawing.SystemColors.Control
        Me.PrintBtn.Cursor = System.Windows.Forms.Cursors.Default
        Me.PrintBtn.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrintBtn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PrintBtn.Location = New System.Drawing.Point(343, 524)
        Me.PrintBtn.Name = "PrintBtn"
        Me.PrintBtn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PrintBtn.Size = New System.Drawing.Size(97, 17)
        Me.PrintBtn.TabIndex = 6
        Me.PrintBtn.Text = "PRINT   Results"
        Me.PrintBtn.UseVisualStyleBackColor = False
        Me.PrintBtn.Visible = False
        '
        'ClearBtn
        '
        Me.ClearBtn.BackColor = System.Drawing.SystemColors.Control
        Me.ClearBtn.Cursor = System.Windows.Forms.Cursors.Default
        Me.ClearBtn.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClearBtn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ClearBtn.Location = New System.Drawing.Point(239, 524)
        Me.ClearBtn.Name = "ClearBtn"
        Me.ClearBtn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ClearBtn.Size = New System.Drawing.Size(97, 17)
        Me.ClearBtn.TabIndex = 5
        Me.ClearBtn.Text = "CLEAR   Results"
        Me.ClearBtn.UseVisualStyleBackColor = False
        Me.ClearBtn.Visible = False
        '
        'ContinuousCB
        '
        Me.ContinuousCB.BackColor = System.Drawing.SystemColors.Control
        Me.ContinuousCB.Cursor = System.Windows.Forms.Cursors.Default
        Me.ContinuousCB.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ContinuousCB.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ContinuousCB.Location = New System.Drawing.Point(311, 484)
        Me.ContinuousCB.Name = "ContinuousCB"
        Me.ContinuousCB.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ContinuousCB.Size = New System.Drawing.Size(129, 25)
        Me.ContinuousCB.TabIndex = 2
        Me.ContinuousCB.Text = "Update Continuously"
        Me.ContinuousCB.UseVisualStyleBackColor = False
        Me.ContinuousCB.Visible = False
        '
        'SendRptsBtn
        '
        Me.SendRptsBtn.BackColor = System.Drawing.SystemColors.Control
        Me.SendRptsBtn.Cursor = System.Windows.Forms.Cursors.Default
        Me.SendRptsBtn.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SendRptsBtn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SendRptsBtn.Location = New System.Drawing.Point(191, 484)
        Me.SendRptsBtn.Name = "SendRptsBtn"
        Me.SendRptsBtn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SendRptsBtn.Size = New System.Drawing.Size(105, 25)
        Me.SendRptsBtn.TabIndex = 1
        Me.SendRptsBtn.Text = "Send All Reports"
        Me.SendRptsBtn.UseVisualStyleBackColor = False
        Me.SendRptsBtn.Visible = False
        '
        'ReadRptsBtn
        '
        Me.ReadRptsBtn.BackColor = System.Drawing.SystemColors.Control
        Me.ReadRptsBtn.Cursor = System.Windows.Forms.Cursors.Default
        Me.ReadRptsBtn.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReadRptsBtn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ReadRptsBtn.Location = New System.Drawing.Point(71, 484)
        Me.ReadRptsBtn.Name = "ReadRptsBtn"
        Me.ReadRptsBtn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ReadRptsBtn.Size = New System.Drawing.Size(105, 25)
        Me.ReadRptsBtn.TabIndex = 0
        Me.ReadRptsBtn.Text = "Read All Reports"
        Me.ReadRptsBtn.UseVisualStyleBackColor = False
        Me.ReadRptsBtn.Visible = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(47, 524)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(49, 17)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Results:"
        Me.Label1.Visible = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(145, 515)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 10
        Me.Button1.Text = "Clear/Arm"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'DoneBtn
        '
        Me.DoneBtn.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.DoneBtn.Location = New System.Drawing.Point(466, 241)
        Me.DoneBtn.Name = "DoneBtn"
        Me.DoneBtn.Size = New System.Drawing.Size(75, 23)
        Me.DoneBtn.TabIndex = 23
        Me.DoneBtn.Text = "Done"
        Me.DoneBtn.UseVisualStyleBackColor = True
        '
        'PidLabel
        '
        Me.PidLabel.BackColor = System.Drawing.Color.Transparent
        Me.PidLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.PidLabel.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PidLabel.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.PidLabel.Location = New System.Drawing.Point(80, 241)
        Me.PidLabel.Name = "PidLabel"
        Me.PidLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PidLabel.Size = New System.Drawing.Size(395, 25)
        Me.PidLabel.TabIndex = 22
        Me.PidLabel.Text = "Pid"
        '
        'LogoLabel
        '
        Me.LogoLabel.BackColor = System.Drawing.Color.Transparent
        Me.LogoLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.LogoLabel.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LogoLabel.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LogoLabel.Location = New System.Drawing.Point(80, 170)
        Me.LogoLabel.Name = "LogoLabel"
        Me.LogoLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LogoLabel.Size = New System.Drawing.Size(435, 25)
        Me.LogoLabel.TabIndex = 21
        Me.LogoLabel.Text = "Peltabex"
        '
        'VidLabel
        '
        Me.VidLabel.BackColor = System.Drawing.Color.Transparent
        Me.VidLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.VidLabel.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VidLabel.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.VidLabel.Location = New System.Drawing.Point(80, 216)
        Me.VidLabel.Name = "VidLabel"
        Me.VidLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.VidLabel.Size = New System.Drawing.Size(376, 25)
        Me.VidLabel.TabIndex = 20
        Me.VidLabel.Text = "Vid"
        '
        'Labelstatus
        '
        Me.Labelstatus.BackColor = System.Drawing.Color.Transparent
        Me.Labelstatus.Cursor = System.Windows.Forms.Cursors.Default
        Me.Labelstatus.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Labelstatus.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Labelstatus.Location = New System.Drawing.Point(80, 145)
        Me.Labelstatus.Name = "Labelstatus"
        Me.Labelstatus.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Labelstatus.Size = New System.Drawing.Size(298, 25)
        Me.Labelstatus.TabIndex = 19
        Me.Labelstatus.Text = "Checking Communications...."
        '
        'LabelTitle
        '
        Me.LabelTitle.BackColor = System.Drawing.Color.Transparent
        Me.LabelTitle.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelTitle.Font = New System.Drawing.Font("Arial", 72.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTitle.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LabelTitle.Location = New System.Drawing.Point(66, 21)
        Me.LabelTitle.Name = "LabelTitle"
        Me.LabelTitle.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelTitle.Size = New System.Drawing.Size(449, 108)
        Me.LabelTitle.TabIndex = 18
        Me.LabelTitle.Text = "Inquisitor"
        Me.LabelTitle.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'SndTimer
        '
        Me.SndTimer.Interval = 400
        '
        'ResultsMemo
        '
        Me.ResultsMemo.AutoSize = True
        Me.ResultsMemo.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResultsMemo.Location = New System.Drawing.Point(47, 311)
        Me.ResultsMemo.Name = "ResultsMemo"
        Me.ResultsMemo.Size = New System.Drawing.Size(59, 18)
        Me.ResultsMemo.TabIndex = 26
        Me.ResultsMemo.Text = "Results"
        '
        'AxWindowsMediaPlayer2
        '
        Me.AxWindowsMediaPlayer2.Enabled = True
        Me.AxWindowsMediaPlayer2.Location = New System.Drawing.Point(514, 37)
        Me.AxWindowsMediaPlayer2.Name = "AxWindowsMediaPlayer2"
        Me.AxWindowsMediaPlayer2.OcxState = CType(resources.GetObject("AxWindowsMediaPlayer2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxWindowsMediaPlayer2.Size = New System.Drawing.Size(72, 49)
        Me.AxWindowsMediaPlayer2.TabIndex = 27
        Me.AxWindowsMediaPlayer2.Visible = False
        '
        'Timer2
        '
        Me.Timer2.Interval = 2500
        '
        'MainForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackgroundImage = CType(My.Resources.Resource1.pillars_of_creation, System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(598, 597)
        Me.Controls.Add(Me.AxWindowsMediaPlayer2)
        Me.Controls.Add(Me.ResultsMemo)
        Me.Controls.Add(Me.DoneBtn)
        Me.Controls.Add(Me.PidLabel)
        Me.Controls.Add(Me.LogoLabel)
        Me.Controls.Add(Me.VidLabel)
        Me.Controls.Add(Me.Labelstatus)
        Me.Controls.Add(Me.LabelTitle)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.HIDagent)
        Me.Controls.Add(Me.HelpBtn)
        Me.Controls.Add(Me.SaveBtn)
        Me.Controls.Add(Me.PrintBtn)
        Me.Controls.Add(Me.ClearBtn)
        Me.Controls.Add(Me.ContinuousCB)
        Me.Controls.Add(Me.SendRptsBtn)
        Me.Controls.Add(Me.ReadRptsBtn)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Location = New System.Drawing.Point(4, 23)
        Me.Name = "MainForm"
        Me.Text = "Title Screen"
        CType(Me.HIDagent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxWindowsMediaPlayer2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
	Public WithEvents HIDagent As AxHIDagentXControl1.AxHIDagentX
	Public WithEvents HelpBtn As System.Windows.Forms.Button
	Public WithEvents Timer1 As System.Windows.Forms.Timer
	Public WithEvents SaveBtn As System.Windows.Forms.Button
	Public WithEvents PrintBtn As System.Windows.Forms.Button
	Public WithEvents ClearBtn As System.Windows.Forms.Button
	Public WithEvents ContinuousCB As System.Windows.Forms.CheckBox
	Public WithEvents SendRptsBtn As System.Windows.Forms.Button
	Public WithEvents ReadRptsBtn As System.Windows.Forms.Button
	Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents DoneBtn As System.Windows.Forms.Button
    Public WithEvents PidLabel As System.Windows.Forms.Label
    Public WithEvents LogoLabel As System.Windows.Forms.Label
    Public WithEvents VidLabel As System.Windows.Forms.Label
    Public WithEvents Labelstatus As System.Windows.Forms.Label
    Public WithEvents LabelTitle As System.Windows.Forms.Label
    Friend WithEvents SndTimer As System.Windows.Forms.Timer
    Friend WithEvents ResultsMemo As System.Windows.Forms.Label
    Friend WithEvents AxWindowsMediaPlayer2 As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Public WithEvents Label1 As System.Windows.Forms.Label

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Public ToolTip1 As System.Windows.Forms.ToolTip
#End Region
End Class
