Imports System.Data.OleDb
Imports System.IO.Ports
Imports MSScriptControl
Imports System.Threading
Imports AxWMPLib
Imports System.Speech.Synthesis

#Region "LeaderBoard"
Partial Class LeaderBoard
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.TimerBlink = New System.Windows.Forms.Timer(Me.components)
        Me.Option1 = New System.Windows.Forms.RadioButton()
        Me.Option5 = New System.Windows.Forms.RadioButton()
        Me.Option10 = New System.Windows.Forms.RadioButton()
        Me.ResponseTimer = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.porttimer = New System.Windows.Forms.Timer(Me.components)
        Me.soundtimer = New System.Windows.Forms.Timer(Me.components)
        Me.Commandsetupmenu = New System.Windows.Forms.Button()
        Me.CommandB = New System.Windows.Forms.Button()
        Me.CommandA = New System.Windows.Forms.Button()
        Me.CommandT = New System.Windows.Forms.Button()
        Me.Command20 = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TextLabel = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lbl8 = New System.Windows.Forms.Label()
        Me.lbl7 = New System.Windows.Forms.Label()
        Me.lbl6 = New System.Windows.Forms.Label()
        Me._L5_4 = New System.Windows.Forms.Label()
        Me._L4_3 = New System.Windows.Forms.Label()
        Me.lbl5 = New System.Windows.Forms.Label()
        Me.lbl2 = New System.Windows.Forms.Label()
        Me.lbl1 = New System.Windows.Forms.Label()
        Me.lblT8 = New System.Windows.Forms.Label()
        Me.lblT7 = New System.Windows.Forms.Label()
        Me.lblT6 = New System.Windows.Forms.Label()
        Me.lblT5 = New System.Windows.Forms.Label()
        Me.lblT4 = New System.Windows.Forms.Label()
        Me.lblT3 = New System.Windows.Forms.Label()
        Me.lblT2 = New System.Windows.Forms.Label()
        Me.lblT1 = New System.Windows.Forms.Label()
        Me.lblS8 = New System.Windows.Forms.Label()
        Me.lblS7 = New System.Windows.Forms.Label()
        Me.lblS6 = New System.Windows.Forms.Label()
        Me.lblS5 = New System.Windows.Forms.Label()
        Me.lblS4 = New System.Windows.Forms.Label()
        Me.lblS3 = New System.Windows.Forms.Label()
        Me.lblS2 = New System.Windows.Forms.Label()
        Me.lblS1 = New System.Windows.Forms.Label()
        Me.timerlabel = New System.Windows.Forms.Label()
        Me.Labelteam = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Labeltimerstate = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.lblQuestion = New System.Windows.Forms.Label()
        Me.lblAns = New System.Windows.Forms.Label()
        Me.gbQuestTools = New System.Windows.Forms.GroupBox()
        Me.btnAskQuestion = New System.Windows.Forms.Button()
        Me.btnRptQuestion = New System.Windows.Forms.Button()
        Me.btnAnswer = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.gbScienceBowl = New System.Windows.Forms.GroupBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.btnQuestionSB = New System.Windows.Forms.Button()
        Me.btnRepeatSB = New System.Windows.Forms.Button()
        Me.btnAnsSB = New System.Windows.Forms.Button()
        Me.btnSolution = New System.Windows.Forms.Button()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.clocklabel = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.namelabel = New System.Windows.Forms.Label()
        Me.gbQuestTools.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.gbScienceBowl.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.SuspendLayout()
        '
        'TimerBlink
        '
        Me.TimerBlink.Interval = 500
        '
        'Option1
        '
        Me.Option1.BackColor = System.Drawing.Color.Transparent
        Me.Option1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Option1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option1.Location = New System.Drawing.Point(16, 134)
        Me.Option1.Name = "Option1"
        Me.Option1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option1.Size = New System.Drawing.Size(17, 25)
        Me.Option1.TabIndex = 45
        Me.Option1.UseVisualStyleBackColor = False
        '
        'Option5
        '
        Me.Option5.BackColor = System.Drawing.Color.Transparent
        Me.Option5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Option5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option5.Location = New System.Drawing.Point(16, 78)
        Me.Option5.Name = "Option5"
        Me.Option5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option5.Size = New System.Drawing.Size(17, 25)
        Me.Option5.TabIndex = 44
        Me.Option5.UseVisualStyleBackColor = False
        '
        'Option10
        '
        Me.Option10.BackColor = System.Drawing.Color.Transparent
        Me.Option10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option10.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Option10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option10.Location = New System.Drawing.Point(16, 19)
        Me.Option10.Name = "Option10"
        Me.Option10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option10.Size = New System.Drawing.Size(18, 28)
        Me.Option10.TabIndex = 43
        Me.Option10.UseVisualStyleBackColor = False
        '
        'ResponseTimer
        '
        Me.ResponseTimer.Interval = 1000
        '
        'Timer2
        '
        Me.Timer2.Interval = 1000
        '
        'porttimer
        '
        Me.porttimer.Interval = 10
        '
        'soundtimer
        '
        Me.soundtimer.Interval = 800
        '
        'Commandsetupmenu
        '
        Me.Commandsetupmenu.BackColor = System.Drawing.SystemColors.Control
        Me.Commandsetupmenu.Cursor = System.Windows.Forms.Cursors.Default
        Me.Commandsetupmenu.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Commandsetupmenu.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Commandsetupmenu.Location = New System.Drawing.Point(41, 677)
        Me.Commandsetupmenu.Name = "Commandsetupmenu"
        Me.Commandsetupmenu.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Commandsetupmenu.Size = New System.Drawing.Size(97, 33)
        Me.Commandsetupmenu.TabIndex = 6
        Me.Commandsetupmenu.TabStop = False
        Me.Commandsetupmenu.Text = "Set-up Menu"
        Me.Commandsetupmenu.UseVisualStyleBackColor = False
        '
        'CommandB
        '
        Me.CommandB.BackColor = System.Drawing.SystemColors.Control
        Me.CommandB.Cursor = System.Windows.Forms.Cursors.Default
        Me.CommandB.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CommandB.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CommandB.Location = New System.Drawing.Point(15, 49)
        Me.CommandB.Name = "CommandB"
        Me.CommandB.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CommandB.Size = New System.Drawing.Size(60, 45)
        Me.CommandB.TabIndex = 5
        Me.CommandB.TabStop = False
        Me.CommandB.Text = "Bonus"
        Me.CommandB.UseVisualStyleBackColor = False
        Me.CommandB.Visible = False
        '
        'CommandA
        '
        Me.CommandA.BackColor = System.Drawing.SystemColors.Control
        Me.CommandA.Cursor = System.Windows.Forms.Cursors.Default
        Me.CommandA.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CommandA.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CommandA.Location = New System.Drawing.Point(15, 100)
        Me.CommandA.Name = "CommandA"
        Me.CommandA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CommandA.Size = New System.Drawing.Size(60, 45)
        Me.CommandA.TabIndex = 4
        Me.CommandA.TabStop = False
        Me.CommandA.Text = "Math Toss-up"
        Me.CommandA.UseVisualStyleBackColor = False
        Me.CommandA.Visible = False
        '
        'CommandT
        '
        Me.CommandT.BackColor = System.Drawing.SystemColors.Control
        Me.CommandT.Cursor = System.Windows.Forms.Cursors.Default
        Me.CommandT.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CommandT.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CommandT.Location = New System.Drawing.Point(15, 0)
        Me.CommandT.Name = "CommandT"
        Me.CommandT.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CommandT.Size = New System.Drawing.Size(60, 45)
        Me.CommandT.TabIndex = 3
        Me.CommandT.TabStop = False
        Me.CommandT.Text = "Toss-up"
        Me.CommandT.UseVisualStyleBackColor = False
        Me.CommandT.Visible = False
        '
        'Command20
        '
        Me.Command20.BackColor = System.Drawing.SystemColors.Control
        Me.Command20.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command20.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command20.Location = New System.Drawing.Point(15, 151)
        Me.Command20.Name = "Command20"
        Me.Command20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command20.Size = New System.Drawing.Size(60, 45)
        Me.Command20.TabIndex = 2
        Me.Command20.TabStop = False
        Me.Command20.Text = "Math Bonus"
        Me.Command20.UseVisualStyleBackColor = False
        Me.Command20.Visible = False
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.SystemColors.Control
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(875, 225)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(73, 33)
        Me.Label7.TabIndex = 51
        Me.Label7.Text = "Label7"
        Me.Label7.Visible = False
        '
        'TextLabel
        '
        Me.TextLabel.AutoSize = True
        Me.TextLabel.BackColor = System.Drawing.SystemColors.Control
        Me.TextLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextLabel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TextLabel.Location = New System.Drawing.Point(12, 660)
        Me.TextLabel.Name = "TextLabel"
        Me.TextLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextLabel.Size = New System.Drawing.Size(56, 14)
        Me.TextLabel.TabIndex = 50
        Me.TextLabel.Text = "Text Label"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.Control
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(774, 208)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(69, 33)
        Me.Label6.TabIndex = 49
        Me.Label6.Text = "Label6"
        Me.Label6.Visible = False
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.Control
        Me.Label5.Location = New System.Drawing.Point(9, 162)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(25, 25)
        Me.Label5.TabIndex = 48
        Me.Label5.Text = "1"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.Control
        Me.Label4.Location = New System.Drawing.Point(9, 106)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(25, 25)
        Me.Label4.TabIndex = 47
        Me.Label4.Text = "5"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.Control
        Me.Label1.Location = New System.Drawing.Point(6, 50)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(33, 25)
        Me.Label1.TabIndex = 46
        Me.Label1.Text = "10"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl8
        '
        Me.lbl8.BackColor = System.Drawing.SystemColors.Control
        Me.lbl8.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl8.Enabled = False
        Me.lbl8.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl8.Location = New System.Drawing.Point(537, 439)
        Me.lbl8.Name = "lbl8"
        Me.lbl8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl8.Size = New System.Drawing.Size(49, 49)
        Me.lbl8.TabIndex = 40
        Me.lbl8.Text = "8"
        Me.lbl8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl7
        '
        Me.lbl7.BackColor = System.Drawing.SystemColors.Control
        Me.lbl7.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl7.Enabled = False
        Me.lbl7.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl7.Location = New System.Drawing.Point(537, 383)
        Me.lbl7.Name = "lbl7"
        Me.lbl7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl7.Size = New System.Drawing.Size(49, 49)
        Me.lbl7.TabIndex = 39
        Me.lbl7.Text = "7"
        Me.lbl7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl6
        '
        Me.lbl6.BackColor = System.Drawing.SystemColors.Control
        Me.lbl6.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl6.Enabled = False
        Me.lbl6.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl6.Location = New System.Drawing.Point(537, 327)
        Me.lbl6.Name = "lbl6"
        Me.lbl6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl6.Size = New System.Drawing.Size(49, 49)
        Me.lbl6.TabIndex = 38
        Me.lbl6.Text = "6"
        Me.lbl6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_L5_4
        '
        Me._L5_4.BackColor = System.Drawing.SystemColors.Control
        Me._L5_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._L5_4.Enabled = False
        Me._L5_4.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._L5_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me._L5_4.Location = New System.Drawing.Point(537, 271)
        Me._L5_4.Name = "_L5_4"
        Me._L5_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L5_4.Size = New System.Drawing.Size(49, 49)
        Me._L5_4.TabIndex = 37
        Me._L5_4.Text = "5"
        Me._L5_4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_L4_3
        '
        Me._L4_3.BackColor = System.Drawing.SystemColors.Control
        Me._L4_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._L4_3.Enabled = False
        Me._L4_3.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._L4_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me._L4_3.Location = New System.Drawing.Point(11, 186)
        Me._L4_3.Name = "_L4_3"
        Me._L4_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L4_3.Size = New System.Drawing.Size(49, 49)
        Me._L4_3.TabIndex = 36
        Me._L4_3.Text = "4"
        Me._L4_3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl5
        '
        Me.lbl5.BackColor = System.Drawing.SystemColors.Control
        Me.lbl5.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl5.Enabled = False
        Me.lbl5.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl5.Location = New System.Drawing.Point(11, 130)
        Me.lbl5.Name = "lbl5"
        Me.lbl5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl5.Size = New System.Drawing.Size(49, 49)
        Me.lbl5.TabIndex = 35
        Me.lbl5.Text = "3"
        Me.lbl5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl2
        '
        Me.lbl2.BackColor = System.Drawing.SystemColors.Control
        Me.lbl2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl2.Enabled = False
        Me.lbl2.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl2.Location = New System.Drawing.Point(11, 76)
        Me.lbl2.Name = "lbl2"
        Me.lbl2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl2.Size = New System.Drawing.Size(49, 49)
        Me.lbl2.TabIndex = 34
        Me.lbl2.Text = "2"
        Me.lbl2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl1
        '
        Me.lbl1.BackColor = System.Drawing.SystemColors.Control
        Me.lbl1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl1.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl1.Location = New System.Drawing.Point(11, 20)
        Me.lbl1.Name = "lbl1"
        Me.lbl1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl1.Size = New System.Drawing.Size(49, 49)
        Me.lbl1.TabIndex = 33
        Me.lbl1.Text = "1"
        Me.lbl1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblT8
        '
        Me.lblT8.BackColor = System.Drawing.SystemColors.Control
        Me.lblT8.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblT8.Enabled = False
        Me.lblT8.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblT8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblT8.Location = New System.Drawing.Point(592, 186)
        Me.lblT8.Name = "lblT8"
        Me.lblT8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblT8.Size = New System.Drawing.Size(302, 49)
        Me.lblT8.TabIndex = 30
        Me.lblT8.Text = "Team Eight"
        '
        'lblT7
        '
        Me.lblT7.BackColor = System.Drawing.SystemColors.Control
        Me.lblT7.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblT7.Enabled = False
        Me.lblT7.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblT7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblT7.Location = New System.Drawing.Point(600, 383)
        Me.lblT7.Name = "lblT7"
        Me.lblT7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblT7.Size = New System.Drawing.Size(302, 49)
        Me.lblT7.TabIndex = 29
        Me.lblT7.Text = "Team Seven"
        '
        'lblT6
        '
        Me.lblT6.BackColor = System.Drawing.SystemColors.Control
        Me.lblT6.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblT6.Enabled = False
        Me.lblT6.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblT6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblT6.Location = New System.Drawing.Point(600, 327)
        Me.lblT6.Name = "lblT6"
        Me.lblT6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblT6.Size = New System.Drawing.Size(302, 49)
        Me.lblT6.TabIndex = 28
        Me.lblT6.Text = "Team Six"
        '
        'lblT5
        '
        Me.lblT5.BackColor = System.Drawing.SystemColors.Control
        Me.lblT5.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblT5.Enabled = False
        Me.lblT5.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblT5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblT5.Location = New System.Drawing.Point(602, 271)
        Me.lblT5.Name = "lblT5"
        Me.lblT5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblT5.Size = New System.Drawing.Size(300, 49)
        Me.lblT5.TabIndex = 27
        Me.lblT5.Text = "Team Five"
        '
        'lblT4
        '
        Me.lblT4.BackColor = System.Drawing.SystemColors.Control
        Me.lblT4.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblT4.Enabled = False
        Me.lblT4.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblT4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblT4.Location = New System.Drawing.Point(81, 439)
        Me.lblT4.Name = "lblT4"
        Me.lblT4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblT4.Size = New System.Drawing.Size(313, 49)
        Me.lblT4.TabIndex = 26
        Me.lblT4.Text = "Team Four"
        '
        'lblT3
        '
        Me.lblT3.BackColor = System.Drawing.SystemColors.Control
        Me.lblT3.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblT3.Enabled = False
        Me.lblT3.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblT3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblT3.Location = New System.Drawing.Point(81, 383)
        Me.lblT3.Name = "lblT3"
        Me.lblT3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblT3.Size = New System.Drawing.Size(313, 49)
        Me.lblT3.TabIndex = 25
        Me.lblT3.Text = "Team Three"
        '
        'lblT2
        '
        Me.lblT2.BackColor = System.Drawing.SystemColors.Control
        Me.lblT2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblT2.Enabled = False
        Me.lblT2.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblT2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblT2.Location = New System.Drawing.Point(81, 327)
        Me.lblT2.Name = "lblT2"
        Me.lblT2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblT2.Size = New System.Drawing.Size(313, 49)
        Me.lblT2.TabIndex = 24
        Me.lblT2.Text = "Team Two"
        '
        'lblT1
        '
        Me.lblT1.BackColor = System.Drawing.SystemColors.Control
        Me.lblT1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblT1.Enabled = False
        Me.lblT1.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblT1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblT1.Location = New System.Drawing.Point(73, 16)
        Me.lblT1.Name = "lblT1"
        Me.lblT1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblT1.Size = New System.Drawing.Size(313, 49)
        Me.lblT1.TabIndex = 23
        Me.lblT1.Text = "Team One"
        '
        'lblS8
        '
        Me.lblS8.BackColor = System.Drawing.SystemColors.Control
        Me.lblS8.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblS8.Enabled = False
        Me.lblS8.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblS8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblS8.Location = New System.Drawing.Point(918, 439)
        Me.lblS8.Name = "lblS8"
        Me.lblS8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblS8.Size = New System.Drawing.Size(65, 49)
        Me.lblS8.TabIndex = 20
        Me.lblS8.Text = "0"
        Me.lblS8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblS7
        '
        Me.lblS7.BackColor = System.Drawing.SystemColors.Control
        Me.lblS7.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblS7.Enabled = False
        Me.lblS7.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblS7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblS7.Location = New System.Drawing.Point(918, 383)
        Me.lblS7.Name = "lblS7"
        Me.lblS7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblS7.Size = New System.Drawing.Size(65, 49)
        Me.lblS7.TabIndex = 19
        Me.lblS7.Text = "0"
        Me.lblS7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblS6
        '
        Me.lblS6.BackColor = System.Drawing.SystemColors.Control
        Me.lblS6.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblS6.Enabled = False
        Me.lblS6.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblS6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblS6.Location = New System.Drawing.Point(918, 327)
        Me.lblS6.Name = "lblS6"
        Me.lblS6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblS6.Size = New System.Drawing.Size(65, 49)
        Me.lblS6.TabIndex = 18
        Me.lblS6.Text = "0"
        Me.lblS6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblS5
        '
        Me.lblS5.BackColor = System.Drawing.SystemColors.Control
        Me.lblS5.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblS5.Enabled = False
        Me.lblS5.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblS5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblS5.Location = New System.Drawing.Point(918, 271)
        Me.lblS5.Name = "lblS5"
        Me.lblS5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblS5.Size = New System.Drawing.Size(65, 49)
        Me.lblS5.TabIndex = 17
        Me.lblS5.Text = "0"
        Me.lblS5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblS4
        '
        Me.lblS4.BackColor = System.Drawing.SystemColors.Control
        Me.lblS4.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblS4.Enabled = False
        Me.lblS4.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblS4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblS4.Location = New System.Drawing.Point(389, 439)
        Me.lblS4.Name = "lblS4"
        Me.lblS4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblS4.Size = New System.Drawing.Size(65, 49)
        Me.lblS4.TabIndex = 16
        Me.lblS4.Text = "0"
        Me.lblS4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblS3
        '
        Me.lblS3.BackColor = System.Drawing.SystemColors.Control
        Me.lblS3.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblS3.Enabled = False
        Me.lblS3.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblS3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblS3.Location = New System.Drawing.Point(389, 383)
        Me.lblS3.Name = "lblS3"
        Me.lblS3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblS3.Size = New System.Drawing.Size(65, 49)
        Me.lblS3.TabIndex = 15
        Me.lblS3.Text = "0"
        Me.lblS3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblS2
        '
        Me.lblS2.BackColor = System.Drawing.SystemColors.Control
        Me.lblS2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblS2.Enabled = False
        Me.lblS2.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblS2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblS2.Location = New System.Drawing.Point(389, 327)
        Me.lblS2.Name = "lblS2"
        Me.lblS2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblS2.Size = New System.Drawing.Size(65, 49)
        Me.lblS2.TabIndex = 14
        Me.lblS2.Text = "0"
        Me.lblS2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblS1
        '
        Me.lblS1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblS1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblS1.Enabled = False
        Me.lblS1.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblS1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblS1.Location = New System.Drawing.Point(389, 271)
        Me.lblS1.Name = "lblS1"
        Me.lblS1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblS1.Size = New System.Drawing.Size(65, 49)
        Me.lblS1.TabIndex = 13
        Me.lblS1.Text = "99"
        Me.lblS1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'timerlabel
        '
        Me.timerlabel.BackColor = System.Drawing.SystemColors.Control
        Me.timerlabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.timerlabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.timerlabel.Font = New System.Drawing.Font("Arial", 72.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.timerlabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.timerlabel.Location = New System.Drawing.Point(20, 17)
        Me.timerlabel.Name = "timerlabel"
        Me.timerlabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.timerlabel.Size = New System.Drawing.Size(185, 113)
        Me.timerlabel.TabIndex = 12
        Me.timerlabel.Text = "0"
        Me.timerlabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Labelteam
        '
        Me.Labelteam.BackColor = System.Drawing.Color.Transparent
        Me.Labelteam.Cursor = System.Windows.Forms.Cursors.Default
        Me.Labelteam.Font = New System.Drawing.Font("Arial Black", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Labelteam.ForeColor = System.Drawing.Color.Maroon
        Me.Labelteam.Location = New System.Drawing.Point(279, 175)
        Me.Labelteam.Name = "Labelteam"
        Me.Labelteam.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Labelteam.Size = New System.Drawing.Size(599, 83)
        Me.Labelteam.TabIndex = 10
        Me.Labelteam.Text = "Team One"
        Me.Labelteam.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.Control
        Me.Label2.Location = New System.Drawing.Point(16, 137)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(185, 27)
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "Response Timer"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Labeltimerstate
        '
        Me.Labeltimerstate.BackColor = System.Drawing.Color.Transparent
        Me.Labeltimerstate.Cursor = System.Windows.Forms.Cursors.Default
        Me.Labeltimerstate.Font = New System.Drawing.Font("Arial Black", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Labeltimerstate.ForeColor = System.Drawing.Color.Yellow
        Me.Labeltimerstate.Location = New System.Drawing.Point(103, 168)
        Me.Labeltimerstate.Name = "Labeltimerstate"
        Me.Labeltimerstate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Labeltimerstate.Size = New System.Drawing.Size(161, 49)
        Me.Labeltimerstate.TabIndex = 7
        Me.Labeltimerstate.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Button1.Location = New System.Drawing.Point(164, 678)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(84, 32)
        Me.Button1.TabIndex = 52
        Me.Button1.Text = "sort"
        Me.Button1.UseVisualStyleBackColor = False
        Me.Button1.Visible = False
        '
        'lblQuestion
        '
        Me.lblQuestion.AutoSize = True
        Me.lblQuestion.BackColor = System.Drawing.Color.Transparent
        Me.lblQuestion.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblQuestion.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQuestion.Location = New System.Drawing.Point(83, 208)
        Me.lblQuestion.MaximumSize = New System.Drawing.Size(940, 370)
        Me.lblQuestion.Name = "lblQuestion"
        Me.lblQuestion.Size = New System.Drawing.Size(118, 44)
        Me.lblQuestion.TabIndex = 53
        Me.lblQuestion.UseCompatibleTextRendering = True
        Me.lblQuestion.Text = "Quest"
        Me.lblQuestion.Visible = False
        '
        'lblAns
        '
        Me.lblAns.AutoSize = True
        Me.lblAns.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAns.Location = New System.Drawing.Point(33, 54)
        Me.lblAns.Name = "lblAns"
        Me.lblAns.Size = New System.Drawing.Size(0, 10)
        Me.lblAns.TabIndex = 55
        Me.lblAns.Visible = False
        '
        'gbQuestTools
        '
        Me.gbQuestTools.BackColor = System.Drawing.Color.Transparent
        Me.gbQuestTools.Controls.Add(Me.btnAskQuestion)
        Me.gbQuestTools.Controls.Add(Me.btnRptQuestion)
        Me.gbQuestTools.Controls.Add(Me.lblAns)
        Me.gbQuestTools.Controls.Add(Me.btnAnswer)
        Me.gbQuestTools.Location = New System.Drawing.Point(313, 660)
        Me.gbQuestTools.Name = "gbQuestTools"
        Me.gbQuestTools.Size = New System.Drawing.Size(309, 61)
        Me.gbQuestTools.TabIndex = 54
        Me.gbQuestTools.TabStop = False
        Me.gbQuestTools.Text = "Question Control Console"
        Me.gbQuestTools.Visible = False
        '
        'btnAskQuestion
        '
        Me.btnAskQuestion.BackColor = System.Drawing.Color.GhostWhite
        Me.btnAskQuestion.Location = New System.Drawing.Point(209, 17)
        Me.btnAskQuestion.Name = "btnAskQuestion"
        Me.btnAskQuestion.Size = New System.Drawing.Size(90, 31)
        Me.btnAskQuestion.TabIndex = 2
        Me.btnAskQuestion.Text = "Next Question"
        Me.btnAskQuestion.UseVisualStyleBackColor = False
        '
        'btnRptQuestion
        '
        Me.btnRptQuestion.BackColor = System.Drawing.Color.GhostWhite
        Me.btnRptQuestion.Location = New System.Drawing.Point(113, 17)
        Me.btnRptQuestion.Name = "btnRptQuestion"
        Me.btnRptQuestion.Size = New System.Drawing.Size(90, 31)
        Me.btnRptQuestion.TabIndex = 1
        Me.btnRptQuestion.Text = "Repeat Quest."
        Me.btnRptQuestion.UseVisualStyleBackColor = False
        '
        'btnAnswer
        '
        Me.btnAnswer.BackColor = System.Drawing.Color.GhostWhite
        Me.btnAnswer.Location = New System.Drawing.Point(19, 17)
        Me.btnAnswer.Name = "btnAnswer"
        Me.btnAnswer.Size = New System.Drawing.Size(88, 31)
        Me.btnAnswer.TabIndex = 0
        Me.btnAnswer.Text = "Answer"
        Me.btnAnswer.UseVisualStyleBackColor = False
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Option10)
        Me.GroupBox2.Controls.Add(Me.Option1)
        Me.GroupBox2.Controls.Add(Me.Option5)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Location = New System.Drawing.Point(464, 20)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(49, 199)
        Me.GroupBox2.TabIndex = 56
        Me.GroupBox2.TabStop = False
        '
        'gbScienceBowl
        '
        Me.gbScienceBowl.BackColor = System.Drawing.Color.Transparent
        Me.gbScienceBowl.Controls.Add(Me.Label8)
        Me.gbScienceBowl.Controls.Add(Me.btnQuestionSB)
        Me.gbScienceBowl.Controls.Add(Me.btnRepeatSB)
        Me.gbScienceBowl.Controls.Add(Me.btnAnsSB)
        Me.gbScienceBowl.Location = New System.Drawing.Point(593, 657)
        Me.gbScienceBowl.Name = "gbScienceBowl"
        Me.gbScienceBowl.Size = New System.Drawing.Size(309, 61)
        Me.gbScienceBowl.TabIndex = 60
        Me.gbScienceBowl.TabStop = False
        Me.gbScienceBowl.Text = "Science Bowl Questions"
        Me.gbScienceBowl.Visible = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(29, 55)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(0, 10)
        Me.Label8.TabIndex = 31
        Me.Label8.Visible = False
        '
        'btnQuestionSB
        '
        Me.btnQuestionSB.BackColor = System.Drawing.Color.GhostWhite
        Me.btnQuestionSB.Location = New System.Drawing.Point(209, 17)
        Me.btnQuestionSB.Name = "btnQuestionSB"
        Me.btnQuestionSB.Size = New System.Drawing.Size(90, 31)
        Me.btnQuestionSB.TabIndex = 2
        Me.btnQuestionSB.Text = "Next Question"
        Me.btnQuestionSB.UseVisualStyleBackColor = False
        '
        'btnRepeatSB
        '
        Me.btnRepeatSB.BackColor = System.Drawing.Color.GhostWhite
        Me.btnRepeatSB.Location = New System.Drawing.Point(113, 17)
        Me.btnRepeatSB.Name = "btnRepeatSB"
        Me.btnRepeatSB.Size = New System.Drawing.Size(90, 31)
        Me.btnRepeatSB.TabIndex = 1
        Me.btnRepeatSB.Text = "Repeat Quest."
        Me.btnRepeatSB.UseVisualStyleBackColor = False
        '
        'btnAnsSB
        '
        Me.btnAnsSB.BackColor = System.Drawing.Color.GhostWhite
        Me.btnAnsSB.Location = New System.Drawing.Point(19, 17)
        Me.btnAnsSB.Name = "btnAnsSB"
        Me.btnAnsSB.Size = New System.Drawing.Size(88, 31)
        Me.btnAnsSB.TabIndex = 0
        Me.btnAnsSB.Text = "Answer"
        Me.btnAnsSB.UseVisualStyleBackColor = False
        '
        'btnSolution
        '
        Me.btnSolution.BackColor = System.Drawing.Color.GhostWhite
        Me.btnSolution.Enabled = False
        Me.btnSolution.Location = New System.Drawing.Point(908, 674)
        Me.btnSolution.Name = "btnSolution"
        Me.btnSolution.Size = New System.Drawing.Size(88, 31)
        Me.btnSolution.TabIndex = 60
        Me.btnSolution.Text = "Solution"
        Me.btnSolution.UseVisualStyleBackColor = False
        Me.btnSolution.Visible = False
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Location = New System.Drawing.Point(309, 0)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.ScrollBarsEnabled = False
        Me.WebBrowser1.Size = New System.Drawing.Size(321, 179)
        Me.WebBrowser1.TabIndex = 61
        Me.WebBrowser1.Visible = False
        '
        'clocklabel
        '
        Me.clocklabel.BackColor = System.Drawing.SystemColors.Control
        Me.clocklabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.clocklabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.clocklabel.Font = New System.Drawing.Font("Arial", 72.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.clocklabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.clocklabel.Location = New System.Drawing.Point(21, 18)
        Me.clocklabel.Name = "clocklabel"
        Me.clocklabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.clocklabel.Size = New System.Drawing.Size(315, 106)
        Me.clocklabel.TabIndex = 11
        Me.clocklabel.Text = "15:00"
        Me.clocklabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.Control
        Me.Label9.Location = New System.Drawing.Point(100, 136)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(177, 28)
        Me.Label9.TabIndex = 6
        Me.Label9.Text = "Match Timer"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.MidnightBlue
        Me.GroupBox1.Controls.Add(Me.clocklabel)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Location = New System.Drawing.Point(636, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(358, 170)
        Me.GroupBox1.TabIndex = 63
        Me.GroupBox1.TabStop = False
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.MidnightBlue
        Me.GroupBox3.Controls.Add(Me.timerlabel)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Location = New System.Drawing.Point(81, 4)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(222, 167)
        Me.GroupBox3.TabIndex = 64
        Me.GroupBox3.TabStop = False
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.Color.MidnightBlue
        Me.GroupBox5.Controls.Add(Me.namelabel)
        Me.GroupBox5.Controls.Add(Me.lbl1)
        Me.GroupBox5.Controls.Add(Me.GroupBox2)
        Me.GroupBox5.Controls.Add(Me.lbl2)
        Me.GroupBox5.Controls.Add(Me.lbl5)
        Me.GroupBox5.Controls.Add(Me._L4_3)
        Me.GroupBox5.Controls.Add(Me.lblT8)
        Me.GroupBox5.Controls.Add(Me.lblT1)
        Me.GroupBox5.Location = New System.Drawing.Point(8, 255)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(986, 396)
        Me.GroupBox5.TabIndex = 66
        Me.GroupBox5.TabStop = False
        '
        'namelabel
        '
        Me.namelabel.BackColor = System.Drawing.SystemColors.Control
        Me.namelabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.namelabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.namelabel.Font = New System.Drawing.Font("Arial Black", 63.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.namelabel.ForeColor = System.Drawing.Color.Maroon
        Me.namelabel.Location = New System.Drawing.Point(12, 255)
        Me.namelabel.Name = "namelabel"
        Me.namelabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.namelabel.Size = New System.Drawing.Size(963, 116)
        Me.namelabel.TabIndex = 0
        Me.namelabel.Text = "Inquisitor"
        Me.namelabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LeaderBoard
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.RoyalBlue
        Me.ClientSize = New System.Drawing.Size(1008, 727)
        Me.Controls.Add(Me.Labelteam)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.gbQuestTools)
        Me.Controls.Add(Me.gbScienceBowl)
        Me.Controls.Add(Me.btnSolution)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Commandsetupmenu)
        Me.Controls.Add(Me.CommandB)
        Me.Controls.Add(Me.CommandA)
        Me.Controls.Add(Me.CommandT)
        Me.Controls.Add(Me.Command20)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.TextLabel)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.lbl8)
        Me.Controls.Add(Me.lbl7)
        Me.Controls.Add(Me.lbl6)
        Me.Controls.Add(Me._L5_4)
        Me.Controls.Add(Me.lblT7)
        Me.Controls.Add(Me.lblT6)
        Me.Controls.Add(Me.lblT5)
        Me.Controls.Add(Me.lblT4)
        Me.Controls.Add(Me.lblT3)
        Me.Controls.Add(Me.lblT2)
        Me.Controls.Add(Me.lblS8)
        Me.Controls.Add(Me.lblS7)
        Me.Controls.Add(Me.lblS6)
        Me.Controls.Add(Me.lblS5)
        Me.Controls.Add(Me.lblS4)
        Me.Controls.Add(Me.lblS3)
        Me.Controls.Add(Me.lblS2)
        Me.Controls.Add(Me.lblS1)
        Me.Controls.Add(Me.Labeltimerstate)
        Me.Controls.Add(Me.lblQuestion)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.WebBrowser1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyPreview = True
        Me.Location = New System.Drawing.Point(4, 23)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "LeaderBoard"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "LeaderBoard Scoreboard"
        Me.gbQuestTools.ResumeLayout(False)
        Me.gbQuestTools.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.gbScienceBowl.ResumeLayout(False)
        Me.gbScienceBowl.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region
End Class
#End Region
