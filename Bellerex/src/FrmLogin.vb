''' <summary>
''' Looks up the typed user name and password in the users table; a match stores the name and user
''' type, shows the main form and closes this one, no match shows an error, and Cancel ends the
''' program.
''' </summary>
Public Class FrmLogin
    Private Sub BtnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnOK.Click
        Dim t = getValue("select utype from users where uname=? and upass=?", TxtUser.Text, TxtPass.Text)
        If t Is Nothing Then
            MsgBox("Invalid user name or password", MsgBoxStyle.Critical, "Error")
            Exit Sub
        End If
        userName = TxtUser.Text
        loginUser = t
        mainForm.Show()
        Close()
    End Sub

    Private Sub BtnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancel.Click
        End
    End Sub
End Class
