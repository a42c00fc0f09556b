''' <summary>
''' Backs up the database named by the configured connection string to a file the user picks, then
''' closes the dialog. The browse button fills the path box from a save dialog, and the OK button
''' sends a BACKUP DATABASE command with that path as a parameter.
''' </summary>
Public Class BackupDialog


    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Dim cnn As New SqlClient.SqlConnection
        Try
            cnn.ConnectionString = My.Settings.CnnContact
            cnn.Open()
            ' The database name is read from the connection after Open, and the target path is
            ' sent as a parameter rather than joined into the text.
            Dim sql As String = " BACKUP DATABASE " & cnn.Database & " TO DISK = @path"
            Dim cmd As SqlClient.SqlCommand = cnn.CreateCommand
            cmd.CommandText = sql
            cmd.CommandType = CommandType.Text
            cmd.Parameters.Add(New SqlClient.SqlParameter("path", SqlDbType.NVarChar))
            cmd.Parameters.Item("path").Value = txtFolder.Text
            ' OK stays disabled while the backup command blocks; the Finally block enables it
            ' again on both success and error.
            Me.OK_Button.Enabled = False
            cmd.ExecuteNonQuery()
            MsgBox("Backup completato con successo")
        Catch ex As Exception
            MsgBox("Errore operazione di backup:" & ex.Message)
        Finally
            Me.OK_Button.Enabled = True
            cnn.Close()
        End Try
        ' This is reached after both success and a caught error, so the dialog returns OK either
        ' way.
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub btSfoglia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSfoglia.Click
        If SaveFileDialog1.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            txtFolder.Text = SaveFileDialog1.FileName
        End If
    End Sub
End Class
