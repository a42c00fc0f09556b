''' <summary>
''' Handles a production order form whose save stamps the current order row with the user and time.
''' When the order's state equals STATO_ORDINE_CONSEGNATO_CONSEGNATO, the save first creates one
''' warehouse document per order, keyed by "ORD_PROD_" plus the order id, and one movement per
''' bill-of-materials node. If generating the movements fails, the movements already written and the
''' document are deleted and the error is rethrown, so the base save runs only when generation
''' succeeds or is not needed. The buttons print shipping labels and start reports through
''' frmProduzione using the order shown in the embedded control.
''' </summary>
Public Class OrdineDataForm

    Const STATO_ORDINE_CONSEGNATO_CONSEGNATO As Integer = 3

    Public Overrides Function UpdateChanges() As Boolean

        Dim rowOrdine As RSDataSet.Rs_Ordine_ProduzioneRow

        ' The row under the currency manager is the one being saved; its change user and time are
        ' set before the base save writes it.
        rowOrdine = CurrencyManager.Current.row
        rowOrdine.user_mod = frmMain.MioUtente.CurrentUserName
        rowOrdine.data_mod = Now
        'se lo stato dell'ordine è 'consegnato' genero il documento e i movimenti di magazzino
        If rowOrdine.stato = STATO_ORDINE_CONSEGNATO_CONSEGNATO Then

            Dim tblDocumento As RSDataSetMagazzino.DocumentoDataTable
            ' The reference string links order and document: for order id 42 it is "ORD_PROD_42".
            ' If any document already carries it, nothing is generated, so saving a delivered
            ' order again adds no further movements.
            tblDocumento = DocumentoTableAdapter1.GetDataByNumeroRif("ORD_PROD_" & rowOrdine.id)
            If tblDocumento.Rows.Count = 0 Then
                Dim rowDoc As RSDataSetMagazzino.DocumentoRow

                rowDoc = tblDocumento.NewDocumentoRow
                rowDoc.Data = Now
                rowDoc.Magazzino = "MG000"
                rowDoc.CausaleDocumento = "CM0003"
                rowDoc.DataIns = Now
                rowDoc.UserIns = frmMain.MioUtente.CurrentUserName
                rowDoc.NumeroRiferimento = "ORD_PROD_" & rowOrdine.id
                tblDocumento.Rows.Add(rowDoc)
                ' The document is written before the movements, which copy rowDoc.ID and its other
                ' fields.
                DocumentoTableAdapter1.Update(tblDocumento)
                Dim movimenti As New RSDataSetMagazzino.MovimentoDataTable
                Try
                    Dim distintaArticoli As RSDataSet.Rs_Nodi_DistintaDataTable
                    distintaArticoli = Rs_Nodi_DistintaTableAdapter1.GetDataByOrdineProduzione(rowOrdine.id)
                    Dim qtOrdine
                    ' The quantity is read from the grid's current row, not from rowOrdine, and
                    ' every movement gets this same value; the variable is untyped, so it is
                    ' assigned to Qta late-bound.
                    qtOrdine = OrdineDataControl1.GridEX1.CurrentRow.Cells("qta").Value
                    Dim causale As RSDataSetMagazzino.CausaleMagazzinoRow
                    ' Takes the first cause matching the code. If no cause has that code, this throws,
                    ' and the Catch below removes the document already saved.
                    causale = MG_CausaleMagazzinoTableAdapter1.GetDataByCodice(rowDoc.CausaleDocumento)(0)
                    For Each rowDistinta As RSDataSet.Rs_Nodi_DistintaRow In distintaArticoli.Rows
                        ' Only nodes with seq greater than zero produce a movement; seq zero or
                        ' below is skipped.
                        If rowDistinta.seq > 0 Then
                            Dim movimento As RSDataSetMagazzino.MovimentoRow
                            movimento = movimenti.NewMovimentoRow
                            movimento.Documento = rowDoc.ID
                            movimento.DataDocumento = rowDoc.Data
                            movimento.DataMovimento = rowDoc.Data
                            movimento.CausaleMovimento = rowDoc.CausaleDocumento
                            movimento.Magazzino = rowDoc.Magazzino
                            movimento.NumeroDocumento = rowDoc.NumeroRiferimento
                            movimento.CodiceArticolo = rowDistinta.id_articolo
                            movimento.DescrizioneArticolo = MG_Rs_An_DistintaTableAdapter1.GetDescrizioneByCodice(rowDistinta.id_articolo)
                            movimento.Qta = qtOrdine
                            ' With qta 10 and a cause of type "SCARICO", Qta becomes -10; any
                            ' other type keeps 10.
                            If causale.TipoMovimento = "SCARICO" Then movimento.Qta = -movimento.Qta
                            movimento.PXC = 1
                            movimento.UM = "PZ"
                            movimento.UserIns = frmMain.MioUtente.CurrentUserName
                            movimento.DtaIns = Now
                            movimenti.Rows.Add(movimento)
                        End If

                    Next
                    ' All movements are written in one batch after the loop.
                    MG_MovimentoTableAdapter1.Update(movimenti)
                Catch
                    ' Removes the movements already written and the document, so a later save
                    ' creates them again.
                    movimenti.RejectChanges()
                    ' RejectChanges drops rows still pending insertion, so the rows left are those
                    ' the adapter already accepted; these are marked deleted and written back.
                    For Each movimentoSalvato As DataRow In movimenti.Select()
                        movimentoSalvato.Delete()
                    Next
                    MG_MovimentoTableAdapter1.Update(movimenti)
                    rowDoc.Delete()
                    DocumentoTableAdapter1.Update(tblDocumento)
                    ' Rethrowing skips the base save and passes the error to the caller.
                    Throw
                End Try

            End If
        End If

        Return MyBase.UpdateChanges()
    End Function

    ''' <summary>
    ''' Both settings overrides are empty, so this form loads and saves no settings of its own.
    ''' </summary>
    Public Overrides Sub SaveSettings()

    End Sub

    Public Overrides Sub LoadSettings()

    End Sub

    Private Sub OrdineDataForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The embedded control is bound to the same data set the provider supplies to the form.
        OrdineDataControl1.DataSource = DataProvider.DataSet
    End Sub

    Public Overrides Sub showFormData(ByVal position As Integer, ByRef DP As DataProvider, ByVal dataMember As String, ByVal addNew As Boolean, ByRef vsm As Janus.Windows.Common.VisualStyleManager)
        ' The embedded control gets the data member before the base class handles position, add
        ' mode and styling.
        OrdineDataControl1.dataMember = dataMember
        MyBase.showFormData(position, DP, dataMember, addNew, vsm)
    End Sub

    Private Sub btnSpedizione_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSpedizione.Click
        Dim rptSpedizione As DSReports.rptSpedizioneDataTable
        If Not OrdineDataControl1.GridEX1.CurrentRow Is Nothing Then
            Dim qta As Integer
            qta = OrdineDataControl1.GridEX1.CurrentRow.Cells("qta").Value
            ' Order number and booklet code come from the current grid row; a Nothing result from
            ' the dialog ends the handler without recording or printing.
            rptSpedizione = SpedizioneDialog.inserisciQta(qta, OrdineDataControl1.GridEX1.CurrentRow.Cells("num_ordine").Value, OrdineDataControl1.GridEX1.CurrentRow.Cells("codice_libretto").Value)
            If Not rptSpedizione Is Nothing Then

                Dim ULTIMA_ETICHETTA_STAMPATA As New RSDataSetTableAdapters.Rs_Ordine_Produzione_stampaTableAdapter
                ' Records the print with the order id parsed from IdTextBox, the current time, and
                ' simbolo and CodiceArticolo from the report's first row; CType fails if the text
                ' box does not hold an integer.
                ULTIMA_ETICHETTA_STAMPATA.Insert(CType(OrdineDataControl1.IdTextBox.Text, Integer), Now, rptSpedizione.Rows(0).Item("simbolo"), CStr(rptSpedizione.Rows(0).Item("CodiceArticolo")))
                frmProduzione.avviaEtichetta(rptSpedizione)
                rptSpedizione.Dispose()
            End If
        Else
            MsgBox("Non ci sono etichette da stampare per questo ordine di produzione")
        End If
    End Sub

    Private Sub btDistintaBase_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btDistintaBase.Click
        Dim rpy As New RptEtichettaConfig
        ' Unlike the order print below, the order number here comes from the text box rather than
        ' the current binding row.
        rpy.numOrdine = OrdineDataControl1.IdTextBox.Text
        frmProduzione.avvia(rpy, "TEST")

    End Sub

    Private Sub btStampaOrdineProduzione_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btStampaOrdineProduzione.Click
        Dim rpy As New RptEtichettaConfig
        rpy.numOrdine = CurrencyManager.Current.row.ID
        frmProduzione.avvia(rpy, "DISTINTA3")
    End Sub

    Private Sub btnConferma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnConferma.Click

    End Sub
End Class
