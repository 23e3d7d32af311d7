Partial Class CutThroat
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.TimerBlink = New System.Windows.Forms.Timer(Me.components)
        Me.CommandShowAll = New System.Windows.Forms.Button()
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
        Me.TextLabel = New System.Windows.Forms.Label()
        Me.ScoreLabel = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblT10 = New System.Windows.Forms.Label()
        Me.lblT9 = New System.Windows.Forms.Label()
        Me.lblT8 = New System.Windows.Forms.Label()
        Me.lblT7 = New System.Windows.Forms.Label()
        Me.lblT6 = New System.Windows.Forms.Label()
        Me.lblT5 = New System.Windows.Forms.Label()
        Me.lblT4 = New System.Windows.Forms.Label()
        Me.lblT3 = New System.Windows.Forms.Label()
        Me.lblT2 = New System.Windows.Forms.Label()
        Me.lblT1 = New System.Windows.Forms.Label()
        Me.lblS10 = New System.Windows.Forms.Label()
        Me.lblS9 = New System.Windows.Forms.Label()
        Me.lblS8 = New System.Windows.Forms.Label()
        Me.lblS7 = New System.Windows.Forms.Label()
        Me.lblS6 = New System.Windows.Forms.Label()
        Me.lblS5 = New System.Windows.Forms.Label()
        Me.lblS4 = New System.Windows.Forms.Label()
        Me.lblS3 = New System.Windows.Forms.Label()
        Me.lblS2 = New System.Windows.Forms.Label()
        Me.lblS1 = New System.Windows.Forms.Label()
        Me.timerlabel = New System.Windows.Forms.Label()
        Me.clocklabel = New System.Windows.Forms.Label()
        Me.namelabel = New System.Windows.Forms.Label()
        Me.Labelteam = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Labeltimerstate = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lblQuestion = New System.Windows.Forms.Label()
        Me.lbl1 = New System.Windows.Forms.Label()
        Me.lbl2 = New System.Windows.Forms.Label()
        Me.lbl3 = New System.Windows.Forms.Label()
        Me.lbl4 = New System.Windows.Forms.Label()
        Me.lbl5 = New System.Windows.Forms.Label()
        Me.lbl6 = New System.Windows.Forms.Label()
        Me.lbl7 = New System.Windows.Forms.Label()
        Me.lbl8 = New System.Windows.Forms.Label()
        Me.lbl9 = New System.Windows.Forms.Label()
        Me.lbl10 = New System.Windows.Forms.Label()
        Me.gbScienceBowl = New System.Windows.Forms.GroupBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.btnQuestionSB = New System.Windows.Forms.Button()
        Me.btnRepeatSB = New System.Windows.Forms.Button()
        Me.btnAnsSB = New System.Windows.Forms.Button()
        Me.btnSolution = New System.Windows.Forms.Button()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.gbQuestTools = New System.Windows.Forms.GroupBox()
        Me.btnAskQuestion = New System.Windows.Forms.Button()
        Me.lblAns = New System.Windows.Forms.Label()
        Me.btnRptQuestion = New System.Windows.Forms.Button()
        Me.btnAnswer = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.gbScienceBowl.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.gbQuestTools.SuspendLayout()
        Me.SuspendLayout()
        '
        'TimerBlink
        '
        Me.TimerBlink.Interval = 500
        '
        'CommandShowAll
        '
        Me.CommandShowAll.BackColor = System.Drawing.SystemColors.Control
        Me.CommandShowAll.Cursor = System.Windows.Forms.Cursors.Default
        Me.CommandShowAll.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CommandShowAll.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CommandShowAll.Location = New System.Drawing.Point(110, 681)
        Me.CommandShowAll.Name = "CommandShowAll"
        Me.CommandShowAll.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CommandShowAll.Size = New System.Drawing.Size(65, 41)
        Me.CommandShowAll.TabIndex = 49
        Me.CommandShowAll.TabStop = False
        Me.CommandShowAll.Text = "Show/Edit All Scores"
        Me.CommandShowAll.UseVisualStyleBackColor = False
        '
        'Option1
        '
        Me.Option1.BackColor = System.Drawing.Color.Transparent
        Me.Option1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Option1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option1.Location = New System.Drawing.Point(20, 205)
        Me.Option1.Name = "Option1"
        Me.Option1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option1.Size = New System.Drawing.Size(17, 25)
        Me.Option1.TabIndex = 44
        Me.Option1.TabStop = True
        Me.Option1.UseVisualStyleBackColor = False
        '
        'Option5
        '
        Me.Option5.BackColor = System.Drawing.Color.Transparent
        Me.Option5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Option5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option5.Location = New System.Drawing.Point(20, 125)
        Me.Option5.Name = "Option5"
        Me.Option5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option5.Size = New System.Drawing.Size(17, 25)
        Me.Option5.TabIndex = 43
        Me.Option5.TabStop = True
        Me.Option5.UseVisualStyleBackColor = False
        '
        'Option10
        '
        Me.Option10.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Option10.BackColor = System.Drawing.Color.Transparent
        Me.Option10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option10.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Option10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option10.Location = New System.Drawing.Point(21, 38)
        Me.Option10.Name = "Option10"
        Me.Option10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option10.Size = New System.Drawing.Size(21, 28)
        Me.Option10.TabIndex = 42
        Me.Option10.TabStop = True
        Me.Option10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.Commandsetupmenu.Location = New System.Drawing.Point(7, 681)
        Me.Commandsetupmenu.Name = "Commandsetupmenu"
        Me.Commandsetupmenu.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Commandsetupmenu.Size = New System.Drawing.Size(97, 41)
        Me.Commandsetupmenu.TabIndex = 50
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
        Me.CommandB.Location = New System.Drawing.Point(14, 56)
        Me.CommandB.Name = "CommandB"
        Me.CommandB.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CommandB.Size = New System.Drawing.Size(60, 45)
        Me.CommandB.TabIndex = 4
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
        Me.CommandA.Location = New System.Drawing.Point(14, 107)
        Me.CommandA.Name = "CommandA"
        Me.CommandA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CommandA.Size = New System.Drawing.Size(60, 45)
        Me.CommandA.TabIndex = 3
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
        Me.CommandT.Location = New System.Drawing.Point(14, 7)
        Me.CommandT.Name = "CommandT"
        Me.CommandT.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CommandT.Size = New System.Drawing.Size(60, 45)
        Me.CommandT.TabIndex = 2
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
        Me.Command20.Location = New System.Drawing.Point(13, 158)
        Me.Command20.Name = "Command20"
        Me.Command20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command20.Size = New System.Drawing.Size(60, 45)
        Me.Command20.TabIndex = 1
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
        Me.TextLabel.Location = New System.Drawing.Point(181, 684)
        Me.TextLabel.Name = "TextLabel"
        Me.TextLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextLabel.Size = New System.Drawing.Size(56, 14)
        Me.TextLabel.TabIndex = 51
        Me.TextLabel.Text = "Text Label"
        '
        'ScoreLabel
        '
        Me.ScoreLabel.BackColor = System.Drawing.Color.White
        Me.ScoreLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.ScoreLabel.Font = New System.Drawing.Font("Arial Black", 72.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ScoreLabel.ForeColor = System.Drawing.Color.Black
        Me.ScoreLabel.Location = New System.Drawing.Point(759, 311)
        Me.ScoreLabel.Name = "ScoreLabel"
        Me.ScoreLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ScoreLabel.Size = New System.Drawing.Size(213, 131)
        Me.ScoreLabel.TabIndex = 48
        Me.ScoreLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.Control
        Me.Label5.Location = New System.Drawing.Point(12, 237)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(25, 25)
        Me.Label5.TabIndex = 47
        Me.Label5.Text = "1"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.Control
        Me.Label4.Location = New System.Drawing.Point(12, 157)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(25, 25)
        Me.Label4.TabIndex = 46
        Me.Label4.Text = "5"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.Control
        Me.Label1.Location = New System.Drawing.Point(9, 69)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(33, 25)
        Me.Label1.TabIndex = 45
        Me.Label1.Text = "10"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblT10
        '
        Me.lblT10.BackColor = System.Drawing.SystemColors.Control
        Me.lblT10.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblT10.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblT10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblT10.Location = New System.Drawing.Point(591, 248)
        Me.lblT10.Name = "lblT10"
        Me.lblT10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblT10.Size = New System.Drawing.Size(300, 49)
        Me.lblT10.TabIndex = 31
        Me.lblT10.Text = " "
        '
        'lblT9
        '
        Me.lblT9.BackColor = System.Drawing.SystemColors.Control
        Me.lblT9.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblT9.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblT9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblT9.Location = New System.Drawing.Point(591, 190)
        Me.lblT9.Name = "lblT9"
        Me.lblT9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblT9.Size = New System.Drawing.Size(300, 49)
        Me.lblT9.TabIndex = 30
        '
        'lblT8
        '
        Me.lblT8.BackColor = System.Drawing.SystemColors.Control
        Me.lblT8.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblT8.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblT8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblT8.Location = New System.Drawing.Point(591, 136)
        Me.lblT8.Name = "lblT8"
        Me.lblT8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblT8.Size = New System.Drawing.Size(300, 49)
        Me.lblT8.TabIndex = 29
        '
        'lblT7
        '
        Me.lblT7.BackColor = System.Drawing.SystemColors.Control
        Me.lblT7.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblT7.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblT7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblT7.Location = New System.Drawing.Point(591, 80)
        Me.lblT7.Name = "lblT7"
        Me.lblT7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblT7.Size = New System.Drawing.Size(300, 49)
        Me.lblT7.TabIndex = 28
        '
        'lblT6
        '
        Me.lblT6.BackColor = System.Drawing.SystemColors.Control
        Me.lblT6.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblT6.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblT6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblT6.Location = New System.Drawing.Point(591, 25)
        Me.lblT6.Name = "lblT6"
        Me.lblT6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblT6.Size = New System.Drawing.Size(300, 49)
        Me.lblT6.TabIndex = 27
        '
        'lblT5
        '
        Me.lblT5.BackColor = System.Drawing.SystemColors.Control
        Me.lblT5.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblT5.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblT5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblT5.Location = New System.Drawing.Point(79, 248)
        Me.lblT5.Name = "lblT5"
        Me.lblT5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblT5.Size = New System.Drawing.Size(300, 49)
        Me.lblT5.TabIndex = 26
        '
        'lblT4
        '
        Me.lblT4.BackColor = System.Drawing.SystemColors.Control
        Me.lblT4.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblT4.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblT4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblT4.Location = New System.Drawing.Point(79, 193)
        Me.lblT4.Name = "lblT4"
        Me.lblT4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblT4.Size = New System.Drawing.Size(300, 49)
        Me.lblT4.TabIndex = 25
        '
        'lblT3
        '
        Me.lblT3.BackColor = System.Drawing.SystemColors.Control
        Me.lblT3.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblT3.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblT3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblT3.Location = New System.Drawing.Point(79, 137)
        Me.lblT3.Name = "lblT3"
        Me.lblT3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblT3.Size = New System.Drawing.Size(300, 49)
        Me.lblT3.TabIndex = 24
        '
        'lblT2
        '
        Me.lblT2.BackColor = System.Drawing.SystemColors.Control
        Me.lblT2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblT2.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblT2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblT2.Location = New System.Drawing.Point(79, 81)
        Me.lblT2.Name = "lblT2"
        Me.lblT2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblT2.Size = New System.Drawing.Size(300, 49)
        Me.lblT2.TabIndex = 23
        '
        'lblT1
        '
        Me.lblT1.BackColor = System.Drawing.SystemColors.Control
        Me.lblT1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblT1.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblT1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblT1.Location = New System.Drawing.Point(81, 25)
        Me.lblT1.Name = "lblT1"
        Me.lblT1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblT1.Size = New System.Drawing.Size(300, 49)
        Me.lblT1.TabIndex = 22
        '
        'lblS10
        '
        Me.lblS10.BackColor = System.Drawing.SystemColors.Control
        Me.lblS10.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblS10.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblS10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblS10.Location = New System.Drawing.Point(907, 249)
        Me.lblS10.Name = "lblS10"
        Me.lblS10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblS10.Size = New System.Drawing.Size(65, 49)
        Me.lblS10.TabIndex = 21
        Me.lblS10.Text = "0"
        Me.lblS10.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblS9
        '
        Me.lblS9.BackColor = System.Drawing.SystemColors.Control
        Me.lblS9.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblS9.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblS9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblS9.Location = New System.Drawing.Point(907, 193)
        Me.lblS9.Name = "lblS9"
        Me.lblS9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblS9.Size = New System.Drawing.Size(65, 49)
        Me.lblS9.TabIndex = 20
        Me.lblS9.Text = "0"
        Me.lblS9.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblS8
        '
        Me.lblS8.BackColor = System.Drawing.SystemColors.Control
        Me.lblS8.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblS8.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblS8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblS8.Location = New System.Drawing.Point(907, 137)
        Me.lblS8.Name = "lblS8"
        Me.lblS8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblS8.Size = New System.Drawing.Size(65, 49)
        Me.lblS8.TabIndex = 19
        Me.lblS8.Text = "0"
        Me.lblS8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblS7
        '
        Me.lblS7.BackColor = System.Drawing.SystemColors.Control
        Me.lblS7.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblS7.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblS7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblS7.Location = New System.Drawing.Point(907, 82)
        Me.lblS7.Name = "lblS7"
        Me.lblS7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblS7.Size = New System.Drawing.Size(65, 49)
        Me.lblS7.TabIndex = 18
        Me.lblS7.Text = "0"
        Me.lblS7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblS6
        '
        Me.lblS6.BackColor = System.Drawing.SystemColors.Control
        Me.lblS6.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblS6.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblS6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblS6.Location = New System.Drawing.Point(907, 25)
        Me.lblS6.Name = "lblS6"
        Me.lblS6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblS6.Size = New System.Drawing.Size(65, 49)
        Me.lblS6.TabIndex = 17
        Me.lblS6.Text = "0"
        Me.lblS6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblS5
        '
        Me.lblS5.BackColor = System.Drawing.SystemColors.Control
        Me.lblS5.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblS5.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblS5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblS5.Location = New System.Drawing.Point(397, 249)
        Me.lblS5.Name = "lblS5"
        Me.lblS5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblS5.Size = New System.Drawing.Size(65, 49)
        Me.lblS5.TabIndex = 16
        Me.lblS5.Text = "0"
        Me.lblS5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblS4
        '
        Me.lblS4.BackColor = System.Drawing.SystemColors.Control
        Me.lblS4.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblS4.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblS4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblS4.Location = New System.Drawing.Point(397, 193)
        Me.lblS4.Name = "lblS4"
        Me.lblS4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblS4.Size = New System.Drawing.Size(65, 49)
        Me.lblS4.TabIndex = 15
        Me.lblS4.Text = "0"
        Me.lblS4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblS3
        '
        Me.lblS3.BackColor = System.Drawing.SystemColors.Control
        Me.lblS3.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblS3.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblS3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblS3.Location = New System.Drawing.Point(397, 137)
        Me.lblS3.Name = "lblS3"
        Me.lblS3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblS3.Size = New System.Drawing.Size(65, 49)
        Me.lblS3.TabIndex = 14
        Me.lblS3.Text = "0"
        Me.lblS3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblS2
        '
        Me.lblS2.BackColor = System.Drawing.SystemColors.Control
        Me.lblS2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblS2.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblS2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblS2.Location = New System.Drawing.Point(397, 81)
        Me.lblS2.Name = "lblS2"
        Me.lblS2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblS2.Size = New System.Drawing.Size(65, 49)
        Me.lblS2.TabIndex = 13
        Me.lblS2.Text = "0"
        Me.lblS2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblS1
        '
        Me.lblS1.BackColor = System.Drawing.SystemColors.Control
        Me.lblS1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblS1.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblS1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblS1.Location = New System.Drawing.Point(397, 25)
        Me.lblS1.Name = "lblS1"
        Me.lblS1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblS1.Size = New System.Drawing.Size(65, 49)
        Me.lblS1.TabIndex = 12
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
        Me.timerlabel.Location = New System.Drawing.Point(16, 28)
        Me.timerlabel.Name = "timerlabel"
        Me.timerlabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.timerlabel.Size = New System.Drawing.Size(155, 108)
        Me.timerlabel.TabIndex = 11
        Me.timerlabel.Text = "12"
        Me.timerlabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'clocklabel
        '
        Me.clocklabel.BackColor = System.Drawing.SystemColors.Control
        Me.clocklabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.clocklabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.clocklabel.Font = New System.Drawing.Font("Arial", 72.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.clocklabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.clocklabel.Location = New System.Drawing.Point(19, 28)
        Me.clocklabel.Name = "clocklabel"
        Me.clocklabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.clocklabel.Size = New System.Drawing.Size(320, 108)
        Me.clocklabel.TabIndex = 10
        Me.clocklabel.Text = "15:00"
        Me.clocklabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'namelabel
        '
        Me.namelabel.BackColor = System.Drawing.SystemColors.Control
        Me.namelabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.namelabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.namelabel.Font = New System.Drawing.Font("Arial Black", 72.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.namelabel.ForeColor = System.Drawing.Color.Maroon
        Me.namelabel.Location = New System.Drawing.Point(19, 311)
        Me.namelabel.Name = "namelabel"
        Me.namelabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.namelabel.Size = New System.Drawing.Size(734, 131)
        Me.namelabel.TabIndex = 9
        Me.namelabel.Text = "Inquisitor"
        Me.namelabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Labelteam
        '
        Me.Labelteam.BackColor = System.Drawing.Color.Transparent
        Me.Labelteam.Cursor = System.Windows.Forms.Cursors.Default
        Me.Labelteam.Font = New System.Drawing.Font("Arial Black", 40.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Labelteam.ForeColor = System.Drawing.Color.LightSteelBlue
        Me.Labelteam.Location = New System.Drawing.Point(272, 148)
        Me.Labelteam.Name = "Labelteam"
        Me.Labelteam.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Labelteam.Size = New System.Drawing.Size(425, 73)
        Me.Labelteam.TabIndex = 8
        Me.Labelteam.Text = "Top 10 List"
        Me.Labelteam.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.Control
        Me.Label2.Location = New System.Drawing.Point(12, 143)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(165, 26)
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
        Me.Label3.Size = New System.Drawing.Size(177, 22)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Match Timer"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Labeltimerstate
        '
        Me.Labeltimerstate.BackColor = System.Drawing.Color.Transparent
        Me.Labeltimerstate.Cursor = System.Windows.Forms.Cursors.Default
        Me.Labeltimerstate.Font = New System.Drawing.Font("Arial Black", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Labeltimerstate.ForeColor = System.Drawing.Color.Yellow
        Me.Labeltimerstate.Location = New System.Drawing.Point(90, 155)
        Me.Labeltimerstate.Name = "Labeltimerstate"
        Me.Labeltimerstate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Labeltimerstate.Size = New System.Drawing.Size(161, 49)
        Me.Labeltimerstate.TabIndex = 5
        Me.Labeltimerstate.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label6.Location = New System.Drawing.Point(927, 173)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(39, 14)
        Me.Label6.TabIndex = 52
        Me.Label6.Text = "Label6"
        Me.Label6.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.Option1)
        Me.GroupBox1.Controls.Add(Me.Option5)
        Me.GroupBox1.Controls.Add(Me.Option10)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(470, 15)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(51, 283)
        Me.GroupBox1.TabIndex = 53
        Me.GroupBox1.TabStop = False
        '
        'lblQuestion
        '
        Me.lblQuestion.AutoSize = True
        Me.lblQuestion.BackColor = System.Drawing.Color.RoyalBlue
        Me.lblQuestion.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblQuestion.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQuestion.Location = New System.Drawing.Point(72, 25)
        Me.lblQuestion.MaximumSize = New System.Drawing.Size(920, 370)
        Me.lblQuestion.Name = "lblQuestion"
        Me.lblQuestion.Size = New System.Drawing.Size(130, 44)
        Me.lblQuestion.TabIndex = 56
        Me.lblQuestion.UseCompatibleTextRendering = True
        Me.lblQuestion.Text = "Label7"
        Me.lblQuestion.Visible = False
        '
        'lbl1
        '
        Me.lbl1.BackColor = System.Drawing.SystemColors.Control
        Me.lbl1.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl1.Location = New System.Drawing.Point(14, 26)
        Me.lbl1.Name = "lbl1"
        Me.lbl1.Size = New System.Drawing.Size(51, 49)
        Me.lbl1.TabIndex = 59
        Me.lbl1.Text = "1"
        Me.lbl1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl2
        '
        Me.lbl2.BackColor = System.Drawing.SystemColors.Control
        Me.lbl2.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl2.Location = New System.Drawing.Point(14, 82)
        Me.lbl2.Name = "lbl2"
        Me.lbl2.Size = New System.Drawing.Size(51, 49)
        Me.lbl2.TabIndex = 60
        Me.lbl2.Text = "2"
        Me.lbl2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl3
        '
        Me.lbl3.BackColor = System.Drawing.SystemColors.Control
        Me.lbl3.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl3.Location = New System.Drawing.Point(15, 136)
        Me.lbl3.Name = "lbl3"
        Me.lbl3.Size = New System.Drawing.Size(51, 49)
        Me.lbl3.TabIndex = 61
        Me.lbl3.Text = "3"
        Me.lbl3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl4
        '
        Me.lbl4.BackColor = System.Drawing.SystemColors.Control
        Me.lbl4.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl4.Location = New System.Drawing.Point(13, 192)
        Me.lbl4.Name = "lbl4"
        Me.lbl4.Size = New System.Drawing.Size(52, 49)
        Me.lbl4.TabIndex = 62
        Me.lbl4.Text = "4"
        Me.lbl4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl5
        '
        Me.lbl5.BackColor = System.Drawing.SystemColors.Control
        Me.lbl5.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl5.Location = New System.Drawing.Point(15, 248)
        Me.lbl5.Name = "lbl5"
        Me.lbl5.Size = New System.Drawing.Size(51, 49)
        Me.lbl5.TabIndex = 63
        Me.lbl5.Text = "5"
        Me.lbl5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl6
        '
        Me.lbl6.BackColor = System.Drawing.SystemColors.Control
        Me.lbl6.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl6.Location = New System.Drawing.Point(527, 25)
        Me.lbl6.Name = "lbl6"
        Me.lbl6.Size = New System.Drawing.Size(51, 49)
        Me.lbl6.TabIndex = 64
        Me.lbl6.Text = "6"
        Me.lbl6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl7
        '
        Me.lbl7.BackColor = System.Drawing.SystemColors.Control
        Me.lbl7.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl7.Location = New System.Drawing.Point(527, 80)
        Me.lbl7.Name = "lbl7"
        Me.lbl7.Size = New System.Drawing.Size(51, 49)
        Me.lbl7.TabIndex = 65
        Me.lbl7.Text = "7"
        Me.lbl7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl8
        '
        Me.lbl8.BackColor = System.Drawing.SystemColors.Control
        Me.lbl8.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl8.Location = New System.Drawing.Point(527, 136)
        Me.lbl8.Name = "lbl8"
        Me.lbl8.Size = New System.Drawing.Size(51, 49)
        Me.lbl8.TabIndex = 60
        Me.lbl8.Text = "8"
        Me.lbl8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl9
        '
        Me.lbl9.BackColor = System.Drawing.SystemColors.Control
        Me.lbl9.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl9.Location = New System.Drawing.Point(527, 190)
        Me.lbl9.Name = "lbl9"
        Me.lbl9.Size = New System.Drawing.Size(51, 49)
        Me.lbl9.TabIndex = 66
        Me.lbl9.Text = "9"
        Me.lbl9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl10
        '
        Me.lbl10.BackColor = System.Drawing.SystemColors.Control
        Me.lbl10.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl10.Location = New System.Drawing.Point(527, 248)
        Me.lbl10.Name = "lbl10"
        Me.lbl10.Size = New System.Drawing.Size(51, 49)
        Me.lbl10.TabIndex = 67
        Me.lbl10.Text = "10"
        Me.lbl10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'gbScienceBowl
        '
        Me.gbScienceBowl.BackColor = System.Drawing.Color.Transparent
        Me.gbScienceBowl.Controls.Add(Me.Label7)
        Me.gbScienceBowl.Controls.Add(Me.btnQuestionSB)
        Me.gbScienceBowl.Controls.Add(Me.btnRepeatSB)
        Me.gbScienceBowl.Controls.Add(Me.btnAnsSB)
        Me.gbScienceBowl.Location = New System.Drawing.Point(600, 669)
        Me.gbScienceBowl.Name = "gbScienceBowl"
        Me.gbScienceBowl.Size = New System.Drawing.Size(309, 61)
        Me.gbScienceBowl.TabIndex = 69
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
        Me.Label7.Visible = False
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
        Me.btnSolution.Location = New System.Drawing.Point(913, 686)
        Me.btnSolution.Name = "btnSolution"
        Me.btnSolution.Size = New System.Drawing.Size(88, 31)
        Me.btnSolution.TabIndex = 70
        Me.btnSolution.Text = "Solution"
        Me.btnSolution.UseVisualStyleBackColor = False
        Me.btnSolution.Visible = False
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Location = New System.Drawing.Point(272, -21)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.ScrollBarsEnabled = False
        Me.WebBrowser1.Size = New System.Drawing.Size(360, 174)
        Me.WebBrowser1.TabIndex = 72
        Me.WebBrowser1.Visible = False
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.MidnightBlue
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.timerlabel)
        Me.GroupBox2.Location = New System.Drawing.Point(80, -16)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(186, 168)
        Me.GroupBox2.TabIndex = 73
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "GroupBox2"
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.MidnightBlue
        Me.GroupBox3.Controls.Add(Me.clocklabel)
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Location = New System.Drawing.Point(641, -16)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(355, 168)
        Me.GroupBox3.TabIndex = 74
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "GroupBox3"
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.MidnightBlue
        Me.GroupBox4.Controls.Add(Me.lblQuestion)
        Me.GroupBox4.Controls.Add(Me.lbl9)
        Me.GroupBox4.Controls.Add(Me.lbl8)
        Me.GroupBox4.Controls.Add(Me.lbl7)
        Me.GroupBox4.Controls.Add(Me.lbl6)
        Me.GroupBox4.Controls.Add(Me.lbl5)
        Me.GroupBox4.Controls.Add(Me.lbl4)
        Me.GroupBox4.Controls.Add(Me.lbl3)
        Me.GroupBox4.Controls.Add(Me.lbl2)
        Me.GroupBox4.Controls.Add(Me.lbl1)
        Me.GroupBox4.Controls.Add(Me.GroupBox1)
        Me.GroupBox4.Controls.Add(Me.ScoreLabel)
        Me.GroupBox4.Controls.Add(Me.lblT10)
        Me.GroupBox4.Controls.Add(Me.lblT9)
        Me.GroupBox4.Controls.Add(Me.lblT8)
        Me.GroupBox4.Controls.Add(Me.lblT7)
        Me.GroupBox4.Controls.Add(Me.lblT6)
        Me.GroupBox4.Controls.Add(Me.lblT5)
        Me.GroupBox4.Controls.Add(Me.lblT4)
        Me.GroupBox4.Controls.Add(Me.lblT3)
        Me.GroupBox4.Controls.Add(Me.lblT2)
        Me.GroupBox4.Controls.Add(Me.lblT1)
        Me.GroupBox4.Controls.Add(Me.lblS10)
        Me.GroupBox4.Controls.Add(Me.lblS9)
        Me.GroupBox4.Controls.Add(Me.lblS8)
        Me.GroupBox4.Controls.Add(Me.lblS7)
        Me.GroupBox4.Controls.Add(Me.lblS6)
        Me.GroupBox4.Controls.Add(Me.lblS5)
        Me.GroupBox4.Controls.Add(Me.lblS4)
        Me.GroupBox4.Controls.Add(Me.lblS3)
        Me.GroupBox4.Controls.Add(Me.lblS2)
        Me.GroupBox4.Controls.Add(Me.lblS1)
        Me.GroupBox4.Controls.Add(Me.namelabel)
        Me.GroupBox4.Controls.Add(Me.lbl10)
        Me.GroupBox4.Location = New System.Drawing.Point(8, 224)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(993, 445)
        Me.GroupBox4.TabIndex = 75
        Me.GroupBox4.TabStop = False
        '
        'gbQuestTools
        '
        Me.gbQuestTools.BackColor = System.Drawing.Color.Transparent
        Me.gbQuestTools.Controls.Add(Me.btnAskQuestion)
        Me.gbQuestTools.Controls.Add(Me.lblAns)
        Me.gbQuestTools.Controls.Add(Me.btnRptQuestion)
        Me.gbQuestTools.Controls.Add(Me.btnAnswer)
        Me.gbQuestTools.Location = New System.Drawing.Point(269, 669)
        Me.gbQuestTools.Name = "gbQuestTools"
        Me.gbQuestTools.Size = New System.Drawing.Size(325, 58)
        Me.gbQuestTools.TabIndex = 55
        Me.gbQuestTools.TabStop = False
        Me.gbQuestTools.Text = "Question Control Console"
        Me.gbQuestTools.Visible = False
        '
        'btnAskQuestion
        '
        Me.btnAskQuestion.BackColor = System.Drawing.Color.GhostWhite
        Me.btnAskQuestion.Location = New System.Drawing.Point(217, 21)
        Me.btnAskQuestion.Name = "btnAskQuestion"
        Me.btnAskQuestion.Size = New System.Drawing.Size(90, 31)
        Me.btnAskQuestion.TabIndex = 2
        Me.btnAskQuestion.Text = "Next Question"
        Me.btnAskQuestion.UseVisualStyleBackColor = False
        '
        'lblAns
        '
        Me.lblAns.AutoSize = True
        Me.lblAns.BackColor = System.Drawing.Color.Transparent
        Me.lblAns.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAns.Location = New System.Drawing.Point(119, 137)
        Me.lblAns.Name = "lblAns"
        Me.lblAns.Size = New System.Drawing.Size(0, 10)
        Me.lblAns.TabIndex = 32
        Me.lblAns.Visible = False
        '
        'btnRptQuestion
        '
        Me.btnRptQuestion.BackColor = System.Drawing.Color.GhostWhite
        Me.btnRptQuestion.Location = New System.Drawing.Point(121, 21)
        Me.btnRptQuestion.Name = "btnRptQuestion"
        Me.btnRptQuestion.Size = New System.Drawing.Size(90, 31)
        Me.btnRptQuestion.TabIndex = 1
        Me.btnRptQuestion.Text = "Repeat Quest."
        Me.btnRptQuestion.UseVisualStyleBackColor = False
        '
        'btnAnswer
        '
        Me.btnAnswer.BackColor = System.Drawing.Color.GhostWhite
        Me.btnAnswer.Location = New System.Drawing.Point(25, 21)
        Me.btnAnswer.Name = "btnAnswer"
        Me.btnAnswer.Size = New System.Drawing.Size(90, 31)
        Me.btnAnswer.TabIndex = 0
        Me.btnAnswer.Text = "Answer"
        Me.btnAnswer.UseVisualStyleBackColor = False
        '
        'CutThroat
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.RoyalBlue
        Me.ClientSize = New System.Drawing.Size(1008, 727)
        Me.Controls.Add(Me.gbQuestTools)
        Me.Controls.Add(Me.btnSolution)
        Me.Controls.Add(Me.gbScienceBowl)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.CommandShowAll)
        Me.Controls.Add(Me.Commandsetupmenu)
        Me.Controls.Add(Me.CommandB)
        Me.Controls.Add(Me.CommandA)
        Me.Controls.Add(Me.CommandT)
        Me.Controls.Add(Me.Command20)
        Me.Controls.Add(Me.TextLabel)
        Me.Controls.Add(Me.Labelteam)
        Me.Controls.Add(Me.Labeltimerstate)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.WebBrowser1)
        Me.Controls.Add(Me.GroupBox4)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyPreview = True
        Me.Location = New System.Drawing.Point(4, 23)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "CutThroat"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Inquisitor Cut-Throat Scoreboard"
        Me.GroupBox1.ResumeLayout(False)
        Me.gbScienceBowl.ResumeLayout(False)
        Me.gbScienceBowl.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.gbQuestTools.ResumeLayout(False)
        Me.gbQuestTools.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
