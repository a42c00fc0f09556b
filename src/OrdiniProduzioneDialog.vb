' Modal dialog listing production orders: displayOrdini sets the given data as the binding
' source's DataSource, calls GridUtil.fillCombo on GridEX1 for the stato column, then shows the
' dialog modally; btStampa opens PrintPreviewDialog1.
Imports Janus.Windows.GridEX
Public Class OrdiniProduzioneDialog

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub


    Private Sub OrdiniProduzioneDialog_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Public Sub displayOrdini(ByVal opDT As Object, ByVal parent As Object)
        Me.Rs_Ordine_ProduzioneBindingSource.DataSource = opDT
        GridUtil.fillCombo(Me.GridEX1, "stato", "STATO_PRODUZIONE")
        ' ShowDialog blocks until the dialog closes, so the data and combo must be set up before
        ' this call.
        Me.ShowDialog(parent)
    End Sub

    Private Sub btStampa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btStampa.Click
        Me.PrintPreviewDialog1.ShowDialog()
    End Sub
End Class
