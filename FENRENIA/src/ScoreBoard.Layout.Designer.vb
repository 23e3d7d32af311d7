Partial Class ScoreBoard
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.TimerBlink = New System.Windows.Forms.Timer(Me.components)
        Me.ResponseTimer = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.porttimer = New System.Windows.Forms.Timer(Me.components)
        Me.soundtimer = New System.Windows.Forms.Timer(Me.components)
        Me.Commandsetupmenu = New System.Windows.Forms.Button()
        Me.CommandB = New System.Windows.Forms.Button()
        Me.CommandA = New System.Windows.Forms.Button()
        Me.CommandT = New System.Windows.Forms.Button()
        Me.Command20 = New System.Windows.Forms.Button()
        Me.TextLabel = New System.Windows.Forms.Label()
        Me.bscorelabel = New System.Windows.Forms.Label()
        Me.LabelBeta = New System.Windows.Forms.Label()
        Me.LabelGamma = New System.Windows.Forms.Label()
        Me.Labelalpha = New System.Windows.Forms.Label()
        Me.gscorelabel = New System.Windows.Forms.Label()
        Me.ascorelabel = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.timerlabel = New System.Windows.Forms.Label()
        Me.ClockLabel = New System.Windows.Forms.Label()
        Me.namelabel = New System.Windows.Forms.Label()
        Me.Labelteam = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Labeltimerstate = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.gbQuestTools = New System.Windows.Forms.GroupBox()
        Me.lblAns = New System.Windows.Forms.Label()
        Me.btnAskQuestion = New System.Windows.Forms.Button()
        Me.btnRptQuestion = New System.Windows.Forms.Button()
        Me.btnAnswer = New System.Windows.Forms.Button()
        Me.Option10 = New System.Windows.Forms.RadioButton()
        Me.Option5 = New System.Windows.Forms.RadioButton()
        Me.Option1 = New System.Windows.Forms.RadioButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.btnG4 = New System.Windows.Forms.Button()
        Me.BtnG10 = New System.Windows.Forms.Button()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.btnB10 = New System.Windows.Forms.Button()
        Me.btnB4 = New System.Windows.Forms.Button()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.btnA4 = New System.Windows.Forms.Button()
        Me.btnA10 = New System.Windows.Forms.Button()
        Me.gbScienceBowl = New System.Windows.Forms.GroupBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.btnQuestionSB = New System.Windows.Forms.Button()
        Me.btnRepeatSB = New System.Windows.Forms.Button()
        Me.btnAnsSB = New System.Windows.Forms.Button()
        Me.btnSolution = New System.Windows.Forms.Button()
        Me.gbScoreIncrement = New System.Windows.Forms.GroupBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.lblQuestion = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.gbQuestTools.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.gbScienceBowl.SuspendLayout()
        Me.gbScoreIncrement.SuspendLayout()
        Me.SuspendLayout()
        '
        'TimerBlink
        '
        Me.TimerBlink.Interval = 500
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
        Me.soundtimer.Interval = 400
        '
        'Commandsetupmenu
        '
        Me.Commandsetupmenu.BackColor = System.Drawing.SystemColors.Control
        Me.Commandsetupmenu.Cursor = System.Windows.Forms.Cursors.Default
        Me.Commandsetupmenu.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Commandsetupmenu.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Commandsetupmenu.Location = New System.Drawing.Point(52, 675)
        Me.Commandsetupmenu.Name = "Commandsetupmenu"
        Me.Commandsetupmenu.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Commandsetupmenu.Size = New System.Drawing.Size(97, 33)
        Me.Commandsetupmenu.TabIndex = 4
        Me.Commandsetupmenu.TabStop = False
        Me.Commandsetupmenu.Text = "Set-up Menu"
        Me.Commandsetupmenu.UseVisualStyleBackColor = False
        '
        'CommandB
        '
        Me.CommandB.BackColor = System.Drawing.SystemColors.Control
        Me.CommandB.Cursor = System.Windows.Forms.Cursors.Default
        Me.CommandB.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CommandB.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CommandB.Location = New System.Drawing.Point(4, 72)
        Me.CommandB.Name = "CommandB"
        Me.CommandB.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CommandB.Size = New System.Drawing.Size(58, 47)
        Me.CommandB.TabIndex = 3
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
        Me.CommandA.Location = New System.Drawing.Point(4, 124)
        Me.CommandA.Name = "CommandA"
        Me.CommandA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CommandA.Size = New System.Drawing.Size(58, 53)
        Me.CommandA.TabIndex = 2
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
        Me.CommandT.Location = New System.Drawing.Point(4, 12)
        Me.CommandT.Name = "CommandT"
        Me.CommandT.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CommandT.Size = New System.Drawing.Size(58, 54)
        Me.CommandT.TabIndex = 1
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
        Me.Command20.Location = New System.Drawing.Point(4, 183)
        Me.Command20.Name = "Command20"
        Me.Command20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command20.Size = New System.Drawing.Size(58, 54)
        Me.Command20.TabIndex = 0
        Me.Command20.TabStop = False
        Me.Command20.Text = "Math Bonus"
        Me.Command20.UseVisualStyleBackColor = False
        Me.Command20.Visible = False
        '
        'TextLabel
        '
        Me.TextLabel.AutoSize = True
        Me.TextLabel.BackColor = System.Drawing.SystemColors.Control
        Me.TextLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextLabel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TextLabel.Location = New System.Drawing.Point(50, 650)
        Me.TextLabel.Name = "TextLabel"
        Me.TextLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextLabel.Size = New System.Drawing.Size(56, 14)
        Me.TextLabel.TabIndex = 26
        Me.TextLabel.Text = "Text Label"
        '
        'bscorelabel
        '
        Me.bscorelabel.BackColor = System.Drawing.SystemColors.Control
        Me.bscorelabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.bscorelabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.bscorelabel.Font = New System.Drawing.Font("Arial", 99.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bscorelabel.ForeColor = System.Drawing.Color.Black
        Me.bscorelabel.Location = New System.Drawing.Point(19, 16)
        Me.bscorelabel.Name = "bscorelabel"
        Me.bscorelabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.bscorelabel.Size = New System.Drawing.Size(281, 154)
        Me.bscorelabel.TabIndex = 24
        Me.bscorelabel.Text = "0"
        Me.bscorelabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelBeta
        '
        Me.LabelBeta.BackColor = System.Drawing.SystemColors.Control
        Me.LabelBeta.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelBeta.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelBeta.Font = New System.Drawing.Font("Arial Black", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelBeta.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelBeta.Location = New System.Drawing.Point(684, 456)
        Me.LabelBeta.Name = "LabelBeta"
        Me.LabelBeta.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelBeta.Size = New System.Drawing.Size(307, 28)
        Me.LabelBeta.TabIndex = 23
        Me.LabelBeta.Text = "Beta"
        Me.LabelBeta.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LabelGamma
        '
        Me.LabelGamma.BackColor = System.Drawing.SystemColors.Control
        Me.LabelGamma.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelGamma.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelGamma.Font = New System.Drawing.Font("Arial Black", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGamma.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelGamma.Location = New System.Drawing.Point(359, 456)
        Me.LabelGamma.Name = "LabelGamma"
        Me.LabelGamma.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelGamma.Size = New System.Drawing.Size(319, 28)
        Me.LabelGamma.TabIndex = 22
        Me.LabelGamma.Text = "Gamma"
        Me.LabelGamma.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Labelalpha
        '
        Me.Labelalpha.BackColor = System.Drawing.SystemColors.Control
        Me.Labelalpha.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Labelalpha.Cursor = System.Windows.Forms.Cursors.Default
        Me.Labelalpha.Font = New System.Drawing.Font("Arial Black", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Labelalpha.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Labelalpha.Location = New System.Drawing.Point(53, 456)
        Me.Labelalpha.Name = "Labelalpha"
        Me.Labelalpha.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Labelalpha.Size = New System.Drawing.Size(297, 28)
        Me.Labelalpha.TabIndex = 21
        Me.Labelalpha.Text = "Alpha"
        Me.Labelalpha.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'gscorelabel
        '
        Me.gscorelabel.BackColor = System.Drawing.SystemColors.Control
        Me.gscorelabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.gscorelabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.gscorelabel.Font = New System.Drawing.Font("Arial", 99.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gscorelabel.ForeColor = System.Drawing.Color.Black
        Me.gscorelabel.Location = New System.Drawing.Point(10, 16)
        Me.gscorelabel.Name = "gscorelabel"
        Me.gscorelabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.gscorelabel.Size = New System.Drawing.Size(295, 154)
        Me.gscorelabel.TabIndex = 20
        Me.gscorelabel.Text = "0"
        Me.gscorelabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ascorelabel
        '
        Me.ascorelabel.BackColor = System.Drawing.SystemColors.Control
        Me.ascorelabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ascorelabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.ascorelabel.Font = New System.Drawing.Font("Arial", 99.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ascorelabel.ForeColor = System.Drawing.Color.Black
        Me.ascorelabel.Location = New System.Drawing.Point(13, 16)
        Me.ascorelabel.Name = "ascorelabel"
        Me.ascorelabel.Size = New System.Drawing.Size(279, 154)
        Me.ascorelabel.TabIndex = 19
        Me.ascorelabel.Text = "0"
        Me.ascorelabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.Control
        Me.Label5.Location = New System.Drawing.Point(3, 205)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(25, 25)
        Me.Label5.TabIndex = 17
        Me.Label5.Text = "1"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.Control
        Me.Label4.Location = New System.Drawing.Point(3, 141)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(25, 25)
        Me.Label4.TabIndex = 16
        Me.Label4.Text = "5"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.Control
        Me.Label1.Location = New System.Drawing.Point(3, 81)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(34, 25)
        Me.Label1.TabIndex = 15
        Me.Label1.Text = "10"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'timerlabel
        '
        Me.timerlabel.BackColor = System.Drawing.SystemColors.Control
        Me.timerlabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.timerlabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.timerlabel.Font = New System.Drawing.Font("Arial", 72.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.timerlabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.timerlabel.Location = New System.Drawing.Point(20, 19)
        Me.timerlabel.Name = "timerlabel"
        Me.timerlabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.timerlabel.Size = New System.Drawing.Size(163, 112)
        Me.timerlabel.TabIndex = 11
        Me.timerlabel.Text = "0"
        Me.timerlabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ClockLabel
        '
        Me.ClockLabel.BackColor = System.Drawing.SystemColors.Control
        Me.ClockLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ClockLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.ClockLabel.Font = New System.Drawing.Font("Arial", 72.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClockLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ClockLabel.Location = New System.Drawing.Point(17, 19)
        Me.ClockLabel.Name = "ClockLabel"
        Me.ClockLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ClockLabel.Size = New System.Drawing.Size(313, 120)
        Me.ClockLabel.TabIndex = 10
        Me.ClockLabel.Text = "15:00"
        Me.ClockLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'namelabel
        '
        Me.namelabel.BackColor = System.Drawing.SystemColors.Control
        Me.namelabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.namelabel.Font = New System.Drawing.Font("Arial Black", 72.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.namelabel.ForeColor = System.Drawing.Color.Maroon
        Me.namelabel.Location = New System.Drawing.Point(22, 16)
        Me.namelabel.Name = "namelabel"
        Me.namelabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.namelabel.Size = New System.Drawing.Size(896, 129)
        Me.namelabel.TabIndex = 9
        Me.namelabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Labelteam
        '
        Me.Labelteam.BackColor = System.Drawing.Color.Transparent
        Me.Labelteam.Cursor = System.Windows.Forms.Cursors.Default
        Me.Labelteam.Font = New System.Drawing.Font("Arial Black", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Labelteam.ForeColor = System.Drawing.Color.Maroon
        Me.Labelteam.Location = New System.Drawing.Point(82, 187)
        Me.Labelteam.Name = "Labelteam"
        Me.Labelteam.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Labelteam.Size = New System.Drawing.Size(874, 77)
        Me.Labelteam.TabIndex = 8
        Me.Labelteam.Text = "Team One"
        Me.Labelteam.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.Control
        Me.Label2.Location = New System.Drawing.Point(25, 136)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(152, 25)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "Response Timer"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.Control
        Me.Label3.Location = New System.Drawing.Point(92, 143)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(177, 28)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Match Timer"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Labeltimerstate
        '
        Me.Labeltimerstate.BackColor = System.Drawing.Color.Transparent
        Me.Labeltimerstate.Cursor = System.Windows.Forms.Cursors.Default
        Me.Labeltimerstate.Font = New System.Drawing.Font("Arial Black", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Labeltimerstate.ForeColor = System.Drawing.Color.Yellow
        Me.Labeltimerstate.Location = New System.Drawing.Point(74, 177)
        Me.Labeltimerstate.Name = "Labeltimerstate"
        Me.Labeltimerstate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Labeltimerstate.Size = New System.Drawing.Size(197, 42)
        Me.Labeltimerstate.TabIndex = 5
        Me.Labeltimerstate.Text = "Toss UP"
        Me.Labeltimerstate.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Labeltimerstate.Visible = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label6.Location = New System.Drawing.Point(965, 187)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(39, 14)
        Me.Label6.TabIndex = 29
        Me.Label6.Text = "Label6"
        Me.Label6.Visible = False
        '
        'gbQuestTools
        '
        Me.gbQuestTools.BackColor = System.Drawing.Color.Transparent
        Me.gbQuestTools.Controls.Add(Me.lblAns)
        Me.gbQuestTools.Controls.Add(Me.btnAskQuestion)
        Me.gbQuestTools.Controls.Add(Me.btnRptQuestion)
        Me.gbQuestTools.Controls.Add(Me.btnAnswer)
        Me.gbQuestTools.Location = New System.Drawing.Point(266, 674)
        Me.gbQuestTools.Name = "gbQuestTools"
        Me.gbQuestTools.Size = New System.Drawing.Size(309, 61)
        Me.gbQuestTools.TabIndex = 30
        Me.gbQuestTools.TabStop = False
        Me.gbQuestTools.Text = "Question Control Console"
        Me.gbQuestTools.Visible = False
        '
        'lblAns
        '
        Me.lblAns.AutoSize = True
        Me.lblAns.BackColor = System.Drawing.Color.Transparent
        Me.lblAns.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAns.Location = New System.Drawing.Point(29, 55)
        Me.lblAns.Name = "lblAns"
        Me.lblAns.Size = New System.Drawing.Size(0, 10)
        Me.lblAns.TabIndex = 31
        Me.lblAns.Visible = False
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
        Me.btnAnswer.Location = New System.Drawing.Point(19, 15)
        Me.btnAnswer.Name = "btnAnswer"
        Me.btnAnswer.Size = New System.Drawing.Size(88, 31)
        Me.btnAnswer.TabIndex = 0
        Me.btnAnswer.Text = "Answer"
        Me.btnAnswer.UseVisualStyleBackColor = False
        '
        'Option10
        '
        Me.Option10.BackColor = System.Drawing.Color.Transparent
        Me.Option10.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Option10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option10.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Option10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option10.Location = New System.Drawing.Point(11, 40)
        Me.Option10.Name = "Option10"
        Me.Option10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option10.Size = New System.Drawing.Size(17, 25)
        Me.Option10.TabIndex = 12
        Me.Option10.UseVisualStyleBackColor = False
        '
        'Option5
        '
        Me.Option5.BackColor = System.Drawing.Color.Transparent
        Me.Option5.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Option5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Option5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option5.Location = New System.Drawing.Point(11, 109)
        Me.Option5.Name = "Option5"
        Me.Option5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option5.Size = New System.Drawing.Size(17, 25)
        Me.Option5.TabIndex = 13
        Me.Option5.UseVisualStyleBackColor = False
        '
        'Option1
        '
        Me.Option1.BackColor = System.Drawing.Color.Transparent
        Me.Option1.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Option1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Option1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option1.Location = New System.Drawing.Point(11, 173)
        Me.Option1.Name = "Option1"
        Me.Option1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option1.Size = New System.Drawing.Size(17, 25)
        Me.Option1.TabIndex = 14
        Me.Option1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Option1.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.MidnightBlue
        Me.GroupBox1.Controls.Add(Me.namelabel)
        Me.GroupBox1.Location = New System.Drawing.Point(52, 487)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(939, 160)
        Me.GroupBox1.TabIndex = 35
        Me.GroupBox1.TabStop = False
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.MidnightBlue
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.ClockLabel)
        Me.GroupBox2.Location = New System.Drawing.Point(640, 0)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(351, 174)
        Me.GroupBox2.TabIndex = 36
        Me.GroupBox2.TabStop = False
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.MidnightBlue
        Me.GroupBox3.Controls.Add(Me.timerlabel)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Location = New System.Drawing.Point(68, 0)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(203, 174)
        Me.GroupBox3.TabIndex = 37
        Me.GroupBox3.TabStop = False
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.MidnightBlue
        Me.GroupBox4.Controls.Add(Me.btnG4)
        Me.GroupBox4.Controls.Add(Me.BtnG10)
        Me.GroupBox4.Controls.Add(Me.gscorelabel)
        Me.GroupBox4.Location = New System.Drawing.Point(359, 267)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(319, 186)
        Me.GroupBox4.TabIndex = 38
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Visible = False
        '
        'btnG4
        '
        Me.btnG4.BackColor = System.Drawing.Color.CornflowerBlue
        Me.btnG4.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnG4.Location = New System.Drawing.Point(21, 19)
        Me.btnG4.Name = "btnG4"
        Me.btnG4.Size = New System.Drawing.Size(39, 26)
        Me.btnG4.TabIndex = 45
        Me.btnG4.Text = "4"
        Me.btnG4.UseVisualStyleBackColor = False
        '
        'BtnG10
        '
        Me.BtnG10.BackColor = System.Drawing.Color.CornflowerBlue
        Me.BtnG10.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.BtnG10.Location = New System.Drawing.Point(21, 144)
        Me.BtnG10.Name = "BtnG10"
        Me.BtnG10.Size = New System.Drawing.Size(36, 26)
        Me.BtnG10.TabIndex = 47
        Me.BtnG10.Text = "10"
        Me.BtnG10.UseVisualStyleBackColor = False
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.Color.MidnightBlue
        Me.GroupBox5.Controls.Add(Me.btnB10)
        Me.GroupBox5.Controls.Add(Me.btnB4)
        Me.GroupBox5.Controls.Add(Me.bscorelabel)
        Me.GroupBox5.Location = New System.Drawing.Point(670, 267)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(321, 186)
        Me.GroupBox5.TabIndex = 39
        Me.GroupBox5.TabStop = False
        '
        'btnB10
        '
        Me.btnB10.BackColor = System.Drawing.Color.CornflowerBlue
        Me.btnB10.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnB10.Location = New System.Drawing.Point(32, 144)
        Me.btnB10.Name = "btnB10"
        Me.btnB10.Size = New System.Drawing.Size(36, 26)
        Me.btnB10.TabIndex = 48
        Me.btnB10.Text = "10"
        Me.btnB10.UseVisualStyleBackColor = False
        '
        'btnB4
        '
        Me.btnB4.BackColor = System.Drawing.Color.CornflowerBlue
        Me.btnB4.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnB4.Location = New System.Drawing.Point(29, 19)
        Me.btnB4.Name = "btnB4"
        Me.btnB4.Size = New System.Drawing.Size(39, 26)
        Me.btnB4.TabIndex = 46
        Me.btnB4.Text = "4"
        Me.btnB4.UseVisualStyleBackColor = False
        '
        'GroupBox6
        '
        Me.GroupBox6.BackColor = System.Drawing.Color.MidnightBlue
        Me.GroupBox6.Controls.Add(Me.btnA4)
        Me.GroupBox6.Controls.Add(Me.btnA10)
        Me.GroupBox6.Controls.Add(Me.ascorelabel)
        Me.GroupBox6.Location = New System.Drawing.Point(52, 267)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(311, 186)
        Me.GroupBox6.TabIndex = 40
        Me.GroupBox6.TabStop = False
        '
        'btnA4
        '
        Me.btnA4.BackColor = System.Drawing.Color.CornflowerBlue
        Me.btnA4.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnA4.Location = New System.Drawing.Point(17, 19)
        Me.btnA4.Name = "btnA4"
        Me.btnA4.Size = New System.Drawing.Size(36, 26)
        Me.btnA4.TabIndex = 43
        Me.btnA4.Text = "4"
        Me.btnA4.UseVisualStyleBackColor = False
        '
        'btnA10
        '
        Me.btnA10.BackColor = System.Drawing.Color.CornflowerBlue
        Me.btnA10.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnA10.Location = New System.Drawing.Point(17, 144)
        Me.btnA10.Name = "btnA10"
        Me.btnA10.Size = New System.Drawing.Size(36, 26)
        Me.btnA10.TabIndex = 44
        Me.btnA10.Text = "10"
        Me.btnA10.UseVisualStyleBackColor = False
        '
        'gbScienceBowl
        '
        Me.gbScienceBowl.BackColor = System.Drawing.Color.Transparent
        Me.gbScienceBowl.Controls.Add(Me.Label7)
        Me.gbScienceBowl.Controls.Add(Me.btnQuestionSB)
        Me.gbScienceBowl.Controls.Add(Me.btnRepeatSB)
        Me.gbScienceBowl.Controls.Add(Me.btnAnsSB)
        Me.gbScienceBowl.Location = New System.Drawing.Point(587, 678)
        Me.gbScienceBowl.Name = "gbScienceBowl"
        Me.gbScienceBowl.Size = New System.Drawing.Size(296, 61)
        Me.gbScienceBowl.TabIndex = 42
        Me.gbScienceBowl.TabStop = False
        Me.gbScienceBowl.Text = "Science Bowl Questions"
        Me.gbScienceBowl.Visible = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(29, 55)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(0, 10)
        Me.Label7.TabIndex = 31
        '
        'btnQuestionSB
        '
        Me.btnQuestionSB.BackColor = System.Drawing.Color.GhostWhite
        Me.btnQuestionSB.Location = New System.Drawing.Point(199, 17)
        Me.btnQuestionSB.Name = "btnQuestionSB"
        Me.btnQuestionSB.Size = New System.Drawing.Size(90, 31)
        Me.btnQuestionSB.TabIndex = 2
        Me.btnQuestionSB.Text = "Next Question"
        Me.btnQuestionSB.UseVisualStyleBackColor = False
        '
        'btnRepeatSB
        '
        Me.btnRepeatSB.BackColor = System.Drawing.Color.GhostWhite
        Me.btnRepeatSB.Location = New System.Drawing.Point(103, 17)
        Me.btnRepeatSB.Name = "btnRepeatSB"
        Me.btnRepeatSB.Size = New System.Drawing.Size(90, 31)
        Me.btnRepeatSB.TabIndex = 1
        Me.btnRepeatSB.Text = "Repeat Quest."
        Me.btnRepeatSB.UseVisualStyleBackColor = False
        '
        'btnAnsSB
        '
        Me.btnAnsSB.BackColor = System.Drawing.Color.GhostWhite
        Me.btnAnsSB.Location = New System.Drawing.Point(9, 17)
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
        Me.btnSolution.Location = New System.Drawing.Point(889, 699)
        Me.btnSolution.Name = "btnSolution"
        Me.btnSolution.Size = New System.Drawing.Size(88, 31)
        Me.btnSolution.TabIndex = 32
        Me.btnSolution.Text = "Solution"
        Me.btnSolution.UseVisualStyleBackColor = False
        Me.btnSolution.Visible = False
        '
        'gbScoreIncrement
        '
        Me.gbScoreIncrement.Controls.Add(Me.Option1)
        Me.gbScoreIncrement.Controls.Add(Me.Option5)
        Me.gbScoreIncrement.Controls.Add(Me.Option10)
        Me.gbScoreIncrement.Controls.Add(Me.Label5)
        Me.gbScoreIncrement.Controls.Add(Me.Label4)
        Me.gbScoreIncrement.Controls.Add(Me.Label1)
        Me.gbScoreIncrement.Location = New System.Drawing.Point(4, 258)
        Me.gbScoreIncrement.Name = "gbScoreIncrement"
        Me.gbScoreIncrement.Size = New System.Drawing.Size(43, 244)
        Me.gbScoreIncrement.TabIndex = 43
        Me.gbScoreIncrement.TabStop = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(965, 205)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(39, 14)
        Me.Label8.TabIndex = 49
        Me.Label8.Text = "Label8"
        Me.Label8.Visible = False
        '
        'lblQuestion
        '
        Me.lblQuestion.AutoSize = True
        Me.lblQuestion.BackColor = System.Drawing.Color.Transparent
        Me.lblQuestion.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblQuestion.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQuestion.Location = New System.Drawing.Point(997, 107)
        Me.lblQuestion.MaximumSize = New System.Drawing.Size(940, 370)
        Me.lblQuestion.Name = "lblQuestion"
        Me.lblQuestion.Size = New System.Drawing.Size(70, 24)
        Me.lblQuestion.TabIndex = 32
        Me.lblQuestion.UseCompatibleTextRendering = True
        Me.lblQuestion.Text = "Label7"
        Me.lblQuestion.Visible = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(965, 228)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(39, 14)
        Me.Label9.TabIndex = 51
        Me.Label9.Text = "Label9"
        Me.Label9.Visible = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(962, 246)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(45, 14)
        Me.Label10.TabIndex = 52
        Me.Label10.Text = "Label10"
        Me.Label10.Visible = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Location = New System.Drawing.Point(281, 33)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(78, 24)
        Me.Label11.TabIndex = 53
        Me.Label11.Text = "Team 1"
        Me.Label11.Visible = False
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Location = New System.Drawing.Point(277, 144)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(360, 179)
        Me.WebBrowser1.TabIndex = 50
        Me.WebBrowser1.Visible = False
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.White
        Me.Label14.Location = New System.Drawing.Point(531, 32)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(22, 24)
        Me.Label14.TabIndex = 56
        Me.Label14.Text = "0"
        Me.Label14.Visible = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.White
        Me.Label15.Location = New System.Drawing.Point(277, 80)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(78, 24)
        Me.Label15.TabIndex = 57
        Me.Label15.Text = "Team 2"
        Me.Label15.Visible = False
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.White
        Me.Label18.Location = New System.Drawing.Point(530, 80)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(22, 24)
        Me.Label18.TabIndex = 57
        Me.Label18.Text = "0"
        Me.Label18.Visible = False
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.White
        Me.Label22.Location = New System.Drawing.Point(484, 33)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(22, 24)
        Me.Label22.TabIndex = 60
        Me.Label22.Text = "0"
        Me.Label22.Visible = False
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.White
        Me.Label26.Location = New System.Drawing.Point(484, 80)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(22, 24)
        Me.Label26.TabIndex = 62
        Me.Label26.Text = "0"
        Me.Label26.Visible = False
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.White
        Me.Label27.Location = New System.Drawing.Point(575, 33)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(22, 24)
        Me.Label27.TabIndex = 63
        Me.Label27.Text = "0"
        Me.Label27.Visible = False
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.White
        Me.Label28.Location = New System.Drawing.Point(575, 80)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(22, 24)
        Me.Label28.TabIndex = 64
        Me.Label28.Text = "0"
        Me.Label28.Visible = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.Location = New System.Drawing.Point(281, 124)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(78, 24)
        Me.Label12.TabIndex = 58
        Me.Label12.Text = "Team 3"
        Me.Label12.Visible = False
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.White
        Me.Label19.Location = New System.Drawing.Point(484, 124)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(22, 24)
        Me.Label19.TabIndex = 57
        Me.Label19.Text = "0"
        Me.Label19.Visible = False
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.White
        Me.Label20.Location = New System.Drawing.Point(530, 124)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(22, 24)
        Me.Label20.TabIndex = 57
        Me.Label20.Text = "0"
        Me.Label20.Visible = False
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.White
        Me.Label21.Location = New System.Drawing.Point(575, 124)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(22, 24)
        Me.Label21.TabIndex = 57
        Me.Label21.Text = "0"
        Me.Label21.Visible = False
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.White
        Me.Label23.Location = New System.Drawing.Point(615, 124)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(22, 24)
        Me.Label23.TabIndex = 57
        Me.Label23.Text = "0"
        Me.Label23.Visible = False
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.White
        Me.Label24.Location = New System.Drawing.Point(612, 80)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(22, 24)
        Me.Label24.TabIndex = 64
        Me.Label24.Text = "0"
        Me.Label24.Visible = False
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.White
        Me.Label25.Location = New System.Drawing.Point(611, 33)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(22, 24)
        Me.Label25.TabIndex = 64
        Me.Label25.Text = "0"
        Me.Label25.Visible = False
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.White
        Me.Label30.Location = New System.Drawing.Point(471, 0)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(55, 24)
        Me.Label30.TabIndex = 64
        Me.Label30.Text = "TU%"
        Me.Label30.Visible = False
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.White
        Me.Label31.Location = New System.Drawing.Point(530, 0)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(43, 24)
        Me.Label31.TabIndex = 64
        Me.Label31.Text = "B%"
        Me.Label31.Visible = False
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.White
        Me.Label32.Location = New System.Drawing.Point(575, 0)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(36, 24)
        Me.Label32.TabIndex = 64
        Me.Label32.Text = "ET"
        Me.Label32.Visible = False
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.White
        Me.Label33.Location = New System.Drawing.Point(611, 0)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(33, 24)
        Me.Label33.TabIndex = 64
        Me.Label33.Text = "Int"
        Me.Label33.Visible = False
        '
        'ScoreBoard
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.Color.RoyalBlue
        Me.ClientSize = New System.Drawing.Size(1084, 749)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.gbScoreIncrement)
        Me.Controls.Add(Me.gbScienceBowl)
        Me.Controls.Add(Me.gbQuestTools)
        Me.Controls.Add(Me.btnSolution)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Commandsetupmenu)
        Me.Controls.Add(Me.CommandB)
        Me.Controls.Add(Me.CommandA)
        Me.Controls.Add(Me.CommandT)
        Me.Controls.Add(Me.Command20)
        Me.Controls.Add(Me.TextLabel)
        Me.Controls.Add(Me.LabelBeta)
        Me.Controls.Add(Me.LabelGamma)
        Me.Controls.Add(Me.Labelalpha)
        Me.Controls.Add(Me.lblQuestion)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.Labeltimerstate)
        Me.Controls.Add(Me.WebBrowser1)
        Me.Controls.Add(Me.Labelteam)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyPreview = True
        Me.Location = New System.Drawing.Point(4, 23)
        Me.MinimizeBox = False
        Me.Name = "ScoreBoard"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Show
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Classic Scoreboard"
        Me.gbQuestTools.ResumeLayout(False)
        Me.gbQuestTools.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.gbScienceBowl.ResumeLayout(False)
        Me.gbScienceBowl.PerformLayout()
        Me.gbScoreIncrement.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
