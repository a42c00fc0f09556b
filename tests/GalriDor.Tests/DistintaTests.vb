Imports System.Data.Common
Imports System.IO
Imports System.Reflection
Imports GalriDor

' Bills of materials: the Access import (KitLibrettiRS, read by the OleDb stand-in as a SQLite file) and the bills view.
Public Class DistintaTests
    ''' <summary>
    ''' Six upper-case hex characters added to every code, so each test's rows are new and queries
    ''' by code find only its own.
    ''' </summary>
    Private ReadOnly k As String = Guid.NewGuid().ToString("N").Substring(0, 6).ToUpper()

    Public Sub New()
        StandIn.Start()
        Gui.ClearAnswers()
    End Sub

    ' Writes a KitLibrettiRS file (Codice, Descrizione, GruppoLibretto, Libretto, Penna) and imports it as Nuovo does.
    Private Sub Importa(ParamArray righe()() As String)
        Dim file = Path.Combine(Path.GetTempPath(), "kit-" & Guid.NewGuid().ToString("N") & ".MDB")
        ' The SQLite connection type is loaded by name with throwOnError set, so a missing library
        ' fails here instead of as a null type below.
        Dim t = Type.GetType("Mono.Data.Sqlite.SqliteConnection, Mono.Data.Sqlite, Version=4.0.0.0, Culture=neutral, PublicKeyToken=0738eb9f132ed756", True)
        Using cn = CType(Activator.CreateInstance(t, "Data Source=" & file), DbConnection)
            cn.Open()
            Using cmd = cn.CreateCommand()
                cmd.CommandText = "CREATE TABLE KitLibrettiRS (Codice TEXT, Descrizione TEXT, GruppoLibretto TEXT, Libretto TEXT, Penna TEXT)"
                cmd.ExecuteNonQuery()
                For Each r In righe
                    ' Each row's values are quoted and joined in column order; an empty last value
                    ' leaves the bill without a Penna.
                    cmd.CommandText = "INSERT INTO KitLibrettiRS VALUES ('" & String.Join("','", r) & "')"
                    cmd.ExecuteNonQuery()
                Next
            End Using
        End Using
        ' The import runs inside Gui.Run; an empty Messages list then means it showed nothing, so
        ' every test that imports also fails on any message.
        Gui.Run(Sub() Call New DistintaManager(file).importDistinte())
        Assert.Empty(Gui.Messages)
    End Sub

    Private Function Nodi(gruppo As String) As String
        ' Gives the nodes under the bill with this code as id:seq pairs in seq order,
        ' space-separated, in one string like the expected values below.
        Return CStr(StandIn.Scalar("SELECT group_concat(id_articolo || ':' || seq, ' ') FROM (SELECT N.id_articolo, N.seq FROM Rs_Nodi_Distinta N JOIN Rs_Distinta D ON D.id_nodo_fk = N.id_padre_fk WHERE D.codice = @p0 ORDER BY N.seq)", gruppo))
    End Function

    <Fact>
    Public Sub AnImportGivesTheBillsTheirNodesAndTheArticleLinks()
        Importa({"A1" & k, "Kit", "GA" & k, "L" & k, "P" & k}, {"A2" & k, "Kit", "GA" & k, "L" & k, "P" & k}, {"A3" & k, "Kit", "GB" & k, "L" & k, ""})
        ' Nodes step by 10: group at 0, Libretto 10, Penna 20, then the same last article; with no
        ' Penna, as for GB, it moves up to 20.
        Assert.Equal("GA" & k & ":0 L" & k & ":10 P" & k & ":20 760690719:30", Nodi("GA" & k))
        Assert.Equal("GB" & k & ":0 L" & k & ":10 760690719:20", Nodi("GB" & k))
        Assert.Equal("True", StandIn.Testo("SELECT flg_nuovo FROM Rs_Distinta WHERE codice = @p0", "GA" & k))
        Assert.Equal("GA" & k, StandIn.Testo("SELECT codice_libretto FROM Rs_Articolo_Distinta WHERE codice_articolo = @p0", "A2" & k))
        Assert.Equal("Penna", StandIn.Testo("SELECT descrizione FROM Rs_An_Distinta WHERE codice = @p0", "P" & k))
    End Sub

    <Fact>
    Public Sub AReimportWithAChangedComponentKeepsTheOldNodesAndFlagsOnlyThatBill()
        Importa({"A1" & k, "Kit", "GA" & k, "L" & k, "P" & k}, {"A3" & k, "Kit", "GB" & k, "L" & k, ""})
        ' The second file changes GA's Penna from P to Q and moves A3 from GB to a new group GC.
        Importa({"A1" & k, "Kit", "GA" & k, "L" & k, "Q" & k}, {"A3" & k, "Kit", "GC" & k, "L" & k, ""})
        Assert.Equal("GA" & k & ":0 L" & k & ":10 Q" & k & ":20 760690719:30", Nodi("GA" & k))
        ' Only GA, whose components changed, is flagged; GB gets no row in the second file and is
        ' left unflagged.
        Assert.Equal("True", StandIn.Testo("SELECT flg_modifica FROM Rs_Distinta WHERE codice = @p0", "GA" & k))
        Assert.Equal("False", StandIn.Testo("SELECT flg_modifica FROM Rs_Distinta WHERE codice = @p0", "GB" & k))
        ' GA's nodes before the change, with P at 20, are kept in Rs_Nodi_Distinta_Storico under
        ' the same parent node.
        Assert.Equal("GA" & k & ":0 L" & k & ":10 P" & k & ":20 760690719:30", CStr(StandIn.Scalar(
            "SELECT group_concat(id_articolo || ':' || seq, ' ') FROM (SELECT S.id_articolo, S.seq FROM Rs_Nodi_Distinta_Storico S JOIN Rs_Distinta D ON D.id_nodo_fk = S.id_padre_fk WHERE D.codice = @p0 ORDER BY S.seq)", "GA" & k)))
        ' The article moved to another group: its old link is kept in the history.
        Assert.Equal("GC" & k, StandIn.Testo("SELECT codice_libretto FROM Rs_Articolo_Distinta WHERE codice_articolo = @p0", "A3" & k))
        Assert.Equal("GB" & k, StandIn.Testo("SELECT codice_libretto FROM Rs_Articolo_Distinta_Storico WHERE codice_articolo = @p0", "A3" & k))
    End Sub

    ' Opens the view as the menu does (SQL "OB" or another) and returns the codes it shows.
    Private Function Apri(sql As String, ByRef v As DistintaView, ByRef f As Form) As List(Of String)
        ' Gui.Run's lambda cannot use ByRef parameters, so the view and form are carried out in
        ' locals and copied to v and f after.
        Dim codici As New List(Of String)
        Dim vv As DistintaView = Nothing, ff As Form = Nothing
        Gui.Run(Sub()
                    vv = New DistintaView()
                    vv.view(sql, "Distinte " & sql)
                    ff = New Form With {.Width = 900, .Height = 600}
                    ff.Controls.Add(vv)
                    vv.Dock = DockStyle.Fill
                    ff.Show()
                    Application.DoEvents()
                    For Each r As DataRow In vv.DataProvider.DataSet.Tables("Rs_Distinta").Rows
                        codici.Add(CStr(r("codice")))
                    Next
                End Sub)
        v = vv
        f = ff
        Return codici
    End Function

    <Fact>
    Public Sub SqlObShowsTheObsoleteBillsAndAnyOtherTheCurrentOnes()
        Importa({"A1" & k, "Kit", "GA" & k, "L" & k, ""}, {"A2" & k, "Kit", "GB" & k, "P" & k, ""})
        ' GB is made obsolete in the table, so OB must list it and AT must not, while GA, still
        ' current, shows only under AT.
        StandIn.Scalar("UPDATE Rs_Distinta SET flg_obsoleto = 1 WHERE codice = @p0", "GB" & k)
        Dim v As DistintaView = Nothing, f As Form = Nothing
        Dim ob = Apri("OB", v, f)
        Gui.Run(Sub() f.Close())
        Dim at = Apri("AT", v, f)
        Gui.Run(Sub() f.Close())
        Assert.Contains("GB" & k, ob)
        Assert.DoesNotContain("GA" & k, ob)
        Assert.Contains("GA" & k, at)
        Assert.DoesNotContain("GB" & k, at)
    End Sub

    ' Formatta griglia with the columns fitted to the width fits every pane of the bills view, the child tables' too.
    <Fact>
    Public Sub FittingTheColumnsFitsEveryPaneOfTheBillsView()
        Dim v = Gui.ApriVista(Of DistintaView)("Distinte base")
        Try
            Gui.OnShown(Function(frm)
                            Dim d = TryCast(frm, frmFormatView)
                            If d Is Nothing Then Return False
                            d.chkAdatta.Checked = True
                            d.btnOk.PerformClick()
                            Return True
                        End Function)
            Gui.Comando("Formattazione", "Formatta griglia")
            Gui.Run(Sub()
                        Dim sotto As Func(Of Control, IEnumerable(Of Control)) = Nothing
                        ' Declared before it is assigned so the lambda can call itself: returns
                        ' every control under c, depth first.
                        sotto = Function(c) c.Controls.Cast(Of Control)().SelectMany(Function(x) {x}.Concat(sotto(x)))
                        ' Only visible DataGridViews count, and more than one must be found, so
                        ' the child tables' panes are checked as well as the master's.
                        Dim riquadri = sotto(v.GridEX).OfType(Of DataGridView)().Where(Function(d) d.Visible).ToList()
                        Assert.True(riquadri.Count > 1)
                        ' For a pane 800 pixels wide with 5 columns, the visible widths may total
                        ' from 1 to 805.
                        For Each d In riquadri
                            ' Mono rounds each fitted width: up to a pixel a column over.
                            Assert.InRange(d.Columns.Cast(Of DataGridViewColumn)().Where(Function(c) c.Visible).Sum(Function(c) c.Width), 1, d.ClientSize.Width + d.ColumnCount)
                        Next
                    End Sub)
        Finally
            Gui.Chiudi()
        End Try
    End Sub

    <Fact>
    Public Sub DeletingABillMarksFlgCancSalvaStoresItAndThePriceIsComputed()
        Importa({"A1" & k, "Kit", "GA" & k, "L" & k, "P" & k})
        ' L at 1.5 and P at 2 make the bill's Valore 3.5, read below.
        StandIn.Scalar("UPDATE Rs_An_Distinta SET prezzo_vendita = 1.5 WHERE codice = @p0", "L" & k)
        StandIn.Scalar("UPDATE Rs_An_Distinta SET prezzo_vendita = 2 WHERE codice = @p0", "P" & k)
        Dim v As DistintaView = Nothing, f As Form = Nothing
        Apri("AT", v, f)
        Dim prezzo As String = Nothing, valore As Double, resta As Boolean
        Gui.Run(Sub()
                    ' The grid's first control is a SplitContainer whose Panel1 holds the bills'
                    ' own DataGridView.
                    Dim dgv = CType(CType(v.GridEX.Controls(0), SplitContainer).Panel1.Controls(0), DataGridView)
                    Dim r = dgv.Rows.Cast(Of DataGridViewRow).First(Function(x) CStr(CType(x.DataBoundItem, DataRowView)("codice")) = "GA" & k)
                    ' GA becomes the current and selected row, the one CurrentRow and the Delete
                    ' key below act on.
                    dgv.CurrentCell = r.Cells(0)
                    r.Selected = True
                    valore = CDbl(CType(r.DataBoundItem, DataRowView)("Valore"))
                    dgv.Refresh()
                    prezzo = v.GridEX.CurrentRow.Cells("prezzo").Text
                    ' OnKeyDown is protected, so reflection delivers the Delete key press to the
                    ' DataGridView as if typed.
                    GetType(Control).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(dgv, {New KeyEventArgs(Keys.Delete)})
                    v.UpdateChanges()
                    ' After UpdateChanges the row is still in the table: the delete sets flgCanc
                    ' instead, checked below.
                    resta = v.DataProvider.DataSet.Tables("Rs_Distinta").Select("codice = 'GA" & k & "'").Length = 1
                    f.Close()
                End Sub)
        Assert.Equal(3.5, valore)
        ' 3.5 + 2 × 0.04 = 3.58, turned into text with CStr to match the cell's Text.
        Assert.Equal(CStr(3.5 + 2 * 0.04), prezzo)
        Assert.True(resta)
        Assert.Equal("True", StandIn.Testo("SELECT flgCanc FROM Rs_Distinta WHERE codice = @p0", "GA" & k))
    End Sub
End Class
