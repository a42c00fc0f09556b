''' <summary>
''' Modal dialog that splits an order's total quantity into boxes for shipping labels. A caller
''' invokes inserisciQta, which fills the fields and the symbol choices, then shows the form. Every
''' change to the quantity, per-box quantity or symbol re-runs ricalcolaQta, which refetches the
''' order's report row and copies it once per box into the shared dt table bound to the grid. If OK
''' closed the form, dt is returned after grid edits are applied; on cancel the caller gets Nothing.
''' The bLoaded flag stops text-change events raised during setup from recalculating early.
''' </summary>
Public Class SpedizioneDialog
    Dim qtaTot, ris As Integer
    Dim numOrdine As String
    Dim bBottonOkClick, bLoaded As Boolean
    Dim dt As New DSReports.rptSpedizioneDataTable
    Dim da As New GalriDor.DSReportsTableAdapters.rptSpedizioneTableAdapter

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        bBottonOkClick = True
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        ' ris takes the chosen per-box quantity here, while cancel sets it to -1.
        ris = txtQtaCassetta.Text
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        bBottonOkClick = False
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        ris = -1
        Me.Close()
    End Sub

    Private Sub txtQtaCassetta_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtQtaCassetta.TextChanged
        ricalcolaQta()
    End Sub

    Public Sub ricalcolaQta()
        Dim nCassette As Integer
        Dim row As DSReports.rptSpedizioneRow

        If bLoaded = True Then
            If IsNumeric(txtQtaCassetta.Text) AndAlso CDbl(txtQtaCassetta.Text) > 0 Then
                ' Clamps to the order total; assigning Text raises TextChanged, so this method
                ' runs again with the clamped value.
                If CInt(txtQtaCassetta.Text) > qtaTot Then
                    MsgBox("Attenzione numero troppo alto max:" & qtaTot)
                    txtQtaCassetta.Text = qtaTot
                End If
                ' The box count is the quotient rounded up: quantity 25 with 10 per box gives 25
                ' Mod 10 = 5, then (25 - 5) / 10 = 2, plus 1 = 3 boxes.
                If txtQta.Text Mod txtQtaCassetta.Text <> 0 Then
                    nCassette = (txtQta.Text - (txtQta.Text Mod txtQtaCassetta.Text)) / txtQtaCassetta.Text
                    nCassette = nCassette + 1
                Else
                    nCassette = txtQta.Text / txtQtaCassetta.Text
                End If
                txtCassette.Text = nCassette
            Else
                MsgBox("Attenzione è necessario inserire un numero")
                ' Falls back to a single box holding the whole quantity.
                txtQtaCassetta.Text = txtQta.Text
            End If

            da.ClearBeforeFill = True
            ' Refilling clears the copies made on an earlier pass, so the rows are rebuilt from
            ' the one fetched row each time.
            da.Fill(dt, numOrdine)
            ' Rows are rebuilt and the grid refreshed only when the order yields exactly one
            ' report row.
            If dt.Rows.Count = 1 Then
                row = dt.Rows(0)

                row.TotCassetto = txtQtaCassetta.Text
                row.TotScatole = txtCassette.Text  'numcas
                row.Simbolo = cmbSimbolo.Text 'numsimbolo
                ' Each copy carries the per-box quantity, box count and symbol set just above,
                ' until there is one row per box.
                While dt.Rows.Count < txtCassette.Text
                    dt.ImportRow(row)
                End While
                ' The last box holds the remainder: 25 - 10 * (3 - 1) = 5.
                If txtQta.Text Mod txtQtaCassetta.Text <> 0 Then
                    row = dt.Rows(dt.Rows.Count - 1)
                    row.TotCassetto = txtQta.Text - ((txtQtaCassetta.Text * (txtCassette.Text - 1)))
                End If
                RptSpedizioneBindingSource.ResetBindings(False)
            End If
        End If
    End Sub

    Public Function inserisciQta(ByVal qtaTotale As Integer, ByVal numOrdine As String, ByVal codiceArticolo As String) As DSReports.rptSpedizioneDataTable
        bBottonOkClick = False
        bLoaded = False
        Me.numOrdine = numOrdine
        qtaTot = qtaTotale
        Me.txtQta.Text = qtaTot
        Me.txtQtaCassetta.Text = qtaTotale
        Me.txtCassette.Text = 1
        ris = txtCassette.Text
        Dim daDesvar As New ContactTableAdapters.DesvarTableAdapter
        Dim dtDesvar As New Contact.DesvarDataTable
        daDesvar.FillBySimboloCodiceArticolo(dtDesvar, codiceArticolo)
        Me.cmbSimbolo.Items.Clear()
        For Each item As Contact.DesvarRow In dtDesvar.Rows
            cmbSimbolo.Items.Add(item.Descrizione)
        Next
        If cmbSimbolo.Items.Count > 0 Then cmbSimbolo.SelectedIndex = 0
        Me.Text = "Stampa etichette qta ordine produzione:" & qtaTot
        bLoaded = True
        ricalcolaQta()
        RptSpedizioneBindingSource.DataSource = dt
        Me.ShowDialog()
        da.Dispose()

        ' Grid edits are written into dt first, then every row is stamped with the final row count
        ' as its box total.
        If bBottonOkClick Then
            GridEX1.UpdateData()
            dt.AcceptChanges()
            For Each item As DSReports.rptSpedizioneRow In dt.Rows
                item.TotScatole = dt.Rows.Count
            Next
            Return dt
        Else
            Return Nothing
        End If


    End Function
    Private Sub txtQta_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtQta.TextChanged
        ' A non-numeric quantity is reset to the order total before recalculating.
        If (Not IsNumeric(txtQta.Text)) Then
            MsgBox("La qta dei sacchetti deve essere numerica!")
            txtQta.Text = qtaTot
        End If
        ricalcolaQta()
    End Sub

    Private Sub cmbSimbolo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbSimbolo.TextChanged
        ricalcolaQta()
    End Sub

    Private Sub SpedizioneDialog_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.DesvarTableAdapter.Fill(Me.Contact.Desvar)

    End Sub

    Private Sub FillBySimboloCodiceArticoloToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FillBySimboloCodiceArticoloToolStripButton.Click
        Try
            ' Refills the symbol source by the article code typed in the toolstrip and shows any
            ' failure as a message.
            Me.DesvarTableAdapter.FillBySimboloCodiceArticolo(Me.Contact.Desvar, Me.CodiceArticoloToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub
End Class
