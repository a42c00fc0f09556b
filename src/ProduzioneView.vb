' Shows production rows in a GridEX grid bound through BindingSource1 to a ProduzioneDataProvider,
' which is created and filled when the view loads. Deleting a grid row only marks it with flgCanc,
' and UpdateChanges deletes the marked rows before DataProvider.Update writes the changes. The two
' production commands in cmdPressP both start from getCodiciSelezionati, which returns the
' selected order numbers and a parallel array of codes. One command creates an order for each
' number through ProduzioneManager, and the other builds a bill-of-materials query for
' frmProduzione.
Imports Janus.Windows.GridEX
Imports Janus.Windows.UI.CommandBars

Public Class ProduzioneView

    Protected Overrides Sub OnFolderViewChanged()
        MyBase.OnFolderViewChanged()
        ' Runs after the base handling, so the grid re-reads its rows once the folder view has
        ' changed.
        GridEX.Refetch()
    End Sub

    Private Sub ProduzioneView_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Application.DoEvents()
        Me.DataProvider = New ProduzioneDataProvider
        ' loadTutto is True only when sql is exactly "PT", and it is set before Fill is called.
        CType(Me.DataProvider, ProduzioneDataProvider).loadTutto = (sql = "PT")
        Me.DataProvider.Fill()
        ' DataSource is set before DataMember, which then picks the table inside that dataset.
        BindingSource1.DataSource = Me.DataProvider.DataSet
        BindingSource1.DataMember = Me.DataProvider.DataMember

        GridUtil.fillCombo(GridEX, "stato_produzione", "STATO_PRODUZIONE")
        GridUtil.fillCombo(GridEX, "stato", "STATO_ORDINE")

        GridEX.Refetch()
    End Sub


    'Prende tutti i codici selezionati
    Protected Function getCodiciSelezionati(ByRef Segnalazione() As String, Optional ByVal checkProduzione As Boolean = True) As String()
        'BINDING CON LA DATATABLE
        Dim gXrow As GridEXRow
        Dim result() As String
        ' With no selection, both arrays keep one empty slot, so the caller gets UBound 0 rather
        ' than an empty array.
        ReDim result(0 To 0)
        ReDim Segnalazione(0 To 0)

        If GridEX.SelectedItems.Count > 0 Then
            ReDim result(0 To GridEX.SelectedItems.Count - 1)
            ReDim Segnalazione(0 To GridEX.SelectedItems.Count - 1)

            For i As Integer = 0 To GridEX.SelectedItems.Count - 1

                gXrow = GridEX.SelectedItems(i).GetRow
                ' Any selected row whose stato_produzione is not 0 rejects the whole selection.
                ' Both arrays become empty (UBound -1), so callers that test UBound >= 0 do
                ' nothing.
                If checkProduzione AndAlso gXrow.Cells("stato_produzione").Value <> 0 Then
                    MsgBox("Attenzione il codice " & gXrow.Cells("num_ordine").Value & " non è da produrre", MsgBoxStyle.Critical, "Verifica codici per produzione")
                    result = New String() {}
                    Segnalazione = New String() {}
                    Return result
                End If
                result(i) = gXrow.Cells("num_ordine").Value

                If gXrow.Cells("codice_Articolo").Value.ToString.ToUpper.Contains("ALFA") Or _
                    gXrow.Cells("codice_Articolo").Value.ToString.ToUpper.Contains("RFF") Then
                    Segnalazione(i) = 2
                ElseIf gXrow.Cells("Linea_Produzione").Value.ToString.ToUpper = 35 Then
                    Segnalazione(i) = 1
                Else
                    Segnalazione(i) = 0
                End If


            Next i
        End If

        Return result


    End Function

    Private Sub avviaOrdineDataForm()
        Me.Cursor = Cursors.WaitCursor
        ' Any earlier form is disposed before a new one replaces it in frmOBJ.
        If frmOBJ IsNot Nothing Then
            frmOBJ.Dispose()
        End If
        frmOBJ = New OrdineDataForm
        frmOBJ.showFormData(0, Me.DataProvider, "Rs_Ordine_Produzione", False, frmMain.VisualStyleManager)
        Me.Cursor = Cursors.Default
    End Sub



    Public Overrides Sub addNew()
        Dim direc As New ProduzioneImportFileDialog()
        direc.importFile(Me.DataProvider)
        GridEX.Refresh()
    End Sub

    Private Sub GridEX_DeletingRecord(sender As Object, e As RowActionCancelEventArgs) Handles GridEX.DeletingRecord
        ' Cancelling keeps the row in the table. The flag set here is what UpdateChanges later
        ' acts on.
        e.Cancel = True
        e.Row.Cells("flgCanc").Value = True
    End Sub

    Public Overrides Function UpdateChanges() As Boolean
        For Each oRow As DataRow In CType(DataProvider.DataSet, RSDataSet).Rs_Produzione_Ixrolix.Select()
            ' Rows flagged by GridEX_DeletingRecord are deleted here, before DataProvider.Update
            ' writes the changes. Select() gives a copy: deleting an added row removes it from Rows.
            If oRow("flgCanc") = True Then
                oRow.Delete()
            End If
        Next
        ' Update runs after the flagged rows are deleted, and the method reports True whatever
        ' Update does.
        DataProvider.Update()

        Return True
    End Function


    'Imposta le azioni da eseguire per ogni pressione dei comandi dei pulsanti
    Public Overrides Function cmdPressP(ByVal sender As Object, ByVal e As Janus.Windows.UI.CommandBars.CommandEventArgs) As Boolean
        'Genera Ordini selezionati
        If e.Command.Key = cmdProduzione.Key Then
            If GridEX.SelectedItems.Count > 0 Then
                Dim codici As String()
                Dim Segnalazione() As String
                ReDim Segnalazione(0 To 0)
                codici = getCodiciSelezionati(Segnalazione)
                ' The test fails only when getCodiciSelezionati rejected the selection and
                ' returned an empty array.
                If UBound(codici) >= 0 Then
                    Dim ddd As ProduzioneManager = New ProduzioneManager(Me.DataProvider)

                    Dim gar(0) As String
                    Dim ss() As String
                    ReDim ss(0)
                    Dim k As Integer = 0
                    Dim ri As Integer
                    For Each f As String In codici
                        ' The table is emptied before each order, so every creaOrdineRS call sees
                        ' only the rows for its own order. Each number is sent alone in gar,
                        ' together with its matching code taken by index k.
                        CType(Me.DataProvider.DataSet, RSDataSet).Rs_Ordine_Produzione.Clear()
                        gar(0) = f
                        ss(0) = Segnalazione(k)
                        k = k + 1
                        ri = ddd.creaOrdineRS(gar, ss(0))
                    Next
                End If
            End If
            Return True
            'Elenco Distinta basi degli ordini selezionati
        ElseIf e.Command.Key = cmdProduzioneDistinta.Key Then
            Dim dds As New DSReportsTableAdapters.rptDistintaBaseOrdineTableAdapter

            Dim ss As String = ""
            Dim Segnalazione() As String
            ReDim Segnalazione(0 To 0)
            Dim codici As String()
            ' Passing False skips the stato_produzione check, so rows in any state are listed.
            codici = getCodiciSelezionati(Segnalazione, False)
            If UBound(codici) >= 0 Then
                Dim q As String
                For i = 0 To codici.Length - 1
                    ' Each number is quoted with its single quotes doubled and separated by
                    ' commas. For example, 12 and A'B give '12','A''B' for the IN clause.
                    ss = ss + "'" + If(codici(i), "").Replace("'", "''") + "'"
                    If i < codici.Length - 1 Then ss = ss + ","
                Next
                ' Node quantity times order quantity is summed per component article over the
                ' selected orders, and nodes whose id equals their parent id are left out.
                q = "SELECT  Rs_Nodi_Distinta.id_articolo, Rs_An_Distinta.descrizione, " &
                    "SUM(COALESCE (Rs_Nodi_Distinta.qta, 0) * COALESCE (ps.qta,0)) AS qta " &
                    "FROM         Rs_An_Distinta INNER JOIN " &
                    "Rs_Nodi_Distinta ON Rs_An_Distinta.codice = Rs_Nodi_Distinta.id_articolo INNER JOIN " &
                    "Rs_Distinta INNER JOIN " &
                    "Rs_Produzione_Ixrolix AS ps INNER JOIN " &
                    "Rs_Articolo_Distinta ON ps.codice_articolo = Rs_Articolo_Distinta.codice_articolo ON " &
                    "Rs_Distinta.codice = Rs_Articolo_Distinta.codice_libretto ON " &
                    "Rs_Nodi_Distinta.id_padre_fk = Rs_Distinta.id_nodo_fk " &
                    "WHERE  Rs_Nodi_Distinta.id <> Rs_Nodi_Distinta.id_padre_fk AND ps.num_ordine IN (" & ss & ") " &
                    "GROUP BY Rs_Nodi_Distinta.id_articolo, Rs_An_Distinta.descrizione "
                frmProduzione.avviaDistintaByQuery(q)
            End If
            ' Keys other than the two handled commands reach the end without a Return, so the
            ' Boolean result is False.
            Return True
        Else

        End If

    End Function

    Private Sub UiCommandBar2_CommandClick(sender As Object, e As Janus.Windows.UI.CommandBars.CommandEventArgs) Handles UiCommandBar2.CommandClick

    End Sub
End Class
