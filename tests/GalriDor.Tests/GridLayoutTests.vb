Imports GalriDor

' The grid views' layout and formatting commands, run from frmMain's menu and toolbar on a view of Desvar.
Public Class GridLayoutTests
    Implements IDisposable
    ''' <summary>
    ''' Random ids and names give each test its own menu group, menu item and Desvar rows; voce is
    ''' also the Form name the view's layouts are saved under.
    ''' </summary>
    Private ReadOnly gruppo As Guid = Guid.NewGuid()
    Private ReadOnly voce As String = "Layout " & Guid.NewGuid().ToString("N").Substring(0, 8)
    Private ReadOnly chiave As String = "H9_" & Guid.NewGuid().ToString("N").Substring(0, 8)

    Public Sub New()
        StandIn.Start()
        Gui.ClearAnswers()
        StandIn.Scalar("INSERT INTO MenuGroups (ID, GroupName, ImageNumber) VALUES (@p0, @p1, 0)", gruppo, "Gruppo " & voce)
        ' The button's SQL selects only this test's rows, by chiave, ordered by Sequenza.
        StandIn.Scalar("INSERT INTO MenuButtons (ID, ID_Group, ButtonName, ImageNumber, ObjectName, SQL, FormName, seq) VALUES (@p0, @p1, @p2, 0, @p3, @p4, NULL, 1)",
                       Guid.NewGuid(), gruppo, voce, "GalriDor.SQLQueryView2", "SELECT ID, Chiave, Sequenza, Tag, Descrizione FROM Desvar WHERE Chiave = '" & chiave & "' ORDER BY Sequenza")
        ' Three rows, Voce 1 to 3 with Tag 1 to 3, so row index equals Sequenza minus 1.
        For i = 1 To 3
            StandIn.Scalar("INSERT INTO Desvar (ID, Chiave, Sequenza, Descrizione, Tag, UserIns, DtaIns) VALUES (@p0, @p1, @p2, @p3, @p4, 'test', GETDATE())",
                           Guid.NewGuid(), chiave, i, "Voce " & i, CStr(i))
        Next
    End Sub

    ''' <summary>
    ''' Removes the menu button and its group; the Desvar and Layout rows stay, kept apart from
    ''' other tests by their random keys.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        StandIn.Scalar("DELETE FROM MenuButtons WHERE ID_Group = @p0", gruppo)
        StandIn.Scalar("DELETE FROM MenuGroups WHERE ID = @p0", gruppo)
    End Sub

    ' Opens the view from frmMain's menu; frmMain is the default instance, which the views call.
    Private Function Apri() As frmMain
        Dim f As frmMain = Nothing
        Gui.ApriVista(Of GridExView2)(voce)
        Gui.Run(Sub() f = GalriDor.My.MyProject.Forms.frmMain)
        Return f
    End Function

    Private Shared Function Griglia(ByVal f As frmMain) As Janus.Windows.GridEX.GridEX
        ' Single requires exactly one GridExView2 in the container, so a second open view would
        ' throw here.
        Return f.uiPanelViewContainer.Controls.OfType(Of GridExView2)().Single().GridEX
    End Function

    Private Shared Function Righe(ByVal f As frmMain) As DataGridView
        Return Gui.Righe(Griglia(f))
    End Function

    Private Shared Function Visibile(ByVal f As frmMain, ByVal colonna As String) As Boolean
        Dim v As Boolean
        ' Columns are read and changed inside Gui.Run, as are all the grid calls in these tests.
        Gui.Run(Sub() v = Griglia(f).RootTable.Columns(colonna).Visible)
        Return v
    End Function

    Private Shared Sub Nascondi(ByVal f As frmMain, ByVal colonna As String, ByVal nascosta As Boolean)
        Gui.Run(Sub() Griglia(f).RootTable.Columns(colonna).Visible = Not nascosta)
    End Sub

    Private Function LayoutDi(ByVal utente As String) As String
        Return StandIn.Testo("SELECT Layout FROM Layout WHERE Form = @p0 AND Utente = @p1 AND layout_key = 'Default'", voce, utente)
    End Function

    <Fact>
    Public Sub ASavedLayoutComesBackWhenTheViewReopens()
        Dim f = Apri()
        Try
            ' Tag is hidden and saved, then shown again in the live grid; hidden after reopening
            ' proves the value came from the saved layout.
            Assert.True(Visibile(f, "Tag"))
            Nascondi(f, "Tag", True)
            Gui.Comando("Impostazioni", "Salva")
            Assert.Contains("Tag", LayoutDi(Environment.UserName))
            Nascondi(f, "Tag", False)
            Gui.ApriVista(Of GridExView2)(voce)
            Assert.False(Visibile(f, "Tag"))
            Assert.True(Visibile(f, "Descrizione"))
        Finally
            ' In Finally so the open view is closed for the next test even when a check fails.
            Gui.Chiudi()
        End Try
    End Sub

    <Fact>
    Public Sub AnotherUsersLayoutLeavesThisUsersAlone()
        Dim f = Apri()
        Try
            ' The first save, with Sequenza hidden, is copied below to user altro; the second
            ' save, with Tag hidden, must leave altro's row untouched.
            Nascondi(f, "Sequenza", True)
            Gui.Comando("Impostazioni", "Salva")
            Dim altro = LayoutDi(Environment.UserName)
            StandIn.Scalar("INSERT INTO Layout (ID, Utente, UserIns, DtaIns, Form, NomeObj, Layout, layout_key) VALUES (@p0, 'altro', 'altro', GETDATE(), @p1, 'GridEX', @p2, 'Default')",
                           Guid.NewGuid(), voce, altro)
            Nascondi(f, "Sequenza", False)
            Nascondi(f, "Tag", True)
            Gui.Comando("Impostazioni", "Salva")
            Assert.Equal(altro, LayoutDi("altro"))
            Gui.ApriVista(Of GridExView2)(voce)
            ' Reopening loads this user's own second layout, not altro's.
            Assert.True(Visibile(f, "Sequenza"))
            Assert.False(Visibile(f, "Tag"))
        Finally
            Gui.Chiudi()
        End Try
    End Sub

    <Fact>
    Public Sub WithNoOwnLayoutTheDefaultUsersOneIsLoaded()
        Dim f = Apri()
        Try
            Nascondi(f, "Descrizione", True)
            Gui.Comando("Impostazioni", "Salva")
            ' Renaming the saved row's user to Default leaves this user with no layout of their
            ' own, so reopening must load the Default user's.
            StandIn.Scalar("UPDATE Layout SET Utente = 'Default' WHERE Form = @p0 AND Utente = @p1", voce, Environment.UserName)
            Nascondi(f, "Descrizione", False)
            Gui.ApriVista(Of GridExView2)(voce)
            Assert.False(Visibile(f, "Descrizione"))
        Finally
            Gui.Chiudi()
        End Try
    End Sub

    <Fact>
    Public Sub ALayoutSavedAfterAHeaderSortComesBackSorted()
        Dim f = Apri()
        Try
            Gui.Run(Sub()
                        Dim dgv = Righe(f)
                        dgv.Sort(dgv.Columns("Descrizione"), ComponentModel.ListSortDirection.Descending) ' what a click on the header does
                    End Sub)
            Gui.Comando("Impostazioni", "Salva")
            Gui.ApriVista(Of GridExView2)(voce)
            ' Reopening restores the descending sort on Descrizione, so the current row is the
            ' first, Voce 3.
            Gui.Run(Sub() Assert.Equal("Voce 3", Griglia(f).CurrentRow.Cells("Descrizione").Value))
        Finally
            Gui.Chiudi()
        End Try
    End Sub

    <Fact>
    Public Sub NamedLayoutsAreListedSwitchedDeletedAndReloaded()
        Dim f = Apri()
        Try
            ' Two named layouts are saved while Tag is visible; each round's callback fills
            ' NuovoLayoutDialog with the name and the description "Vista" plus the name.
            For Each nome In {"conTag", "senzaTag"}
                Gui.OnShown(Function(frm)
                                Dim d = TryCast(frm, NuovoLayoutDialog)
                                If d Is Nothing Then Return False
                                d.txtNome.Text = nome
                                d.txtDes.Text = "Vista " & nome
                                d.OK_Button.PerformClick()
                                Return True
                            End Function)
                Gui.Comando("Impostazioni", "Salva con nome")
            Next
            Nascondi(f, "Tag", True)
            ' Salva stores Tag hidden in the layout now in use, the last one named, senzaTag, as
            ' the checks below bear out.
            Gui.Comando("Impostazioni", "Salva")
            ' The list shows each FolderView's ViewName, the description typed in the dialog.
            Dim elenco = Function() f.lstViste.Items.Cast(Of FolderView)().Select(Function(v) v.ViewName).ToArray()
            Gui.Run(Sub()
                        Assert.Equal({"Vista conTag", "Vista senzaTag"}, elenco())
                        ' Selecting conTag loads its layout, saved with Tag visible.
                        f.lstViste.SelectedIndex = 0
                    End Sub)
            Assert.True(Visibile(f, "Tag"))
            ' Deleting the selected conTag leaves senzaTag, which then loads with Tag hidden.
            Gui.Comando("Impostazioni", "Elimina layout")
            Gui.Run(Sub() Assert.Equal({"Vista senzaTag"}, elenco()))
            Assert.False(Visibile(f, "Tag"))
            ' Loading from the database lists conTag again, so it is still stored after Elimina
            ' layout.
            Gui.Comando("Impostazioni", "Carica layout da Db")
            Gui.Run(Sub() Assert.Equal({"Vista conTag", "Vista senzaTag"}, elenco()))
            ' None of these commands showed a message.
            Assert.Empty(Gui.Messages)
        Finally
            Gui.Chiudi()
        End Try
    End Sub

    <Fact>
    Public Sub ANewFormatConditionChangesTheLookOfTheRowsItMatches()
        Dim f = Apri()
        Try
            ' The callback adds a condition making rows whose Tag is 2 bold, then closes the
            ' dialog.
            Gui.OnShown(Function(frm)
                            Dim d = TryCast(frm, frmFormatConditions)
                            If d Is Nothing Then Return False
                            d.cboColonna.SelectedItem = "Tag"
                            d.txtValore.Text = "2"
                            d.chkGrassetto.Checked = True
                            d.btnAggiungi.PerformClick()
                            d.btnChiudi.PerformClick()
                            Return True
                        End Function)
            Gui.Comando("Formattazione", "Formatta Condizioni")
            Gui.Run(Sub()
                        Dim dgv = Righe(f)
                        Dim grassetto As New Dictionary(Of Integer, Boolean)
                        ' Records per row whether the cell's font is bold; reading FormattedValue
                        ' below raises CellFormatting for each Descrizione cell.
                        AddHandler dgv.CellFormatting, Sub(s, e) grassetto(e.RowIndex) = e.CellStyle.Font IsNot Nothing AndAlso e.CellStyle.Font.Bold
                        For r = 0 To 2
                            Dim x = dgv.Rows(r).Cells(dgv.Columns("Descrizione").Index).FormattedValue
                        Next
                        ' Only row 1, Voce 2 with Tag 2, is bold, since the rows are in Sequenza
                        ' order.
                        Assert.Equal({False, True, False}, {grassetto(0), grassetto(1), grassetto(2)})
                    End Sub)
        Finally
            Gui.Chiudi()
        End Try
    End Sub
End Class
