<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class M712Scoreboard
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ' NOTE: The following procedure is required by the Windows Form Designer
    ' It can be modified using the Windows Form Designer.  
    ' Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.tbNumberXmitters = New System.Windows.Forms.TextBox()
        Me.btnDone = New System.Windows.Forms.Button()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.lblNumberPlayers = New System.Windows.Forms.Label()
        Me.lblLastXmitter = New System.Windows.Forms.Label()
        Me.tbPlayersPerTeam = New System.Windows.Forms.TextBox()
        Me.lblTeams = New System.Windows.Forms.Label()
        Me.tbTeams = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(1, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(359, 26)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Wireless Inquisitor detected.  Enter the number of teams in this match (2-8)," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " the number of players per team (4 or 5)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'tbNumberXmitters
        '
        Me.tbNumberXmitters.Location = New System.Drawing.Point(283, 119)
        Me.tbNumberXmitters.Name = "tbNumberXmitters"
        Me.tbNumberXmitters.Size = New System.Drawing.Size(30, 20)
        Me.tbNumberXmitters.TabIndex = 1
        Me.tbNumberXmitters.Text = "10"
        Me.tbNumberXmitters.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.tbNumberXmitters.Visible = False
        '
        'btnDone
        '
        Me.btnDone.Location = New System.Drawing.Point(283, 159)
        Me.btnDone.Name = "btnDone"
        Me.btnDone.Size = New System.Drawing.Size(66, 23)
        Me.btnDone.TabIndex = 2
        Me.btnDone.Text = "Done"
        Me.btnDone.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(15, 165)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(128, 17)
        Me.CheckBox1.TabIndex = 3
        Me.CheckBox1.Text = "Remember my choice"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'lblNumberPlayers
        '
        Me.lblNumberPlayers.AutoSize = True
        Me.lblNumberPlayers.Location = New System.Drawing.Point(12, 119)
        Me.lblNumberPlayers.Name = "lblNumberPlayers"
        Me.lblNumberPlayers.Size = New System.Drawing.Size(197, 13)
        Me.lblNumberPlayers.TabIndex = 5
        Me.lblNumberPlayers.Text = "Last number of transmitter in use (ex. 20)"
        Me.lblNumberPlayers.Visible = False
        '
        'lblLastXmitter
        '
        Me.lblLastXmitter.AutoSize = True
        Me.lblLastXmitter.Location = New System.Drawing.Point(12, 96)
        Me.lblLastXmitter.Name = "lblLastXmitter"
        Me.lblLastXmitter.Size = New System.Drawing.Size(172, 13)
        Me.lblLastXmitter.TabIndex = 6
        Me.lblLastXmitter.Text = "Number of players per team (4 or 5)"
        '
        'tbPlayersPerTeam
        '
        Me.tbPlayersPerTeam.Location = New System.Drawing.Point(283, 96)
        Me.tbPlayersPerTeam.Name = "tbPlayersPerTeam"
        Me.tbPlayersPerTeam.Size = New System.Drawing.Size(30, 20)
        Me.tbPlayersPerTeam.TabIndex = 7
        Me.tbPlayersPerTeam.Text = "5"
        Me.tbPlayersPerTeam.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblTeams
        '
        Me.lblTeams.AutoSize = True
        Me.lblTeams.Location = New System.Drawing.Point(12, 74)
        Me.lblTeams.Name = "lblTeams"
        Me.lblTeams.Size = New System.Drawing.Size(111, 13)
        Me.lblTeams.TabIndex = 8
        Me.lblTeams.Text = "Number of teams (2-8)"
        '
        'tbTeams
        '
        Me.tbTeams.Location = New System.Drawing.Point(283, 71)
        Me.tbTeams.Name = "tbTeams"
        Me.tbTeams.Size = New System.Drawing.Size(30, 20)
        Me.tbTeams.TabIndex = 9
        Me.tbTeams.Text = "2"
        Me.tbTeams.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M712Scoreboard
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(403, 211)
        Me.Controls.Add(Me.tbTeams)
        Me.Controls.Add(Me.lblTeams)
        Me.Controls.Add(Me.tbPlayersPerTeam)
        Me.Controls.Add(Me.lblLastXmitter)
        Me.Controls.Add(Me.lblNumberPlayers)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.btnDone)
        Me.Controls.Add(Me.tbNumberXmitters)
        Me.Controls.Add(Me.Label1)
        Me.Name = "M712Scoreboard"
        Me.Text = "Wireless Setup"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents tbNumberXmitters As System.Windows.Forms.TextBox
    Friend WithEvents btnDone As System.Windows.Forms.Button
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents lblNumberPlayers As System.Windows.Forms.Label
    Friend WithEvents lblLastXmitter As System.Windows.Forms.Label
    Friend WithEvents tbPlayersPerTeam As System.Windows.Forms.TextBox
    Friend WithEvents lblTeams As System.Windows.Forms.Label
    Friend WithEvents tbTeams As System.Windows.Forms.TextBox

End Class
