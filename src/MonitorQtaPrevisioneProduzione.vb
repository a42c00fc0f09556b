' Rebuilds a temporary ID table from the form's bound rows when the form loads, then fills the
' monitor dataset through its table adapter and hides the delete and cancel buttons; saving always
' reports success.
Imports Janus.Windows.GridEX
Public Class MonitorQtaPrevisioneProduzione

#Region "Private Events Handlers"
    Private Sub MonitorQtaPrevisioneProduzione_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Runs before the fill, so the ID table is rewritten before the adapter queries.
        caricaPrevisioni()
        Me.MonitorQtaPrevisionePTableAdapter.Fill(Me.RSDataSetMagazzino.MonitorQtaPrevisioneP)
        Me.btnElimina.Visible = False
        Me.btnAnnulla.Visible = False
    End Sub

    ''' <summary>
    ''' The monitor's query reads the forecast rows listed in Rs_TMP_PrevisioneProduzioneStampa:
    ''' they become those of the view the monitor was opened from, in place of the previous ones.
    ''' </summary>
    Private Sub caricaPrevisioni()
        Using cn As New SqlClient.SqlConnection(My.Settings.CnnContact), cmd As New SqlClient.SqlCommand("DELETE FROM Rs_TMP_PrevisioneProduzioneStampa", cn)
            cn.Open()
            ' The delete and all inserts share one transaction; if any insert fails, disposal ends
            ' it uncommitted and the old IDs stay.
            cmd.Transaction = cn.BeginTransaction()
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO Rs_TMP_PrevisioneProduzioneStampa (ID) VALUES (@ID)"
            cmd.Parameters.Add("@ID", SqlDbType.NVarChar, 50)
            ' Select() without a filter returns every row, and each ID goes in as text, duplicates
            ' included.
            For Each r As DataRow In Me.DataSource.Tables(Me.DataMember).Select()
                cmd.Parameters("@ID").Value = r("ID").ToString()
                cmd.ExecuteNonQuery()
            Next
            cmd.Transaction.Commit()
        End Using
    End Sub
#End Region

#Region "Override properties & methods"
#Region "Public Methods"
    Public Overrides Function UpdateChanges() As Boolean
        ' Nothing is written back.
        Return True
    End Function
#End Region
#End Region

End Class
