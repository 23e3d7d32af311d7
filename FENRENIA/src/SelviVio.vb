Imports System.Windows.Forms
''' <summary>
''' Triple Q's information, like peltaBex: clicks open the address carried as LinkData.
''' </summary>
Public Class SelviVio
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label1 As New Label
    Friend WithEvents LinkLabel1 As New LinkLabel

    Public Sub New()
        Label1.AutoSize = True
        Label1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold)
        Label1.Location = New System.Drawing.Point(32, 26)
        Label1.Text = "Triple Q" & vbCrLf & "Quiz question files"
        LinkLabel1.AutoSize = True
        LinkLabel1.Font = New System.Drawing.Font("Arial", 11.25!)
        LinkLabel1.Location = New System.Drawing.Point(12, 100)
        LinkLabel1.Text = "http://www.questionsite.example"
        Me.Controls.Add(LinkLabel1)
        Me.Controls.Add(Label1)
        Me.ClientSize = New System.Drawing.Size(300, 150)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.Text = "Triple Q"
    End Sub

    Private Sub SelviVio_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Load runs after the constructor has set the text. Clearing the default link and adding
        ' one link from position 0 over the full text length, with the text itself as LinkData,
        ' makes the whole label one link that carries the text shown; a later change to
        ' LinkLabel1.Text needs this step again.
        LinkLabel1.Links.Clear()
        LinkLabel1.Links.Add(0, LinkLabel1.Text.Length, LinkLabel1.Text)
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' LinkData holds the label text stored in Load, so Process.Start receives that same string
        ' when any part of the label is clicked.
        System.Diagnostics.Process.Start(e.Link.LinkData.ToString())
    End Sub
End Class
