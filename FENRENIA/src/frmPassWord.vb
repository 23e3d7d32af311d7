''' <summary>
''' Gates changes to menu options behind a password stored as a registry value under the
''' current-user hive. Load reads the stored word and seeds a default when it is empty. Continue
''' compares the first box with it, sets PC_Consts.PasswordFlag, then acts on the Change Channel and
''' Dynamic check states in MenuNew before calling MenuNew.WriteOptionList. Change Password needs
''' the old word in the first box and a matching, non-empty new word in the second and third boxes.
''' </summary>
Public Class frmPassWord
    Dim PassWord As String
    Const c_strKeyName As String = "HKEY_CURRENT_USER\Software\PeltaBex\Inquisitor"
    Private Sub frmPassWord_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        TextBox1.Focus()
    End Sub

    Private Sub frmPassWord_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' A missing key and a missing value both come back empty after CStr, so either case takes
        ' the default branch below.
        PassWord = CStr(My.Computer.Registry.GetValue(c_strKeyName, "word", ""))
        If PassWord = "" Then  ' if there is no password entry
            My.Computer.Registry.SetValue(c_strKeyName, "word", "quickrecall") ' set default
            PassWord = "quickrecall"
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Close()
    End Sub

    Private Sub btnCont_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCont.Click
        If TextBox1.Text = PassWord Then
            Me.Close()
            ' The handler keeps running after Close, so the flag and menu work below still happen.
            FENRENIA.PC_Consts.PasswordFlag = True
        Else
            FENRENIA.PC_Consts.PasswordFlag = False
            MsgBox("Password not correct")
            TextBox1.Text = ""
            ' Leaving here means a wrong entry never touches the menu state or rewrites the option
            ' list.
            Exit Sub
        End If
        If MenuNew.ChangeChannelToolStripMenuItem.Checked = True Then
            ChangeChannel.Show()
        Else
            MenuNew.ChangeChannelToolStripMenuItem.Checked = False
            ' This branch and the matching one below both clear the flag, so it ends True only
            ' when both menu items are checked.
            FENRENIA.PC_Consts.PasswordFlag = False
        End If
        If MenuNew.DynamicToolStripMenuItem.Checked = True Then
            ' This handler only ever sets this flag to True and never clears it.
            PC_Consts.DynamicAssignFlag = True
        Else
            MenuNew.DynamicToolStripMenuItem.Checked = False
            FENRENIA.PC_Consts.PasswordFlag = False
        End If
        MenuNew.WriteOptionList()
    End Sub

    Private Sub btnChangePW_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChangePW.Click
        If TextBox1.Text = PassWord And TextBox2.Text <> "" Then    ' enter old, then enter and re-enter new password in TextBox2 and TextBox3
            If TextBox2.Text = TextBox3.Text Then   ' new password entries match
                ' The registry and the in-memory value both change, so Continue accepts the new
                ' password.
                My.Computer.Registry.SetValue(c_strKeyName, "word", TextBox2.Text)
                PassWord = TextBox2.Text
                MsgBox("Password has been changed.")
            Else
                MsgBox("Passwords don't match.  Please enter new password again.")
                TextBox2.Text = ""
                TextBox3.Text = ""
            End If
        Else
            ' Shown both when the old password is wrong and when the new one is empty.
            MsgBox("Enter old password then enter and re-enter new password.")
        End If
    End Sub
End Class
