''' <summary>
''' Modal dialog collecting a name and description; OK and Cancel set DialogResult and close, and
''' nuovoLayout reads the fields once ShowDialog returns.
''' </summary>
Public Class NuovoLayoutDialog

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Public Function nuovoLayout(ByVal parent As Object) As String()
        Me.ShowDialog(parent)
        ' Two-slot array; if the dialog is not closed with OK, both slots stay Nothing.
        Dim dati(1) As String
        If Me.DialogResult = Windows.Forms.DialogResult.OK Then
            dati(0) = Me.txtNome.Text
            dati(1) = Me.txtDes.Text
        End If
        Return dati
    End Function
End Class
