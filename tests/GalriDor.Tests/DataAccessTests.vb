Imports GalriDor

' The TableAdapters through the program's own callers, against the SQL Server stand-in.
Public Class DataAccessTests
    ''' <summary>
    ''' Each test starts the database and clears the answers Gui holds, so none queued by an earlier
    ''' test answers a dialog here.
    ''' </summary>
    Public Sub New()
        StandIn.Start()
        Gui.ClearAnswers()
    End Sub

    ''' <summary>
    ''' Passes the string's UTF-8 bytes to salvaLayoutSuDB as SqlXml without checking them, so
    ''' malformed text reaches the database, as the failed-save test needs.
    ''' </summary>
    Private Shared Function Xml(ByVal s As String) As SqlTypes.SqlXml
        Return New SqlTypes.SqlXml(New IO.MemoryStream(System.Text.Encoding.UTF8.GetBytes(s)))
    End Function

    <Fact>
    Public Sub ALayoutIsInsertedThenUpdatedAndReadBack()
        ' A random form name, "F" plus 12 hex characters, keeps this test's Layout rows apart from
        ' every other run, which the counts below rely on.
        Dim form = "F" & Guid.NewGuid().ToString("N").Substring(0, 12)
        Assert.True(ContactApp.salvaLayoutSuDB("tester", form, "GridEX", Xml("<Layout><A>1</A></Layout>"), "Default"))
        Assert.Equal("<Layout><A>1</A></Layout>", ContactApp.loadLayoutByPK("tester", form, "GridEX", "Default"))
        ' Saving the same user, form, object and key again updates the one row: the count below
        ' stays 1.
        Assert.True(ContactApp.salvaLayoutSuDB("tester", form, "GridEX", Xml("<Layout><A>2</A></Layout>"), "Default"))
        Assert.Equal("<Layout><A>2</A></Layout>", ContactApp.loadLayoutByPK("tester", form, "GridEX", "Default"))
        Assert.Equal(1, CInt(StandIn.Scalar("SELECT COUNT(*) FROM Layout WHERE Form = @p0", form)))
        Assert.Equal("tester", StandIn.Scalar("SELECT UserMod FROM Layout WHERE Form = @p0", form))
    End Sub

    <Fact>
    Public Sub LayoutsAreKeptApartByUserAndKey()
        Dim form = "F" & Guid.NewGuid().ToString("N").Substring(0, 12)
        Assert.True(ContactApp.salvaLayoutSuDB("tester", form, "GridEX", Xml("<L>a</L>"), "Default"))
        Assert.True(ContactApp.salvaLayoutSuDB("altro", form, "GridEX", Xml("<L>b</L>"), "Default"))
        Assert.True(ContactApp.salvaLayoutSuDB("tester", form, "GridEX", Xml("<L>c</L>"), "Vista2"))
        Assert.Equal("<L>a</L>", ContactApp.loadLayoutByPK("tester", form, "GridEX", "Default"))
        Assert.Equal("<L>b</L>", ContactApp.loadLayoutByPK("altro", form, "GridEX", "Default"))
        Assert.Equal("<L>c</L>", ContactApp.loadLayoutByPK("tester", form, "GridEX", "Vista2"))
        Assert.Null(ContactApp.loadLayoutByPK("tester", form, "Altra", "Default"))
    End Sub

    <Fact>
    Public Sub AFailedLayoutSaveStoresNothing()
        Dim form = "F" & Guid.NewGuid().ToString("N").Substring(0, 12)
        ' Layout is an xml column: text that is not XML makes the write fail and the transaction roll back.
        Assert.False(ContactApp.salvaLayoutSuDB("tester", form, "GridEX", Xml("<non chiuso>"), "Default"))
        ' Counted in the table itself, so any row left behind by the failed save would show as 1.
        Assert.Equal(0, CInt(StandIn.Scalar("SELECT COUNT(*) FROM Layout WHERE Form = @p0", form)))
    End Sub

    <Fact>
    Public Sub AUserWithAPasswordIsLetInWithTheRightOneAndKeepsItsGroup()
        ' The current user's shared Utenti row is changed below, so its group is read first for
        ' the Finally to put back.
        Dim gruppo = StandIn.Scalar("SELECT Gruppo FROM Utenti WHERE Nome = @p0", Environment.UserName)
        StandIn.Scalar("UPDATE Utenti SET Password = @p1, Gruppo = @p2 WHERE Nome = @p0", Environment.UserName, "giusta", "Magazzino")
        ' The callback returns False for any form other than frmLogin and, for the login, types
        ' the password just stored and clicks OK.
        Gui.OnShown(Function(frm)
                        Dim login = TryCast(frm, frmLogin)
                        If login Is Nothing Then Return False
                        login.PasswordTextBox.Text = "giusta"
                        login.OK.PerformClick()
                        Return True
                    End Function)
        Try
            Dim u As New UtenteContact()
            Dim ok As Boolean
            Gui.Run(Sub()
                        ok = u.controlloAccesso()
                        u.Show()
                    End Sub)
            Assert.True(ok)
            ' The label is followed by two tabs; Magazzino is the group written above, so the user
            ' keeps the row's group after logging in.
            Assert.Contains("Gruppo: " & vbTab & vbTab & "Magazzino", Gui.Messages.Last())
        Finally
            ' Runs even when an assertion fails: clears the password and restores the saved group.
            StandIn.Scalar("UPDATE Utenti SET Password = NULL, Gruppo = @p1 WHERE Nome = @p0", Environment.UserName, gruppo)
        End Try
    End Sub

    <Fact>
    Public Sub DesVarByChiaveGivesThatKeysRowsBySequence()
        Dim chiave = "K" & Guid.NewGuid().ToString("N").Substring(0, 12)
        ' Sequences go in as 3, 1, 2, so the expected 1, 2, 3 order proves getDesVarByChiave sorts
        ' by Sequenza, not by insertion.
        For Each s In {3, 1, 2}
            StandIn.Scalar("INSERT INTO Desvar (ID, Chiave, Sequenza, Descrizione, Tag, UserIns, DtaIns) VALUES (@p0, @p1, @p2, @p3, @p4, 'test', GETDATE())",
                           Guid.NewGuid(), chiave, s, "Voce " & s, CStr(s))
        Next
        ' A row whose key only starts with chiave must not come back, so the match is on the whole
        ' key.
        StandIn.Scalar("INSERT INTO Desvar (ID, Chiave, Sequenza, Descrizione, Tag, UserIns, DtaIns) VALUES (@p0, @p1, 0, 'Altra', '0', 'test', GETDATE())",
                       Guid.NewGuid(), chiave & "X")
        Dim o As Object = ContactApp.getDesVarByChiave(chiave)
        Dim t = CType(o, DataTable).Rows.Cast(Of DataRow)()
        Assert.Equal({"Voce 1", "Voce 2", "Voce 3"}, t.Select(Function(r) CStr(r("Descrizione"))).ToArray())
        Assert.Equal({"1", "2", "3"}, t.Select(Function(r) CStr(r("Tag"))).ToArray())
    End Sub

    <Fact>
    Public Sub CountFileTmpCountsTheRowsOfThatFileOnly()
        Dim file = "P" & Guid.NewGuid().ToString("N").Substring(0, 12) & ".ETI"
        For Each n In {"1000001", "1000002"}
            StandIn.Scalar("INSERT INTO Rs_TMP_Produzione_Ixrolix (num_ordine, filename, qta) VALUES (@p0, @p1, 1)", n, file)
        Next
        ' Two rows for this file give 2; a longer name that ends with it gives 0, so countFileTmp
        ' matches the whole filename.
        Assert.Equal(2, MagazzinoRSApp.countFileTmp(file))
        Assert.Equal(0, MagazzinoRSApp.countFileTmp("altro_" & file))
    End Sub
End Class
