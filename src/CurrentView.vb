' Loads content-view controls by type name from an assembly that is loaded once in the
' constructor. It hosts each one in the main form's uiPanelViewContainer and merges its commands
' into the form. The main form is late-bound through an Object. A view must load successfully
' before GetDefinedViews, setView or a focus event are used, because these all go through myView.
Imports log4net
Public Class CurrentView
    Dim myAssembly As Reflection.Assembly
    Dim myAssemblyName As String
    Dim myCurrentType As Type
    Dim myFrmMain As Object
    ''' <summary>
    ''' WithEvents makes getFocusEventManager follow whichever view is currently assigned.
    ''' </summary>
    Private WithEvents myView As ContentViewControl
    Public myVisualStyle As Janus.Windows.Common.VisualStyleManager

    Private Shared ReadOnly logger As ILog = LogManager.GetLogger(GetType(CurrentView))

    Public Sub New(ByRef myFrmMain As Object, ByVal myAssemblyName As String, ByRef vs As Janus.Windows.Common.VisualStyleManager)
        Try
            Me.myFrmMain = myFrmMain
            Me.myVisualStyle = vs
            Me.myAssemblyName = myAssemblyName
            ' A failure is only logged, so myAssembly stays Nothing and later loads fail in
            ' LoadObjectView's Catch.
            myAssembly = System.Reflection.Assembly.LoadFrom(myAssemblyName)
        Catch ex As Exception
            logger.Error(ex.Message)
        End Try
    End Sub

    Public Function LoadObjectView(ByRef BBI As MainExplorerBarItem) As Boolean
        Dim frmW As New frmSplashWait
        Try


            ' Disposing a control removes it from its parent's Controls, so the loop runs over a
            ' copy.
            For Each c As Control In New ArrayList(CType(myFrmMain.uiPanelViewContainer.Controls, ICollection))
                c.Dispose()
            Next

            Application.DoEvents()

            frmW.Show(myFrmMain)
            frmW.Update()

            myCurrentType = myAssembly.GetType(BBI.ObjectName)

            If myCurrentType Is Nothing Then
                MsgBox("L'oggetto " & BBI.ObjectName & " non esiste ?")
                logger.Error("Non riesco a caricare l'oggetto: " & BBI.ObjectName)
                frmW.Close()
                Return False
            End If

            ' The old view's commands are unmerged and the view is removed before the new one is
            ' created.
            If Not (myView Is Nothing) Then
                myFrmMain.commandManager.UnmergeCommandManager()
                myFrmMain.uiPanelViewContainer.Controls.Remove(myView)
                Me.myView = Nothing
                GC.Collect()
            End If
            Me.myView = Nothing

            ' The container stays hidden while the new view is built and docked; the Catch makes
            ' it visible again.
            myFrmMain.uiPanelViewContainer.visible = False
            myView = CType(Activator.CreateInstance(myCurrentType), ContentViewControl)
            myView.view(BBI.SQL, BBI.Text)

            If TypeOf myView Is GridExContentViewControl Then
                CType(myView, GridExContentViewControl).formName = BBI.FormName
            End If

            myFrmMain.uiPanelViewContainer.Controls.Add(myView)
            myFrmMain.commandManager.MergeCommandManager(myView.cmdManager)

            myView.Dock = DockStyle.Fill

            Application.DoEvents()
            myFrmMain.uiPanelViewContainer.visible = True
            Application.DoEvents()
            frmW.Close()

            logger.Debug("Ho caricato --> " & BBI.ObjectName)
            Return True
        Catch ex As Exception
            frmW.Close()
            myFrmMain.uiPanelViewContainer.visible = True
            MsgBox("Errore nel caricamento dell'oggetto! : " & ex.Message)
            logger.Error(ex.Message)
            Return False
        End Try

    End Function

    Public Sub getFocusEventManager() Handles myView.getFocusEvent
        If myView.getContetViewType = ContentViewControl.ContentViewType.GridView Then
            ' This uses the frmMain default instance, not myFrmMain, and only grid views trigger
            ' it.
            frmMain.caricaLayoutGrid()
        End If
    End Sub

    Public Function GetDefinedViews() As FolderView()
        Return myView.GetDefinedViews()
    End Function

    ''' <summary>The grid of the current view, for the main window's field chooser; Nothing for other views.</summary>
    Public ReadOnly Property griglia() As Janus.Windows.GridEX.GridEX
        Get
            If TypeOf myView Is GridExContentViewControl Then Return CType(myView, GridExContentViewControl).currentGrid
            Return Nothing
        End Get
    End Property

    Public Sub setView(ByVal view As FolderView)
        myView.setView(view)
    End Sub

End Class
