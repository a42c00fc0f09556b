' A grid-based content view that turns toolbar commands into grid formatting dialogs, layout
' saving and loading, and layout creation or deletion. Clicks from the command bar and the main
' command manager go to cmdPress, which maps each key to an action. Clicks on the merged secondary
' manager go to the overridable cmdPressP. Layouts are stored in the database as XML, keyed by
' user, tableName, grid name and layout key. Every operation works on currentGrid, which is
' dereferenced without a null check and so must be assigned before any command arrives.
Imports log4net
Imports Janus.Windows.UI.CommandBars

Public Class GridExContentViewControl
    Inherits GalriDor.ContentViewControl

    Private Shared ReadOnly logger As ILog = LogManager.GetLogger(GetType(GridExContentViewControl))

    Dim vs As Janus.Windows.Common.VisualStyleManager
    Private layouts As New Collection
    ''' <summary>
    ''' The grid that every command, save, load and layout operation acts on; derived controls
    ''' assign it.
    ''' </summary>
    Protected Friend currentGrid As Janus.Windows.GridEX.GridEX
    Dim sFormName As String

    Public Overrides ReadOnly Property cmdManager() As Janus.Windows.UI.CommandBars.UICommandManager
        Get
            Return CommandManager
        End Get
    End Property
    Public Property formName() As String
        Get
            Return sFormName
        End Get
        Set(ByVal value As String)
            sFormName = value
            ' A non-empty name resolves myFormType by loading the application's own executable and
            ' looking up that full type name; an unknown name gives Nothing from GetType rather
            ' than an exception, so the catch mainly covers load failures.
            If sFormName <> "" Then
                Try
                    myAssembly = System.Reflection.Assembly.LoadFrom(My.Application.Info.AssemblyName + ".exe")
                    myFormType = myAssembly.GetType(formName)
                Catch ex As Exception
                    logger.Error("Errore-formName=" + formName)
                    MsgBox("Attenzione errore di configurazione conttare il programmatore:formName=" + formName)
                Finally
                End Try
            End If
        End Set
    End Property
    Protected myAssembly As System.Reflection.Assembly
    Protected myFormType As Type
    Protected frmOBJ As frmData

    Public Overrides Function cmdPress(ByVal e As Janus.Windows.UI.CommandBars.CommandEventArgs) As Boolean

        ' A recognized key runs its action and returns True; any other key returns False, which
        ' makes the click handler show an unknown-command message.
        Select Case e.Command.Key
            Case cmdFormattaGriglia.Key
                frmFormatView.ShowDialog(currentGrid, Me.ParentForm)
            Case cmdFormattaCondizioni.Key
                frmFormatConditions.ShowDialog(currentGrid, Me.ParentForm)
            Case cmdFormattaCampi.Key
                frmFieldChooser.Show(currentGrid, Me.ParentForm)
            Case cmdSalva.Key
                SaveSettings()
            Case cmdEdita.Key
                Edit()
            Case cmdNuovo.Key
                addNew()
            Case cmdSalvaGrid.Key
                UpdateChanges()
            Case cmdFormattaTutto.Key
                frmViewSummary.ShowDialog(currentGrid, Me.ParentForm, Nothing)
            Case cmdSalvaConNome.Key
                newLayout()
            Case cmdEliminaLayout.Key
                delView()
            Case cmdLoadLayout.Key
                LoadSettings()
            Case Else
                Return False
        End Select
        Return True
    End Function

    ''' <summary>
    ''' Empty hook that derived controls override to create a new record.
    ''' </summary>
    Public Overridable Sub addNew()

    End Sub

    Public Overrides Sub SaveSettings()
        Dim nome As String
        Dim ctlName As String
        Dim nFunzione As String
        Dim dataLayout As System.Data.SqlTypes.SqlXml
        Dim stream As System.IO.MemoryStream
        stream = New System.IO.MemoryStream()

        nome = frmMain.MioUtente.CurrentUserName()
        nFunzione = Name
        ctlName = currentGrid.Name
        ' The layout is written to a memory stream and wrapped as SqlXml; the record is always
        ' saved under key "Default" for the current user.
        currentGrid.SaveLayoutFile(stream)
        dataLayout = New System.Data.SqlTypes.SqlXml(stream)
        salvaLayoutSuDB(nome, tableName, ctlName, dataLayout, "Default")
    End Sub
    Public Overrides Sub LoadSettings(Optional ByVal key As String = "Default")
        Dim nome As String
        Dim ctlName As String
        Dim nFunzione As String
        nome = frmMain.MioUtente.CurrentUserName
        nFunzione = Name
        ctlName = currentGrid.Name
        Dim layout As String = loadLayoutByPK(nome, tableName, ctlName, key)
        ' If the current user has no record, the shared "Default" user's record is used; if
        ' neither exists, the grid keeps its present layout.
        If layout Is Nothing Then layout = loadLayoutByPK("Default", tableName, ctlName, key)
        If Not layout Is Nothing Then

            Dim encoding As New System.Text.UTF8Encoding()
            ' The stored XML string is turned back into UTF-8 bytes for LoadLayoutFile, and the
            ' main form then refreshes its layout list.
            Dim stream As New System.IO.MemoryStream(encoding.GetBytes(layout))
            currentGrid.LoadLayoutFile(stream)
            frmMain.caricaLayoutGrid()
        End If
    End Sub

    Public Overrides Function GetDefinedViews() As FolderView()
        Return ContactApp.GetDefinedViews(currentGrid)
    End Function
    Public Overrides Sub setView(ByVal folderView As FolderView)
        Dim oDataSource As Object
        ' The data source is taken from the current layout if there is one, otherwise from the
        ' grid, and is reattached so the newly selected layout stays bound.
        If Not currentGrid.CurrentLayout Is Nothing Then
            oDataSource = currentGrid.CurrentLayout.DataSource
        Else
            oDataSource = currentGrid.DataSource
        End If

        currentGrid.CurrentLayout = currentGrid.FindLayout(folderView.LayoutName)
        currentGrid.CurrentLayout.DataSource = oDataSource

    End Sub
    Public Overrides ReadOnly Property getContetViewType() As ContentViewControl.ContentViewType
        Get
            Return ContentViewControl.ContentViewType.GridView
        End Get
    End Property
    Public Sub delView()
        Dim oDataSource As Object
        Dim oLayout As Janus.Windows.GridEX.GridEXLayout = Nothing

        ' If no layout is current, the loop ends with oLayout holding the last layout enumerated,
        ' so that one is the layout removed.
        For Each oLayout In currentGrid.Layouts
            If oLayout.IsCurrentLayout Then Exit For
        Next

        ' Removal only happens while more than one layout exists, so the grid always keeps at
        ' least one; with two layouts, deleting the current one makes index 0 current with the old
        ' data source.
        If Not oLayout Is Nothing And currentGrid.Layouts.Count > 1 Then
            oDataSource = oLayout.DataSource
            currentGrid.Layouts.Remove(oLayout)
            currentGrid.CurrentLayout = currentGrid.Layouts(0)
            currentGrid.CurrentLayout.DataSource = oDataSource
            frmMain.caricaLayoutGrid()
        Else
            MsgBox("Attenzione non c'è nessun layout da eliminare!")
        End If
    End Sub
    Public Sub newLayout()
        Dim foDialog As NuovoLayoutDialog
        Dim oLayout As Janus.Windows.GridEX.GridEXLayout
        foDialog = New NuovoLayoutDialog
        ' The dialog returns the new key at index 0 and its description at index 1; an empty key
        ' skips creation.
        Dim asNome() As String = foDialog.nuovoLayout(Me)
        foDialog.Dispose()
        If asNome(0) <> "" Then
            ' GetLayout captures the grid's present state as a new layout, which is added and made
            ' current.
            oLayout = currentGrid.GetLayout()
            oLayout.Key = asNome(0)
            oLayout.Description = asNome(1)
            currentGrid.Layouts.Add(oLayout)
            currentGrid.CurrentLayout = oLayout
            frmMain.caricaLayoutGrid()
        End If
    End Sub

    Private Sub uiPanelViewContainer_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles uiPanelViewContainer.Click

    End Sub

    Private Sub uiPanelView_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles uiPanelView.Click
    End Sub

    ''' <summary>
    ''' Both the command bar and the command manager route clicks here.
    ''' </summary>
    Private Sub commandManager_CommandClick(ByVal sender As Object, ByVal e As Janus.Windows.UI.CommandBars.CommandEventArgs) Handles UiCommandBar1.CommandClick, CommandManager.CommandClick
        If Not cmdPress(e) Then MsgBox("Comando non conosciuto")
    End Sub

    Private Sub GridExContentViewControl_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Merging on load makes the secondary manager's commands available alongside the main
        ' ones.
        CommandManager.MergeCommandManager(CommandManagerP)
    End Sub

    Private Sub CommandManagerP_CommandClick(ByVal sender As Object, ByVal e As CommandEventArgs) Handles CommandManagerP.CommandClick
        If Not Me.cmdPressP(sender, e) Then MsgBox("Funzione non implementata")
    End Sub

    ''' <summary>
    ''' Returns True by default, so no "not implemented" message appears unless an override returns
    ''' False.
    ''' </summary>
    Public Overridable Function cmdPressP(ByVal sender As Object, ByVal e As CommandEventArgs) As Boolean
        Return True
    End Function
End Class
