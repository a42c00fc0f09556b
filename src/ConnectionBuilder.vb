' Shows a modal dialog that builds a SQL Server connection string from the server, authentication
' and database inputs. Callers use getStrCnn(parent), which opens the dialog and returns strCnn
' once it closes. Only the OK button fills strCnn. Opening the database dropdown connects with the
' current inputs and fills the list from sysdatabases.
Imports System.Data.SqlClient

Public Class ConnectionBuilder

    Public strCnn As String

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        strCnn = getStrCnn()
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    Private Function getStrCnn() As String
        Dim csb As New SqlClient.SqlConnectionStringBuilder
        csb.DataSource = txtServer.Text
        ' The rbWin radio button chooses Windows authentication; the user name and password are
        ' set only when it is not checked.
        csb.IntegratedSecurity = rbWin.Checked
        If Not csb.IntegratedSecurity Then
            csb.UserID = txtUtente.Text
            csb.Password = txtPassword.Text
        End If
        csb.MultipleActiveResultSets = True
        ' With no database selected, InitialCatalog is left unset.
        If cmbDatabase.SelectedItem <> "" Then
            csb.InitialCatalog = cmbDatabase.SelectedItem
        End If
        Return csb.ConnectionString
    End Function

    Public Sub checkConnection()
        Dim cnn As New SqlClient.SqlConnection
        cnn.ConnectionString = getStrCnn()
        Try
            cnn.Open()
            Dim cmd As SqlClient.SqlCommand = cnn.CreateCommand
            cmd.CommandText = "SELECT name FROM sysdatabases ORDER BY name"
            cmd.CommandType = CommandType.Text

            Dim dr As SqlClient.SqlDataReader = cmd.ExecuteReader
            ' The list is cleared only after the query succeeds, so a failed connection keeps the
            ' previous entries and shows a warning.
            cmbDatabase.Items.Clear()
            While dr.Read
                cmbDatabase.Items.Add(dr("name").ToString)
            End While
            dr.Close()
            cmd.Dispose()
        Catch ex As Exception
            MessageBox.Show(ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Finally
            cnn.Close()
        End Try
    End Sub

    Private Sub ConnectionBuilder_Load(sender As Object, e As EventArgs) Handles Me.Load

    End Sub

    Private Sub cmbDatabase_Click(sender As Object, e As EventArgs) Handles cmbDatabase.Click

    End Sub

    Private Sub cmbDatabase_DropDown(sender As Object, e As EventArgs) Handles cmbDatabase.DropDown
        checkConnection()
    End Sub

    Public Function getStrCnn(ByVal parent As Object) As String
        ' This blocks until OK or Cancel closes the dialog; after Cancel, strCnn still holds its
        ' earlier value.
        Me.ShowDialog(parent)
        Return strCnn
    End Function
End Class
