Public Class frmLogin

    'The name typed at login; frmOrder reads it once this dialog closes.
    Public userName As String

    Private Sub btnLogIn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLogIn.Click
        'This sub keeps the user name and closes the login screen.
        'No password list exists, so the password is not checked.
        userName = txtUserName.Text
        Me.Close()
    End Sub

End Class
