<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class FormQuestion
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Public ToolTip1 As System.Windows.Forms.ToolTip
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.CommandHide = New System.Windows.Forms.Button()
        Me.CommandAnswer = New System.Windows.Forms.Button()
        Me.Frame1 = New System.Windows.Forms.GroupBox()
        Me.Picture1 = New System.Windows.Forms.PictureBox()
        Me.LabelQuestionSmall = New System.Windows.Forms.Label()
        Me.LabelAnswer = New System.Windows.Forms.Label()
        Me.LabelQuestion = New System.Windows.Forms.Label()
        Me.LabelText = New System.Windows.Forms.Label()
        Me.Frame1.SuspendLayout()
        CType(Me.Picture1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CommandHide
        '
        Me.CommandHide.BackColor = System.Drawing.SystemColors.Control
        Me.CommandHide.Cursor = System.Windows.Forms.Cursors.Default
        Me.CommandHide.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CommandHide.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CommandHide.Location = New System.Drawing.Point(864, 448)
        Me.CommandHide.Name = "CommandHide"
        Me.CommandHide.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CommandHide.Size = New System.Drawing.Size(89, 41)
        Me.CommandHide.TabIndex = 4
        Me.CommandHide.Text = "Hide this Display"
        Me.CommandHide.UseVisualStyleBackColor = False
        '
        'CommandAnswer
        '
        Me.CommandAnswer.BackColor = System.Drawing.SystemColors.Control
        Me.CommandAnswer.Cursor = System.Windows.Forms.Cursors.Default
        Me.CommandAnswer.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CommandAnswer.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CommandAnswer.Location = New System.Drawing.Point(24, 448)
        Me.CommandAnswer.Name = "CommandAnswer"
        Me.CommandAnswer.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CommandAnswer.Size = New System.Drawing.Size(89, 41)
        Me.CommandAnswer.TabIndex = 3
        Me.CommandAnswer.Text = "Display Answer"
        Me.CommandAnswer.UseVisualStyleBackColor = False
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.SystemColors.Control
        Me.Frame1.Controls.Add(Me.Picture1)
        Me.Frame1.Controls.Add(Me.LabelQuestionSmall)
        Me.Frame1.Controls.Add(Me.LabelAnswer)
        Me.Frame1.Controls.Add(Me.LabelQuestion)
        Me.Frame1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1.Location = New System.Drawing.Point(24, 8)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(929, 425)
        Me.Frame1.TabIndex = 0
        Me.Frame1.TabStop = False
        '
        'Picture1
        '
        Me.Picture1.BackColor = System.Drawing.SystemColors.Control
        Me.Picture1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Picture1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Picture1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Picture1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Picture1.Location = New System.Drawing.Point(384, 16)
        Me.Picture1.Name = "Picture1"
        Me.Picture1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Picture1.Size = New System.Drawing.Size(333, 400)
        Me.Picture1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Picture1.TabIndex = 5
        Me.Picture1.Visible = False
        '
        'LabelQuestionSmall
        '
        Me.LabelQuestionSmall.BackColor = System.Drawing.SystemColors.Control
        Me.LabelQuestionSmall.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelQuestionSmall.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelQuestionSmall.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelQuestionSmall.Location = New System.Drawing.Point(8, 16)
        Me.LabelQuestionSmall.Name = "LabelQuestionSmall"
        Me.LabelQuestionSmall.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelQuestionSmall.Size = New System.Drawing.Size(369, 329)
        Me.LabelQuestionSmall.TabIndex = 6
        '
        'LabelAnswer
        '
        Me.LabelAnswer.BackColor = System.Drawing.SystemColors.Control
        Me.LabelAnswer.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelAnswer.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAnswer.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelAnswer.Location = New System.Drawing.Point(8, 352)
        Me.LabelAnswer.Name = "LabelAnswer"
        Me.LabelAnswer.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelAnswer.Size = New System.Drawing.Size(881, 65)
        Me.LabelAnswer.TabIndex = 2
        '
        'LabelQuestion
        '
        Me.LabelQuestion.BackColor = System.Drawing.SystemColors.Control
        Me.LabelQuestion.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelQuestion.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelQuestion.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelQuestion.Location = New System.Drawing.Point(16, 24)
        Me.LabelQuestion.Name = "LabelQuestion"
        Me.LabelQuestion.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelQuestion.Size = New System.Drawing.Size(881, 321)
        Me.LabelQuestion.TabIndex = 1
        '
        'LabelText
        '
        Me.LabelText.AutoSize = True
        Me.LabelText.BackColor = System.Drawing.SystemColors.Control
        Me.LabelText.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelText.Enabled = False
        Me.LabelText.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelText.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelText.Location = New System.Drawing.Point(144, 464)
        Me.LabelText.Name = "LabelText"
        Me.LabelText.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelText.Size = New System.Drawing.Size(0, 14)
        Me.LabelText.TabIndex = 8
        Me.LabelText.Visible = False
        '
        'FormQuestion
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(985, 495)
        Me.Controls.Add(Me.CommandHide)
        Me.Controls.Add(Me.CommandAnswer)
        Me.Controls.Add(Me.Frame1)
        Me.Controls.Add(Me.LabelText)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Location = New System.Drawing.Point(17, 216)
        Me.MinimizeBox = False
        Me.Name = "FormQuestion"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Question Window"
        Me.Frame1.ResumeLayout(False)
        Me.Frame1.PerformLayout()
        CType(Me.Picture1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents CommandHide As System.Windows.Forms.Button
    Public WithEvents CommandAnswer As System.Windows.Forms.Button
    Public WithEvents Picture1 As System.Windows.Forms.PictureBox
    Public WithEvents LabelQuestionSmall As System.Windows.Forms.Label
    Public WithEvents LabelAnswer As System.Windows.Forms.Label
    Public WithEvents LabelQuestion As System.Windows.Forms.Label
    Public WithEvents Frame1 As System.Windows.Forms.GroupBox
    Public WithEvents LabelText As System.Windows.Forms.Label
End Class
