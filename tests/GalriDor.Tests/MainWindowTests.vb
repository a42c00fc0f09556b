Imports GalriDor

''' <summary>
''' Tests of frmMain's start-up: the menu built from the database, and the checks on the Windows
''' user and password.
''' </summary>
Public Class MainWindowTests
    ''' <summary>
    ''' Runs before each test, clearing handlers, button texts and messages left by earlier tests.
    ''' </summary>
    Public Sub New()
        StandIn.Start()
        Gui.ClearAnswers()
    End Sub

    ''' <summary>
    ''' Builds a new frmMain rather than the default instance, shows it on the Gui thread and pumps
    ''' messages; it returns the form even when start-up closed it, which the tests read through
    ''' IsDisposed.
    ''' </summary>
    Private Shared Function Avvia() As frmMain
        Dim f As frmMain = Nothing
        Gui.Run(Sub()
                    f = New frmMain()
                    f.Show()
                    Application.DoEvents()
                End Sub)
        Return f
    End Function

    <Fact>
    Public Sub TheMenuComesFromMenuGroupsAndMenuButtons()
        Dim g = Guid.NewGuid()
        ' Group and button get new Guids so the Finally deletes exactly these rows; FormName is
        ' NULL and the item must show it as "".
        StandIn.Scalar("INSERT INTO MenuGroups (ID, GroupName, ImageNumber) VALUES (@p0, @p1, 0)", g, "Gruppo di prova")
        StandIn.Scalar("INSERT INTO MenuButtons (ID, ID_Group, ButtonName, ImageNumber, ObjectName, SQL, FormName, seq) VALUES (@p0, @p1, @p2, 0, @p3, @p4, NULL, 1)",
                       Guid.NewGuid(), g, "Voce di prova", "GalriDor.SQLQueryView2", "SELECT * FROM Desvar")
        Try
            Dim f = Avvia()
            Gui.Run(Sub()
                        ' Single fails on none or more than one, so the new group must appear once
                        ' and hold only the one item.
                        Dim gruppo = f.ExplorerBar1.Groups.Single(Function(x) x.Text = "Gruppo di prova")
                        Dim voce = CType(gruppo.Items.Single(), MainExplorerBarItem)
                        Assert.Equal("Voce di prova", voce.Text)
                        Assert.Equal("GalriDor.SQLQueryView2", voce.ObjectName)
                        Assert.Equal("", voce.FormName)
                        ' "Produzione" comes from rows already in the database, so the added group
                        ' must not replace the existing menu.
                        Assert.Contains(f.ExplorerBar1.Groups, Function(x) x.Text = "Produzione")
                        f.Close()
                    End Sub)
        Finally
            ' Buttons are deleted before their group, which they reference through ID_Group.
            StandIn.Scalar("DELETE FROM MenuButtons WHERE ID_Group = @p0", g)
            StandIn.Scalar("DELETE FROM MenuGroups WHERE ID = @p0", g)
        End Try
    End Sub

    <Fact>
    Public Sub AUserNotInUtentiIsRefused()
        ' Renames the current Windows user's row so no Utenti row has that name; the Finally
        ' renames it back.
        StandIn.Scalar("UPDATE Utenti SET Nome = @p1 WHERE Nome = @p0", Environment.UserName, "altro")
        Try
            Dim f = Avvia()
            Assert.True(f.IsDisposed)
            Assert.Contains("Utente sconosciuto!", Gui.Messages)
        Finally
            StandIn.Scalar("UPDATE Utenti SET Nome = @p0 WHERE Nome = @p1", Environment.UserName, "altro")
        End Try
    End Sub

    <Fact>
    Public Sub AWrongPasswordThreeTimesIsRefused()
        StandIn.Scalar("UPDATE Utenti SET Password = @p1 WHERE Nome = @p0", Environment.UserName, "segreta")
        Dim tentativi = 0
        ' One handler per expected login window: each answers one window and is then removed, so a
        ' fourth window would stay unanswered.
        For i = 1 To 3
            Gui.OnShown(Function(frm)
                            Dim login = TryCast(frm, frmLogin)
                            If login Is Nothing Then Return False
                            ' The three handlers share this counter, which must reach exactly 3.
                            tentativi += 1
                            login.PasswordTextBox.Text = "sbagliata"
                            login.OK.PerformClick()
                            Return True
                        End Function)
        Next
        Try
            Dim f = Avvia()
            Assert.True(f.IsDisposed)
            Assert.Equal(3, tentativi)
            Assert.Contains("Password errata!", Gui.Messages)
        Finally
            ' Clears the password set above, even when an assertion failed.
            StandIn.Scalar("UPDATE Utenti SET Password = NULL WHERE Nome = @p0", Environment.UserName)
        End Try
    End Sub

    <Fact>
    Public Sub TheRightPasswordLogsInWithOkButNotWithAnnulla()
        StandIn.Scalar("UPDATE Utenti SET Password = @p1 WHERE Nome = @p0", Environment.UserName, "segreta")
        Try
            ' First Annulla, then OK, with the right password both times; only OK may leave the
            ' main form open, and it is then closed on its UI thread.
            For Each ok In {False, True}
                Gui.OnShown(Function(frm)
                                Dim login = TryCast(frm, frmLogin)
                                If login Is Nothing Then Return False
                                login.PasswordTextBox.Text = "segreta"
                                If ok Then login.OK.PerformClick() Else login.Cancel.PerformClick()
                                Return True
                            End Function)
                Dim f = Avvia()
                Assert.Equal(ok, Not f.IsDisposed)
                If ok Then Gui.Run(AddressOf f.Close)
            Next
            ' No message box may appear in either run.
            Assert.Empty(Gui.Messages)
        Finally
            StandIn.Scalar("UPDATE Utenti SET Password = NULL WHERE Nome = @p0", Environment.UserName)
        End Try
    End Sub
End Class
