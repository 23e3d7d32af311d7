<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ShowAll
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
        Me.btnEraseScores = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'btnEraseScores
        '
        Me.btnEraseScores.Location = New System.Drawing.Point(140, 2)
        Me.btnEraseScores.Name = "btnEraseScores"
        Me.btnEraseScores.Size = New System.Drawing.Size(120, 23)
        Me.btnEraseScores.TabIndex = 0
        Me.btnEraseScores.Text = "Erase Scores"
        Me.btnEraseScores.UseVisualStyleBackColor = True
        '
        'ShowAll
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(408, 395)
        Me.Controls.Add(Me.btnEraseScores)
        Me.Name = "ShowAll"
        Me.Text = "Form1"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnEraseScores As System.Windows.Forms.Button
End Class
