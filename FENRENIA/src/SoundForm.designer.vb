<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SoundForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents AxWindowsMediaPlayer1 As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TrackBar1 As System.Windows.Forms.TrackBar
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents cbSndCard As System.Windows.Forms.CheckBox
    Friend WithEvents cbInqSpeaker As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnDone As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents gbSndEffects As System.Windows.Forms.GroupBox

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SoundForm))
        Me.AxWindowsMediaPlayer1 = New AxWMPLib.AxWindowsMediaPlayer()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TrackBar1 = New System.Windows.Forms.TrackBar()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.gbSndEffects = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cbSndCard = New System.Windows.Forms.CheckBox()
        Me.cbInqSpeaker = New System.Windows.Forms.CheckBox()
        Me.btnDone = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        CType(Me.AxWindowsMediaPlayer1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbSndEffects.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'AxWindowsMediaPlayer1
        '
        Me.AxWindowsMediaPlayer1.Enabled = True
        Me.AxWindowsMediaPlayer1.Location = New System.Drawing.Point(34, 340)
        Me.AxWindowsMediaPlayer1.Name = "AxWindowsMediaPlayer1"
        Me.AxWindowsMediaPlayer1.OcxState = CType(resources.GetObject("AxWindowsMediaPlayer1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxWindowsMediaPlayer1.Size = New System.Drawing.Size(66, 36)
        Me.AxWindowsMediaPlayer1.TabIndex = 0
        Me.AxWindowsMediaPlayer1.Visible = False
        '
        'Button1
        '
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button1.Location = New System.Drawing.Point(29, 20)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(120, 61)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Step 1." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Select a sound file..."
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'TrackBar1
        '
        Me.TrackBar1.Location = New System.Drawing.Point(106, 340)
        Me.TrackBar1.Maximum = 100
        Me.TrackBar1.Name = "TrackBar1"
        Me.TrackBar1.Size = New System.Drawing.Size(104, 45)
        Me.TrackBar1.TabIndex = 2
        Me.TrackBar1.Value = 100
        Me.TrackBar1.Visible = False
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(6, 286)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(168, 73)
        Me.Label7.TabIndex = 14
        Me.Label7.Text = " Step 3." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Repeat steps 1 and 2 to assign additional sounds.  Click Done when finished.  Save" & _
            " your setup file before eiting the program..   "
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Items.AddRange(New Object() {"Time Expired sound", "Match Over sound", "Team 1 Buzz-in sound", "Team 2 Buzz-in sound", "Team 3 Buzz-in sound", "Team 4 Buzz-in sound", "Team 5 Buzz-in sound", "Team 6 Buzz-in sound", "Team 7 Buzz-in sound", "Team 8 Buzz-in sound"})
        Me.ListBox1.Location = New System.Drawing.Point(29, 149)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(120, 134)
        Me.ListBox1.TabIndex = 19
        '
        'gbSndEffects
        '
        Me.gbSndEffects.Controls.Add(Me.Label2)
        Me.gbSndEffects.Controls.Add(Me.Label7)
        Me.gbSndEffects.Controls.Add(Me.ListBox1)
        Me.gbSndEffects.Controls.Add(Me.Button1)
        Me.gbSndEffects.Location = New System.Drawing.Point(369, 12)
        Me.gbSndEffects.Name = "gbSndEffects"
        Me.gbSndEffects.Size = New System.Drawing.Size(180, 364)
        Me.gbSndEffects.TabIndex = 20
        Me.gbSndEffects.TabStop = False
        Me.gbSndEffects.Text = "Select Sounds Effects"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(26, 84)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(148, 62)
        Me.Label2.TabIndex = 20
        Me.Label2.Text = "Step 2." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Assign your sound selection by clicking one or more of the items in the list belo" & _
            "w." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label1)
        Me.GroupBox4.Controls.Add(Me.cbSndCard)
        Me.GroupBox4.Controls.Add(Me.cbInqSpeaker)
        Me.GroupBox4.Location = New System.Drawing.Point(51, 21)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(212, 140)
        Me.GroupBox4.TabIndex = 198
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Sound Sources"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(20, 84)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(154, 39)
        Me.Label1.TabIndex = 200
        Me.Label1.Text = "For better performance, turn off" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Inquisitor speaker when sound " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "card is in us" & _
            "e" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'cbSndCard
        '
        Me.cbSndCard.AutoSize = True
        Me.cbSndCard.Checked = True
        Me.cbSndCard.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbSndCard.Location = New System.Drawing.Point(23, 47)
        Me.cbSndCard.Name = "cbSndCard"
        Me.cbSndCard.Size = New System.Drawing.Size(130, 17)
        Me.cbSndCard.TabIndex = 199
        Me.cbSndCard.Text = "Computer Sound Card"
        Me.cbSndCard.UseVisualStyleBackColor = True
        '
        'cbInqSpeaker
        '
        Me.cbInqSpeaker.AutoSize = True
        Me.cbInqSpeaker.Checked = True
        Me.cbInqSpeaker.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbInqSpeaker.Location = New System.Drawing.Point(23, 20)
        Me.cbInqSpeaker.Name = "cbInqSpeaker"
        Me.cbInqSpeaker.Size = New System.Drawing.Size(111, 17)
        Me.cbInqSpeaker.TabIndex = 198
        Me.cbInqSpeaker.Text = "Inquisitor Speaker"
        Me.cbInqSpeaker.UseVisualStyleBackColor = True
        '
        'btnDone
        '
        Me.btnDone.Location = New System.Drawing.Point(74, 264)
        Me.btnDone.Name = "btnDone"
        Me.btnDone.Size = New System.Drawing.Size(75, 23)
        Me.btnDone.TabIndex = 199
        Me.btnDone.Text = "Done"
        Me.btnDone.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(188, 264)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 200
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(53, 195)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(250, 50)
        Me.Label3.TabIndex = 201
        Me.Label3.Text = "To keep these sound choices for future use, save an InqsetUp file from the Main M" & _
            "enu before exiting the program."
        Me.Label3.Visible = False
        '
        'SoundForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(609, 380)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnDone)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.gbSndEffects)
        Me.Controls.Add(Me.TrackBar1)
        Me.Controls.Add(Me.AxWindowsMediaPlayer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "SoundForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Sounds"
        Me.TopMost = True
        CType(Me.AxWindowsMediaPlayer1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbSndEffects.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
