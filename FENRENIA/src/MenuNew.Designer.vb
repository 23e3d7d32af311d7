Partial Class MenuNew
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.tabPage1 = New System.Windows.Forms.TabPage
        Me.Label1 = New System.Windows.Forms.Label
        Me._Text_23 = New System.Windows.Forms.TextBox
        Me._Text_22 = New System.Windows.Forms.TextBox
        Me._Text_21 = New System.Windows.Forms.TextBox
        Me._Text_20 = New System.Windows.Forms.TextBox
        Me._Text_19 = New System.Windows.Forms.TextBox
        Me._Text_18 = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me._Text_0 = New System.Windows.Forms.TextBox
        Me._Text_1 = New System.Windows.Forms.TextBox
        Me._Text_2 = New System.Windows.Forms.TextBox
        Me._Text_3 = New System.Windows.Forms.TextBox
        Me._Text_4 = New System.Windows.Forms.TextBox
        Me._Text_5 = New System.Windows.Forms.TextBox
        Me._Text_6 = New System.Windows.Forms.TextBox
        Me._Text_7 = New System.Windows.Forms.TextBox
        Me._Text_8 = New System.Windows.Forms.TextBox
        Me._Text_9 = New System.Windows.Forms.TextBox
        Me._Text_10 = New System.Windows.Forms.TextBox
        Me._Text_11 = New System.Windows.Forms.TextBox
        Me._Text_12 = New System.Windows.Forms.TextBox
        Me._Text_13 = New System.Windows.Forms.TextBox
        Me._Text_14 = New System.Windows.Forms.TextBox
        Me._Text_15 = New System.Windows.Forms.TextBox
        Me._Text_16 = New System.Windows.Forms.TextBox
        Me._Text_17 = New System.Windows.Forms.TextBox
        Me._LabelAlpha0_0 = New System.Windows.Forms.Label
        Me._LabelAlpha0_1 = New System.Windows.Forms.Label
        Me._LabelAlpha0_2 = New System.Windows.Forms.Label
        Me._LabelAlpha0_3 = New System.Windows.Forms.Label
        Me._LabelAlpha0_4 = New System.Windows.Forms.Label
        Me._LabelAlpha0_5 = New System.Windows.Forms.Label
        Me._LabelBeta0_6 = New System.Windows.Forms.Label
        Me._LabeBeta0_7 = New System.Windows.Forms.Label
        Me._LabelBeta0_8 = New System.Windows.Forms.Label
        Me._LabelBeta0_9 = New System.Windows.Forms.Label
        Me._LabelBeta0_10 = New System.Windows.Forms.Label
        Me._LabelBeta0_11 = New System.Windows.Forms.Label
        Me._LabelGamma0_12 = New System.Windows.Forms.Label
        Me._LabelGamma0_13 = New System.Windows.Forms.Label
        Me._LabelGamma0_14 = New System.Windows.Forms.Label
        Me._LabelGamma0_15 = New System.Windows.Forms.Label
        Me._LabelGamma0_16 = New System.Windows.Forms.Label
        Me._LabelGamma0_17 = New System.Windows.Forms.Label
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me._Text_47 = New System.Windows.Forms.TextBox
        Me._Text_46 = New System.Windows.Forms.TextBox
        Me._Text_45 = New System.Windows.Forms.TextBox
        Me._Text_44 = New System.Windows.Forms.TextBox
        Me._Text_43 = New System.Windows.Forms.TextBox
        Me._Text_42 = New System.Windows.Forms.TextBox
        Me._Text_41 = New System.Windows.Forms.TextBox
        Me._Text_40 = New System.Windows.Forms.TextBox
        Me._Text_39 = New System.Windows.Forms.TextBox
        Me._Text_38 = New System.Windows.Forms.TextBox
        Me._Text_37 = New System.Windows.Forms.TextBox
        Me._Text_36 = New System.Windows.Forms.TextBox
        Me._LabelBeta0_14 = New System.Windows.Forms.Label
        Me._LabelBeta0_13 = New System.Windows.Forms.Label
        Me._LabelBeta0_12 = New System.Windows.Forms.Label
        Me._LabelBeta0_7 = New System.Windows.Forms.Label
        Me._LabeBeta0_1 = New System.Windows.Forms.Label
        Me._LabelBeta0_5 = New System.Windows.Forms.Label
        Me._LabelAlpha0_23 = New System.Windows.Forms.Label
        Me._LabelAlpha0_22 = New System.Windows.Forms.Label
        Me._LabelAlpha0_21 = New System.Windows.Forms.Label
        Me._LabelAlpha0_20 = New System.Windows.Forms.Label
        Me._LabelAlpha0_19 = New System.Windows.Forms.Label
        Me._LabelAlpha0_18 = New System.Windows.Forms.Label
        Me._Text_29 = New System.Windows.Forms.TextBox
        Me._Text_35 = New System.Windows.Forms.TextBox
        Me._Text_28 = New System.Windows.Forms.TextBox
        Me._Text_34 = New System.Windows.Forms.TextBox
        Me._Text_27 = New System.Windows.Forms.TextBox
        Me._Text_33 = New System.Windows.Forms.TextBox
        Me._Text_26 = New System.Windows.Forms.TextBox
        Me._Text_32 = New System.Windows.Forms.TextBox
        Me._Text_25 = New System.Windows.Forms.TextBox
        Me._Text_31 = New System.Windows.Forms.TextBox
        Me._Text_24 = New System.Windows.Forms.TextBox
        Me._Text_30 = New System.Windows.Forms.TextBox
        Me._LabelBeta0_0 = New System.Windows.Forms.Label
        Me._LabelBeta0_1 = New System.Windows.Forms.Label
        Me._LabelBeta0_2 = New System.Windows.Forms.Label
        Me._LabelBeta0_3 = New System.Windows.Forms.Label
        Me._LabeBeta0_0 = New System.Windows.Forms.Label
        Me._LabelBeta0_4 = New System.Windows.Forms.Label
        Me._LabelGamma0_0 = New System.Windows.Forms.Label
        Me._LabelGamma0_1 = New System.Windows.Forms.Label
        Me._LabelGamma0_2 = New System.Windows.Forms.Label
        Me._LabelGamma0_3 = New System.Windows.Forms.Label
        Me._LabelGamma0_4 = New System.Windows.Forms.Label
        Me._LabelGamma0_5 = New System.Windows.Forms.Label
        Me._Texttimer_10 = New System.Windows.Forms.TextBox
        Me._Texttimer_9 = New System.Windows.Forms.TextBox
        Me._Texttimer_8 = New System.Windows.Forms.TextBox
        Me._Texttimer_7 = New System.Windows.Forms.TextBox
        Me._Texttimer_6 = New System.Windows.Forms.TextBox
        Me._LabelAlpha0_10 = New System.Windows.Forms.Label
        Me._LabelAlpha0_9 = New System.Windows.Forms.Label
        Me._LabelAlpha0_8 = New System.Windows.Forms.Label
        Me._LabelAlpha0_7 = New System.Windows.Forms.Label
        Me._LabelAlpha0_6 = New System.Windows.Forms.Label
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OpenSetupFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SaveSetupFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PrintToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmiDefaults = New System.Windows.Forms.ToolStripMenuItem
        Me.PlayersPerTeamToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PlayersPerTeam4ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PlayersPerTeam5ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SoundOptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.TextColorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BackgroundColorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ResetDefaultSystemColorsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RFWirelessOptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ChangePowerLevelToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ChangeChannelToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ChangeTranmitterCodeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ChangeNumberOfTeamsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DynamicToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ResetProgramDefaultsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DisplayPromptsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DisplayTimingTabsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.KeepStatsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.QuestionOptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ComputerVoiceSpotterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LockUp2ndResponderToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ScienceBowlSetupToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ActivateResponseTimerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MathTimerContinuesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SwapSidesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RemoteCompetitionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HostToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GuestToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmiScoreBoard = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmiClassic = New System.Windows.Forms.ToolStripMenuItem
        Me.ClassicScoreboard9X16ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmiLeaderboard = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmiCutThroat = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmiStats = New System.Windows.Forms.ToolStripMenuItem
        Me.omitStatDisplayToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.KeepMatchStatsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ViewStatsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmiQuestions = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmiNone = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmiCompMod = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmiComputerSpotter = New System.Windows.Forms.ToolStripMenuItem
        Me.InfoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.VersionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ContactUsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ContactTripleQToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.QuestionToolsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ComputerModeratorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TextToSpeechEditorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.VoiceRecorderToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.lblTeam_0 = New System.Windows.Forms.Label
        Me.lblTeam_1 = New System.Windows.Forms.Label
        Me.lblTeam_2 = New System.Windows.Forms.Label
        Me.lblTeam_3 = New System.Windows.Forms.Label
        Me.lblTeam_4 = New System.Windows.Forms.Label
        Me.lblTeam_5 = New System.Windows.Forms.Label
        Me.lblTeam_6 = New System.Windows.Forms.Label
        Me.lblTeam_7 = New System.Windows.Forms.Label
        Me.txtScore0 = New System.Windows.Forms.TextBox
        Me.txtScore1 = New System.Windows.Forms.TextBox
        Me.txtScore2 = New System.Windows.Forms.TextBox
        Me.txtScore3 = New System.Windows.Forms.TextBox
        Me.txtScore4 = New System.Windows.Forms.TextBox
        Me.txtScore5 = New System.Windows.Forms.TextBox
        Me.txtScore6 = New System.Windows.Forms.TextBox
        Me.txtScore7 = New System.Windows.Forms.TextBox
        Me.lblOptionList = New System.Windows.Forms.Label
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.btnHideMenu = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.TextScoreIncrement = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.TextResponseTimer = New System.Windows.Forms.TextBox
        Me.LabelResposeTimer = New System.Windows.Forms.Label
        Me.TextMathBonus = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.LabelFreqChange = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.tbTeams = New System.Windows.Forms.TextBox
        Me.tbPlayersPerTeam = New System.Windows.Forms.TextBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.ToolTipSound = New System.Windows.Forms.ToolTip(Me.components)
        Me.TabControl1.SuspendLayout()
        Me.tabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.tabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(51, 47)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(363, 655)
        Me.TabControl1.TabIndex = 0
        '
        'tabPage1
        '
        Me.tabPage1.BackColor = System.Drawing.SystemColors.Control
        Me.tabPage1.Controls.Add(Me.Label1)
        Me.tabPage1.Controls.Add(Me._Text_23)
        Me.tabPage1.Controls.Add(Me._Text_22)
        Me.tabPage1.Controls.Add(Me._Text_21)
        Me.tabPage1.Controls.Add(Me._Text_20)
        Me.tabPage1.Controls.Add(Me._Text_19)
        Me.tabPage1.Controls.Add(Me._Text_18)
        Me.tabPage1.Controls.Add(Me.Label2)
        Me.tabPage1.Controls.Add(Me.Label3)
        Me.tabPage1.Controls.Add(Me.Label4)
        Me.tabPage1.Controls.Add(Me.Label5)
        Me.tabPage1.Controls.Add(Me.Label6)
        Me.tabPage1.Controls.Add(Me._Text_0)
        Me.tabPage1.Controls.Add(Me._Text_1)
        Me.tabPage1.Controls.Add(Me._Text_2)
        Me.tabPage1.Controls.Add(Me._Text_3)
        Me.tabPage1.Controls.Add(Me._Text_4)
        Me.tabPage1.Controls.Add(Me._Text_5)
        Me.tabPage1.Controls.Add(Me._Text_6)
        Me.tabPage1.Controls.Add(Me._Text_7)
        Me.tabPage1.Controls.Add(Me._Text_8)
        Me.tabPage1.Controls.Add(Me._Text_9)
        Me.tabPage1.Controls.Add(Me._Text_10)
        Me.tabPage1.Controls.Add(Me._Text_11)
        Me.tabPage1.Controls.Add(Me._Text_12)
        Me.tabPage1.Controls.Add(Me._Text_13)
        Me.tabPage1.Controls.Add(Me._Text_14)
        Me.tabPage1.Controls.Add(Me._Text_15)
        Me.tabPage1.Controls.Add(Me._Text_16)
        Me.tabPage1.Controls.Add(Me._Text_17)
        Me.tabPage1.Controls.Add(Me._LabelAlpha0_0)
        Me.tabPage1.Controls.Add(Me._LabelAlpha0_1)
        Me.tabPage1.Controls.Add(Me._LabelAlpha0_2)
        Me.tabPage1.Controls.Add(Me._LabelAlpha0_3)
        Me.tabPage1.Controls.Add(Me._LabelAlpha0_4)
        Me.tabPage1.Controls.Add(Me._LabelAlpha0_5)
        Me.tabPage1.Controls.Add(Me._LabelBeta0_6)
        Me.tabPage1.Controls.Add(Me._LabeBeta0_7)
        Me.tabPage1.Controls.Add(Me._LabelBeta0_8)
        Me.tabPage1.Controls.Add(Me._LabelBeta0_9)
        Me.tabPage1.Controls.Add(Me._LabelBeta0_10)
        Me.tabPage1.Controls.Add(Me._LabelBeta0_11)
        Me.tabPage1.Controls.Add(Me._LabelGamma0_12)
        Me.tabPage1.Controls.Add(Me._LabelGamma0_13)
        Me.tabPage1.Controls.Add(Me._LabelGamma0_14)
        Me.tabPage1.Controls.Add(Me._LabelGamma0_15)
        Me.tabPage1.Controls.Add(Me._LabelGamma0_16)
        Me.tabPage1.Controls.Add(Me._LabelGamma0_17)
        Me.tabPage1.Location = New System.Drawing.Point(4, 22)
        Me.tabPage1.Name = "tabPage1"
        Me.tabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.tabPage1.Size = New System.Drawing.Size(355, 629)
        Me.tabPage1.TabIndex = 0
        Me.tabPage1.Text = "Teams 1-4"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(24, 581)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(105, 25)
        Me.Label1.TabIndex = 132
        Me.Label1.Text = "Player Five:"
        Me.Label1.Visible = False
        '
        '_Text_23
        '
        Me._Text_23.AcceptsReturn = True
        Me._Text_23.BackColor = System.Drawing.SystemColors.Window
        Me._Text_23.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text_23.Enabled = False
        Me._Text_23.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text_23.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text_23.Location = New System.Drawing.Point(135, 586)
        Me._Text_23.MaxLength = 0
        Me._Text_23.Name = "_Text_23"
        Me._Text_23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text_23.Size = New System.Drawing.Size(161, 20)
        Me._Text_23.TabIndex = 23
        Me._Text_23.Text = "Twenty"
        '
        '_Text_22
        '
        Me._Text_22.AcceptsReturn = True
        Me._Text_22.BackColor = System.Drawing.SystemColors.Window
        Me._Text_22.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text_22.Enabled = False
        Me._Text_22.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text_22.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text_22.Location = New System.Drawing.Point(135, 560)
        Me._Text_22.MaxLength = 0
        Me._Text_22.Name = "_Text_22"
        Me._Text_22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text_22.Size = New System.Drawing.Size(161, 20)
        Me._Text_22.TabIndex = 22
        Me._Text_22.Text = "Nineteen"
        '
        '_Text_21
        '
        Me._Text_21.AcceptsReturn = True
        Me._Text_21.BackColor = System.Drawing.SystemColors.Window
        Me._Text_21.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text_21.Enabled = False
        Me._Text_21.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text_21.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text_21.Location = New System.Drawing.Point(135, 536)
        Me._Text_21.MaxLength = 0
        Me._Text_21.Name = "_Text_21"
        Me._Text_21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text_21.Size = New System.Drawing.Size(161, 20)
        Me._Text_21.TabIndex = 21
        Me._Text_21.Text = "Eighteen"
        '
        '_Text_20
        '
        Me._Text_20.AcceptsReturn = True
        Me._Text_20.BackColor = System.Drawing.SystemColors.Window
        Me._Text_20.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text_20.Enabled = False
        Me._Text_20.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text_20.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text_20.Location = New System.Drawing.Point(135, 512)
        Me._Text_20.MaxLength = 0
        Me._Text_20.Name = "_Text_20"
        Me._Text_20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text_20.Size = New System.Drawing.Size(161, 20)
        Me._Text_20.TabIndex = 20
        Me._Text_20.Text = "Seventeen"
        '
        '_Text_19
        '
        Me._Text_19.AcceptsReturn = True
        Me._Text_19.BackColor = System.Drawing.SystemColors.Window
        Me._Text_19.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text_19.Enabled = False
        Me._Text_19.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text_19.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text_19.Location = New System.Drawing.Point(135, 488)
        Me._Text_19.MaxLength = 0
        Me._Text_19.Name = "_Text_19"
        Me._Text_19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text_19.Size = New System.Drawing.Size(161, 20)
        Me._Text_19.TabIndex = 19
        Me._Text_19.Text = "Sixteen"
        '
        '_Text_18
        '
        Me._Text_18.AcceptsReturn = True
        Me._Text_18.BackColor = System.Drawing.SystemColors.Window
        Me._Text_18.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text_18.Enabled = False
        Me._Text_18.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text_18.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text_18.Location = New System.Drawing.Point(135, 464)
        Me._Text_18.MaxLength = 0
        Me._Text_18.Name = "_Text_18"
        Me._Text_18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text_18.Size = New System.Drawing.Size(161, 20)
        Me._Text_18.TabIndex = 18
        Me._Text_18.Text = "Team 4"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(24, 559)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(105, 25)
        Me.Label2.TabIndex = 130
        Me.Label2.Text = "Player Four:"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(24, 535)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(105, 25)
        Me.Label3.TabIndex = 129
        Me.Label3.Text = "Player Three:"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(24, 511)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(105, 25)
        Me.Label4.TabIndex = 128
        Me.Label4.Text = "Player Two:"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.Control
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(24, 487)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(105, 25)
        Me.Label5.TabIndex = 127
        Me.Label5.Text = "Player One:"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.Control
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(8, 467)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(105, 25)
        Me.Label6.TabIndex = 126
        Me.Label6.Text = "Team Name:"
        '
        '_Text_0
        '
        Me._Text_0.AcceptsReturn = True
        Me._Text_0.BackColor = System.Drawing.SystemColors.Window
        Me._Text_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text_0.Enabled = False
        Me._Text_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text_0.Location = New System.Drawing.Point(135, 11)
        Me._Text_0.MaxLength = 0
        Me._Text_0.Name = "_Text_0"
        Me._Text_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text_0.Size = New System.Drawing.Size(161, 20)
        Me._Text_0.TabIndex = 0
        Me._Text_0.Text = "Team 1"
        '
        '_Text_1
        '
        Me._Text_1.AcceptsReturn = True
        Me._Text_1.BackColor = System.Drawing.SystemColors.Window
        Me._Text_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text_1.Enabled = False
        Me._Text_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text_1.Location = New System.Drawing.Point(135, 35)
        Me._Text_1.MaxLength = 0
        Me._Text_1.Name = "_Text_1"
        Me._Text_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text_1.Size = New System.Drawing.Size(161, 20)
        Me._Text_1.TabIndex = 1
        Me._Text_1.Text = "One"
        '
        '_Text_2
        '
        Me._Text_2.AcceptsReturn = True
        Me._Text_2.BackColor = System.Drawing.SystemColors.Window
        Me._Text_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text_2.Enabled = False
        Me._Text_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text_2.Location = New System.Drawing.Point(135, 58)
        Me._Text_2.MaxLength = 0
        Me._Text_2.Name = "_Text_2"
        Me._Text_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text_2.Size = New System.Drawing.Size(161, 20)
        Me._Text_2.TabIndex = 2
        Me._Text_2.Text = "Two"
        '
        '_Text_3
        '
        Me._Text_3.AcceptsReturn = True
        Me._Text_3.BackColor = System.Drawing.SystemColors.Window
        Me._Text_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text_3.Enabled = False
        Me._Text_3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text_3.Location = New System.Drawing.Point(135, 82)
        Me._Text_3.MaxLength = 0
        Me._Text_3.Name = "_Text_3"
        Me._Text_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text_3.Size = New System.Drawing.Size(161, 20)
        Me._Text_3.TabIndex = 3
        Me._Text_3.Text = "Three"
        '
        '_Text_4
        '
        Me._Text_4.AcceptsReturn = True
        Me._Text_4.BackColor = System.Drawing.SystemColors.Window
        Me._Text_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text_4.Enabled = False
        Me._Text_4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text_4.Location = New System.Drawing.Point(135, 103)
        Me._Text_4.MaxLength = 0
        Me._Text_4.Name = "_Text_4"
        Me._Text_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text_4.Size = New System.Drawing.Size(161, 20)
        Me._Text_4.TabIndex = 4
        Me._Text_4.Text = "Four"
        '
        '_Text_5
        '
        Me._Text_5.AcceptsReturn = True
        Me._Text_5.BackColor = System.Drawing.SystemColors.Window
        Me._Text_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text_5.Enabled = False
        Me._Text_5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text_5.Location = New System.Drawing.Point(135, 126)
        Me._Text_5.MaxLength = 0
        Me._Text_5.Name = "_Text_5"
        Me._Text_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text_5.Size = New System.Drawing.Size(161, 20)
        Me._Text_5.TabIndex = 5
        Me._Text_5.Text = "Five"
        Me._Text_5.Visible = False
        '
        '_Text_6
        '
        Me._Text_6.AcceptsReturn = True
        Me._Text_6.BackColor = System.Drawing.SystemColors.Window
        Me._Text_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text_6.Enabled = False
        Me._Text_6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text_6.Location = New System.Drawing.Point(135, 162)
        Me._Text_6.MaxLength = 0
        Me._Text_6.Name = "_Text_6"
        Me._Text_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text_6.Size = New System.Drawing.Size(161, 20)
        Me._Text_6.TabIndex = 6
        Me._Text_6.Text = "Team 2"
        '
        '_Text_7
        '
        Me._Text_7.AcceptsReturn = True
        Me._Text_7.BackColor = System.Drawing.SystemColors.Window
        Me._Text_7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text_7.Enabled = False
        Me._Text_7.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text_7.Location = New System.Drawing.Point(135, 186)
        Me._Text_7.MaxLength = 0
        Me._Text_7.Name = "_Text_7"
        Me._Text_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text_7.Size = New System.Drawing.Size(161, 20)
        Me._Text_7.TabIndex = 7
        Me._Text_7.Text = "Six"
        '
        '_Text_8
        '
        Me._Text_8.AcceptsReturn = True
        Me._Text_8.BackColor = System.Drawing.SystemColors.Window
        Me._Text_8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text_8.Enabled = False
        Me._Text_8.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text_8.Location = New System.Drawing.Point(135, 210)
        Me._Text_8.MaxLength = 0
        Me._Text_8.Name = "_Text_8"
        Me._Text_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text_8.Size = New System.Drawing.Size(161, 20)
        Me._Text_8.TabIndex = 8
        Me._Text_8.Text = "Seven"
        '
        '_Text_9
        '
        Me._Text_9.AcceptsReturn = True
        Me._Text_9.BackColor = System.Drawing.SystemColors.Window
        Me._Text_9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text_9.Enabled = False
        Me._Text_9.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text_9.Location = New System.Drawing.Point(135, 234)
        Me._Text_9.MaxLength = 0
        Me._Text_9.Name = "_Text_9"
        Me._Text_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text_9.Size = New System.Drawing.Size(161, 20)
        Me._Text_9.TabIndex = 9
        Me._Text_9.Text = "Eight"
        '
        '_Text_10
        '
        Me._Text_10.AcceptsReturn = True
        Me._Text_10.BackColor = System.Drawing.SystemColors.Window
        Me._Text_10.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text_10.Enabled = False
        Me._Text_10.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text_10.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text_10.Location = New System.Drawing.Point(135, 258)
        Me._Text_10.MaxLength = 0
        Me._Text_10.Name = "_Text_10"
        Me._Text_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text_10.Size = New System.Drawing.Size(161, 20)
        Me._Text_10.TabIndex = 10
        Me._Text_10.Text = "Nine"
        '
        '_Text_11
        '
        Me._Text_11.AcceptsReturn = True
        Me._Text_11.BackColor = System.Drawing.SystemColors.Window
        Me._Text_11.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text_11.Enabled = False
        Me._Text_11.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text_11.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text_11.Location = New System.Drawing.Point(135, 282)
        Me._Text_11.MaxLength = 0
        Me._Text_11.Name = "_Text_11"
        Me._Text_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text_11.Size = New System.Drawing.Size(161, 20)
        Me._Text_11.TabIndex = 11
        Me._Text_11.Text = "Ten"
        Me._Text_11.Visible = False
        '
        '_Text_12
        '
        Me._Text_12.AcceptsReturn = True
        Me._Text_12.BackColor = System.Drawing.SystemColors.Window
        Me._Text_12.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text_12.Enabled = False
        Me._Text_12.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text_12.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text_12.Location = New System.Drawing.Point(135, 312)
        Me._Text_12.MaxLength = 0
        Me._Text_12.Name = "_Text_12"
        Me._Text_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text_12.Size = New System.Drawing.Size(161, 20)
        Me._Text_12.TabIndex = 12
        Me._Text_12.Text = "Team 3"
        '
        '_Text_13
        '
        Me._Text_13.AcceptsReturn = True
        Me._Text_13.BackColor = System.Drawing.SystemColors.Window
        Me._Text_13.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text_13.Enabled = False
        Me._Text_13.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text_13.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text_13.Location = New System.Drawing.Point(135, 336)
        Me._Text_13.MaxLength = 0
        Me._Text_13.Name = "_Text_13"
        Me._Text_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text_13.Size = New System.Drawing.Size(161, 20)
        Me._Text_13.TabIndex = 13
        Me._Text_13.Text = "Eleven"
        '
        '_Text_14
        '
        Me._Text_14.AcceptsReturn = True
        Me._Text_14.BackColor = System.Drawing.SystemColors.Window
        Me._Text_14.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text_14.Enabled = False
        Me._Text_14.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text_14.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text_14.Location = New System.Drawing.Point(135, 360)
        Me._Text_14.MaxLength = 0
        Me._Text_14.Name = "_Text_14"
        Me._Text_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text_14.Size = New System.Drawing.Size(161, 20)
        Me._Text_14.TabIndex = 14
        Me._Text_14.Text = "Twelve"
        '
        '_Text_15
        '
        Me._Text_15.AcceptsReturn = True
        Me._Text_15.BackColor = System.Drawing.SystemColors.Window
        Me._Text_15.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text_15.Enabled = False
        Me._Text_15.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text_15.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text_15.Location = New System.Drawing.Point(135, 386)
        Me._Text_15.MaxLength = 0
        Me._Text_15.Name = "_Text_15"
        Me._Text_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text_15.Size = New System.Drawing.Size(161, 20)
        Me._Text_15.TabIndex = 15
        Me._Text_15.Text = "Thirteen"
        '
        '_Text_16
        '
        Me._Text_16.AcceptsReturn = True
        Me._Text_16.BackColor = System.Drawing.SystemColors.Window
        Me._Text_16.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text_16.Enabled = False
        Me._Text_16.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text_16.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text_16.Location = New System.Drawing.Point(135, 410)
        Me._Text_16.MaxLength = 0
        Me._Text_16.Name = "_Text_16"
        Me._Text_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text_16.Size = New System.Drawing.Size(161, 20)
        Me._Text_16.TabIndex = 16
        Me._Text_16.Text = "Fourteen"
        '
        '_Text_17
        '
        Me._Text_17.AcceptsReturn = True
        Me._Text_17.BackColor = System.Drawing.SystemColors.Window
        Me._Text_17.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text_17.Enabled = False
        Me._Text_17.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text_17.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text_17.Location = New System.Drawing.Point(135, 434)
        Me._Text_17.MaxLength = 0
        Me._Text_17.Name = "_Text_17"
        Me._Text_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text_17.Size = New System.Drawing.Size(161, 20)
        Me._Text_17.TabIndex = 17
        Me._Text_17.Text = "Fifteen"
        Me._Text_17.Visible = False
        '
        '_LabelAlpha0_0
        '
        Me._LabelAlpha0_0.BackColor = System.Drawing.SystemColors.Control
        Me._LabelAlpha0_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._LabelAlpha0_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelAlpha0_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LabelAlpha0_0.Location = New System.Drawing.Point(8, 17)
        Me._LabelAlpha0_0.Name = "_LabelAlpha0_0"
        Me._LabelAlpha0_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LabelAlpha0_0.Size = New System.Drawing.Size(105, 20)
        Me._LabelAlpha0_0.TabIndex = 0
        Me._LabelAlpha0_0.Text = "Team Name:"
        '
        '_LabelAlpha0_1
        '
        Me._LabelAlpha0_1.BackColor = System.Drawing.SystemColors.Control
        Me._LabelAlpha0_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._LabelAlpha0_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelAlpha0_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LabelAlpha0_1.Location = New System.Drawing.Point(24, 34)
        Me._LabelAlpha0_1.Name = "_LabelAlpha0_1"
        Me._LabelAlpha0_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LabelAlpha0_1.Size = New System.Drawing.Size(105, 25)
        Me._LabelAlpha0_1.TabIndex = 119
        Me._LabelAlpha0_1.Text = "Player One:"
        '
        '_LabelAlpha0_2
        '
        Me._LabelAlpha0_2.BackColor = System.Drawing.SystemColors.Control
        Me._LabelAlpha0_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._LabelAlpha0_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelAlpha0_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LabelAlpha0_2.Location = New System.Drawing.Point(24, 58)
        Me._LabelAlpha0_2.Name = "_LabelAlpha0_2"
        Me._LabelAlpha0_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LabelAlpha0_2.Size = New System.Drawing.Size(105, 23)
        Me._LabelAlpha0_2.TabIndex = 118
        Me._LabelAlpha0_2.Text = "Player Two:"
        '
        '_LabelAlpha0_3
        '
        Me._LabelAlpha0_3.BackColor = System.Drawing.SystemColors.Control
        Me._LabelAlpha0_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._LabelAlpha0_3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelAlpha0_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LabelAlpha0_3.Location = New System.Drawing.Point(24, 82)
        Me._LabelAlpha0_3.Name = "_LabelAlpha0_3"
        Me._LabelAlpha0_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LabelAlpha0_3.Size = New System.Drawing.Size(105, 21)
        Me._LabelAlpha0_3.TabIndex = 117
        Me._LabelAlpha0_3.Text = "Player Three:"
        '
        '_LabelAlpha0_4
        '
        Me._LabelAlpha0_4.BackColor = System.Drawing.SystemColors.Control
        Me._LabelAlpha0_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._LabelAlpha0_4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelAlpha0_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LabelAlpha0_4.Location = New System.Drawing.Point(24, 103)
        Me._LabelAlpha0_4.Name = "_LabelAlpha0_4"
        Me._LabelAlpha0_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LabelAlpha0_4.Size = New System.Drawing.Size(105, 23)
        Me._LabelAlpha0_4.TabIndex = 116
        Me._LabelAlpha0_4.Text = "Player Four:"
        '
        '_LabelAlpha0_5
        '
        Me._LabelAlpha0_5.BackColor = System.Drawing.SystemColors.Control
        Me._LabelAlpha0_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._LabelAlpha0_5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelAlpha0_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LabelAlpha0_5.Location = New System.Drawing.Point(24, 126)
        Me._LabelAlpha0_5.Name = "_LabelAlpha0_5"
        Me._LabelAlpha0_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LabelAlpha0_5.Size = New System.Drawing.Size(105, 25)
        Me._LabelAlpha0_5.TabIndex = 115
        Me._LabelAlpha0_5.Text = "Player Five:"
        Me._LabelAlpha0_5.Visible = False
        '
        '_LabelBeta0_6
        '
        Me._LabelBeta0_6.BackColor = System.Drawing.SystemColors.Control
        Me._LabelBeta0_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._LabelBeta0_6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelBeta0_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LabelBeta0_6.Location = New System.Drawing.Point(8, 162)
        Me._LabelBeta0_6.Name = "_LabelBeta0_6"
        Me._LabelBeta0_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LabelBeta0_6.Size = New System.Drawing.Size(105, 25)
        Me._LabelBeta0_6.TabIndex = 114
        Me._LabelBeta0_6.Text = "Team Name:"
        '
        '_LabeBeta0_7
        '
        Me._LabeBeta0_7.BackColor = System.Drawing.SystemColors.Control
        Me._LabeBeta0_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._LabeBeta0_7.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabeBeta0_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LabeBeta0_7.Location = New System.Drawing.Point(24, 186)
        Me._LabeBeta0_7.Name = "_LabeBeta0_7"
        Me._LabeBeta0_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LabeBeta0_7.Size = New System.Drawing.Size(105, 25)
        Me._LabeBeta0_7.TabIndex = 113
        Me._LabeBeta0_7.Text = "Player One:"
        '
        '_LabelBeta0_8
        '
        Me._LabelBeta0_8.BackColor = System.Drawing.SystemColors.Control
        Me._LabelBeta0_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._LabelBeta0_8.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelBeta0_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LabelBeta0_8.Location = New System.Drawing.Point(24, 210)
        Me._LabelBeta0_8.Name = "_LabelBeta0_8"
        Me._LabelBeta0_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LabelBeta0_8.Size = New System.Drawing.Size(105, 25)
        Me._LabelBeta0_8.TabIndex = 112
        Me._LabelBeta0_8.Text = "Player Two:"
        '
        '_LabelBeta0_9
        '
        Me._LabelBeta0_9.BackColor = System.Drawing.SystemColors.Control
        Me._LabelBeta0_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._LabelBeta0_9.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelBeta0_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LabelBeta0_9.Location = New System.Drawing.Point(24, 234)
        Me._LabelBeta0_9.Name = "_LabelBeta0_9"
        Me._LabelBeta0_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LabelBeta0_9.Size = New System.Drawing.Size(105, 25)
        Me._LabelBeta0_9.TabIndex = 111
        Me._LabelBeta0_9.Text = "Player Three:"
        '
        '_LabelBeta0_10
        '
        Me._LabelBeta0_10.BackColor = System.Drawing.SystemColors.Control
        Me._LabelBeta0_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._LabelBeta0_10.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelBeta0_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LabelBeta0_10.Location = New System.Drawing.Point(24, 258)
        Me._LabelBeta0_10.Name = "_LabelBeta0_10"
        Me._LabelBeta0_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LabelBeta0_10.Size = New System.Drawing.Size(105, 25)
        Me._LabelBeta0_10.TabIndex = 110
        Me._LabelBeta0_10.Text = "Player Four:"
        '
        '_LabelBeta0_11
        '
        Me._LabelBeta0_11.BackColor = System.Drawing.SystemColors.Control
        Me._LabelBeta0_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._LabelBeta0_11.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelBeta0_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LabelBeta0_11.Location = New System.Drawing.Point(24, 282)
        Me._LabelBeta0_11.Name = "_LabelBeta0_11"
        Me._LabelBeta0_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LabelBeta0_11.Size = New System.Drawing.Size(105, 25)
        Me._LabelBeta0_11.TabIndex = 109
        Me._LabelBeta0_11.Text = "Player Five:"
        Me._LabelBeta0_11.Visible = False
        '
        '_LabelGamma0_12
        '
        Me._LabelGamma0_12.BackColor = System.Drawing.SystemColors.Control
        Me._LabelGamma0_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._LabelGamma0_12.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelGamma0_12.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LabelGamma0_12.Location = New System.Drawing.Point(8, 311)
        Me._LabelGamma0_12.Name = "_LabelGamma0_12"
        Me._LabelGamma0_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LabelGamma0_12.Size = New System.Drawing.Size(105, 25)
        Me._LabelGamma0_12.TabIndex = 96
        Me._LabelGamma0_12.Text = "Team Name:"
        '
        '_LabelGamma0_13
        '
        Me._LabelGamma0_13.BackColor = System.Drawing.SystemColors.Control
        Me._LabelGamma0_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._LabelGamma0_13.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelGamma0_13.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LabelGamma0_13.Location = New System.Drawing.Point(24, 336)
        Me._LabelGamma0_13.Name = "_LabelGamma0_13"
        Me._LabelGamma0_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LabelGamma0_13.Size = New System.Drawing.Size(105, 25)
        Me._LabelGamma0_13.TabIndex = 95
        Me._LabelGamma0_13.Text = "Player One:"
        '
        '_LabelGamma0_14
        '
        Me._LabelGamma0_14.BackColor = System.Drawing.SystemColors.Control
        Me._LabelGamma0_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._LabelGamma0_14.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelGamma0_14.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LabelGamma0_14.Location = New System.Drawing.Point(24, 360)
        Me._LabelGamma0_14.Name = "_LabelGamma0_14"
        Me._LabelGamma0_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LabelGamma0_14.Size = New System.Drawing.Size(105, 25)
        Me._LabelGamma0_14.TabIndex = 94
        Me._LabelGamma0_14.Text = "Player Two:"
        '
        '_LabelGamma0_15
        '
        Me._LabelGamma0_15.BackColor = System.Drawing.SystemColors.Control
        Me._LabelGamma0_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._LabelGamma0_15.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelGamma0_15.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LabelGamma0_15.Location = New System.Drawing.Point(24, 385)
        Me._LabelGamma0_15.Name = "_LabelGamma0_15"
        Me._LabelGamma0_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LabelGamma0_15.Size = New System.Drawing.Size(105, 25)
        Me._LabelGamma0_15.TabIndex = 93
        Me._LabelGamma0_15.Text = "Player Three:"
        '
        '_LabelGamma0_16
        '
        Me._LabelGamma0_16.BackColor = System.Drawing.SystemColors.Control
        Me._LabelGamma0_16.Cursor = System.Windows.Forms.Cursors.Default
        Me._LabelGamma0_16.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelGamma0_16.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LabelGamma0_16.Location = New System.Drawing.Point(24, 409)
        Me._LabelGamma0_16.Name = "_LabelGamma0_16"
        Me._LabelGamma0_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LabelGamma0_16.Size = New System.Drawing.Size(105, 25)
        Me._LabelGamma0_16.TabIndex = 92
        Me._LabelGamma0_16.Text = "Player Four:"
        '
        '_LabelGamma0_17
        '
        Me._LabelGamma0_17.BackColor = System.Drawing.SystemColors.Control
        Me._LabelGamma0_17.Cursor = System.Windows.Forms.Cursors.Default
        Me._LabelGamma0_17.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelGamma0_17.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LabelGamma0_17.Location = New System.Drawing.Point(24, 432)
        Me._LabelGamma0_17.Name = "_LabelGamma0_17"
        Me._LabelGamma0_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LabelGamma0_17.Size = New System.Drawing.Size(105, 25)
        Me._LabelGamma0_17.TabIndex = 91
        Me._LabelGamma0_17.Text = "Player Five:"
        Me._LabelGamma0_17.Visible = False
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage2.Controls.Add(Me._Text_47)
        Me.TabPage2.Controls.Add(Me._Text_46)
        Me.TabPage2.Controls.Add(Me._Text_45)
        Me.TabPage2.Controls.Add(Me._Text_44)
        Me.TabPage2.Controls.Add(Me._Text_43)
        Me.TabPage2.Controls.Add(Me._Text_42)
        Me.TabPage2.Controls.Add(Me._Text_41)
        Me.TabPage2.Controls.Add(Me._Text_40)
        Me.TabPage2.Controls.Add(Me._Text_39)
        Me.TabPage2.Controls.Add(Me._Text_38)
        Me.TabPage2.Controls.Add(Me._Text_37)
        Me.TabPage2.Controls.Add(Me._Text_36)
        Me.TabPage2.Controls.Add(Me._LabelBeta0_14)
        Me.TabPage2.Controls.Add(Me._LabelBeta0_13)
        Me.TabPage2.Controls.Add(Me._LabelBeta0_12)
        Me.TabPage2.Controls.Add(Me._LabelBeta0_7)
        Me.TabPage2.Controls.Add(Me._LabeBeta0_1)
        Me.TabPage2.Controls.Add(Me._LabelBeta0_5)
        Me.TabPage2.Controls.Add(Me._LabelAlpha0_23)
        Me.TabPage2.Controls.Add(Me._LabelAlpha0_22)
        Me.TabPage2.Controls.Add(Me._LabelAlpha0_21)
        Me.TabPage2.Controls.Add(Me._LabelAlpha0_20)
        Me.TabPage2.Controls.Add(Me._LabelAlpha0_19)
        Me.TabPage2.Controls.Add(Me._LabelAlpha0_18)
        Me.TabPage2.Controls.Add(Me._Text_29)
        Me.TabPage2.Controls.Add(Me._Text_35)
        Me.TabPage2.Controls.Add(Me._Text_28)
        Me.TabPage2.Controls.Add(Me._Text_34)
        Me.TabPage2.Controls.Add(Me._Text_27)
        Me.TabPage2.Controls.Add(Me._Text_33)
        Me.TabPage2.Controls.Add(Me._Text_26)
        Me.TabPage2.Controls.Add(Me._Text_32)
        Me.TabPage2.Controls.Add(Me._Text_25)
        Me.TabPage2.Controls.Add(Me._Text_31)
        Me.TabPage2.Controls.Add(Me._Text_24)
        Me.TabPage2.Controls.Add(Me._Text_30)
        Me.TabPage2.Controls.Add(Me._LabelBeta0_0)
        Me.TabPage2.Controls.Add(Me._LabelBeta0_1)
        Me.TabPage2.Controls.Add(Me._LabelBeta0_2)
        Me.TabPage2.Controls.Add(Me._LabelBeta0_3)
        Me.TabPage2.Controls.Add(Me._LabeBeta0_0)
        Me.TabPage2.Controls.Add(Me._LabelBeta0_4)
        Me.TabPage2.Controls.Add(Me._LabelGamma0_0)
        Me.TabPage2.Controls.Add(Me._LabelGamma0_1)
        Me.TabPage2.Controls.Add(Me._LabelGamma0_2)
        Me.TabPage2.Controls.Add(Me._LabelGamma0_3)
        Me.TabPage2.Controls.Add(Me._LabelGamma0_4)
        Me.TabPage2.Controls.Add(Me._LabelGamma0_5)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(355, 629)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Teams 5-8"
        '
        '_Text_47
        '
        Me._Text_47.AcceptsReturn = True
        Me._Text_47.BackColor = System.Drawing.SystemColors.Window
        Me._Text_47.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text_47.Enabled = False
        Me._Text_47.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text_47.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text_47.Location = New System.Drawing.Point(177, 593)
        Me._Text_47.MaxLength = 0
        Me._Text_47.Name = "_Text_47"
        Me._Text_47.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text_47.Size = New System.Drawing.Size(161, 20)
        Me._Text_47.TabIndex = 47
        Me._Text_47.Text = "Forty"
        Me._Text_47.Visible = False
        '
        '_Text_46
        '
        Me._Text_46.AcceptsReturn = True
        Me._Text_46.BackColor = System.Drawing.SystemColors.Window
        Me._Text_46.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text_46.Enabled = False
        Me._Text_46.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text_46.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text_46.Location = New System.Drawing.Point(177, 570)
        Me._Text_46.MaxLength = 0
        Me._Text_46.Name = "_Text_46"
        Me._Text_46.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text_46.Size = New System.Drawing.Size(161, 20)
        Me._Text_46.TabIndex = 46
        Me._Text_46.Text = "Thirty-nine"
        '
        '_Text_45
        '
        Me._Text_45.AcceptsReturn = True
        Me._Text_45.BackColor = System.Drawing.SystemColors.Window
        Me._Text_45.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text_45.Enabled = False
        Me._Text_45.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text_45.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text_45.Location = New System.Drawing.Point(177, 546)
        Me._Text_45.MaxLength = 0
        Me._Text_45.Name = "_Text_45"
        Me._Text_45.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text_45.Size = New System.Drawing.Size(161, 20)
        Me._Text_45.TabIndex = 45
        Me._Text_45.Text = "Thirty-eight"
        '
        '_Text_44
        '
        Me._Text_44.AcceptsReturn = True
        Me._Text_44.BackColor = System.Drawing.SystemColors.Window
        Me._Text_44.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text_44.Enabled = False
        Me._Text_44.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text_44.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text_44.Location = New System.Drawing.Point(177, 522)
        Me._Text_44.MaxLength = 0
        Me._Text_44.Name = "_Text_44"
        Me._Text_44.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text_44.Size = New System.Drawing.Size(161, 20)
        Me._Text_44.TabIndex = 44
        Me._Text_44.Text = "Thirty-seven"
        '
        '_Text_43
        '
        Me._Text_43.AcceptsReturn = True
        Me._Text_43.BackColor = System.Drawing.SystemColors.Window
        Me._Text_43.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text_43.Enabled = False
        Me._Text_43.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text_43.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text_43.Location = New System.Drawing.Point(177, 498)
        Me._Text_43.MaxLength = 0
        Me._Text_43.Name = "_Text_43"
        Me._Text_43.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text_43.Size = New System.Drawing.Size(161, 20)
        Me._Text_43.TabIndex = 43
        Me._Text_43.Text = "Thirty-six"
        '
        '_Text_42
        '
        Me._Text_42.AcceptsReturn = True
        Me._Text_42.BackColor = System.Drawing.SystemColors.Window
        Me._Text_42.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text_42.Enabled = False
        Me._Text_42.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text_42.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text_42.Location = New System.Drawing.Point(177, 474)
        Me._Text_42.MaxLength = 0
        Me._Text_42.Name = "_Text_42"
        Me._Text_42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text_42.Size = New System.Drawing.Size(161, 20)
        Me._Text_42.TabIndex = 42
        Me._Text_42.Text = "Team 8"
        '
        '_Text_41
        '
        Me._Text_41.AcceptsReturn = True
        Me._Text_41.BackColor = System.Drawing.SystemColors.Window
        Me._Text_41.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text_41.Enabled = False
        Me._Text_41.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text_41.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text_41.Location = New System.Drawing.Point(177, 440)
        Me._Text_41.MaxLength = 0
        Me._Text_41.Name = "_Text_41"
        Me._Text_41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text_41.Size = New System.Drawing.Size(161, 20)
        Me._Text_41.TabIndex = 41
        Me._Text_41.Text = "Thirty-five"
        Me._Text_41.Visible = False
        '
        '_Text_40
        '
        Me._Text_40.AcceptsReturn = True
        Me._Text_40.BackColor = System.Drawing.SystemColors.Window
        Me._Text_40.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text_40.Enabled = False
        Me._Text_40.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text_40.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text_40.Location = New System.Drawing.Point(177, 416)
        Me._Text_40.MaxLength = 0
        Me._Text_40.Name = "_Text_40"
        Me._Text_40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text_40.Size = New System.Drawing.Size(161, 20)
        Me._Text_40.TabIndex = 40
        Me._Text_40.Text = "Thirty-four"
        '
        '_Text_39
        '
        Me._Text_39.AcceptsReturn = True
        Me._Text_39.BackColor = System.Drawing.SystemColors.Window
        Me._Text_39.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text_39.Enabled = False
        Me._Text_39.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text_39.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text_39.Location = New System.Drawing.Point(177, 392)
        Me._Text_39.MaxLength = 0
        Me._Text_39.Name = "_Text_39"
        Me._Text_39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text_39.Size = New System.Drawing.Size(161, 20)
        Me._Text_39.TabIndex = 39
        Me._Text_39.Text = "Thirty-three"
        '
        '_Text_38
        '
        Me._Text_38.AcceptsReturn = True
        Me._Text_38.BackColor = System.Drawing.SystemColors.Window
        Me._Text_38.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text_38.Enabled = False
        Me._Text_38.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text_38.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text_38.Location = New System.Drawing.Point(177, 368)
        Me._Text_38.MaxLength = 0
        Me._Text_38.Name = "_Text_38"
        Me._Text_38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text_38.Size = New System.Drawing.Size(161, 20)
        Me._Text_38.TabIndex = 38
        Me._Text_38.Text = "Thirty-Two"
        '
        '_Text_37
        '
        Me._Text_37.AcceptsReturn = True
        Me._Text_37.BackColor = System.Drawing.SystemColors.Window
        Me._Text_37.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text_37.Enabled = False
        Me._Text_37.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text_37.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text_37.Location = New System.Drawing.Point(177, 344)
        Me._Text_37.MaxLength = 0
        Me._Text_37.Name = "_Text_37"
        Me._Text_37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text_37.Size = New System.Drawing.Size(161, 20)
        Me._Text_37.TabIndex = 37
        Me._Text_37.Text = "Thirty-one"
        '
        '_Text_36
        '
        Me._Text_36.AcceptsReturn = True
        Me._Text_36.BackColor = System.Drawing.SystemColors.Window
        Me._Text_36.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text_36.Enabled = False
        Me._Text_36.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text_36.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text_36.Location = New System.Drawing.Point(177, 321)
        Me._Text_36.MaxLength = 0
        Me._Text_36.Name = "_Text_36"
        Me._Text_36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text_36.Size = New System.Drawing.Size(161, 20)
        Me._Text_36.TabIndex = 36
        Me._Text_36.Text = "Team 7"
        '
        '_LabelBeta0_14
        '
        Me._LabelBeta0_14.BackColor = System.Drawing.SystemColors.Control
        Me._LabelBeta0_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._LabelBeta0_14.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelBeta0_14.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LabelBeta0_14.Location = New System.Drawing.Point(65, 588)
        Me._LabelBeta0_14.Name = "_LabelBeta0_14"
        Me._LabelBeta0_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LabelBeta0_14.Size = New System.Drawing.Size(105, 25)
        Me._LabelBeta0_14.TabIndex = 140
        Me._LabelBeta0_14.Text = "Player Five:"
        Me._LabelBeta0_14.Visible = False
        '
        '_LabelBeta0_13
        '
        Me._LabelBeta0_13.BackColor = System.Drawing.SystemColors.Control
        Me._LabelBeta0_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._LabelBeta0_13.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelBeta0_13.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LabelBeta0_13.Location = New System.Drawing.Point(65, 565)
        Me._LabelBeta0_13.Name = "_LabelBeta0_13"
        Me._LabelBeta0_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LabelBeta0_13.Size = New System.Drawing.Size(105, 25)
        Me._LabelBeta0_13.TabIndex = 139
        Me._LabelBeta0_13.Text = "Player Four:"
        '
        '_LabelBeta0_12
        '
        Me._LabelBeta0_12.BackColor = System.Drawing.SystemColors.Control
        Me._LabelBeta0_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._LabelBeta0_12.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelBeta0_12.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LabelBeta0_12.Location = New System.Drawing.Point(65, 546)
        Me._LabelBeta0_12.Name = "_LabelBeta0_12"
        Me._LabelBeta0_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LabelBeta0_12.Size = New System.Drawing.Size(105, 25)
        Me._LabelBeta0_12.TabIndex = 138
        Me._LabelBeta0_12.Text = "Player Three:"
        '
        '_LabelBeta0_7
        '
        Me._LabelBeta0_7.BackColor = System.Drawing.SystemColors.Control
        Me._LabelBeta0_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._LabelBeta0_7.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelBeta0_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LabelBeta0_7.Location = New System.Drawing.Point(65, 522)
        Me._LabelBeta0_7.Name = "_LabelBeta0_7"
        Me._LabelBeta0_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LabelBeta0_7.Size = New System.Drawing.Size(105, 25)
        Me._LabelBeta0_7.TabIndex = 137
        Me._LabelBeta0_7.Text = "Player Two:"
        '
        '_LabeBeta0_1
        '
        Me._LabeBeta0_1.BackColor = System.Drawing.SystemColors.Control
        Me._LabeBeta0_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._LabeBeta0_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabeBeta0_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LabeBeta0_1.Location = New System.Drawing.Point(65, 498)
        Me._LabeBeta0_1.Name = "_LabeBeta0_1"
        Me._LabeBeta0_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LabeBeta0_1.Size = New System.Drawing.Size(105, 25)
        Me._LabeBeta0_1.TabIndex = 136
        Me._LabeBeta0_1.Text = "Player One:"
        '
        '_LabelBeta0_5
        '
        Me._LabelBeta0_5.BackColor = System.Drawing.SystemColors.Control
        Me._LabelBeta0_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._LabelBeta0_5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelBeta0_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LabelBeta0_5.Location = New System.Drawing.Point(50, 473)
        Me._LabelBeta0_5.Name = "_LabelBeta0_5"
        Me._LabelBeta0_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LabelBeta0_5.Size = New System.Drawing.Size(105, 25)
        Me._LabelBeta0_5.TabIndex = 135
        Me._LabelBeta0_5.Text = "Team Name:"
        '
        '_LabelAlpha0_23
        '
        Me._LabelAlpha0_23.BackColor = System.Drawing.SystemColors.Control
        Me._LabelAlpha0_23.Cursor = System.Windows.Forms.Cursors.Default
        Me._LabelAlpha0_23.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelAlpha0_23.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LabelAlpha0_23.Location = New System.Drawing.Point(65, 440)
        Me._LabelAlpha0_23.Name = "_LabelAlpha0_23"
        Me._LabelAlpha0_23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LabelAlpha0_23.Size = New System.Drawing.Size(105, 25)
        Me._LabelAlpha0_23.TabIndex = 134
        Me._LabelAlpha0_23.Text = "Player Five:"
        Me._LabelAlpha0_23.Visible = False
        '
        '_LabelAlpha0_22
        '
        Me._LabelAlpha0_22.BackColor = System.Drawing.SystemColors.Control
        Me._LabelAlpha0_22.Cursor = System.Windows.Forms.Cursors.Default
        Me._LabelAlpha0_22.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelAlpha0_22.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LabelAlpha0_22.Location = New System.Drawing.Point(65, 416)
        Me._LabelAlpha0_22.Name = "_LabelAlpha0_22"
        Me._LabelAlpha0_22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LabelAlpha0_22.Size = New System.Drawing.Size(105, 25)
        Me._LabelAlpha0_22.TabIndex = 133
        Me._LabelAlpha0_22.Text = "Player Four:"
        '
        '_LabelAlpha0_21
        '
        Me._LabelAlpha0_21.BackColor = System.Drawing.SystemColors.Control
        Me._LabelAlpha0_21.Cursor = System.Windows.Forms.Cursors.Default
        Me._LabelAlpha0_21.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelAlpha0_21.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LabelAlpha0_21.Location = New System.Drawing.Point(65, 392)
        Me._LabelAlpha0_21.Name = "_LabelAlpha0_21"
        Me._LabelAlpha0_21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LabelAlpha0_21.Size = New System.Drawing.Size(105, 25)
        Me._LabelAlpha0_21.TabIndex = 132
        Me._LabelAlpha0_21.Text = "Player Three:"
        '
        '_LabelAlpha0_20
        '
        Me._LabelAlpha0_20.BackColor = System.Drawing.SystemColors.Control
        Me._LabelAlpha0_20.Cursor = System.Windows.Forms.Cursors.Default
        Me._LabelAlpha0_20.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelAlpha0_20.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LabelAlpha0_20.Location = New System.Drawing.Point(65, 368)
        Me._LabelAlpha0_20.Name = "_LabelAlpha0_20"
        Me._LabelAlpha0_20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LabelAlpha0_20.Size = New System.Drawing.Size(105, 25)
        Me._LabelAlpha0_20.TabIndex = 131
        Me._LabelAlpha0_20.Text = "Player Two:"
        '
        '_LabelAlpha0_19
        '
        Me._LabelAlpha0_19.BackColor = System.Drawing.SystemColors.Control
        Me._LabelAlpha0_19.Cursor = System.Windows.Forms.Cursors.Default
        Me._LabelAlpha0_19.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelAlpha0_19.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LabelAlpha0_19.Location = New System.Drawing.Point(65, 344)
        Me._LabelAlpha0_19.Name = "_LabelAlpha0_19"
        Me._LabelAlpha0_19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LabelAlpha0_19.Size = New System.Drawing.Size(105, 25)
        Me._LabelAlpha0_19.TabIndex = 130
        Me._LabelAlpha0_19.Text = "Player One:"
        '
        '_LabelAlpha0_18
        '
        Me._LabelAlpha0_18.BackColor = System.Drawing.SystemColors.Control
        Me._LabelAlpha0_18.Cursor = System.Windows.Forms.Cursors.Default
        Me._LabelAlpha0_18.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelAlpha0_18.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LabelAlpha0_18.Location = New System.Drawing.Point(50, 324)
        Me._LabelAlpha0_18.Name = "_LabelAlpha0_18"
        Me._LabelAlpha0_18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LabelAlpha0_18.Size = New System.Drawing.Size(105, 25)
        Me._LabelAlpha0_18.TabIndex = 129
        Me._LabelAlpha0_18.Text = "Team Name:"
        '
        '_Text_29
        '
        Me._Text_29.AcceptsReturn = True
        Me._Text_29.BackColor = System.Drawing.SystemColors.Window
        Me._Text_29.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text_29.Enabled = False
        Me._Text_29.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text_29.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text_29.Location = New System.Drawing.Point(177, 134)
        Me._Text_29.MaxLength = 0
        Me._Text_29.Name = "_Text_29"
        Me._Text_29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text_29.Size = New System.Drawing.Size(161, 20)
        Me._Text_29.TabIndex = 29
        Me._Text_29.Text = "Twenty-five"
        Me._Text_29.Visible = False
        '
        '_Text_35
        '
        Me._Text_35.AcceptsReturn = True
        Me._Text_35.BackColor = System.Drawing.SystemColors.Window
        Me._Text_35.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text_35.Enabled = False
        Me._Text_35.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text_35.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text_35.Location = New System.Drawing.Point(177, 289)
        Me._Text_35.MaxLength = 0
        Me._Text_35.Name = "_Text_35"
        Me._Text_35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text_35.Size = New System.Drawing.Size(161, 20)
        Me._Text_35.TabIndex = 35
        Me._Text_35.Text = "Thirty"
        Me._Text_35.Visible = False
        '
        '_Text_28
        '
        Me._Text_28.AcceptsReturn = True
        Me._Text_28.BackColor = System.Drawing.SystemColors.Window
        Me._Text_28.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text_28.Enabled = False
        Me._Text_28.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text_28.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text_28.Location = New System.Drawing.Point(177, 110)
        Me._Text_28.MaxLength = 0
        Me._Text_28.Name = "_Text_28"
        Me._Text_28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text_28.Size = New System.Drawing.Size(161, 20)
        Me._Text_28.TabIndex = 28
        Me._Text_28.Text = "Twenty-four"
        '
        '_Text_34
        '
        Me._Text_34.AcceptsReturn = True
        Me._Text_34.BackColor = System.Drawing.SystemColors.Window
        Me._Text_34.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text_34.Enabled = False
        Me._Text_34.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text_34.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text_34.Location = New System.Drawing.Point(177, 265)
        Me._Text_34.MaxLength = 0
        Me._Text_34.Name = "_Text_34"
        Me._Text_34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text_34.Size = New System.Drawing.Size(161, 20)
        Me._Text_34.TabIndex = 34
        Me._Text_34.Text = "Twenty-nine"
        '
        '_Text_27
        '
        Me._Text_27.AcceptsReturn = True
        Me._Text_27.BackColor = System.Drawing.SystemColors.Window
        Me._Text_27.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text_27.Enabled = False
        Me._Text_27.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text_27.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text_27.Location = New System.Drawing.Point(177, 86)
        Me._Text_27.MaxLength = 0
        Me._Text_27.Name = "_Text_27"
        Me._Text_27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text_27.Size = New System.Drawing.Size(161, 20)
        Me._Text_27.TabIndex = 27
        Me._Text_27.Text = "Twenty-three"
        '
        '_Text_33
        '
        Me._Text_33.AcceptsReturn = True
        Me._Text_33.BackColor = System.Drawing.SystemColors.Window
        Me._Text_33.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text_33.Enabled = False
        Me._Text_33.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text_33.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text_33.Location = New System.Drawing.Point(177, 241)
        Me._Text_33.MaxLength = 0
        Me._Text_33.Name = "_Text_33"
        Me._Text_33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text_33.Size = New System.Drawing.Size(161, 20)
        Me._Text_33.TabIndex = 33
        Me._Text_33.Text = "Twenty-eight"
        '
        '_Text_26
        '
        Me._Text_26.AcceptsReturn = True
        Me._Text_26.BackColor = System.Drawing.SystemColors.Window
        Me._Text_26.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text_26.Enabled = False
        Me._Text_26.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text_26.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text_26.Location = New System.Drawing.Point(177, 62)
        Me._Text_26.MaxLength = 0
        Me._Text_26.Name = "_Text_26"
        Me._Text_26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text_26.Size = New System.Drawing.Size(161, 20)
        Me._Text_26.TabIndex = 26
        Me._Text_26.Text = "Twenty-two"
        '
        '_Text_32
        '
        Me._Text_32.AcceptsReturn = True
        Me._Text_32.BackColor = System.Drawing.SystemColors.Window
        Me._Text_32.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text_32.Enabled = False
        Me._Text_32.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text_32.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text_32.Location = New System.Drawing.Point(177, 217)
        Me._Text_32.MaxLength = 0
        Me._Text_32.Name = "_Text_32"
        Me._Text_32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text_32.Size = New System.Drawing.Size(161, 20)
        Me._Text_32.TabIndex = 32
        Me._Text_32.Text = "Twenty-seven"
        '
        '_Text_25
        '
        Me._Text_25.AcceptsReturn = True
        Me._Text_25.BackColor = System.Drawing.SystemColors.Window
        Me._Text_25.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text_25.Enabled = False
        Me._Text_25.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text_25.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text_25.Location = New System.Drawing.Point(177, 38)
        Me._Text_25.MaxLength = 0
        Me._Text_25.Name = "_Text_25"
        Me._Text_25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text_25.Size = New System.Drawing.Size(161, 20)
        Me._Text_25.TabIndex = 25
        Me._Text_25.Text = "Twenty-one"
        '
        '_Text_31
        '
        Me._Text_31.AcceptsReturn = True
        Me._Text_31.BackColor = System.Drawing.SystemColors.Window
        Me._Text_31.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text_31.Enabled = False
        Me._Text_31.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text_31.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text_31.Location = New System.Drawing.Point(177, 193)
        Me._Text_31.MaxLength = 0
        Me._Text_31.Name = "_Text_31"
        Me._Text_31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text_31.Size = New System.Drawing.Size(161, 20)
        Me._Text_31.TabIndex = 31
        Me._Text_31.Text = "Twenty-six"
        '
        '_Text_24
        '
        Me._Text_24.AcceptsReturn = True
        Me._Text_24.BackColor = System.Drawing.SystemColors.Window
        Me._Text_24.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text_24.Enabled = False
        Me._Text_24.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text_24.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text_24.Location = New System.Drawing.Point(177, 14)
        Me._Text_24.MaxLength = 0
        Me._Text_24.Name = "_Text_24"
        Me._Text_24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text_24.Size = New System.Drawing.Size(161, 20)
        Me._Text_24.TabIndex = 24
        Me._Text_24.Text = "Team 5"
        '
        '_Text_30
        '
        Me._Text_30.AcceptsReturn = True
        Me._Text_30.BackColor = System.Drawing.SystemColors.Window
        Me._Text_30.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text_30.Enabled = False
        Me._Text_30.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text_30.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text_30.Location = New System.Drawing.Point(177, 169)
        Me._Text_30.MaxLength = 0
        Me._Text_30.Name = "_Text_30"
        Me._Text_30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text_30.Size = New System.Drawing.Size(161, 20)
        Me._Text_30.TabIndex = 20
        Me._Text_30.Text = "Team 6"
        '
        '_LabelBeta0_0
        '
        Me._LabelBeta0_0.BackColor = System.Drawing.SystemColors.Control
        Me._LabelBeta0_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._LabelBeta0_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelBeta0_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LabelBeta0_0.Location = New System.Drawing.Point(65, 134)
        Me._LabelBeta0_0.Name = "_LabelBeta0_0"
        Me._LabelBeta0_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LabelBeta0_0.Size = New System.Drawing.Size(105, 25)
        Me._LabelBeta0_0.TabIndex = 115
        Me._LabelBeta0_0.Text = "Player Five:"
        Me._LabelBeta0_0.Visible = False
        '
        '_LabelBeta0_1
        '
        Me._LabelBeta0_1.BackColor = System.Drawing.SystemColors.Control
        Me._LabelBeta0_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._LabelBeta0_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelBeta0_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LabelBeta0_1.Location = New System.Drawing.Point(65, 110)
        Me._LabelBeta0_1.Name = "_LabelBeta0_1"
        Me._LabelBeta0_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LabelBeta0_1.Size = New System.Drawing.Size(105, 25)
        Me._LabelBeta0_1.TabIndex = 114
        Me._LabelBeta0_1.Text = "Player Four:"
        '
        '_LabelBeta0_2
        '
        Me._LabelBeta0_2.BackColor = System.Drawing.SystemColors.Control
        Me._LabelBeta0_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._LabelBeta0_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelBeta0_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LabelBeta0_2.Location = New System.Drawing.Point(65, 86)
        Me._LabelBeta0_2.Name = "_LabelBeta0_2"
        Me._LabelBeta0_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LabelBeta0_2.Size = New System.Drawing.Size(105, 25)
        Me._LabelBeta0_2.TabIndex = 113
        Me._LabelBeta0_2.Text = "Player Three:"
        '
        '_LabelBeta0_3
        '
        Me._LabelBeta0_3.BackColor = System.Drawing.SystemColors.Control
        Me._LabelBeta0_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._LabelBeta0_3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelBeta0_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LabelBeta0_3.Location = New System.Drawing.Point(65, 62)
        Me._LabelBeta0_3.Name = "_LabelBeta0_3"
        Me._LabelBeta0_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LabelBeta0_3.Size = New System.Drawing.Size(105, 25)
        Me._LabelBeta0_3.TabIndex = 112
        Me._LabelBeta0_3.Text = "Player Two:"
        '
        '_LabeBeta0_0
        '
        Me._LabeBeta0_0.BackColor = System.Drawing.SystemColors.Control
        Me._LabeBeta0_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._LabeBeta0_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabeBeta0_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LabeBeta0_0.Location = New System.Drawing.Point(65, 38)
        Me._LabeBeta0_0.Name = "_LabeBeta0_0"
        Me._LabeBeta0_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LabeBeta0_0.Size = New System.Drawing.Size(105, 25)
        Me._LabeBeta0_0.TabIndex = 111
        Me._LabeBeta0_0.Text = "Player One:"
        '
        '_LabelBeta0_4
        '
        Me._LabelBeta0_4.BackColor = System.Drawing.SystemColors.Control
        Me._LabelBeta0_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._LabelBeta0_4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelBeta0_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LabelBeta0_4.Location = New System.Drawing.Point(50, 12)
        Me._LabelBeta0_4.Name = "_LabelBeta0_4"
        Me._LabelBeta0_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LabelBeta0_4.Size = New System.Drawing.Size(105, 22)
        Me._LabelBeta0_4.TabIndex = 110
        Me._LabelBeta0_4.Text = "Team Name:"
        '
        '_LabelGamma0_0
        '
        Me._LabelGamma0_0.BackColor = System.Drawing.SystemColors.Control
        Me._LabelGamma0_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._LabelGamma0_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelGamma0_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LabelGamma0_0.Location = New System.Drawing.Point(65, 289)
        Me._LabelGamma0_0.Name = "_LabelGamma0_0"
        Me._LabelGamma0_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LabelGamma0_0.Size = New System.Drawing.Size(105, 25)
        Me._LabelGamma0_0.TabIndex = 108
        Me._LabelGamma0_0.Text = "Player Five:"
        Me._LabelGamma0_0.Visible = False
        '
        '_LabelGamma0_1
        '
        Me._LabelGamma0_1.BackColor = System.Drawing.SystemColors.Control
        Me._LabelGamma0_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._LabelGamma0_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelGamma0_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LabelGamma0_1.Location = New System.Drawing.Point(65, 265)
        Me._LabelGamma0_1.Name = "_LabelGamma0_1"
        Me._LabelGamma0_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LabelGamma0_1.Size = New System.Drawing.Size(105, 25)
        Me._LabelGamma0_1.TabIndex = 106
        Me._LabelGamma0_1.Text = "Player Four:"
        '
        '_LabelGamma0_2
        '
        Me._LabelGamma0_2.BackColor = System.Drawing.SystemColors.Control
        Me._LabelGamma0_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._LabelGamma0_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelGamma0_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LabelGamma0_2.Location = New System.Drawing.Point(65, 241)
        Me._LabelGamma0_2.Name = "_LabelGamma0_2"
        Me._LabelGamma0_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LabelGamma0_2.Size = New System.Drawing.Size(105, 25)
        Me._LabelGamma0_2.TabIndex = 105
        Me._LabelGamma0_2.Text = "Player Three:"
        '
        '_LabelGamma0_3
        '
        Me._LabelGamma0_3.BackColor = System.Drawing.SystemColors.Control
        Me._LabelGamma0_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._LabelGamma0_3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelGamma0_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LabelGamma0_3.Location = New System.Drawing.Point(65, 217)
        Me._LabelGamma0_3.Name = "_LabelGamma0_3"
        Me._LabelGamma0_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LabelGamma0_3.Size = New System.Drawing.Size(105, 25)
        Me._LabelGamma0_3.TabIndex = 103
        Me._LabelGamma0_3.Text = "Player Two:"
        '
        '_LabelGamma0_4
        '
        Me._LabelGamma0_4.BackColor = System.Drawing.SystemColors.Control
        Me._LabelGamma0_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._LabelGamma0_4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelGamma0_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LabelGamma0_4.Location = New System.Drawing.Point(65, 193)
        Me._LabelGamma0_4.Name = "_LabelGamma0_4"
        Me._LabelGamma0_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LabelGamma0_4.Size = New System.Drawing.Size(105, 25)
        Me._LabelGamma0_4.TabIndex = 100
        Me._LabelGamma0_4.Text = "Player One:"
        '
        '_LabelGamma0_5
        '
        Me._LabelGamma0_5.BackColor = System.Drawing.SystemColors.Control
        Me._LabelGamma0_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._LabelGamma0_5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelGamma0_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LabelGamma0_5.Location = New System.Drawing.Point(50, 171)
        Me._LabelGamma0_5.Name = "_LabelGamma0_5"
        Me._LabelGamma0_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LabelGamma0_5.Size = New System.Drawing.Size(105, 25)
        Me._LabelGamma0_5.TabIndex = 98
        Me._LabelGamma0_5.Text = "Team Name:"
        '
        '_Texttimer_10
        '
        Me._Texttimer_10.AcceptsReturn = True
        Me._Texttimer_10.BackColor = System.Drawing.SystemColors.Window
        Me._Texttimer_10.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Texttimer_10.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Texttimer_10.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Texttimer_10.Location = New System.Drawing.Point(137, 125)
        Me._Texttimer_10.MaxLength = 3
        Me._Texttimer_10.Name = "_Texttimer_10"
        Me._Texttimer_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Texttimer_10.Size = New System.Drawing.Size(41, 20)
        Me._Texttimer_10.TabIndex = 55
        Me._Texttimer_10.Text = "30"
        '
        '_Texttimer_9
        '
        Me._Texttimer_9.AcceptsReturn = True
        Me._Texttimer_9.BackColor = System.Drawing.SystemColors.Window
        Me._Texttimer_9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Texttimer_9.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Texttimer_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Texttimer_9.Location = New System.Drawing.Point(137, 101)
        Me._Texttimer_9.MaxLength = 3
        Me._Texttimer_9.Name = "_Texttimer_9"
        Me._Texttimer_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Texttimer_9.Size = New System.Drawing.Size(41, 20)
        Me._Texttimer_9.TabIndex = 54
        Me._Texttimer_9.Text = "60"
        '
        '_Texttimer_8
        '
        Me._Texttimer_8.AcceptsReturn = True
        Me._Texttimer_8.BackColor = System.Drawing.SystemColors.Window
        Me._Texttimer_8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Texttimer_8.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Texttimer_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Texttimer_8.Location = New System.Drawing.Point(137, 77)
        Me._Texttimer_8.MaxLength = 3
        Me._Texttimer_8.Name = "_Texttimer_8"
        Me._Texttimer_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Texttimer_8.Size = New System.Drawing.Size(41, 20)
        Me._Texttimer_8.TabIndex = 53
        Me._Texttimer_8.Text = "10"
        '
        '_Texttimer_7
        '
        Me._Texttimer_7.AcceptsReturn = True
        Me._Texttimer_7.BackColor = System.Drawing.SystemColors.Window
        Me._Texttimer_7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Texttimer_7.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Texttimer_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Texttimer_7.Location = New System.Drawing.Point(137, 53)
        Me._Texttimer_7.MaxLength = 3
        Me._Texttimer_7.Name = "_Texttimer_7"
        Me._Texttimer_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Texttimer_7.Size = New System.Drawing.Size(41, 20)
        Me._Texttimer_7.TabIndex = 52
        Me._Texttimer_7.Text = "5"
        '
        '_Texttimer_6
        '
        Me._Texttimer_6.AcceptsReturn = True
        Me._Texttimer_6.BackColor = System.Drawing.SystemColors.Window
        Me._Texttimer_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Texttimer_6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Texttimer_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Texttimer_6.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me._Texttimer_6.Location = New System.Drawing.Point(137, 29)
        Me._Texttimer_6.MaxLength = 0
        Me._Texttimer_6.Name = "_Texttimer_6"
        Me._Texttimer_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Texttimer_6.Size = New System.Drawing.Size(41, 20)
        Me._Texttimer_6.TabIndex = 51
        Me._Texttimer_6.Text = "15:00"
        '
        '_LabelAlpha0_10
        '
        Me._LabelAlpha0_10.BackColor = System.Drawing.Color.WhiteSmoke
        Me._LabelAlpha0_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._LabelAlpha0_10.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelAlpha0_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LabelAlpha0_10.Location = New System.Drawing.Point(9, 125)
        Me._LabelAlpha0_10.Name = "_LabelAlpha0_10"
        Me._LabelAlpha0_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LabelAlpha0_10.Size = New System.Drawing.Size(105, 25)
        Me._LabelAlpha0_10.TabIndex = 156
        Me._LabelAlpha0_10.Text = "Math Toss-up"
        '
        '_LabelAlpha0_9
        '
        Me._LabelAlpha0_9.BackColor = System.Drawing.Color.WhiteSmoke
        Me._LabelAlpha0_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._LabelAlpha0_9.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelAlpha0_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LabelAlpha0_9.Location = New System.Drawing.Point(9, 101)
        Me._LabelAlpha0_9.Name = "_LabelAlpha0_9"
        Me._LabelAlpha0_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LabelAlpha0_9.Size = New System.Drawing.Size(105, 25)
        Me._LabelAlpha0_9.TabIndex = 155
        Me._LabelAlpha0_9.Text = "Time-Out:"
        '
        '_LabelAlpha0_8
        '
        Me._LabelAlpha0_8.BackColor = System.Drawing.Color.WhiteSmoke
        Me._LabelAlpha0_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._LabelAlpha0_8.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelAlpha0_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LabelAlpha0_8.Location = New System.Drawing.Point(9, 77)
        Me._LabelAlpha0_8.Name = "_LabelAlpha0_8"
        Me._LabelAlpha0_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LabelAlpha0_8.Size = New System.Drawing.Size(105, 25)
        Me._LabelAlpha0_8.TabIndex = 154
        Me._LabelAlpha0_8.Text = "Bonus Timer:"
        '
        '_LabelAlpha0_7
        '
        Me._LabelAlpha0_7.BackColor = System.Drawing.Color.WhiteSmoke
        Me._LabelAlpha0_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._LabelAlpha0_7.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelAlpha0_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LabelAlpha0_7.Location = New System.Drawing.Point(9, 53)
        Me._LabelAlpha0_7.Name = "_LabelAlpha0_7"
        Me._LabelAlpha0_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LabelAlpha0_7.Size = New System.Drawing.Size(105, 25)
        Me._LabelAlpha0_7.TabIndex = 153
        Me._LabelAlpha0_7.Text = "Toss-up Timer:"
        '
        '_LabelAlpha0_6
        '
        Me._LabelAlpha0_6.BackColor = System.Drawing.Color.WhiteSmoke
        Me._LabelAlpha0_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._LabelAlpha0_6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelAlpha0_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LabelAlpha0_6.Location = New System.Drawing.Point(9, 29)
        Me._LabelAlpha0_6.Name = "_LabelAlpha0_6"
        Me._LabelAlpha0_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LabelAlpha0_6.Size = New System.Drawing.Size(105, 25)
        Me._LabelAlpha0_6.TabIndex = 152
        Me._LabelAlpha0_6.Text = "Match Timer:"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.tsmiDefaults, Me.tsmiScoreBoard, Me.tsmiStats, Me.tsmiQuestions, Me.InfoToolStripMenuItem, Me.QuestionToolsToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1014, 24)
        Me.MenuStrip1.TabIndex = 168
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.BackColor = System.Drawing.Color.Silver
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenSetupFileToolStripMenuItem, Me.SaveSetupFileToolStripMenuItem, Me.PrintToolStripMenuItem, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "&File"
        '
        'OpenSetupFileToolStripMenuItem
        '
        Me.OpenSetupFileToolStripMenuItem.Name = "OpenSetupFileToolStripMenuItem"
        Me.OpenSetupFileToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.OpenSetupFileToolStripMenuItem.Text = "&Open Set-up File"
        '
        'SaveSetupFileToolStripMenuItem
        '
        Me.SaveSetupFileToolStripMenuItem.Name = "SaveSetupFileToolStripMenuItem"
        Me.SaveSetupFileToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.SaveSetupFileToolStripMenuItem.Text = "&Save Set-up File"
        '
        'PrintToolStripMenuItem
        '
        Me.PrintToolStripMenuItem.Enabled = False
        Me.PrintToolStripMenuItem.Name = "PrintToolStripMenuItem"
        Me.PrintToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.PrintToolStripMenuItem.Text = "&Print"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.ExitToolStripMenuItem.Text = "&Exit"
        '
        'tsmiDefaults
        '
        Me.tsmiDefaults.BackColor = System.Drawing.Color.Silver
        Me.tsmiDefaults.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PlayersPerTeamToolStripMenuItem, Me.SoundOptionsToolStripMenuItem, Me.ToolStripMenuItem1, Me.RFWirelessOptionsToolStripMenuItem, Me.DynamicToolStripMenuItem, Me.ResetProgramDefaultsToolStripMenuItem, Me.DisplayPromptsToolStripMenuItem, Me.DisplayTimingTabsToolStripMenuItem, Me.KeepStatsToolStripMenuItem, Me.QuestionOptionsToolStripMenuItem, Me.ComputerVoiceSpotterToolStripMenuItem, Me.LockUp2ndResponderToolStripMenuItem1, Me.ScienceBowlSetupToolStripMenuItem, Me.ActivateResponseTimerToolStripMenuItem, Me.MathTimerContinuesToolStripMenuItem, Me.SwapSidesToolStripMenuItem, Me.RemoteCompetitionToolStripMenuItem})
        Me.tsmiDefaults.Name = "tsmiDefaults"
        Me.tsmiDefaults.Size = New System.Drawing.Size(99, 20)
        Me.tsmiDefaults.Text = "Set-up Options"
        '
        'PlayersPerTeamToolStripMenuItem
        '
        Me.PlayersPerTeamToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PlayersPerTeamToolStripMenuItem.CheckOnClick = True
        Me.PlayersPerTeamToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PlayersPerTeam4ToolStripMenuItem, Me.PlayersPerTeam5ToolStripMenuItem})
        Me.PlayersPerTeamToolStripMenuItem.Name = "PlayersPerTeamToolStripMenuItem"
        Me.PlayersPerTeamToolStripMenuItem.Size = New System.Drawing.Size(225, 22)
        Me.PlayersPerTeamToolStripMenuItem.Text = "Players per Team"
        '
        'PlayersPerTeam4ToolStripMenuItem
        '
        Me.PlayersPerTeam4ToolStripMenuItem.Name = "PlayersPerTeam4ToolStripMenuItem"
        Me.PlayersPerTeam4ToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.PlayersPerTeam4ToolStripMenuItem.Text = "Players per Team 4"
        '
        'PlayersPerTeam5ToolStripMenuItem
        '
        Me.PlayersPerTeam5ToolStripMenuItem.Name = "PlayersPerTeam5ToolStripMenuItem"
        Me.PlayersPerTeam5ToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.PlayersPerTeam5ToolStripMenuItem.Text = "Players per Team 5"
        '
        'SoundOptionsToolStripMenuItem
        '
        Me.SoundOptionsToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SoundOptionsToolStripMenuItem.Name = "SoundOptionsToolStripMenuItem"
        Me.SoundOptionsToolStripMenuItem.Size = New System.Drawing.Size(225, 22)
        Me.SoundOptionsToolStripMenuItem.Text = "Sound Effect Options"
        Me.SoundOptionsToolStripMenuItem.ToolTipText = "Select sounds for ""buzz-in"" and game events"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TextColorToolStripMenuItem, Me.BackgroundColorToolStripMenuItem, Me.ResetDefaultSystemColorsToolStripMenuItem})
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem1.Text = "Color Options"
        Me.ToolStripMenuItem1.ToolTipText = "Change text and background color on Scoreboards"
        '
        'TextColorToolStripMenuItem
        '
        Me.TextColorToolStripMenuItem.Name = "TextColorToolStripMenuItem"
        Me.TextColorToolStripMenuItem.Size = New System.Drawing.Size(217, 22)
        Me.TextColorToolStripMenuItem.Text = "Text Color"
        '
        'BackgroundColorToolStripMenuItem
        '
        Me.BackgroundColorToolStripMenuItem.Name = "BackgroundColorToolStripMenuItem"
        Me.BackgroundColorToolStripMenuItem.Size = New System.Drawing.Size(217, 22)
        Me.BackgroundColorToolStripMenuItem.Text = "Background Color"
        '
        'ResetDefaultSystemColorsToolStripMenuItem
        '
        Me.ResetDefaultSystemColorsToolStripMenuItem.Name = "ResetDefaultSystemColorsToolStripMenuItem"
        Me.ResetDefaultSystemColorsToolStripMenuItem.Size = New System.Drawing.Size(217, 22)
        Me.ResetDefaultSystemColorsToolStripMenuItem.Text = "Reset default system colors"
        '
        'RFWirelessOptionsToolStripMenuItem
        '
        Me.RFWirelessOptionsToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RFWirelessOptionsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ChangePowerLevelToolStripMenuItem, Me.ChangeChannelToolStripMenuItem, Me.ChangeTranmitterCodeToolStripMenuItem, Me.ChangeNumberOfTeamsToolStripMenuItem})
        Me.RFWirelessOptionsToolStripMenuItem.Name = "RFWirelessOptionsToolStripMenuItem"
        Me.RFWirelessOptionsToolStripMenuItem.Size = New System.Drawing.Size(225, 22)
        Me.RFWirelessOptionsToolStripMenuItem.Text = "RF Wireless Options"
        '
        'ChangePowerLevelToolStripMenuItem
        '
        Me.ChangePowerLevelToolStripMenuItem.Name = "ChangePowerLevelToolStripMenuItem"
        Me.ChangePowerLevelToolStripMenuItem.Size = New System.Drawing.Size(212, 22)
        Me.ChangePowerLevelToolStripMenuItem.Text = "Change Power Level"
        Me.ChangePowerLevelToolStripMenuItem.ToolTipText = "Change transmitter power on wireless transmitters"
        Me.ChangePowerLevelToolStripMenuItem.Visible = False
        '
        'ChangeChannelToolStripMenuItem
        '
        Me.ChangeChannelToolStripMenuItem.Name = "ChangeChannelToolStripMenuItem"
        Me.ChangeChannelToolStripMenuItem.Size = New System.Drawing.Size(212, 22)
        Me.ChangeChannelToolStripMenuItem.Text = "Change Channel"
        Me.ChangeChannelToolStripMenuItem.ToolTipText = "Change frequency of wireless transmitters. Useful if multiplt Inquisitor wireless " & _
            "systems are in use.  See instructions."
        '
        'ChangeTranmitterCodeToolStripMenuItem
        '
        Me.ChangeTranmitterCodeToolStripMenuItem.Name = "ChangeTranmitterCodeToolStripMenuItem"
        Me.ChangeTranmitterCodeToolStripMenuItem.Size = New System.Drawing.Size(212, 22)
        Me.ChangeTranmitterCodeToolStripMenuItem.Text = "Change Transmitter Code"
        Me.ChangeTranmitterCodeToolStripMenuItem.ToolTipText = "Reassign wireless transmitter to a different id number"
        '
        'ChangeNumberOfTeamsToolStripMenuItem
        '
        Me.ChangeNumberOfTeamsToolStripMenuItem.Name = "ChangeNumberOfTeamsToolStripMenuItem"
        Me.ChangeNumberOfTeamsToolStripMenuItem.Size = New System.Drawing.Size(212, 22)
        Me.ChangeNumberOfTeamsToolStripMenuItem.Text = "Change Number of Teams"
        Me.ChangeNumberOfTeamsToolStripMenuItem.Visible = False
        '
        'DynamicToolStripMenuItem
        '
        Me.DynamicToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DynamicToolStripMenuItem.CheckOnClick = True
        Me.DynamicToolStripMenuItem.Name = "DynamicToolStripMenuItem"
        Me.DynamicToolStripMenuItem.Size = New System.Drawing.Size(225, 22)
        Me.DynamicToolStripMenuItem.Text = "Dynamic Switch Assignment"
        Me.DynamicToolStripMenuItem.ToolTipText = "Assigns wireless transmitter to a specific player. See instructions."
        Me.DynamicToolStripMenuItem.Visible = False
        '
        'ResetProgramDefaultsToolStripMenuItem
        '
        Me.ResetProgramDefaultsToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ResetProgramDefaultsToolStripMenuItem.Name = "ResetProgramDefaultsToolStripMenuItem"
        Me.ResetProgramDefaultsToolStripMenuItem.Size = New System.Drawing.Size(225, 22)
        Me.ResetProgramDefaultsToolStripMenuItem.Text = "Reset Program Defaults"
        Me.ResetProgramDefaultsToolStripMenuItem.ToolTipText = "Restore options and setting to original default settins"
        '
        'DisplayPromptsToolStripMenuItem
        '
        Me.DisplayPromptsToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DisplayPromptsToolStripMenuItem.CheckOnClick = True
        Me.DisplayPromptsToolStripMenuItem.Name = "DisplayPromptsToolStripMenuItem"
        Me.DisplayPromptsToolStripMenuItem.Size = New System.Drawing.Size(225, 22)
        Me.DisplayPromptsToolStripMenuItem.Text = "Display Operator Prompts"
        Me.DisplayPromptsToolStripMenuItem.ToolTipText = "Displays tips for new computer operators.  On scoreboard, tip appear in an unobtr" & _
            "usive text box at the bottom of the scoreboard screen."
        '
        'DisplayTimingTabsToolStripMenuItem
        '
        Me.DisplayTimingTabsToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DisplayTimingTabsToolStripMenuItem.CheckOnClick = True
        Me.DisplayTimingTabsToolStripMenuItem.Name = "DisplayTimingTabsToolStripMenuItem"
        Me.DisplayTimingTabsToolStripMenuItem.Size = New System.Drawing.Size(225, 22)
        Me.DisplayTimingTabsToolStripMenuItem.Text = "Display Timing Tabs"
        Me.DisplayTimingTabsToolStripMenuItem.ToolTipText = "Turns on addtional timer options on scoreboard displays.  Used for Math Bowl and " & _
            "other competitions requiring additional timers"
        '
        'KeepStatsToolStripMenuItem
        '
        Me.KeepStatsToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.KeepStatsToolStripMenuItem.CheckOnClick = True
        Me.KeepStatsToolStripMenuItem.Name = "KeepStatsToolStripMenuItem"
        Me.KeepStatsToolStripMenuItem.Size = New System.Drawing.Size(225, 22)
        Me.KeepStatsToolStripMenuItem.Text = "Keep Statistics  this Match"
        Me.KeepStatsToolStripMenuItem.ToolTipText = "Provides statistics for the match including player response times and percentage c" & _
            "orrect answers"
        Me.KeepStatsToolStripMenuItem.Visible = False
        '
        'QuestionOptionsToolStripMenuItem
        '
        Me.QuestionOptionsToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.QuestionOptionsToolStripMenuItem.CheckOnClick = True
        Me.QuestionOptionsToolStripMenuItem.Name = "QuestionOptionsToolStripMenuItem"
        Me.QuestionOptionsToolStripMenuItem.Size = New System.Drawing.Size(225, 22)
        Me.QuestionOptionsToolStripMenuItem.Text = "Computer Moderator"
        Me.QuestionOptionsToolStripMenuItem.ToolTipText = "Allows the computer to act as moderator for matches.  Computer voice reads questio" & _
            "ns selected from files or website."
        Me.QuestionOptionsToolStripMenuItem.Visible = False
        '
        'ComputerVoiceSpotterToolStripMenuItem
        '
        Me.ComputerVoiceSpotterToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ComputerVoiceSpotterToolStripMenuItem.CheckOnClick = True
        Me.ComputerVoiceSpotterToolStripMenuItem.Name = "ComputerVoiceSpotterToolStripMenuItem"
        Me.ComputerVoiceSpotterToolStripMenuItem.Size = New System.Drawing.Size(225, 22)
        Me.ComputerVoiceSpotterToolStripMenuItem.Text = "ComputerVoice  Spotter"
        Me.ComputerVoiceSpotterToolStripMenuItem.ToolTipText = "Computer voice acts as spotter reading team and player name on ""buxx-in""."
        '
        'LockUp2ndResponderToolStripMenuItem1
        '
        Me.LockUp2ndResponderToolStripMenuItem1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LockUp2ndResponderToolStripMenuItem1.CheckOnClick = True
        Me.LockUp2ndResponderToolStripMenuItem1.Name = "LockUp2ndResponderToolStripMenuItem1"
        Me.LockUp2ndResponderToolStripMenuItem1.Size = New System.Drawing.Size(225, 22)
        Me.LockUp2ndResponderToolStripMenuItem1.Text = "Lock Up 2nd  Responder"
        Me.LockUp2ndResponderToolStripMenuItem1.ToolTipText = "Automatically locks up the second place responder on toss-up questions.  See inst" & _
            "ructions."
        '
        'ScienceBowlSetupToolStripMenuItem
        '
        Me.ScienceBowlSetupToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ScienceBowlSetupToolStripMenuItem.CheckOnClick = True
        Me.ScienceBowlSetupToolStripMenuItem.Name = "ScienceBowlSetupToolStripMenuItem"
        Me.ScienceBowlSetupToolStripMenuItem.Size = New System.Drawing.Size(225, 22)
        Me.ScienceBowlSetupToolStripMenuItem.Text = "Science Bowl Score Tabs"
        Me.ScienceBowlSetupToolStripMenuItem.ToolTipText = "Sets up timing and scoring options used in Science Bowl competitions."
        '
        'ActivateResponseTimerToolStripMenuItem
        '
        Me.ActivateResponseTimerToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ActivateResponseTimerToolStripMenuItem.CheckOnClick = True
        Me.ActivateResponseTimerToolStripMenuItem.Name = "ActivateResponseTimerToolStripMenuItem"
        Me.ActivateResponseTimerToolStripMenuItem.Size = New System.Drawing.Size(225, 22)
        Me.ActivateResponseTimerToolStripMenuItem.Text = "Activate Hesitation Timer"
        Me.ActivateResponseTimerToolStripMenuItem.ToolTipText = "Sets a user defined hesitation clock follow ""buzz-in""." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'MathTimerContinuesToolStripMenuItem
        '
        Me.MathTimerContinuesToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MathTimerContinuesToolStripMenuItem.CheckOnClick = True
        Me.MathTimerContinuesToolStripMenuItem.Name = "MathTimerContinuesToolStripMenuItem"
        Me.MathTimerContinuesToolStripMenuItem.Size = New System.Drawing.Size(225, 22)
        Me.MathTimerContinuesToolStripMenuItem.Text = "Math Timer Continues"
        '
        'SwapSidesToolStripMenuItem
        '
        Me.SwapSidesToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.SwapSidesToolStripMenuItem.Enabled = False
        Me.SwapSidesToolStripMenuItem.Name = "SwapSidesToolStripMenuItem"
        Me.SwapSidesToolStripMenuItem.Size = New System.Drawing.Size(225, 22)
        Me.SwapSidesToolStripMenuItem.Text = "Swap Sides (Teams 1 and 2)"
        '
        'RemoteCompetitionToolStripMenuItem
        '
        Me.RemoteCompetitionToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HostToolStripMenuItem, Me.GuestToolStripMenuItem})
        Me.RemoteCompetitionToolStripMenuItem.Name = "RemoteCompetitionToolStripMenuItem"
        Me.RemoteCompetitionToolStripMenuItem.Size = New System.Drawing.Size(225, 22)
        Me.RemoteCompetitionToolStripMenuItem.Text = "Remote Competition"
        Me.RemoteCompetitionToolStripMenuItem.ToolTipText = "Used for a competion with a remote team where one Inquisitor system will act as ho" & _
            "st and the other as guest"
        Me.RemoteCompetitionToolStripMenuItem.Visible = False
        '
        'HostToolStripMenuItem
        '
        Me.HostToolStripMenuItem.CheckOnClick = True
        Me.HostToolStripMenuItem.Name = "HostToolStripMenuItem"
        Me.HostToolStripMenuItem.Size = New System.Drawing.Size(104, 22)
        Me.HostToolStripMenuItem.Text = "Host"
        Me.HostToolStripMenuItem.ToolTipText = "Computer acts as Host computer for a copmetion with a remote team"
        '
        'GuestToolStripMenuItem
        '
        Me.GuestToolStripMenuItem.CheckOnClick = True
        Me.GuestToolStripMenuItem.Name = "GuestToolStripMenuItem"
        Me.GuestToolStripMenuItem.Size = New System.Drawing.Size(104, 22)
        Me.GuestToolStripMenuItem.Text = "Guest"
        Me.GuestToolStripMenuItem.ToolTipText = "Computer acts as Guest computer for a copmetion with a remote team"
        '
        'tsmiScoreBoard
        '
        Me.tsmiScoreBoard.BackColor = System.Drawing.Color.Silver
        Me.tsmiScoreBoard.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiClassic, Me.ClassicScoreboard9X16ToolStripMenuItem, Me.tsmiLeaderboard, Me.tsmiCutThroat})
        Me.tsmiScoreBoard.Name = "tsmiScoreBoard"
        Me.tsmiScoreBoard.Size = New System.Drawing.Size(84, 20)
        Me.tsmiScoreBoard.Text = "Scoreboards"
        '
        'tsmiClassic
        '
        Me.tsmiClassic.CheckOnClick = True
        Me.tsmiClassic.Name = "tsmiClassic"
        Me.tsmiClassic.Size = New System.Drawing.Size(203, 22)
        Me.tsmiClassic.Text = "Classic Scoreboard"
        '
        'ClassicScoreboard9X16ToolStripMenuItem
        '
        Me.ClassicScoreboard9X16ToolStripMenuItem.CheckOnClick = True
        Me.ClassicScoreboard9X16ToolStripMenuItem.Name = "ClassicScoreboard9X16ToolStripMenuItem"
        Me.ClassicScoreboard9X16ToolStripMenuItem.Size = New System.Drawing.Size(203, 22)
        Me.ClassicScoreboard9X16ToolStripMenuItem.Text = "Classic Scoreboard 9X16"
        '
        'tsmiLeaderboard
        '
        Me.tsmiLeaderboard.CheckOnClick = True
        Me.tsmiLeaderboard.Name = "tsmiLeaderboard"
        Me.tsmiLeaderboard.Size = New System.Drawing.Size(203, 22)
        Me.tsmiLeaderboard.Text = "Leaderboard Scoreboard"
        Me.tsmiLeaderboard.ToolTipText = "Required if four or times are compete in the same match."
        '
        'tsmiCutThroat
        '
        Me.tsmiCutThroat.CheckOnClick = True
        Me.tsmiCutThroat.Name = "tsmiCutThroat"
        Me.tsmiCutThroat.Size = New System.Drawing.Size(203, 22)
        Me.tsmiCutThroat.Text = "Cut Throat Scoreboard"
        Me.tsmiCutThroat.ToolTipText = "Used when players are compete as individuals rather than as a team."
        '
        'tsmiStats
        '
        Me.tsmiStats.BackColor = System.Drawing.Color.Silver
        Me.tsmiStats.CheckOnClick = True
        Me.tsmiStats.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.omitStatDisplayToolStripMenuItem2, Me.KeepMatchStatsToolStripMenuItem, Me.ViewStatsToolStripMenuItem})
        Me.tsmiStats.Name = "tsmiStats"
        Me.tsmiStats.Size = New System.Drawing.Size(65, 20)
        Me.tsmiStats.Text = "Statistics"
        Me.tsmiStats.ToolTipText = "Display match statistics.  Statistics option must be checked."
        '
        'omitStatDisplayToolStripMenuItem2
        '
        Me.omitStatDisplayToolStripMenuItem2.CheckOnClick = True
        Me.omitStatDisplayToolStripMenuItem2.Name = "omitStatDisplayToolStripMenuItem2"
        Me.omitStatDisplayToolStripMenuItem2.Size = New System.Drawing.Size(200, 22)
        Me.omitStatDisplayToolStripMenuItem2.Text = "Show team stats display"
        '
        'KeepMatchStatsToolStripMenuItem
        '
        Me.KeepMatchStatsToolStripMenuItem.CheckOnClick = True
        Me.KeepMatchStatsToolStripMenuItem.Name = "KeepMatchStatsToolStripMenuItem"
        Me.KeepMatchStatsToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.KeepMatchStatsToolStripMenuItem.Text = "Keep stats this match"
        '
        'ViewStatsToolStripMenuItem
        '
        Me.ViewStatsToolStripMenuItem.Name = "ViewStatsToolStripMenuItem"
        Me.ViewStatsToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.ViewStatsToolStripMenuItem.Text = "View match stats"
        '
        'tsmiQuestions
        '
        Me.tsmiQuestions.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiNone, Me.tsmiCompMod, Me.tsmiComputerSpotter})
        Me.tsmiQuestions.Name = "tsmiQuestions"
        Me.tsmiQuestions.Size = New System.Drawing.Size(118, 20)
        Me.tsmiQuestions.Text = "Moderator/Spotter"
        Me.tsmiQuestions.Visible = False
        '
        'tsmiNone
        '
        Me.tsmiNone.Checked = True
        Me.tsmiNone.CheckOnClick = True
        Me.tsmiNone.CheckState = System.Windows.Forms.CheckState.Checked
        Me.tsmiNone.Name = "tsmiNone"
        Me.tsmiNone.Size = New System.Drawing.Size(213, 22)
        Me.tsmiNone.Text = "None (Human Moderator)"
        '
        'tsmiCompMod
        '
        Me.tsmiCompMod.CheckOnClick = True
        Me.tsmiCompMod.Name = "tsmiCompMod"
        Me.tsmiCompMod.Size = New System.Drawing.Size(213, 22)
        Me.tsmiCompMod.Text = "Computer Moderator"
        '
        'tsmiComputerSpotter
        '
        Me.tsmiComputerSpotter.CheckOnClick = True
        Me.tsmiComputerSpotter.Name = "tsmiComputerSpotter"
        Me.tsmiComputerSpotter.Size = New System.Drawing.Size(213, 22)
        Me.tsmiComputerSpotter.Text = "Computer Spotter"
        '
        'InfoToolStripMenuItem
        '
        Me.InfoToolStripMenuItem.BackColor = System.Drawing.Color.Silver
        Me.InfoToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.VersionToolStripMenuItem, Me.ContactUsToolStripMenuItem, Me.ContactTripleQToolStripMenuItem})
        Me.InfoToolStripMenuItem.Name = "InfoToolStripMenuItem"
        Me.InfoToolStripMenuItem.Size = New System.Drawing.Size(40, 20)
        Me.InfoToolStripMenuItem.Text = "Info"
        '
        'VersionToolStripMenuItem
        '
        Me.VersionToolStripMenuItem.Name = "VersionToolStripMenuItem"
        Me.VersionToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.VersionToolStripMenuItem.Text = "Version"
        '
        'ContactUsToolStripMenuItem
        '
        Me.ContactUsToolStripMenuItem.Name = "ContactUsToolStripMenuItem"
        Me.ContactUsToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.ContactUsToolStripMenuItem.Text = "Contact Us"
        '
        'ContactTripleQToolStripMenuItem
        '
        Me.ContactTripleQToolStripMenuItem.Name = "ContactTripleQToolStripMenuItem"
        Me.ContactTripleQToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.ContactTripleQToolStripMenuItem.Text = "Contact Triple Q"
        '
        'QuestionToolsToolStripMenuItem
        '
        Me.QuestionToolsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ComputerModeratorToolStripMenuItem, Me.TextToSpeechEditorToolStripMenuItem, Me.VoiceRecorderToolStripMenuItem})
        Me.QuestionToolsToolStripMenuItem.Name = "QuestionToolsToolStripMenuItem"
        Me.QuestionToolsToolStripMenuItem.Size = New System.Drawing.Size(97, 20)
        Me.QuestionToolsToolStripMenuItem.Text = "Question Tools"
        '
        'ComputerModeratorToolStripMenuItem
        '
        Me.ComputerModeratorToolStripMenuItem.Name = "ComputerModeratorToolStripMenuItem"
        Me.ComputerModeratorToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.ComputerModeratorToolStripMenuItem.Text = "Computer Moderator"
        '
        'TextToSpeechEditorToolStripMenuItem
        '
        Me.TextToSpeechEditorToolStripMenuItem.Name = "TextToSpeechEditorToolStripMenuItem"
        Me.TextToSpeechEditorToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.TextToSpeechEditorToolStripMenuItem.Text = "Text to Speech Editor"
        '
        'VoiceRecorderToolStripMenuItem
        '
        Me.VoiceRecorderToolStripMenuItem.Name = "VoiceRecorderToolStripMenuItem"
        Me.VoiceRecorderToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.VoiceRecorderToolStripMenuItem.Text = "Voice Recorder"
        '
        'lblTeam_0
        '
        Me.lblTeam_0.AutoSize = True
        Me.lblTeam_0.BackColor = System.Drawing.SystemColors.Control
        Me.lblTeam_0.Location = New System.Drawing.Point(14, 21)
        Me.lblTeam_0.Name = "lblTeam_0"
        Me.lblTeam_0.Size = New System.Drawing.Size(43, 13)
        Me.lblTeam_0.TabIndex = 171
        Me.lblTeam_0.Text = "Team 1"
        Me.lblTeam_0.Visible = False
        '
        'lblTeam_1
        '
        Me.lblTeam_1.AutoSize = True
        Me.lblTeam_1.BackColor = System.Drawing.SystemColors.Control
        Me.lblTeam_1.Location = New System.Drawing.Point(14, 43)
        Me.lblTeam_1.Name = "lblTeam_1"
        Me.lblTeam_1.Size = New System.Drawing.Size(43, 13)
        Me.lblTeam_1.TabIndex = 172
        Me.lblTeam_1.Text = "Team 2"
        Me.lblTeam_1.Visible = False
        '
        'lblTeam_2
        '
        Me.lblTeam_2.AutoSize = True
        Me.lblTeam_2.Location = New System.Drawing.Point(14, 65)
        Me.lblTeam_2.Name = "lblTeam_2"
        Me.lblTeam_2.Size = New System.Drawing.Size(43, 13)
        Me.lblTeam_2.TabIndex = 173
        Me.lblTeam_2.Text = "Team 3"
        Me.lblTeam_2.Visible = False
        '
        'lblTeam_3
        '
        Me.lblTeam_3.AutoSize = True
        Me.lblTeam_3.Location = New System.Drawing.Point(14, 87)
        Me.lblTeam_3.Name = "lblTeam_3"
        Me.lblTeam_3.Size = New System.Drawing.Size(43, 13)
        Me.lblTeam_3.TabIndex = 174
        Me.lblTeam_3.Text = "Team 4"
        Me.lblTeam_3.Visible = False
        '
        'lblTeam_4
        '
        Me.lblTeam_4.AutoSize = True
        Me.lblTeam_4.Location = New System.Drawing.Point(14, 109)
        Me.lblTeam_4.Name = "lblTeam_4"
        Me.lblTeam_4.Size = New System.Drawing.Size(43, 13)
        Me.lblTeam_4.TabIndex = 175
        Me.lblTeam_4.Text = "Team 5"
        Me.lblTeam_4.Visible = False
        '
        'lblTeam_5
        '
        Me.lblTeam_5.AutoSize = True
        Me.lblTeam_5.Location = New System.Drawing.Point(14, 133)
        Me.lblTeam_5.Name = "lblTeam_5"
        Me.lblTeam_5.Size = New System.Drawing.Size(43, 13)
        Me.lblTeam_5.TabIndex = 176
        Me.lblTeam_5.Text = "Team 6"
        Me.lblTeam_5.Visible = False
        '
        'lblTeam_6
        '
        Me.lblTeam_6.AutoSize = True
        Me.lblTeam_6.Location = New System.Drawing.Point(14, 157)
        Me.lblTeam_6.Name = "lblTeam_6"
        Me.lblTeam_6.Size = New System.Drawing.Size(43, 13)
        Me.lblTeam_6.TabIndex = 177
        Me.lblTeam_6.Text = "Team 7"
        Me.lblTeam_6.Visible = False
        '
        'lblTeam_7
        '
        Me.lblTeam_7.AutoSize = True
        Me.lblTeam_7.Location = New System.Drawing.Point(14, 178)
        Me.lblTeam_7.Name = "lblTeam_7"
        Me.lblTeam_7.Size = New System.Drawing.Size(43, 13)
        Me.lblTeam_7.TabIndex = 178
        Me.lblTeam_7.Text = "Team 8"
        Me.lblTeam_7.Visible = False
        '
        'txtScore0
        '
        Me.txtScore0.Location = New System.Drawing.Point(125, 18)
        Me.txtScore0.MaxLength = 3
        Me.txtScore0.Name = "txtScore0"
        Me.txtScore0.Size = New System.Drawing.Size(51, 20)
        Me.txtScore0.TabIndex = 58
        Me.txtScore0.Text = "0"
        Me.txtScore0.Visible = False
        '
        'txtScore1
        '
        Me.txtScore1.Location = New System.Drawing.Point(125, 40)
        Me.txtScore1.MaxLength = 3
        Me.txtScore1.Name = "txtScore1"
        Me.txtScore1.Size = New System.Drawing.Size(51, 20)
        Me.txtScore1.TabIndex = 59
        Me.txtScore1.Text = "0"
        Me.txtScore1.Visible = False
        '
        'txtScore2
        '
        Me.txtScore2.Location = New System.Drawing.Point(125, 62)
        Me.txtScore2.MaxLength = 3
        Me.txtScore2.Name = "txtScore2"
        Me.txtScore2.Size = New System.Drawing.Size(51, 20)
        Me.txtScore2.TabIndex = 60
        Me.txtScore2.Text = "0"
        Me.txtScore2.Visible = False
        '
        'txtScore3
        '
        Me.txtScore3.Location = New System.Drawing.Point(125, 84)
        Me.txtScore3.MaxLength = 3
        Me.txtScore3.Name = "txtScore3"
        Me.txtScore3.Size = New System.Drawing.Size(51, 20)
        Me.txtScore3.TabIndex = 61
        Me.txtScore3.Text = "0"
        Me.txtScore3.Visible = False
        '
        'txtScore4
        '
        Me.txtScore4.Location = New System.Drawing.Point(125, 106)
        Me.txtScore4.MaxLength = 3
        Me.txtScore4.Name = "txtScore4"
        Me.txtScore4.Size = New System.Drawing.Size(51, 20)
        Me.txtScore4.TabIndex = 62
        Me.txtScore4.Text = "0"
        Me.txtScore4.Visible = False
        '
        'txtScore5
        '
        Me.txtScore5.Location = New System.Drawing.Point(125, 130)
        Me.txtScore5.MaxLength = 3
        Me.txtScore5.Name = "txtScore5"
        Me.txtScore5.Size = New System.Drawing.Size(51, 20)
        Me.txtScore5.TabIndex = 63
        Me.txtScore5.Text = "0"
        Me.txtScore5.Visible = False
        '
        'txtScore6
        '
        Me.txtScore6.Location = New System.Drawing.Point(125, 154)
        Me.txtScore6.MaxLength = 3
        Me.txtScore6.Name = "txtScore6"
        Me.txtScore6.Size = New System.Drawing.Size(51, 20)
        Me.txtScore6.TabIndex = 64
        Me.txtScore6.Text = "0"
        Me.txtScore6.Visible = False
        '
        'txtScore7
        '
        Me.txtScore7.Location = New System.Drawing.Point(125, 178)
        Me.txtScore7.MaxLength = 3
        Me.txtScore7.Name = "txtScore7"
        Me.txtScore7.Size = New System.Drawing.Size(51, 20)
        Me.txtScore7.TabIndex = 65
        Me.txtScore7.Text = "0"
        Me.txtScore7.Visible = False
        '
        'lblOptionList
        '
        Me.lblOptionList.AutoSize = True
        Me.lblOptionList.BackColor = System.Drawing.Color.Transparent
        Me.lblOptionList.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOptionList.ForeColor = System.Drawing.Color.White
        Me.lblOptionList.Location = New System.Drawing.Point(643, 88)
        Me.lblOptionList.Name = "lblOptionList"
        Me.lblOptionList.Size = New System.Drawing.Size(178, 16)
        Me.lblOptionList.TabIndex = 187
        Me.lblOptionList.Text = "Currently Selected Options"
        '
        'ColorDialog1
        '
        Me.ColorDialog1.AnyColor = True
        Me.ColorDialog1.Color = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ColorDialog1.FullOpen = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'btnHideMenu
        '
        Me.btnHideMenu.BackColor = System.Drawing.SystemColors.Control
        Me.btnHideMenu.Location = New System.Drawing.Point(467, 585)
        Me.btnHideMenu.Name = "btnHideMenu"
        Me.btnHideMenu.Size = New System.Drawing.Size(94, 48)
        Me.btnHideMenu.TabIndex = 188
        Me.btnHideMenu.Text = "Hide Menu" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Go To Play Screen"
        Me.btnHideMenu.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox1.Controls.Add(Me.TextScoreIncrement)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.TextResponseTimer)
        Me.GroupBox1.Controls.Add(Me.LabelResposeTimer)
        Me.GroupBox1.Controls.Add(Me.TextMathBonus)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me._Texttimer_10)
        Me.GroupBox1.Controls.Add(Me._Texttimer_9)
        Me.GroupBox1.Controls.Add(Me._Texttimer_8)
        Me.GroupBox1.Controls.Add(Me._Texttimer_7)
        Me.GroupBox1.Controls.Add(Me._Texttimer_6)
        Me.GroupBox1.Controls.Add(Me._LabelAlpha0_10)
        Me.GroupBox1.Controls.Add(Me._LabelAlpha0_9)
        Me.GroupBox1.Controls.Add(Me._LabelAlpha0_8)
        Me.GroupBox1.Controls.Add(Me._LabelAlpha0_7)
        Me.GroupBox1.Controls.Add(Me._LabelAlpha0_6)
        Me.GroupBox1.Location = New System.Drawing.Point(410, 22)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(200, 242)
        Me.GroupBox1.TabIndex = 189
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Timer Settings"
        '
        'TextScoreIncrement
        '
        Me.TextScoreIncrement.AcceptsReturn = True
        Me.TextScoreIncrement.BackColor = System.Drawing.SystemColors.Window
        Me.TextScoreIncrement.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextScoreIncrement.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextScoreIncrement.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextScoreIncrement.Location = New System.Drawing.Point(135, 201)
        Me.TextScoreIncrement.MaxLength = 3
        Me.TextScoreIncrement.Name = "TextScoreIncrement"
        Me.TextScoreIncrement.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextScoreIncrement.Size = New System.Drawing.Size(41, 20)
        Me.TextScoreIncrement.TabIndex = 57
        Me.TextScoreIncrement.Text = "1"
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(9, 200)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(105, 25)
        Me.Label9.TabIndex = 161
        Me.Label9.Text = "Score Increment"
        '
        'TextResponseTimer
        '
        Me.TextResponseTimer.AcceptsReturn = True
        Me.TextResponseTimer.BackColor = System.Drawing.SystemColors.Window
        Me.TextResponseTimer.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextResponseTimer.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextResponseTimer.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextResponseTimer.Location = New System.Drawing.Point(137, 175)
        Me.TextResponseTimer.MaxLength = 3
        Me.TextResponseTimer.Name = "TextResponseTimer"
        Me.TextResponseTimer.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextResponseTimer.Size = New System.Drawing.Size(41, 20)
        Me.TextResponseTimer.TabIndex = 57
        Me.TextResponseTimer.Text = "3"
        '
        'LabelResposeTimer
        '
        Me.LabelResposeTimer.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelResposeTimer.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelResposeTimer.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelResposeTimer.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelResposeTimer.Location = New System.Drawing.Point(9, 175)
        Me.LabelResposeTimer.Name = "LabelResposeTimer"
        Me.LabelResposeTimer.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelResposeTimer.Size = New System.Drawing.Size(105, 25)
        Me.LabelResposeTimer.TabIndex = 159
        Me.LabelResposeTimer.Text = "Hesitation Timer"
        '
        'TextMathBonus
        '
        Me.TextMathBonus.AcceptsReturn = True
        Me.TextMathBonus.BackColor = System.Drawing.SystemColors.Window
        Me.TextMathBonus.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextMathBonus.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextMathBonus.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextMathBonus.Location = New System.Drawing.Point(137, 150)
        Me.TextMathBonus.MaxLength = 3
        Me.TextMathBonus.Name = "TextMathBonus"
        Me.TextMathBonus.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextMathBonus.Size = New System.Drawing.Size(41, 20)
        Me.TextMathBonus.TabIndex = 56
        Me.TextMathBonus.Text = "30"
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(9, 150)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(105, 25)
        Me.Label8.TabIndex = 157
        Me.Label8.Text = "Math Bonus"
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox2.Controls.Add(Me.txtScore7)
        Me.GroupBox2.Controls.Add(Me.txtScore6)
        Me.GroupBox2.Controls.Add(Me.txtScore5)
        Me.GroupBox2.Controls.Add(Me.txtScore4)
        Me.GroupBox2.Controls.Add(Me.txtScore3)
        Me.GroupBox2.Controls.Add(Me.txtScore2)
        Me.GroupBox2.Controls.Add(Me.txtScore1)
        Me.GroupBox2.Controls.Add(Me.txtScore0)
        Me.GroupBox2.Controls.Add(Me.lblTeam_7)
        Me.GroupBox2.Controls.Add(Me.lblTeam_6)
        Me.GroupBox2.Controls.Add(Me.lblTeam_5)
        Me.GroupBox2.Controls.Add(Me.lblTeam_4)
        Me.GroupBox2.Controls.Add(Me.lblTeam_3)
        Me.GroupBox2.Controls.Add(Me.lblTeam_2)
        Me.GroupBox2.Controls.Add(Me.lblTeam_1)
        Me.GroupBox2.Controls.Add(Me.lblTeam_0)
        Me.GroupBox2.Location = New System.Drawing.Point(410, 297)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(200, 213)
        Me.GroupBox2.TabIndex = 190
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Team Scores"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(643, 9)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(39, 13)
        Me.Label7.TabIndex = 198
        Me.Label7.Text = "Label7"
        '
        'LabelFreqChange
        '
        Me.LabelFreqChange.AutoSize = True
        Me.LabelFreqChange.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFreqChange.ForeColor = System.Drawing.Color.DarkRed
        Me.LabelFreqChange.Location = New System.Drawing.Point(668, 86)
        Me.LabelFreqChange.Name = "LabelFreqChange"
        Me.LabelFreqChange.Size = New System.Drawing.Size(153, 20)
        Me.LabelFreqChange.TabIndex = 200
        Me.LabelFreqChange.Text = "Receiver frequency: "
        Me.LabelFreqChange.Visible = False
        '
        'Timer1
        '
        Me.Timer1.Interval = 250
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.RoyalBlue
        Me.GroupBox3.Controls.Add(Me.GroupBox5)
        Me.GroupBox3.Controls.Add(Me.GroupBox4)
        Me.GroupBox3.Controls.Add(Me.GroupBox2)
        Me.GroupBox3.Controls.Add(Me.GroupBox1)
        Me.GroupBox3.Controls.Add(Me.lblOptionList)
        Me.GroupBox3.Controls.Add(Me.btnHideMenu)
        Me.GroupBox3.Location = New System.Drawing.Point(29, 25)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(945, 677)
        Me.GroupBox3.TabIndex = 201
        Me.GroupBox3.TabStop = False
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.SystemColors.ControlLight
        Me.GroupBox5.Controls.Add(Me.Label12)
        Me.GroupBox5.Controls.Add(Me.Label11)
        Me.GroupBox5.Controls.Add(Me.tbTeams)
        Me.GroupBox5.Controls.Add(Me.tbPlayersPerTeam)
        Me.GroupBox5.ForeColor = System.Drawing.Color.Black
        Me.GroupBox5.Location = New System.Drawing.Point(691, 425)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(205, 100)
        Me.GroupBox5.TabIndex = 192
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Model 712"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(19, 63)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(125, 13)
        Me.Label12.TabIndex = 13
        Me.Label12.Text = "Players per Team (4 or 5)"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(19, 36)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(88, 13)
        Me.Label11.TabIndex = 12
        Me.Label11.Text = "Number ofTeams"
        '
        'tbTeams
        '
        Me.tbTeams.Location = New System.Drawing.Point(155, 33)
        Me.tbTeams.Name = "tbTeams"
        Me.tbTeams.Size = New System.Drawing.Size(30, 20)
        Me.tbTeams.TabIndex = 11
        Me.tbTeams.Text = "2"
        Me.tbTeams.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbPlayersPerTeam
        '
        Me.tbPlayersPerTeam.Location = New System.Drawing.Point(155, 58)
        Me.tbPlayersPerTeam.Name = "tbPlayersPerTeam"
        Me.tbPlayersPerTeam.Size = New System.Drawing.Size(30, 20)
        Me.tbPlayersPerTeam.TabIndex = 10
        Me.tbPlayersPerTeam.Text = "5"
        Me.tbPlayersPerTeam.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.SystemColors.ControlLight
        Me.GroupBox4.Controls.Add(Me.Label10)
        Me.GroupBox4.Controls.Add(Me.RadioButton2)
        Me.GroupBox4.Controls.Add(Me.RadioButton1)
        Me.GroupBox4.ForeColor = System.Drawing.Color.Black
        Me.GroupBox4.Location = New System.Drawing.Point(691, 531)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(205, 100)
        Me.GroupBox4.TabIndex = 191
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Model 312"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(6, 64)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(179, 26)
        Me.Label10.TabIndex = 2
        Me.Label10.Text = "Team Module 2 and Team Module 3" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " are NOT interchangable."
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(54, 44)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(85, 17)
        Me.RadioButton2.TabIndex = 1
        Me.RadioButton2.Text = "Thee Teams"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(54, 20)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(81, 17)
        Me.RadioButton1.TabIndex = 0
        Me.RadioButton1.Text = "Two Teams"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'MenuNew
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(1014, 688)
        Me.Controls.Add(Me.LabelFreqChange)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.GroupBox3)
        Me.Name = "MenuNew"
        Me.Text = "Inquisitor Main Menu"
        Me.TabControl1.ResumeLayout(False)
        Me.tabPage1.ResumeLayout(False)
        Me.tabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
