Imports System.Reflection
Imports System.Windows.Forms

' Runs the program's forms on one UI thread for the whole test run, and answers the dialogs they open:
' message boxes (their texts are kept in Messages) and the forms a test registers an answer for.
Public Class Gui
    Private Shared host As Form
    Public Shared ReadOnly Messages As New List(Of String)
    ' The button text to press in the next message boxes (Yes/No/OK...); OK or the first button when empty.
    Public Shared ReadOnly MessageAnswers As New Queue(Of String)
    Private Shared ReadOnly answers As New List(Of Func(Of Form, Boolean))

    Private Shared Sub Start()
        If host IsNot Nothing Then Return
        Dim ready As New Threading.ManualResetEvent(False)
        Dim t As New Threading.Thread(Sub()
                                          host = New Form With {.ShowInTaskbar = False, .Opacity = 0}
                                          Dim timer As New Timer With {.Interval = 100}
                                          AddHandler timer.Tick, AddressOf Answer
                                          timer.Start()
                                          Dim h = host.Handle
                                          AddHandler host.Shown, Sub() ready.Set()
                                          Application.Run(host)
                                      End Sub)
        t.IsBackground = True
        t.SetApartmentState(Threading.ApartmentState.STA)
        t.Start()
        ready.WaitOne()
    End Sub

    ' Runs the action on the UI thread and rethrows what it threw.
    Public Shared Sub Run(ByVal action As Action)
        SyncLock answers
            Start()
        End SyncLock
        Dim err As Exception = Nothing
        host.Invoke(New MethodInvoker(Sub()
                                          Try
                                              action()
                                          Catch ex As Exception
                                              err = ex
                                          End Try
                                      End Sub))
        If err IsNot Nothing Then Throw New Exception(err.Message, err)
    End Sub

    ' Shows frmMain's default instance (the one the views call) and clicks its menu item; returns the view it opened.
    Public Shared Function ApriVista(Of T As Control)(ByVal voce As String) As T
        Dim v As T = Nothing
        Run(Sub()
                Dim f = GalriDor.My.MyProject.Forms.frmMain
                f.Show()
                Application.DoEvents()
                f.ExplorerBar1.Controls.OfType(Of Button)().First(Function(b) b.Text = voce).PerformClick()
                Application.DoEvents()
                v = f.uiPanelViewContainer.Controls.OfType(Of T)().Single()
            End Sub)
        Return v
    End Function

    ' The DataGridView that shows the grid's rows.
    Public Shared Function Righe(ByVal g As Janus.Windows.GridEX.GridEX) As DataGridView
        Return CType(GetType(Janus.Windows.GridEX.GridEX).GetField("View", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(g), DataGridView)
    End Function

    ' Clicks the main window's command found by its captions in the bar, e.g. "Impostazioni", "Salva".
    Public Shared Sub Comando(ByVal ParamArray testi() As String)
        Run(Sub()
                Dim items As ToolStripItemCollection = GalriDor.My.MyProject.Forms.frmMain.UiCommandBar1.Items
                Dim it As ToolStripItem = Nothing
                For Each t In testi
                    it = items.Cast(Of ToolStripItem)().First(Function(x) x.Text = t)
                    If TypeOf it Is ToolStripDropDownItem Then items = CType(it, ToolStripDropDownItem).DropDownItems
                Next
                it.PerformClick()
                Application.DoEvents()
            End Sub)
    End Sub

    ' Closes the windows a test opened: the main window, reports and dialogs.
    Public Shared Sub Chiudi()
        Run(Sub()
                For Each f As Form In Application.OpenForms.Cast(Of Form)().Where(Function(x) x IsNot host).ToList()
                    f.Close()
                Next
            End Sub)
    End Sub

    ' The next open form for which the handler returns True is answered by it.
    Public Shared Sub OnShown(ByVal handler As Func(Of Form, Boolean))
        SyncLock answers
            answers.Add(handler)
        End SyncLock
    End Sub

    Public Shared Sub ClearAnswers()
        SyncLock answers
            answers.Clear()
        End SyncLock
        Messages.Clear()
        MessageAnswers.Clear()
    End Sub

    Private Shared Sub Answer(ByVal sender As Object, ByVal e As EventArgs)
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If f Is host OrElse Not f.Visible Then Continue For
            Dim t = f.GetType()
            If t.Name = "MessageBoxForm" Then
                Messages.Add(CStr(t.GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)))
                Dim buttons = CType(t.GetField("buttons", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f), Button())
                Dim want = If(MessageAnswers.Count > 0, MessageAnswers.Dequeue(), "OK")
                Dim b = buttons.FirstOrDefault(Function(x) x IsNot Nothing AndAlso x.Text.Replace("&", "") = want)
                If b Is Nothing Then b = buttons.First(Function(x) x IsNot Nothing)
                b.PerformClick()
                Return
            End If
            SyncLock answers
                For Each h In answers.ToList()
                    If h(f) Then
                        answers.Remove(h)
                        Return
                    End If
                Next
            End SyncLock
        Next
    End Sub
End Class
