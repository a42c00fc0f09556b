Imports System.IO
Imports GalriDor

' The supplier orders view (ProduzioneView), its import dialog and the forecast import of the main window.
Public Class ProduzioneTests
    ''' <summary>
    ''' Folder where each test writes its input files; the key in each file name keeps files from
    ''' different tests apart.
    ''' </summary>
    Private Shared ReadOnly dir As String = Path.GetTempPath()
    ''' <summary>
    ''' Five uppercase hex characters taken from a fresh GUID. xUnit builds a new instance for each
    ''' test, so every test gets its own key for order numbers, articles and file names, and its
    ''' rows can be told apart in the shared database.
    ''' </summary>
    Private ReadOnly k As String = Guid.NewGuid().ToString("N").Substring(0, 5).ToUpper()

    Public Sub New()
        StandIn.Start()
        Gui.ClearAnswers()
    End Sub

    ''' <summary>
    ''' Walks the whole control tree depth first, yielding each control before its own descendants.
    ''' This is how nested controls are reached, such as a grid inside a wrapper or the name box of
    ''' a file picker.
    ''' </summary>
    Private Shared Iterator Function Tutti(c As Control) As IEnumerable(Of Control)
        For Each x As Control In c.Controls
            Yield x
            For Each y In Tutti(x)
                Yield y
            Next
        Next
    End Function

    ' Answers the next file picker with the given path.
    Private Shared Sub ScegliFile(file As String)
        Gui.OnShown(Function(frm)
                        If TypeOf frm Is ProduzioneImportFileDialog Then Return False
                        ' The import dialog itself is passed over. In the picker, the editable
                        ' combo box is the file name field, and the Open button is matched with
                        ' its "&" mnemonic removed.
                        Dim cb = Tutti(frm).OfType(Of ComboBox)().FirstOrDefault(Function(x) x.DropDownStyle = ComboBoxStyle.DropDown)
                        Dim ok = Tutti(frm).OfType(Of Button)().FirstOrDefault(Function(x) x.Text.Replace("&", "") = "Open")
                        If cb Is Nothing OrElse ok Is Nothing Then Return False
                        cb.Text = file
                        ' The click is posted with BeginInvoke, so it runs from the message loop
                        ' after this callback has returned rather than while the form is still
                        ' being shown.
                        frm.BeginInvoke(New MethodInvoker(AddressOf ok.PerformClick))
                        Return True
                    End Function)
    End Sub

    ' Answers the import dialog: picks the file with "..." (btFile) or the Excel "..." (btExcel), then OK.
    Private Shared Sub Importa(file As String, xls As Boolean)
        ' The first handler catches the dialog while its file box is still empty. It arms the
        ' picker answer before pressing the button, so that answer is in place when the picker
        ' opens.
        Gui.OnShown(Function(frm)
                        Dim d = TryCast(frm, ProduzioneImportFileDialog)
                        If d Is Nothing OrElse d.txtFile.Text <> "" Then Return False
                        ScegliFile(file)
                        Dim bt As Button = If(xls, d.btExcel, d.btFile)
                        d.BeginInvoke(New MethodInvoker(AddressOf bt.PerformClick))
                        Return True
                    End Function)
        ' The second handler catches the dialog once the file box has been filled by the picker,
        ' and presses OK.
        Gui.OnShown(Function(frm)
                        Dim d = TryCast(frm, ProduzioneImportFileDialog)
                        If d Is Nothing OrElse d.txtFile.Text = "" Then
                            ' "importato" matches the refusal message checked in
                            ' AFileAlreadyImportedIsRefused. A dialog that is empty after that
                            ' message is closed with Cancel; any other empty dialog is passed
                            ' over.
                            If d Is Nothing OrElse Not Gui.Messages.Any(Function(m) m.Contains("importato")) Then Return False
                            d.BeginInvoke(New MethodInvoker(AddressOf d.Cancel_Button.PerformClick))
                            Return True
                        End If
                        d.BeginInvoke(New MethodInvoker(AddressOf d.OK_Button.PerformClick))
                        Return True
                    End Function)
    End Sub

    ' One fixed-width .ETI line: order, article, line, pieces, block flag; then the 9999999 trailer.
    Private Shared Function Eti(nome As String, ParamArray righe As String()) As String
        Dim p = Path.Combine(dir, nome)
        ' Lines are joined with CRLF. The trailer is "9999999" followed by 67 zeros, 74 characters
        ' in all, and the order numbers the tests build are also 7 characters.
        File.WriteAllText(p, String.Join(vbCrLf, righe) & vbCrLf & "9999999" & New String("0"c, 67) & vbCrLf)
        Return p
    End Function

    Private Shared Function Riga(num As String, art As String, linea As String, qta As Integer, blocco As String) As String
        ' Fields are joined with no separator, so each must keep its width. The article is padded
        ' to 6 and the quantity is written as six zero-padded digits (100 becomes "000100"); a
        ' longer value would shift every later field.
        Return num & "20240110" & "1" & art.PadRight(6) & "20240201".PadRight(17) & "01" & linea & qta.ToString("000000") & "Kit".PadRight(9) & "8001234567890" & "A" & blocco & "A"
    End Function

    <Fact>
    Public Sub AnEtiFileIsImportedThenAChangedOneSetsTheStates()
        ' Both order numbers are 7 characters: a letter, the key and a digit.
        Dim a = "A" & k & "1", b = "A" & k & "2"
        Dim f1 = Eti("P" & k & "1.ETI", Riga(a, "KA" & k.Substring(0, 4), "35", 100, " "), Riga(b, "KB" & k.Substring(0, 4), "12", 50, " "))
        ' The second file raises order a from 100 to 120 pieces and sets the block flag of order b
        ' to "B"; nothing else changes.
        Dim f2 = Eti("P" & k & "2.ETI", Riga(a, "KA" & k.Substring(0, 4), "35", 120, " "), Riga(b, "KB" & k.Substring(0, 4), "12", 50, "B"))
        Gui.Run(Sub()
                    Dim v = Gui.ApriVista(Of ProduzioneView)("Ordini fornitore")
                    ' The handlers are registered before the "Nuovo" command that opens the import
                    ' dialog.
                    Importa(f1, False)
                    Gui.Comando("Nuovo")
                    ' After the first import, order a has stato 1, is flagged new, has
                    ' stato_produzione 0 and holds 100 pieces.
                    Assert.Equal("1|1|0|100", StandIn.Testo("SELECT CAST(stato AS nvarchar) + '|' + CAST(flag_nuovo AS nvarchar) + '|' + CAST(stato_produzione AS nvarchar) + '|' + CAST(qta AS nvarchar) FROM Rs_Produzione_Ixrolix WHERE num_ordine=@p0", a))
                    Importa(f2, False)
                    Gui.Comando("Nuovo")
                    Gui.Chiudi()
                End Sub)
        ' After the changed file, a has stato 2 with the new quantity and the blocked b has stato
        ' 3. Order a has one staging row per import, and the "no changed bill" message came once
        ' per import.
        Assert.Equal("2", StandIn.Testo("SELECT stato FROM Rs_Produzione_Ixrolix WHERE num_ordine=@p0", a))
        Assert.Equal("120", StandIn.Testo("SELECT qta FROM Rs_Produzione_Ixrolix WHERE num_ordine=@p0", a))
        Assert.Equal("3", StandIn.Testo("SELECT stato FROM Rs_Produzione_Ixrolix WHERE num_ordine=@p0", b))
        Assert.Equal("2", StandIn.Testo("SELECT COUNT(*) FROM Rs_TMP_Produzione_Ixrolix WHERE num_ordine=@p0", a))
        Assert.Equal(2, Gui.Messages.Where(Function(m) m = "Nessuna produzione con distinta modificata").Count)
    End Sub

    <Fact>
    Public Sub AFileAlreadyImportedIsRefused()
        Dim a = "R" & k & "1"
        Dim f1 = Eti("R" & k & ".ETI", Riga(a, "KR" & k.Substring(0, 4), "12", 10, " "))
        Gui.Run(Sub()
                    Gui.ApriVista(Of ProduzioneView)("Ordini fornitore")
                    Importa(f1, False)
                    Gui.Comando("Nuovo")
                    ' The same path is imported again, and the refusal message lets the second
                    ' Importa handler cancel the dialog.
                    Importa(f1, False)
                    Gui.Comando("Nuovo")
                    Gui.Chiudi()
                End Sub)
        Assert.Contains("Attenzione il file è gia stato importato!", Gui.Messages)
        ' A single staging row for the order shows that the refused import wrote nothing.
        Assert.Equal("1", StandIn.Testo("SELECT COUNT(*) FROM Rs_TMP_Produzione_Ixrolix WHERE num_ordine=@p0", a))
    End Sub

    <Fact>
    Public Sub AnXlsFileImportsOrdersAndBillsOfMaterials()
        ' The data row puts lib1 in the GruppoLibretto column, next to the B and V codes in the
        ' Busta and Vite columns.
        Dim a = "X" & k & "1", art = "X" & k, lib1 = "L" & k
        ' The first file leaves the order date empty; the second one gives it.
        Dim xls = Function(nome As String, data As String)
                      Dim p = Path.Combine(dir, nome)
                      ' HSSFWorkbook writes the binary .xls format. The sheet holds a header row
                      ' and one data row.
                      Dim wb As New NPOI.HSSF.UserModel.HSSFWorkbook()
                      Dim sh = wb.CreateSheet("F")
                      Dim righe = {"num;data;sc;art;inizio;stab;linea;qta;des;ean;ver;blocco;stato;GruppoLibretto;Busta;Vite",
                                   a & ";" & data & ";1;" & art & ";20241215;01;35;30;Kit;8001234567890;A;;A;" & lib1 & ";B" & k & ";V" & k}
                      For i = 0 To righe.Length - 1
                          Dim r = sh.CreateRow(i), v = righe(i).Split(";"c)
                          For c = 0 To v.Length - 1
                              ' Empty fields get no cell at all, so in the first file the date
                              ' column is missing rather than blank.
                              If v(c) <> "" Then r.CreateCell(c).SetCellValue(v(c))
                          Next
                      Next
                      Using fs As New FileStream(p, FileMode.Create)
                          wb.Write(fs)
                      End Using
                      Return p
                  End Function
        Gui.Run(Sub()
                    Gui.ApriVista(Of ProduzioneView)("Ordini fornitore")
                    Importa(xls("X" & k & ".XLS", ""), True)
                    Gui.Comando("Nuovo")
                    ' The second file repeats the order with a date, and the assertion expects it
                    ' to fill the date that the first import left empty.
                    Importa(xls("X" & k & "D.XLS", "20241201"), True)
                    Gui.Comando("Nuovo")
                    Gui.Chiudi()
                End Sub)
        Assert.Equal("2024-12-01", StandIn.Testo("SELECT substr(data_ordine, 1, 10) FROM Rs_Produzione_Ixrolix WHERE num_ordine=@p0", a))
        ' The staging row is expected to hold the name as returned by
        ' ProduzioneManager.getXLSFileName, not the raw file name.
        Assert.Equal(ProduzioneManager.getXLSFileName("X" & k & ".XLS"), StandIn.Testo("SELECT filename FROM Rs_TMP_Produzione_Ixrolix WHERE num_ordine=@p0", a))
        Assert.Equal("30", StandIn.Testo("SELECT qta FROM Rs_Produzione_Ixrolix WHERE num_ordine=@p0", a))
        Assert.Equal(lib1, StandIn.Testo("SELECT codice_libretto FROM Rs_Articolo_Distinta WHERE codice_articolo=@p0", art))
        ' Only child nodes are listed, since a bill's root node is its own parent (id equal to
        ' id_padre_fk). They are sorted by article so the expected string is stable.
        Assert.Equal("760690719,B" & k & ",V" & k, StandIn.Testo("SELECT group_concat(id_articolo, ',') FROM (SELECT N.id_articolo FROM Rs_Distinta D JOIN Rs_Nodi_Distinta N ON N.id_padre_fk=D.id_nodo_fk JOIN Rs_An_Distinta A ON A.codice=N.id_articolo WHERE D.codice=@p0 AND N.id<>N.id_padre_fk ORDER BY N.id_articolo)", lib1))
    End Sub

    <Fact>
    Public Sub TheMainWindowImportsAForecastFileAndTheMonitorListsItsComponents()
        ' Article P.. is made with the kit L.. of two components, 2 and 3 pieces; 100 of the first in stock.
        Dim n = 20000000 + Convert.ToInt32(k, 16) * 10
        ' n is the hex key read as a number, times 10, plus 20000000. This gives ids unique to
        ' this test with room for n + 1 and n + 2; five hex digits keep n below 30485751.
        StandIn.Scalar("INSERT INTO Rs_An_Distinta (id, codice, descrizione, flg_EscludiStampa) VALUES (@p0, @p1, 'Vite', 0), (@p0, @p2, 'Dado', 0)", n, "C" & k & "1", "C" & k & "2")
        StandIn.Scalar("INSERT INTO Rs_Distinta (id, codice, descrizione, id_nodo_fk) VALUES (@p0, @p1, 'Kit', @p0)", n, "L" & k)
        ' The kit's root node points to itself, and the two children carry 2 and 3 pieces.
        StandIn.Scalar("INSERT INTO Rs_Nodi_Distinta (id, id_padre_fk, id_articolo, seq, qta) VALUES (@p0, @p0, @p1, 0, 1), (@p0 + 1, @p0, @p2, 1, 2), (@p0 + 2, @p0, @p3, 2, 3)", n, "L" & k, "C" & k & "1", "C" & k & "2")
        StandIn.Scalar("INSERT INTO Rs_Articolo_Distinta (id, codice_articolo, codice_libretto) VALUES (@p0, @p1, @p2)", n, "P" & k, "L" & k)
        ' One stock movement of 100 pieces, for the first component only.
        StandIn.Scalar("INSERT INTO Movimento (DataDocumento, NumeroDocumento, CodiceArticolo, PXC, Qta, UserIns, DtaIns) VALUES (GETDATE(), 'T', @p0, 1, 100, 'test', GETDATE())", "C" & k & "1")
        Dim nome = "F" & k & ".TXT"
        Dim w = {1, 7, 8, 10, 15, 25, 8, 2, 8, 9, 2, 8, 9, 2, 9, 9, 8, 1, 9, 15, 8, 9, 2, 50}
        Dim v = {"D", "F" & k & "1", "20261201", "utente", "P" & k, "Kit uno", "FOR001", "51", "20261221", "000120000", "PZ", "00000000", "000100000", "PZ", "000100000", "000000000", "00000000", "A", "001200000", "BOL1", "20261130", "000020000", "01", "nota"}
        ' Each value is right-padded to the width at the same index of w, and all are joined with
        ' no separator, then "AX" and CRLF end the line. PadRight does not truncate, and each
        ' value here fits its width.
        File.WriteAllText(Path.Combine(dir, nome), String.Concat(v.Select(Function(s, i) s.PadRight(w(i)))) & "AX" & vbCrLf)
        Gui.OnShown(Function(frm)
                        Dim d = TryCast(frm, ProduzioneImportFileDialog)
                        ' importPrevisione singles out the dialog opened for the forecast import.
                        ' Its file box is filled directly, without a picker, and its date is set
                        ' three days back.
                        If d Is Nothing OrElse Not d.importPrevisione Then Return False
                        d.txtFile.Text = Path.Combine(dir, nome)
                        d.dtpFile.Value = Today.AddDays(-3)
                        d.BeginInvoke(New MethodInvoker(AddressOf d.OK_Button.PerformClick))
                        Return True
                    End Function)
        ' The main window is shown on the GUI thread, and the forecast import is then run from its
        ' File menu.
        Gui.Run(Sub() GalriDor.My.MyProject.Forms.frmMain.Show())
        Gui.Comando("File", "Import previsione produzione")
        Gui.Chiudi()
        Assert.Contains("Inserite 1 righe di previsione produzione", Gui.Messages)
        ' The assertion expects 120 and 100 from the fields written as 000120000 and 000100000,
        ' and week 51 from the "51" field. It also expects a null delivery date, which COALESCE
        ' turns into an empty string.
        Assert.Equal("120|100|51|", StandIn.Testo("SELECT CAST(qta_previsionale_uma93 AS nvarchar) + '|' + CAST(qta_da_consegnare_uma93 AS nvarchar) + '|' + CAST(settimana_prev AS nvarchar) + '|' + COALESCE(CAST(data_consegna AS nvarchar), '') FROM Rs_Previsione_Produzione_Ixrolix WHERE file_name=@p0", nome))
        Assert.Equal("1", StandIn.Testo("SELECT COUNT(*) FROM Rs_TMP_Previsione_Produzione WHERE file_name=@p0", nome))

        Dim righe As New List(Of String)
        ' The handler copies this test's component rows, sorted by article, while the monitor is
        ' open, then presses Confirm.
        Gui.OnShown(Function(frm)
                        Dim m = TryCast(frm, MonitorQtaPrevisioneProduzione)
                        If m Is Nothing Then Return False
                        For Each r As DataRow In m.RSDataSetMagazzino.Tables("MonitorQtaPrevisioneP").Select("id_articolo LIKE 'C" & k & "%'", "id_articolo")
                            righe.Add(String.Join(" ", r("id_articolo"), r("qta"), r("QtaMag"), r("QtaResidua"), CDate(r("primaConsegna")).ToString("yyyy-MM-dd")))
                        Next
                        m.BeginInvoke(New MethodInvoker(AddressOf m.btnConferma.PerformClick))
                        Return True
                    End Function)
        ' Editing the "Previsione produzione" query view opens the monitor that the handler above
        ' answers.
        Dim vista = Gui.ApriVista(Of SQLQueryView2)("Previsione produzione")
        Gui.Run(AddressOf vista.Edit)
        Gui.Chiudi()
        ' Need is 120 kits times pieces per kit: 240 of the first component and 360 of the second.
        ' Residual is stock minus need, 100 − 240 = −140. The second component has no stock, so
        ' QtaMag is DBNull and joins as an empty string, which gives the double space, and its
        ' residual is −360.
        Assert.Equal({"C" & k & "1 240 100 -140 2026-12-21", "C" & k & "2 360  -360 2026-12-21"}, righe)
    End Sub

    <Fact>
    Public Sub ProduzioneCreatesAnOrderThenRefusesTheRow()
        Dim a = "O" & k & "1"
        ' The order starts with stato_produzione 0. The counter is read first so the new order's
        ' id can be checked against it.
        StandIn.Scalar("INSERT INTO Rs_Produzione_Ixrolix (num_ordine, codice_articolo, linea_produzione, qta, stato, stato_produzione, data_ins) VALUES (@p0, 'ART', '35', 5, 1, 0, GETDATE())", a)
        Dim prima = CInt(StandIn.Testo("SELECT Contatore FROM Contatori WHERE Tipo='ordine_produzione'"))
        Gui.Run(Sub()
                    Dim v = Gui.ApriVista(Of ProduzioneView)("Ordini fornitore")
                    ' The grid is the DataGridView inside GridEX that has a stato_produzione
                    ' column.
                    Dim g = Tutti(v.GridEX).OfType(Of DataGridView)().First(Function(x) x.Columns.Cast(Of DataGridViewColumn)().Any(Function(c) c.HeaderText = "stato_produzione"))
                    ' Selection is cleared and set again before each command, so both commands act
                    ' on this order alone.
                    Dim seleziona = Sub()
                                        g.ClearSelection()
                                        g.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(0).Value) = a).Selected = True
                                    End Sub
                    seleziona()
                    Gui.Comando("Produzione")
                    seleziona()
                    Gui.Comando("Produzione")
                    Gui.Chiudi()
                End Sub)
        ' The first command created an order with id counter + 1, stato 1, ConAccessori 1 and a
        ' Numeratore ending in the current year, and it set the row's stato_produzione to 1. The
        ' second command was refused by message, and the counter stays at prima + 1, so the
        ' refusal used no number.
        Dim id = StandIn.Testo("SELECT id_ordine_produzione_rs FROM Rs_Produzione_Ixrolix WHERE num_ordine=@p0", a)
        Assert.Equal(prima + 1, CInt(id))
        Assert.Equal("1|1", StandIn.Testo("SELECT CAST(stato AS nvarchar) + '|' + CAST(ConAccessori AS nvarchar) FROM Rs_Ordine_Produzione WHERE id=@p0", CInt(id)))
        Assert.EndsWith("/" & Now.Year, StandIn.Testo("SELECT Numeratore FROM Rs_Ordine_Produzione WHERE id=@p0", CInt(id)))
        Assert.Equal("1", StandIn.Testo("SELECT stato_produzione FROM Rs_Produzione_Ixrolix WHERE num_ordine=@p0", a))
        Assert.Contains("Attenzione il codice " & a & " non è da produrre", Gui.Messages)
        Assert.Equal(prima + 1, CInt(StandIn.Testo("SELECT Contatore FROM Contatori WHERE Tipo='ordine_produzione'")))
    End Sub
    <Fact>
    Public Sub ADeletedRowIsRemovedBySalva()
        Dim a = "D" & k & "1"
        StandIn.Scalar("INSERT INTO Rs_Produzione_Ixrolix (num_ordine, qta, stato, stato_produzione, data_ins) VALUES (@p0, 5, 1, 0, GETDATE())", a)
        Gui.Run(Sub()
                    Dim v = Gui.ApriVista(Of ProduzioneView)("Ordini fornitore")
                    Dim g = Tutti(v.GridEX).OfType(Of DataGridView)().First(Function(x) x.Columns.Cast(Of DataGridViewColumn)().Any(Function(c) c.HeaderText = "stato_produzione"))
                    Dim r = g.Rows.Cast(Of DataGridViewRow)().First(Function(x) CStr(x.Cells(0).Value) = a)
                    ' The current cell is put on the row before the deletion event is raised for
                    ' it.
                    g.CurrentCell = r.Cells(0)
                    ' What the Delete key does in the grid: the view's DeletingRecord only flags the row.
                    GetType(DataGridView).GetMethod("OnUserDeletingRow", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(g, {New DataGridViewRowCancelEventArgs(r)})
                    ' The row is still stored after the delete, because it is only flagged until
                    ' Salva.
                    Assert.Equal("1", StandIn.Testo("SELECT COUNT(*) FROM Rs_Produzione_Ixrolix WHERE num_ordine=@p0", a))
                    ' A row added and flagged before it was ever stored goes too, and the flagged stored row with it.
                    Dim t = v.DataProvider.DataSet.Tables("Rs_Produzione_Ixrolix")
                    Dim n = t.NewRow()
                    n("num_ordine") = "N" & k & "1"
                    n("flgCanc") = True
                    t.Rows.Add(n)
                    Gui.Comando("Salva")
                    Gui.Chiudi()
                End Sub)
        ' Salva removed both the flagged stored row and the flagged new one.
        Assert.Equal("0", StandIn.Testo("SELECT COUNT(*) FROM Rs_Produzione_Ixrolix WHERE num_ordine IN (@p0, @p1)", a, "N" & k & "1"))
    End Sub
End Class
