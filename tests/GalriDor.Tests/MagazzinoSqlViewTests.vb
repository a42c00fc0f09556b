Imports GalriDor
Imports Janus.Windows.GridEX

''' <summary>
''' Tests that drive SQLQueryView2, the warehouse movement form, the field chooser with its value
''' list editor, and the start filter on Gui's UI thread, then check the outcome with queries
''' through StandIn or in the texts of captured message boxes.
''' </summary>
Public Class MagazzinoSqlViewTests
    ''' <summary>
    ''' xUnit builds a new instance for each test, so this runs before every test; Gui.ClearAnswers
    ''' drops form handlers, queued button texts and captured messages an earlier test left, so they
    ''' cannot answer or pollute this test's dialogs.
    ''' </summary>
    Public Sub New()
        StandIn.Start()
        Gui.ClearAnswers()
    End Sub

    ' Presses the grid's "+ nuova riga" button, as the user does to add a row.
    Private Shared Sub NuovaRiga(ByVal c As Control)
        ' Walks the whole control tree depth-first, a control before its children, and clicks
        ' every button captioned exactly "+ nuova riga" at any depth; with none found it does
        ' nothing.
        If TypeOf c Is Button AndAlso c.Text = "+ nuova riga" Then CType(c, Button).PerformClick()
        For Each x As Control In c.Controls
            NuovaRiga(x)
        Next
    End Sub

    <Fact>
    Public Sub ARowAddedAndEditedInTheSqlViewIsSavedWithANewGuid()
        ' The 8 hex digits of a new Guid make the key unique to this run, so every later query
        ' filtered on Chiave sees only the rows this test wrote.
        Dim chiave = "T13_" & Guid.NewGuid().ToString("N").Substring(0, 8)
        StandIn.Scalar("INSERT INTO Desvar (ID, Chiave, Sequenza, Descrizione, UserIns, DtaIns) VALUES (@p0, @p1, 1, 'prima', 'test', GETDATE())", Guid.NewGuid(), chiave)
        ' The view gets the same SQL that the "Valori tabellari" menu button holds, so the edits
        ' go through the query the menu uses.
        Dim sql = CStr(StandIn.Scalar("SELECT SQL FROM MenuButtons WHERE ButtonName = @p0", "Valori tabellari"))
        ' The view and its form are created and used on the Gui thread, which owns every control
        ' touched here; an assertion failing inside comes back out of Run wrapped in a new
        ' exception.
        Gui.Run(Sub()
                    Dim v As New SQLQueryView2 With {.Dock = DockStyle.Fill}
                    v.view(sql, "Valori tabellari")
                    Dim f As New Form
                    f.Controls.Add(v)
                    f.Show()
                    Application.DoEvents()
                    Dim dt = CType(v.DataProvider, SqlQueryDataProvider).dataTable
                    ' Finds the row inserted above in the loaded table and moves the binding to it
                    ' by ID, so the Descrizione change lands on that existing row.
                    Dim vecchia = dt.Select("Chiave = '" & chiave & "'")(0)
                    v.BindingSource1.Position = v.BindingSource1.Find("ID", vecchia("ID"))
                    CType(v.BindingSource1.Current, DataRowView)("Descrizione") = "modificata"
                    ' The new row becomes current and gets no ID here, so the last assertion
                    ' checks that saving supplied one.
                    NuovaRiga(v)
                    Dim nuova = CType(v.BindingSource1.Current, DataRowView)
                    nuova("Chiave") = chiave : nuova("Sequenza") = 2 : nuova("Descrizione") = "nuova" : nuova("UserIns") = "test" : nuova("DtaIns") = Now
                    ' Commits the pending new row into the table before UpdateChanges, which must
                    ' return True.
                    v.BindingSource1.EndEdit()
                    Assert.True(v.UpdateChanges())
                    f.Close()
                End Sub)
        ' Sequenza 1 is the edited existing row and Sequenza 2 the added one, so each assertion
        ' checks one of the two changes on its own.
        Assert.Equal("modificata", StandIn.Scalar("SELECT Descrizione FROM Desvar WHERE Chiave = @p0 AND Sequenza = 1", chiave))
        Assert.Equal("nuova", StandIn.Scalar("SELECT Descrizione FROM Desvar WHERE Chiave = @p0 AND Sequenza = 2", chiave))
        ' CType to Guid fails if ID came back null, so this checks both that an ID was written and
        ' that it is not Guid.Empty.
        Assert.NotEqual(Guid.Empty, CType(StandIn.Scalar("SELECT ID FROM Desvar WHERE Chiave = @p0 AND Sequenza = 2", chiave), Guid))
    End Sub

    <Fact>
    Public Sub ANewScaricoDocumentStoresItsLineNegativeAndEditKeepsIt()
        Dim codice = "A13_" & Guid.NewGuid().ToString("N").Substring(0, 6)
        ' A random id between 100000 and 999999 with a unique codice makes a fresh article for the
        ' movement line.
        StandIn.Scalar("INSERT INTO Rs_An_Distinta (id, codice, descrizione, flg_EscludiStampa) VALUES (@p0, @p1, 'articolo di prova', 0)", New Random().Next(100000, 999999), codice)
        ' Registered before nuovo(), because Run does not return until that call does, and the
        ' form can only be answered while the Gui timer finds this handler in the list.
        Gui.OnShown(Function(frm)
                        Dim f = TryCast(frm, MovimentoMagDataForm)
                        If f Is Nothing Then Return False
                        CType(f.dsTestata.Current, DataRowView)("CausaleDocumento") = "CM0002"
                        NuovaRiga(f.GridEX1)
                        Dim riga = CType(f.dsMovimenti.Current, DataRowView)
                        ' The line is entered with a positive 4; the assertions below expect it
                        ' stored as -4.
                        riga("CodiceArticolo") = codice : riga("Qta") = 4
                        f.dsMovimenti.EndEdit()
                        ' Queues Yes for the next message box; without it the Gui timer presses OK
                        ' or the box's first button.
                        Gui.MessageAnswers.Enqueue("Yes")
                        ' BeginInvoke lets this handler return True and be removed from Gui's list
                        ' before the click runs, so a dialog the click opens cannot lead the timer
                        ' back into this handler for the still-open form.
                        f.BeginInvoke(New MethodInvoker(AddressOf f.btnOK.PerformClick))
                        Return True
                    End Function)
        Dim id As Long
        ' nuovo() returns the new document's ID, which every query below filters on.
        Gui.Run(Sub() id = New MovimentoMagDataForm().nuovo())
        Assert.Equal("CM0002", StandIn.Scalar("SELECT CausaleDocumento FROM Documento WHERE ID = @p0", id))
        Assert.Equal(-4, CInt(StandIn.Scalar("SELECT Qta FROM Movimento WHERE Documento = @p0 AND CodiceArticolo = @p1", id, codice)))

        ' Collects "code qty" for each line the edit form loads, so the sign is checked as the
        ' form shows it: -4, not the entered 4.
        Dim righe As New List(Of String)
        Gui.OnShown(Function(frm)
                        Dim f = TryCast(frm, MovimentoMagDataForm)
                        If f Is Nothing Then Return False
                        For Each r As DataRowView In f.dsMovimenti.List
                            righe.Add(r("CodiceArticolo") & " " & r("Qta"))
                        Next
                        Gui.MessageAnswers.Enqueue("Yes")
                        f.BeginInvoke(New MethodInvoker(AddressOf f.btnOK.PerformClick))
                        Return True
                    End Function)
        ' Opening and confirming again must leave the stored -4 unchanged, neither flipped to 4
        ' nor saved with another value.
        Gui.Run(Sub() Call New MovimentoMagDataForm().edit(id))
        Assert.Equal({codice & " -4"}, righe)
        Assert.Equal(-4, CInt(StandIn.Scalar("SELECT Qta FROM Movimento WHERE Documento = @p0 AND CodiceArticolo = @p1", id, codice)))
    End Sub

    <Fact>
    Public Sub TheValueListEditorMakesAListFromTheRowsAddedInIt()
        ' The two handlers match different form types; this one picks the first visible field in
        ' the chooser, then through BeginInvoke presses the value list button and closes the
        ' chooser.
        Gui.OnShown(Function(frm)
                        Dim f = TryCast(frm, frmShowFields)
                        If f Is Nothing Then Return False
                        f.lstVisibili.SelectedIndex = 0
                        f.BeginInvoke(New MethodInvoker(Sub()
                                                            f.btnHasValueList.PerformClick()
                                                            f.Close()
                                                        End Sub))
                        Return True
                    End Function)
        Gui.OnShown(Function(frm)
                        Dim f = TryCast(frm, frmValueList)
                        If f Is Nothing Then Return False
                        ' Adds a row in the editor's grid and fills it through the CurrencyManager
                        ' bound to the grid's DataSource, committing it before OK so the pair
                        ' Value "A", Text "Prima" is in the data the editor saves.
                        NuovaRiga(f.GridExValues)
                        Dim cm = CType(f.BindingContext(f.GridExValues.DataSource), CurrencyManager)
                        CType(cm.Current, DataRowView)("Value") = "A" : CType(cm.Current, DataRowView)("Text") = "Prima"
                        cm.EndCurrentEdit()
                        f.btnOK.PerformClick()
                        Return True
                    End Function)
        Dim v = Gui.ApriVista(Of SQLQueryView2)("Valori tabellari")
        Try
            ' "Campi" opens the chooser answered above; the first visible column must then carry
            ' exactly one list item, A with text Prima.
            Gui.Comando("Campi")
            Dim col = v.GridEX.RootTable.Columns.Cast(Of GridEXColumn)().First(Function(c) c.Visible)
            Assert.True(col.HasValueList)
            Assert.Equal({"A Prima"}, col.ValueList.Cast(Of GridEXValueListItem)().Select(Function(i) i.Value & " " & i.Text).ToArray())
        Finally
            Gui.Chiudi()
        End Try
    End Sub

    <Fact>
    Public Sub OkInTheFieldChooserKeepsAColumnOrderDraggedInTheGrid()
        Gui.OnShown(Function(frm)
                        Dim f = TryCast(frm, frmShowFields)
                        If f Is Nothing Then Return False
                        f.BeginInvoke(New MethodInvoker(AddressOf f.btnOk.PerformClick))
                        Return True
                    End Function)
        Dim v = Gui.ApriVista(Of SQLQueryView2)("Valori tabellari")
        Try
            ' A function, not a snapshot: each call reads the visible column keys again, ordered
            ' by GridEX Position.
            Dim visibili = Function() v.GridEX.RootTable.Columns.Cast(Of GridEXColumn)().Where(Function(c) c.Visible).OrderBy(Function(c) c.Position).Select(Function(c) c.Key).ToArray()
            Dim ultima = visibili().Last()
            ' Setting DisplayIndex on the inner DataGridView moves the last column to second place
            ' as a header drag does; the next assertion checks that GridEX Position followed it.
            Gui.Run(Sub() Gui.Righe(v.GridEX).Columns(ultima).DisplayIndex = 1) ' a header dragged forward
            Dim ordine = visibili()
            Assert.NotEqual(ultima, ordine.Last())
            ' The chooser's handler presses OK without changes, so the order read afterwards must
            ' equal the dragged one.
            Gui.Comando("Campi")
            Assert.Equal(ordine, visibili())
        Finally
            Gui.Chiudi()
        End Try
    End Sub

    ' Componenti's "In stampa" column offers 0 Standard, 1 Lavoro a 0, 2 Prezzo e lavoro a 0.
    <Fact>
    Public Sub AChoiceFromTheInStampaListIsSavedAsItsValue()
        Dim codice = "S21_" & Guid.NewGuid().ToString("N").Substring(0, 8)
        StandIn.Scalar("INSERT INTO Rs_An_Distinta (id, codice, descrizione, flg_EscludiStampa) VALUES (@p0, @p1, 'scelta', 0)", New Random().Next(100000, 999999), codice)
        Dim v = Gui.ApriVista(Of SQLQueryView2)("Componenti")
        Try
            Gui.Run(Sub()
                        Dim dgv = Gui.Righe(v.GridEX)
                        ' Finds the row by the codice of its bound DataRowView, so the grid's sort
                        ' order does not matter.
                        Dim r = dgv.Rows.Cast(Of DataGridViewRow)().First(Function(x) CStr(CType(x.DataBoundItem, DataRowView)("codice")) = codice).Index
                        dgv.CurrentCell = dgv.Rows(r).Cells("flg_EscludiStampa")
                        dgv.BeginEdit(True)
                        ' Index 2 is "Prezzo e lavoro a 0" in the list above; until the cell edit
                        ' ends it is only the editing control's value.
                        CType(dgv.EditingControl, ComboBox).SelectedIndex = 2
                        ' Any other row serves as target: r = 0 picks row 1, otherwise row 0;
                        ' moving CurrentCell ends the edit as a click elsewhere does.
                        Dim altra = If(r = 0, 1, 0)
                        dgv.CurrentCell = dgv.Rows(altra).Cells("codice") ' a click on another row
                        Assert.Equal(altra, dgv.CurrentCell.RowIndex)
                        Assert.Equal("Prezzo e lavoro a 0", dgv.Rows(r).Cells("flg_EscludiStampa").FormattedValue)
                    End Sub)
            Gui.Comando("Salva")
            ' "2" is the chosen index, stored as the value rather than its caption.
            Assert.Equal("2", StandIn.Testo("SELECT flg_EscludiStampa FROM Rs_An_Distinta WHERE codice = @p0", codice))
        Finally
            Gui.Chiudi()
        End Try
    End Sub

    <Fact>
    Public Sub TheStartFilterTextJoinsTwoConditions()
        Gui.OnShown(Function(frm)
                        Dim f = TryCast(frm, frmStartFilter)
                        If f Is Nothing Then Return False
                        Dim cols = f.StartFilter1.GridEX.RootTable.Columns
                        ' NumeroRiferimento containing PR, with a nested Or condition Qta = 5,
                        ' gives the two conditions the text must join.
                        Dim c As New GridEXFilterCondition(cols("NumeroRiferimento"), ConditionOperator.Contains, "PR")
                        c.Conditions.Add(New GridEXFilterCondition(cols("Qta"), ConditionOperator.Equal, 5) With {.LogicalOperator = LogicalOperator.Or})
                        f.StartFilter1.FilterEditor.FilterCondition = c
                        f.BeginInvoke(New MethodInvoker(AddressOf f.btnOK.PerformClick))
                        Return True
                    End Function)
        ' The argument lists two fields as semicolon-separated entries of three comma-separated
        ' parts; the filter text built from the answer is shown in a message box captured in
        ' Gui.Messages.
        Gui.Run(Sub() Call New frmStartFilter().avvia("x,NumeroRiferimento,18;x,Qta,9"))
        ' Assert.Contains needs one whole message equal to this string, spacing included: the
        ' leading AND, the Or condition in its own parentheses and the 5 quoted.
        Assert.Contains(" AND  ( NumeroRiferimento LIKE '%PR%'  OR  ( Qta = '5'  ) )", Gui.Messages)
    End Sub
End Class
