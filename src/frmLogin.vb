Public Class frmLogin
    ''' <summary>
    ''' Returns the password text when OK closed the dialog, Nothing when it was cancelled or closed.
    ''' </summary>
    Public Function avvia(ByVal nome As String) As String
        UsernameTextBox.Text = nome
        PasswordTextBox.Text = ""
        If ShowDialog() <> DialogResult.OK Then Return Nothing
        Return PasswordTextBox.Text
    End Function

    Private Sub OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK.Click
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel.Click
        Me.Close()
    End Sub

    Private Sub frmLogin_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Load runs inside ShowDialog, so only fill in a name when avvia did not set one.
        If String.IsNullOrEmpty(UsernameTextBox.Text) Then
            UsernameTextBox.Text = My.User.CurrentPrincipal.Identity.Name
        End If
        PasswordTextBox.Focus()
    End Sub
End Class
