Imports Janus.Windows.GridEX
Public Class MonitorQtaPrevisioneProduzione

#Region "Private Events Handlers"
    Private Sub MonitorQtaPrevisioneProduzione_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' ClearBeforeFill is set, so filling again replaces the rows instead of appending
        ' duplicates.
        Me.MonitorQtaPrevisionePTableAdapter.Fill(Me.RSDataSetMagazzino.MonitorQtaPrevisioneP)
        Me.btnElimina.Visible = False
        Me.btnAnnulla.Visible = False
    End Sub
#End Region

#Region "Override properties & methods"
#Region "Public Methods"
    ''' <summary>
    ''' Saves nothing and always reports success.
    ''' </summary>
    Public Overrides Function UpdateChanges() As Boolean
        Return True
    End Function
#End Region
#End Region

End Class
