<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PPTViewer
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.button2 = New System.Windows.Forms.Button
        Me.button1 = New System.Windows.Forms.Button
        Me.groupBox1 = New System.Windows.Forms.GroupBox
        Me.chkfastmode = New System.Windows.Forms.CheckBox
        Me.txtcurrentslide = New System.Windows.Forms.TextBox
        Me.label8 = New System.Windows.Forms.Label
        Me.txttotalslide = New System.Windows.Forms.TextBox
        Me.label7 = New System.Windows.Forms.Label
        Me.txtmovey = New System.Windows.Forms.TextBox
        Me.label6 = New System.Windows.Forms.Label
        Me.txtmovex = New System.Windows.Forms.TextBox
        Me.label5 = New System.Windows.Forms.Label
        Me.button5 = New System.Windows.Forms.Button
        Me.chktopmost = New System.Windows.Forms.CheckBox
        Me.chkinsideapp = New System.Windows.Forms.CheckBox
        Me.txtheight = New System.Windows.Forms.TextBox
        Me.label4 = New System.Windows.Forms.Label
        Me.txtwidth = New System.Windows.Forms.TextBox
        Me.label3 = New System.Windows.Forms.Label
        Me.txttop = New System.Windows.Forms.TextBox
        Me.label2 = New System.Windows.Forms.Label
        Me.txtleft = New System.Windows.Forms.TextBox
        Me.label1 = New System.Windows.Forms.Label
        Me.button3 = New System.Windows.Forms.Button
        Me.button4 = New System.Windows.Forms.Button
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(33, 197)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(654, 462)
        Me.PictureBox1.TabIndex = 16
        Me.PictureBox1.TabStop = False
        '
        'button2
        '
        Me.button2.Location = New System.Drawing.Point(130, 145)
        Me.button2.Name = "button2"
        Me.button2.Size = New System.Drawing.Size(94, 34)
        Me.button2.TabIndex = 13
        Me.button2.Text = "Previous Slide"
        Me.button2.UseVisualStyleBackColor = True
        '
        'button1
        '
        Me.button1.Location = New System.Drawing.Point(20, 145)
        Me.button1.Name = "button1"
        Me.button1.Size = New System.Drawing.Size(94, 34)
        Me.button1.TabIndex = 12
        Me.button1.Text = "Open PPT"
        Me.button1.UseVisualStyleBackColor = True
        '
        'groupBox1
        '
        Me.groupBox1.Controls.Add(Me.chkfastmode)
        Me.groupBox1.Controls.Add(Me.txtcurrentslide)
        Me.groupBox1.Controls.Add(Me.label8)
        Me.groupBox1.Controls.Add(Me.txttotalslide)
        Me.groupBox1.Controls.Add(Me.label7)
        Me.groupBox1.Controls.Add(Me.txtmovey)
        Me.groupBox1.Controls.Add(Me.label6)
        Me.groupBox1.Controls.Add(Me.txtmovex)
        Me.groupBox1.Controls.Add(Me.label5)
        Me.groupBox1.Controls.Add(Me.button5)
        Me.groupBox1.Controls.Add(Me.chktopmost)
        Me.groupBox1.Controls.Add(Me.chkinsideapp)
        Me.groupBox1.Controls.Add(Me.txtheight)
        Me.groupBox1.Controls.Add(Me.label4)
        Me.groupBox1.Controls.Add(Me.txtwidth)
        Me.groupBox1.Controls.Add(Me.label3)
        Me.groupBox1.Controls.Add(Me.txttop)
        Me.groupBox1.Controls.Add(Me.label2)
        Me.groupBox1.Controls.Add(Me.txtleft)
        Me.groupBox1.Controls.Add(Me.label1)
        Me.groupBox1.Location = New System.Drawing.Point(12, 1)
        Me.groupBox1.Name = "groupBox1"
        Me.groupBox1.Size = New System.Drawing.Size(627, 134)
        Me.groupBox1.TabIndex = 11
        Me.groupBox1.TabStop = False
        Me.groupBox1.Visible = False
        '
        'chkfastmode
        '
        Me.chkfastmode.AutoSize = True
        Me.chkfastmode.Location = New System.Drawing.Point(21, 120)
        Me.chkfastmode.Name = "chkfastmode"
        Me.chkfastmode.Size = New System.Drawing.Size(76, 17)
        Me.chkfastmode.TabIndex = 26
        Me.chkfastmode.Text = "Fast Mode"
        Me.chkfastmode.UseVisualStyleBackColor = True
        '
        'txtcurrentslide
        '
        Me.txtcurrentslide.Location = New System.Drawing.Point(437, 105)
        Me.txtcurrentslide.Name = "txtcurrentslide"
        Me.txtcurrentslide.Size = New System.Drawing.Size(63, 20)
        Me.txtcurrentslide.TabIndex = 25
        Me.txtcurrentslide.Text = "0"
        '
        'label8
        '
        Me.label8.AutoSize = True
        Me.label8.Location = New System.Drawing.Point(359, 105)
        Me.label8.Name = "label8"
        Me.label8.Size = New System.Drawing.Size(67, 13)
        Me.label8.TabIndex = 24
        Me.label8.Text = "Current Slide"
        '
        'txttotalslide
        '
        Me.txttotalslide.Location = New System.Drawing.Point(437, 80)
        Me.txttotalslide.Name = "txttotalslide"
        Me.txttotalslide.Size = New System.Drawing.Size(63, 20)
        Me.txttotalslide.TabIndex = 23
        Me.txttotalslide.Text = "0"
        '
        'label7
        '
        Me.label7.AutoSize = True
        Me.label7.Location = New System.Drawing.Point(358, 84)
        Me.label7.Name = "label7"
        Me.label7.Size = New System.Drawing.Size(57, 13)
        Me.label7.TabIndex = 22
        Me.label7.Text = "Total Slide"
        '
        'txtmovey
        '
        Me.txtmovey.Location = New System.Drawing.Point(558, 67)
        Me.txtmovey.Name = "txtmovey"
        Me.txtmovey.Size = New System.Drawing.Size(63, 20)
        Me.txtmovey.TabIndex = 14
        Me.txtmovey.Text = "100"
        '
        'label6
        '
        Me.label6.AutoSize = True
        Me.label6.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.label6.Location = New System.Drawing.Point(520, 71)
        Me.label6.Name = "label6"
        Me.label6.Size = New System.Drawing.Size(26, 13)
        Me.label6.TabIndex = 13
        Me.label6.Text = "Top"
        '
        'txtmovex
        '
        Me.txtmovex.Location = New System.Drawing.Point(558, 41)
        Me.txtmovex.Name = "txtmovex"
        Me.txtmovex.Size = New System.Drawing.Size(63, 20)
        Me.txtmovex.TabIndex = 12
        Me.txtmovex.Text = "300"
        '
        'label5
        '
        Me.label5.AutoSize = True
        Me.label5.Location = New System.Drawing.Point(520, 45)
        Me.label5.Name = "label5"
        Me.label5.Size = New System.Drawing.Size(25, 13)
        Me.label5.TabIndex = 11
        Me.label5.Text = "Left"
        '
        'button5
        '
        Me.button5.Location = New System.Drawing.Point(542, 92)
        Me.button5.Name = "button5"
        Me.button5.Size = New System.Drawing.Size(79, 27)
        Me.button5.TabIndex = 10
        Me.button5.Text = "Move"
        Me.button5.UseVisualStyleBackColor = True
        '
        'chktopmost
        '
        Me.chktopmost.AutoSize = True
        Me.chktopmost.Checked = True
        Me.chktopmost.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chktopmost.Location = New System.Drawing.Point(22, 92)
        Me.chktopmost.Name = "chktopmost"
        Me.chktopmost.Size = New System.Drawing.Size(71, 17)
        Me.chktopmost.TabIndex = 9
        Me.chktopmost.Text = "Top Most"
        Me.chktopmost.UseVisualStyleBackColor = True
        '
        'chkinsideapp
        '
        Me.chkinsideapp.AutoSize = True
        Me.chkinsideapp.Checked = True
        Me.chkinsideapp.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkinsideapp.Location = New System.Drawing.Point(22, 58)
        Me.chkinsideapp.Name = "chkinsideapp"
        Me.chkinsideapp.Size = New System.Drawing.Size(307, 17)
        Me.chkinsideapp.TabIndex = 8
        Me.chkinsideapp.Text = "To make the ppt viewer within your own application window"
        Me.chkinsideapp.UseVisualStyleBackColor = True
        '
        'txtheight
        '
        Me.txtheight.Location = New System.Drawing.Point(412, 22)
        Me.txtheight.Name = "txtheight"
        Me.txtheight.Size = New System.Drawing.Size(63, 20)
        Me.txtheight.TabIndex = 7
        Me.txtheight.Text = "480"
        '
        'label4
        '
        Me.label4.AutoSize = True
        Me.label4.Location = New System.Drawing.Point(374, 26)
        Me.label4.Name = "label4"
        Me.label4.Size = New System.Drawing.Size(38, 13)
        Me.label4.TabIndex = 6
        Me.label4.Text = "Height"
        '
        'txtwidth
        '
        Me.txtwidth.Location = New System.Drawing.Point(304, 22)
        Me.txtwidth.Name = "txtwidth"
        Me.txtwidth.Size = New System.Drawing.Size(63, 20)
        Me.txtwidth.TabIndex = 5
        Me.txtwidth.Text = "640"
        '
        'label3
        '
        Me.label3.AutoSize = True
        Me.label3.Location = New System.Drawing.Point(266, 26)
        Me.label3.Name = "label3"
        Me.label3.Size = New System.Drawing.Size(35, 13)
        Me.label3.TabIndex = 4
        Me.label3.Text = "Width"
        '
        'txttop
        '
        Me.txttop.Location = New System.Drawing.Point(178, 21)
        Me.txttop.Name = "txttop"
        Me.txttop.Size = New System.Drawing.Size(63, 20)
        Me.txttop.TabIndex = 3
        Me.txttop.Text = "0"
        '
        'label2
        '
        Me.label2.AutoSize = True
        Me.label2.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.label2.Location = New System.Drawing.Point(140, 25)
        Me.label2.Name = "label2"
        Me.label2.Size = New System.Drawing.Size(26, 13)
        Me.label2.TabIndex = 2
        Me.label2.Text = "Top"
        '
        'txtleft
        '
        Me.txtleft.Location = New System.Drawing.Point(57, 20)
        Me.txtleft.Name = "txtleft"
        Me.txtleft.Size = New System.Drawing.Size(63, 20)
        Me.txtleft.TabIndex = 1
        Me.txtleft.Text = "0"
        '
        'label1
        '
        Me.label1.AutoSize = True
        Me.label1.Location = New System.Drawing.Point(19, 24)
        Me.label1.Name = "label1"
        Me.label1.Size = New System.Drawing.Size(25, 13)
        Me.label1.TabIndex = 0
        Me.label1.Text = "Left"
        '
        'button3
        '
        Me.button3.Location = New System.Drawing.Point(247, 145)
        Me.button3.Name = "button3"
        Me.button3.Size = New System.Drawing.Size(94, 34)
        Me.button3.TabIndex = 14
        Me.button3.Text = "Next Slide"
        Me.button3.UseVisualStyleBackColor = True
        '
        'button4
        '
        Me.button4.Location = New System.Drawing.Point(370, 145)
        Me.button4.Name = "button4"
        Me.button4.Size = New System.Drawing.Size(94, 34)
        Me.button4.TabIndex = 15
        Me.button4.Text = "Close"
        Me.button4.UseVisualStyleBackColor = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'Timer1
        '
        Me.Timer1.Interval = 2000
        '
        'PPTViewer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(751, 671)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.button2)
        Me.Controls.Add(Me.button1)
        Me.Controls.Add(Me.groupBox1)
        Me.Controls.Add(Me.button3)
        Me.Controls.Add(Me.button4)
        Me.Name = "PPTViewer"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PPT Viewer"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupBox1.ResumeLayout(False)
        Me.groupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Private WithEvents button2 As System.Windows.Forms.Button
    Private WithEvents button1 As System.Windows.Forms.Button
    Private WithEvents groupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents chkfastmode As System.Windows.Forms.CheckBox
    Private WithEvents txtcurrentslide As System.Windows.Forms.TextBox
    Private WithEvents label8 As System.Windows.Forms.Label
    Private WithEvents txttotalslide As System.Windows.Forms.TextBox
    Private WithEvents label7 As System.Windows.Forms.Label
    Private WithEvents txtmovey As System.Windows.Forms.TextBox
    Private WithEvents label6 As System.Windows.Forms.Label
    Private WithEvents txtmovex As System.Windows.Forms.TextBox
    Private WithEvents label5 As System.Windows.Forms.Label
    Private WithEvents button5 As System.Windows.Forms.Button
    Private WithEvents chktopmost As System.Windows.Forms.CheckBox
    Private WithEvents chkinsideapp As System.Windows.Forms.CheckBox
    Private WithEvents txtheight As System.Windows.Forms.TextBox
    Private WithEvents label4 As System.Windows.Forms.Label
    Private WithEvents txtwidth As System.Windows.Forms.TextBox
    Private WithEvents label3 As System.Windows.Forms.Label
    Private WithEvents txttop As System.Windows.Forms.TextBox
    Private WithEvents label2 As System.Windows.Forms.Label
    Private WithEvents txtleft As System.Windows.Forms.TextBox
    Private WithEvents label1 As System.Windows.Forms.Label
    Private WithEvents button3 As System.Windows.Forms.Button
    Private WithEvents button4 As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
End Class
