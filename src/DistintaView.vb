' Shows bill-of-materials records from the "Rs_Distinta" table of a DistintaProvider dataset in a
' GridEX grid, bound through BindingSource1. On load the provider is filled, with obsolete records
' included when sql is "OB". addNew imports records from a chosen file, then reloads and lists
' production orders matched by flag 4. Deleting a row only marks it as cancelled, and
' UpdateChanges saves pending edits through the provider. FormattingRow computes the displayed
' labour cost and total price for each parent row.
Imports Janus.Windows.GridEX
Imports GalriDor.fendalia.common
Public Class DistintaView

    Private Const PREZZO_IMBUSTAMENTO As Double = 0.04

    Dim idNodo As Integer

    Private Sub DistintaView_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        DataProvider = New DistintaProvider()
        ' The flag must be set before Fill so that the first load uses it.
        CType(DataProvider, DistintaProvider).loadObsolete = (sql = "OB")
        DataProvider.Fill()
        Me.BindingSource1.DataSource = DataProvider.DataSet
        Me.BindingSource1.DataMember = "Rs_Distinta"
        GridEX.DataSource = BindingSource1

    End Sub

    Public Overrides Sub addNew()
        Try
            ' Clearing the name first means a cancelled dialog leaves it empty, so the import
            ' below is skipped.
            openFileDistinta.FileName = ""
            openFileDistinta.ShowDialog(Me)
            If openFileDistinta.FileName <> "" Then
                Me.Cursor = Cursors.WaitCursor
                Dim importer_distinta As DistintaManager = New DistintaManager(openFileDistinta.FileName)
                importer_distinta.importDistinte()
                ' Marks the rows in these four tables as unchanged, so UpdateChanges will not
                ' treat the import as pending edits.
                CType(DataProvider.DataSet, RSDataSet).Rs_Articolo_Distinta.AcceptChanges()
                CType(DataProvider.DataSet, RSDataSet).Rs_An_Distinta.AcceptChanges()
                CType(DataProvider.DataSet, RSDataSet).Rs_Distinta.AcceptChanges()
                CType(DataProvider.DataSet, RSDataSet).Rs_Nodi_Distinta.AcceptChanges()
                BindingSource1.ResetBindings(False)

                Dim ordineTable As GalriDor.RSDataSetTableAdapters.Rs_Ordine_ProduzioneTableAdapter = New RSDataSetTableAdapters.Rs_Ordine_ProduzioneTableAdapter()
                Dim ordini As RSDataSet.Rs_Ordine_ProduzioneDataTable = New RSDataSet.Rs_Ordine_ProduzioneDataTable()
                ' The dialog opens only when at least one order is returned.
                If (ordineTable.FillByFlgModificaDistinta(ordini, 4) > 0) Then
                    OrdiniProduzioneDialog.displayOrdini(ordini, Me)
                End If
            End If
            ' Runs whether or not a file was chosen, so the grid is always reloaded from the
            ' provider.
            DataProvider.Fill()
            GridEX.Refetch()
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub GridEX_RecordsDeleted(sender As System.Object, e As System.EventArgs) Handles GridEX.RecordsDeleted
    End Sub


    Private Sub GridEX_DeletingRecord(sender As System.Object, e As Janus.Windows.GridEX.RowActionCancelEventArgs) Handles GridEX.DeletingRecord

        idNodo = e.Row.Cells("id_nodo_fk").Value
        ' Soft delete: the row stays in the grid with flgCanc set, and the flag is written on the
        ' next UpdateChanges.
        e.Row.Cells("flgCanc").Value = True
        e.Cancel = True
    End Sub

    ''' <summary>
    ''' Returns True when the command is handled here. For any other key the function reaches its
    ''' end and returns the default False.
    ''' </summary>
    Public Overrides Function cmdPressP(sender As Object, e As Janus.Windows.UI.CommandBars.CommandEventArgs) As Boolean
        If e.Command.Key = cmdStampa.Key Then
            stampaDistinte()
            Return True
        ElseIf e.Command.Key = cmdExcel.Key Then
            exportExcel()
            Return True
        End If
    End Function

    Sub stampaDistinte()
        Dim elencoDistinte As String = ""
        Dim row As Janus.Windows.GridEX.GridEXRow
        For i = 0 To GridEX.SelectedItems.Count - 1
            row = GridEX.SelectedItems(i).GetRow()
            elencoDistinte += "," & row.Cells("id").Value
        Next
        ' Mid drops the leading comma. For example, ids 5 and 9 build ",5,9", which becomes "5,9".
        ' No selection passes "".
        frmProduzione.avviaDistinta(Mid(elencoDistinte, 2))
    End Sub

    Private Sub exportExcel()
        If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Using stream As System.IO.Stream = SaveFileDialog1.OpenFile()
                GridEXExporter1.Export(stream)
            End Using
        End If
    End Sub

    Public Overrides Function UpdateChanges() As Boolean
        Return DataProvider.Update()
    End Function


    Private Sub GridEX_FormattingRow(sender As Object, e As Janus.Windows.GridEX.RowLoadEventArgs) Handles GridEX.FormattingRow
        If e.Row.Table.Caption = "Rs_Distinta" AndAlso e.Row.RowType = RowType.Record Then
            Try
                ' Labour is the component sum times 0.04. For example, 250 gives 10.
                e.Row.Cells("prezzo_lavoro").Text = DbUtil.noNull(e.Row.Cells("sommaComponenti").Value, 0) * PREZZO_IMBUSTAMENTO
                Dim rows As GridEXRow() = e.Row.GetChildRecords()
                Dim row As GridEXRow
                For i As Integer = 0 To rows.Length - 1
                    row = rows(i)
                    ' If any child with seq above 0 has valore 0, both prices are shown as 0 and
                    ' the total below is skipped.
                    If (row.Cells("seq").Value > 0) Then
                        If (row.Cells("valore").Value = 0) Then
                            e.Row.Cells("prezzo").Text = "0"
                            e.Row.Cells("prezzo_lavoro").Text = "0"
                            Exit Sub
                        End If
                    End If
                Next
            Catch ex As Exception

            End Try
            Try
                ' Total is valore plus prezzo_busta plus labour, with empty labour counted as 0.
                ' For example, 12 + 0.5 + 10 gives 22.5. If this throws, the cell keeps its
                ' previous text.
                e.Row.Cells("prezzo").Text = DbUtil.noNull(e.Row.Cells("valore").Text, 0) + DbUtil.noNull(e.Row.Cells("prezzo_busta").Value, 0) + If(DbUtil.noNull(e.Row.Cells("prezzo_lavoro").Text, 0) = "", 0, DbUtil.noNull(e.Row.Cells("prezzo_lavoro").Text, 0))
            Catch ex As Exception

            End Try
        End If
    End Sub

    Public Overrides Sub setView(folderView As FolderView)
        ' Historical data is loaded before the base class applies the layout.
        If (folderView.LayoutName.Contains("conStorico")) Then
            CType(DataProvider, DistintaProvider).loadStoricoData()
        End If
        MyBase.setView(folderView)
    End Sub

End Class
