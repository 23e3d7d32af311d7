' Shows a small information form whose link label opens a web address.
Imports System.Windows.Forms
Public Class peltaBex

    'Just a simple little form to display our company Information 
    Private Sub peltaBex_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        With LinkLabel1
            Dim linkStart As String = _
                "http://www.samplelearning.example"
            ' The link spans the whole address from character 0 and stores it as LinkData. The
            ' click handler reads it back from there.
            .Links.Add(0, linkStart.Length, linkStart)
        End With
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked

        ' Process.Start with the address opens it in the system's default handler.
        System.Diagnostics.Process.Start(e.Link.LinkData.ToString())

    End Sub
End Class
