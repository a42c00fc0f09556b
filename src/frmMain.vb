Imports Janus.Windows.UI.CommandBars
Imports Janus.Windows.ExplorerBar

Public Class frmMain
    ''' <summary>
    ''' Checked for access in frmMain_Load and shown again by the cmdUtente command.
    ''' </summary>
    Public MioUtente As New UtenteContact
    ''' <summary>
    ''' Created at the end of frmMain_Load; the menu, view-list and command handlers all use it and
    ''' assume the load got that far.
    ''' </summary>
    Private cv As CurrentView
    ''' <summary>
    ''' True while lstViste is being filled, so that SelectedIndexChanged does not call cv.setView
    ''' during the reload.
    ''' </summary>
    Private caricamentoViste As Boolean
    Private Shared ReadOnly logger As log4net.ILog = log4net.LogManager.GetLogger(GetType(frmMain))

    Private Sub frmMain_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim l As New Log()
        ' When access is refused, Close is posted with BeginInvoke so that it runs after the Load
        ' handler returns, not inside it.
        If Not MioUtente.controlloAccesso() Then
            Me.BeginInvoke(New MethodInvoker(AddressOf Me.Close))
            Exit Sub
        End If
        frmSplashContact.Show()
        ' Update paints the splash at once, because the message loop is busy until Load ends.
        frmSplashContact.Update()
        Call New GalriDor.Menu(ExplorerBar1, ImageList1).Load()
        cv = New CurrentView(Me, GetType(ContentViewControl).Assembly.Location, VisualStyleManager)
        frmSplashContact.Close()
    End Sub

    Private Sub ExplorerBar1_ItemClick(ByVal sender As Object, ByVal e As ItemEventArgs) Handles ExplorerBar1.ItemClick
        If TypeOf e.Item Is MainExplorerBarItem Then
            Dim bbi As MainExplorerBarItem = CType(e.Item, MainExplorerBarItem)
            ' Il campo StartFilter del pulsante ("x,Campo,TypeCode;...") chiede il filtro iniziale prima di aprire la vista.
            ' Se la lettura fallisce l'errore va nel log e la vista, caricandosi, segnala la connessione mancante.
            Dim sf As String = ""
            Try
                ' The button text and object name are passed as parameters, so the values are
                ' never pasted into the SQL text.
                Using cn As New SqlClient.SqlConnection(My.Settings.CnnContact), cmd As New SqlClient.SqlCommand("SELECT StartFilter FROM dbo.MenuButtons WHERE ButtonName = @ButtonName AND ObjectName = @ObjectName", cn)
                    cmd.Parameters.AddWithValue("@ButtonName", bbi.Text)
                    cmd.Parameters.AddWithValue("@ObjectName", bbi.ObjectName)
                    cn.Open()
                    sf = fendalia.common.DbUtil.noNull(cmd.ExecuteScalar(), "")
                End Using
            Catch ex As Exception
                logger.Error(ex.Message)
            End Try
            If sf <> "" Then Call New frmStartFilter().avvia(sf)
            ' The view is loaded even when reading the start filter failed or returned nothing.
            cv.LoadObjectView(bbi)
        End If
    End Sub

    ' Elenca i layout della vista corrente; la scelta di uno lo rende corrente.
    Public Sub caricaLayoutGrid()
        caricamentoViste = True
        lstViste.Items.Clear()
        Dim viste() As FolderView = cv.GetDefinedViews()
        If Not viste Is Nothing Then
            For Each fv As FolderView In viste
                lstViste.Items.Add(fv)
                ' Only a view flagged Selected is made the list's selection, and caricamentoViste
                ' stops that from calling setView again.
                If fv.Selected Then lstViste.SelectedItem = fv
            Next
        End If
        caricamentoViste = False
    End Sub

    Private Sub lstViste_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstViste.SelectedIndexChanged
        If Not caricamentoViste AndAlso Not lstViste.SelectedItem Is Nothing Then
            cv.setView(CType(lstViste.SelectedItem, FolderView))
        End If
    End Sub

    Private Sub commandManager_CommandClick(ByVal sender As Object, ByVal e As CommandEventArgs) Handles commandManager.CommandClick
        Select Case e.Command.Key
            Case "cmdBackup"
                BackupDialog.ShowDialog(Me)
            Case "cmdConnessione"
                Dim cnn As String = New ConnectionBuilder().getStrCnn(Me)
                ' An empty result, for example a cancelled builder, keeps the saved connection
                ' string.
                If Not String.IsNullOrEmpty(cnn) Then My.Settings.CnnContact = cnn
            Case "cmdPrevisione"
                Dim dlg As New ProduzioneImportFileDialog()
                dlg.importFile()
                ' The import runs only when the file dialog closes with OK.
                If dlg.DialogResult = DialogResult.OK Then Call New ProduzioneManager(Nothing).importFilePrevisione(dlg.file)
            Case "cmdUtente"
                MioUtente.Show()
            Case "cmdCampi"
                ' The command does nothing until a view has loaded a grid.
                If Not cv.griglia Is Nothing Then frmShowFields.ShowDialog(cv.griglia, Me)
            Case "cmdInfo"
                frmSplashContact.Show(Me)
                Dim t As New Timer With {.Interval = 3000, .Enabled = True}
                ' The handler disposes the timer on its first tick, so the splash closes once,
                ' after about 3 seconds.
                AddHandler t.Tick, Sub()
                                       t.Dispose()
                                       frmSplashContact.Close()
                                   End Sub
            Case "cmdEsci"
                Me.Close()
        End Select
    End Sub
End Class
