' Dialog that turns a semicolon-separated field list into grid columns and hands them to the
' StartFilter control. On OK it builds the filter text and closes.
Imports Janus.Windows.GridEX
Public Class frmStartFilter

    Dim cp As New List(Of GridEXColumn)

    Public Sub avvia(ByVal strCampi As String)
        Me.creaListaCampi(strCampi)
        Me.StartFilter1.avvia(cp)
        Me.ShowDialog()
    End Sub
    Public Sub creaListaCampi(ByVal strCampi As String)

        ' Each entry needs exactly three comma-separated parts, e.g. "x,Nome,3": the second is the
        ' column key (also kept as Tag) and the third an integer type code. Any other entry shows
        ' a warning and is skipped, so an empty input gives one warning. A non-numeric code makes
        ' CInt throw.
        Dim campi() As String = strCampi.Split(";"c)
        For i As Long = 0 To campi.Length - 1
            Dim p() As String = Split(campi(i), ",")
            If p.Length = 3 Then
                Dim col As New Janus.Windows.GridEX.GridEXColumn(p(1))
                col.BoundMode = Janus.Windows.GridEX.ColumnBoundMode.Bound
                col.Tag = p(1)
                col.DataTypeCode = CInt(p(2))
                cp.Add(col)
            Else
                MsgBox("Alcuni parametri del filtro non sono corretti.", MsgBoxStyle.Exclamation)
            End If
        Next

    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.StartFilter1.creaSQL()
        Me.Close()
    End Sub

End Class
