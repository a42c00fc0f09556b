Imports System.Reflection
Imports GalriDor

' Internal production orders: the view's flags, the DDT, the order form's save and the box labels.
Public Class OrdiniProduzioneTests
    ''' <summary>
    ''' Random is not thread-safe, so NuovoOrdine draws from this shared instance under SyncLock.
    ''' </summary>
    Private Shared ReadOnly rnd As New Random()

    Public Sub New()
        StandIn.Start()
        Gui.ClearAnswers()
    End Sub

    ' A kit of two components (2 and 3 pieces) for a new article, a supplier order of qta pieces on the
    ' line, and the internal order linked to it; returns the order id and sets num to the supplier order.
    Private Shared Function NuovoOrdine(stato As Integer, linea As String, qta As Integer, ByRef num As String) As Integer
        Dim id As Integer
        SyncLock rnd
            id = rnd.Next(100000, 999999)
        End SyncLock
        ' For id 123456: art "A23456", kit "K123456", node 1234560 and num "N123456"; nodes span
        ' id*10 to id*10+2, so orders with different ids never share nodes.
        Dim art = "A" & id.ToString().Substring(1), kit = "K" & id, nodo = id * 10
        num = "N" & id.ToString("000000")
        StandIn.Scalar("INSERT INTO Rs_An_Distinta (id, codice, descrizione, flg_EscludiStampa) VALUES (@p0, @p1, 'Vite', 0)", id, "V" & id)
        ' Two components: Vite with code V&id and flag 0, Dado with row id+1, code D&id and flag
        ' 1.
        StandIn.Scalar("INSERT INTO Rs_An_Distinta (id, codice, descrizione, flg_EscludiStampa) VALUES (@p0, @p1, 'Dado', 1)", id + 1, "D" & id)
        StandIn.Scalar("INSERT INTO Rs_Distinta (id, codice, descrizione, id_nodo_fk) VALUES (@p0, @p1, 'Kit', @p2)", id, kit, nodo)
        ' The root node is its own parent and points at the kit; nodes +1 and +2 hang under it
        ' with 2 Vite and 3 Dado per kit.
        StandIn.Scalar("INSERT INTO Rs_Nodi_Distinta (id, id_padre_fk, id_articolo, seq, qta) VALUES (@p0, @p0, @p1, 0, 1)", nodo, kit)
        StandIn.Scalar("INSERT INTO Rs_Nodi_Distinta (id, id_padre_fk, id_articolo, seq, qta) VALUES (@p0, @p1, @p2, 1, 2)", nodo + 1, nodo, "V" & id)
        StandIn.Scalar("INSERT INTO Rs_Nodi_Distinta (id, id_padre_fk, id_articolo, seq, qta) VALUES (@p0, @p1, @p2, 2, 3)", nodo + 2, nodo, "D" & id)
        StandIn.Scalar("INSERT INTO Rs_Articolo_Distinta (id, codice_articolo, codice_libretto) VALUES (@p0, @p1, @p2)", id, art, kit)
        ' StampaCartacea, ConfMan and ConfKit start at 0, and the same stato goes to the order and
        ' to its linked line's stato_produzione.
        StandIn.Scalar("INSERT INTO Rs_Ordine_Produzione (id, stato, data_ins, user_ins, ConAccessori, Numeratore, StampaCartacea, ConfMan, ConfKit) VALUES (@p0, @p1, GETDATE(), 'test', 0, @p2, 0, 0, 0)", id, stato, id & "/2024")
        StandIn.Scalar("INSERT INTO Rs_Produzione_Ixrolix (num_ordine, codice_articolo, linea_produzione, qta, descrizione_articolo, codice_ean, stato_produzione, id_ordine_produzione_rs, data_ins) VALUES (@p0, @p1, @p2, @p3, 'Modulo', '8000000000001', @p4, @p5, GETDATE())", num, art, linea, qta, stato, id)
        Return id
    End Function

    Private Shared Function Vista(v As OrdineProduzioneView) As DataGridView
        Return Gui.Righe(v.GridEX)
    End Function

    ' Makes the order's row current in the grid, as a click on it does; returns its index.
    Private Shared Function Seleziona(v As OrdineProduzioneView, id As Integer) As Integer
        ' Matches the bound row's id, not its index, so the order is found whatever sort or filter
        ' the grid shows; it throws when the order is not shown.
        Dim dgv = Vista(v)
        For i = 0 To dgv.Rows.Count - 1
            If CInt(CType(dgv.Rows(i).DataBoundItem, DataRowView)("id")) = id Then
                dgv.CurrentCell = dgv.Rows(i).Cells(0)
                Return i
            End If
        Next
        Throw New Exception("order " & id & " not in the grid")
    End Function

    <Fact>
    Public Sub TickingStampaInTheGridWritesItAtOnce()
        Dim num As String = Nothing
        Dim id = NuovoOrdine(1, "12", 10, num)
        Dim v = Gui.ApriVista(Of OrdineProduzioneView)("Ordini di produzione")
        Try
            Gui.Run(Sub()
                        Dim r = Seleziona(v, id)
                        Dim dgv = Vista(v)
                        ' Calls the grid's private click handler with a left click on the
                        ' StampaCartacea cell of the selected row, standing in for a real mouse
                        ' click.
                        Dim c = dgv.Columns("StampaCartacea").Index
                        GetType(Janus.Windows.GridEX.GridEX).GetMethod("View_CellMouseClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(v.GridEX,
                            {dgv, New DataGridViewCellMouseEventArgs(c, r, 1, 1, New MouseEventArgs(MouseButtons.Left, 1, 1, 1, 0))})
                    End Sub)
            ' No save command ran, so the click alone wrote the flag; ConfMan still at 0 shows
            ' only the clicked column changed.
            Assert.Equal("1", StandIn.Testo("SELECT StampaCartacea FROM Rs_Ordine_Produzione WHERE id = @p0", id))
            Assert.Equal("0", StandIn.Testo("SELECT ConfMan FROM Rs_Ordine_Produzione WHERE id = @p0", id))
        Finally
            Gui.Chiudi()
        End Try
    End Sub

    <Fact>
    Public Sub CreaDDTNumbersTheOrdersToDeliverFromTheCounter()
        Dim n12 As String = Nothing, n35 As String = Nothing
        Dim id12 = NuovoOrdine(3, "12", 10, n12), id35 = NuovoOrdine(3, "35", 5, n35)
        ' The DDT number is expected to be the counter's current value plus one.
        Dim bolla = CInt(StandIn.Scalar("SELECT Contatore FROM Contatori WHERE Tipo = 'BOLLA_RS'")) + 1
        Gui.ApriVista(Of OrdineProduzioneView)("Ordini di produzione")
        Dim righe As DataTable = Nothing
        Try
            ' Not only line 35; then Yes to numbering the orders.
            Gui.MessageAnswers.Enqueue("No")
            ' Answers are taken in the order the message boxes appear: No to the first, Yes to the
            ' second.
            Gui.MessageAnswers.Enqueue("Yes")
            Gui.Comando("Crea DDT")
            ' The report form's data table is read on the UI thread, which owns the form.
            Gui.Run(Sub() righe = Application.OpenForms.OfType(Of frmProduzione)().Single().myReport.DataSource.Tables(0))
            Assert.Contains("Si vuole impostare il numero DDT " & bolla & " agli ordini con stato 'DA CONSEGNARE' " & vbCrLf & "e segnarli come 'CONSEGNATI' ?", Gui.Messages)
            Assert.Contains(righe.Rows.Cast(Of DataRow), Function(r) CStr(r("descrizione")) = "RIF.KIT. K" & id12 & " - DIST. " & id12 & "/2024")
            ' The Dado line's qtaSacchetto of 30 is 10 pieces times 3 Dado per kit.
            Assert.Contains(righe.Rows.Cast(Of DataRow), Function(r) CStr(r("descrizione")) = "Dado" AndAlso CInt(r("qtaSacchetto")) = 30)
            ' The line-12 order gets the DDT number, and both its state and its line's production
            ' state become 4.
            Assert.Equal(bolla & " 4 4", StandIn.Testo("SELECT O.Bolla || ' ' || O.stato || ' ' || P.stato_produzione FROM Rs_Ordine_Produzione O JOIN Rs_Produzione_Ixrolix P ON P.id_ordine_produzione_rs = O.id WHERE O.id = @p0", id12))
            ' The line-35 order gets no number and both its states stay 3.
            Assert.Equal(" 3 3", StandIn.Testo("SELECT COALESCE(O.Bolla, '') || ' ' || O.stato || ' ' || P.stato_produzione FROM Rs_Ordine_Produzione O JOIN Rs_Produzione_Ixrolix P ON P.id_ordine_produzione_rs = O.id WHERE O.id = @p0", id35))
        Finally
            Gui.Chiudi()
        End Try
    End Sub

    ' Opens the order form with a double click on the order's row (after prima, if given, acts on the view); act answers it.
    Private Shared Sub Edita(id As Integer, act As Func(Of OrdineDataForm, Boolean), Optional prima As Action(Of OrdineProduzioneView) = Nothing)
        Dim v = Gui.ApriVista(Of OrdineProduzioneView)("Ordini di produzione")
        ' Registered before the double click; a form counts as answered only when act returns
        ' True.
        Gui.OnShown(Function(frm) TypeOf frm Is OrdineDataForm AndAlso act(CType(frm, OrdineDataForm)))
        Try
            Gui.Run(Sub()
                        ' prima acts on the view before selection, so any sort or filter it sets
                        ' is in place when Seleziona searches the rows.
                        If prima IsNot Nothing Then prima(v)
                        Seleziona(v, id)
                        ' Invokes the view's private double-click handler on the current row.
                        GetType(OrdineProduzioneView).GetMethod("GridEX_DoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(v, {v.GridEX, EventArgs.Empty})
                    End Sub)
        Finally
            ' Closes the view and any forms still open, even when the double click threw.
            Gui.Chiudi()
        End Try
    End Sub

    <Fact>
    Public Sub TheOrderFormShowsTheOrdersStateAndConfermaKeepsIt()
        Dim num As String = Nothing
        Dim id = NuovoOrdine(1, "12", 10, num)
        Dim stato As Object = Nothing
        Edita(id, Function(frm)
                      ' Captured before Conferma; the assertion expects the string "1".
                      stato = frm.OrdineDataControl1.cmbStato.SelectedValue
                      frm.btnConferma.PerformClick()
                      Return True
                  End Function)
        Assert.Equal("1", stato)
        ' The second field is 1 when data_mod is set, so Conferma saved the order and kept state
        ' 1.
        Assert.Equal("1 1", StandIn.Testo("SELECT stato || ' ' || (data_mod IS NOT NULL) FROM Rs_Ordine_Produzione WHERE id = @p0", id))
    End Sub

    ' The grid sorts and filters what it shows; the form opens the order of the row clicked, not the one at that place in the data set.
    <Fact>
    Public Sub ADoubleClickOnASortedAndFilteredGridOpensTheClickedOrder()
        Dim num As String = Nothing
        Dim id1 = NuovoOrdine(1, "12", 10, num), id2 = NuovoOrdine(1, "12", 10, num)
        Dim aperto As Object = Nothing
        Edita(id2, Function(frm)
                       aperto = frm.DataRow("id")
                       frm.btnAnnulla.PerformClick()
                       Return True
                   End Function,
              Sub(v)
                  Dim dgv = Vista(v)
                  ' A descending sort plus a filter on id2 leaves id2 the only visible row, so its
                  ' grid index need not match its place in the data set.
                  dgv.Sort(dgv.Columns("id"), ComponentModel.ListSortDirection.Descending)
                  v.GridEX.RootTable.FilterCondition = New Janus.Windows.GridEX.GridEXFilterCondition(v.GridEX.RootTable.Columns("id"), Janus.Windows.GridEX.ConditionOperator.Equal, id2)
              End Sub)
        Assert.Equal(id2, aperto)
    End Sub

    <Fact>
    Public Sub SavingAnOrderInState3UnloadsItsComponents()
        Dim num As String = Nothing
        Dim id = NuovoOrdine(1, "12", 10, num)
        StandIn.Scalar("UPDATE Rs_Ordine_Produzione SET ConfKit = 1 WHERE id = @p0", id)
        Edita(id, Function(frm)
                      frm.OrdineDataControl1.cmbStato.SelectedValue = "3"
                      ' ValidateChildren pushes the combo's new value into its binding before
                      ' Conferma saves.
                      frm.ValidateChildren()
                      frm.btnConferma.PerformClick()
                      Return True
                  End Function)
        Assert.Equal("3 3", StandIn.Testo("SELECT O.stato || ' ' || P.stato_produzione FROM Rs_Ordine_Produzione O JOIN Rs_Produzione_Ixrolix P ON P.id_ordine_produzione_rs = O.id WHERE O.id = @p0", id))
        ' The unload document is found by NumeroRiferimento "ORD_PROD_" & id and must carry these
        ' two codes.
        Assert.Equal("CM0003 MG000", StandIn.Testo("SELECT CausaleDocumento || ' ' || Magazzino FROM Documento WHERE NumeroRiferimento = @p0", "ORD_PROD_" & id))
        ' Ordered by code, D comes before V; each component is unloaded as -10, matching the
        ' order's 10 pieces.
        Assert.Equal("D" & id & ":-10 V" & id & ":-10", StandIn.Testo("SELECT group_concat(CodiceArticolo || ':' || Qta, ' ') FROM (SELECT M.CodiceArticolo, M.Qta FROM Movimento M JOIN Documento D ON D.ID = M.Documento WHERE D.NumeroRiferimento = @p0 ORDER BY M.CodiceArticolo)", "ORD_PROD_" & id))
    End Sub

    <Fact>
    Public Sub ALabelPrintSplitsTheQuantityIntoBoxesAndIsLogged()
        Dim num As String = Nothing
        Dim id = NuovoOrdine(1, "12", 10, num)
        Dim righe As DataTable = Nothing
        ' Registered before Edita, so the label dialog is answered with 4 pieces per box when it
        ' opens.
        Gui.OnShown(Function(frm)
                        Dim d = TryCast(frm, SpedizioneDialog)
                        If d Is Nothing Then Return False
                        d.txtQtaCassetta.Text = "4"
                        d.OK_Button.PerformClick()
                        Return True
                    End Function)
        Edita(id, Function(frm)
                      ' BeginInvoke lets act return True and be removed first; the click then
                      ' opens the label dialog, the report table is read, and Annulla closes the
                      ' order form without saving.
                      frm.BeginInvoke(New MethodInvoker(Sub()
                                                            frm.btnSpedizione.PerformClick()
                                                            righe = Application.OpenForms.OfType(Of frmProduzione)().Single().myReport.DataSource.Tables(0)
                                                            frm.btnAnnulla.PerformClick()
                                                        End Sub))
                      Return True
                  End Function)
        ' 10 pieces in boxes of 4 give 4, 4 and 2, with a box count of 3 on every row.
        Assert.Equal({"4 3", "4 3", "2 3"}, righe.Rows.Cast(Of DataRow).Select(Function(r) r("TotCassetto") & " " & r("TotScatole")).ToArray())
        Dim simbolo = CStr(righe.Rows(0)("Simbolo"))
        Assert.NotEqual("", simbolo)
        ' The print is logged with the labels' symbol and the kit code, not the article code.
        Assert.Equal(simbolo & " K" & id, StandIn.Testo("SELECT simbolo || ' ' || codice_articolo FROM Rs_Ordine_Produzione_stampa WHERE id_ordine_produzione_dk = @p0", id))
    End Sub
End Class
