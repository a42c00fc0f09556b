''' <summary>
''' Shared helpers around one shared Contact dataset and the grid control's layouts: reading Desvar
''' rows by key, turning a grid's nested layouts into FolderView entries that mark the current one,
''' and saving or loading a layout's XML per user, form, object and key in the Layout table. Saving
''' updates an existing row or inserts a new one inside a single transaction. The remaining
''' functions derive display names for columns and pick unused names for custom groups.
''' </summary>
Public Class ContactApp

    ''' <summary>
    ''' One Contact instance, created when the class is first used and shared by every caller of
    ''' getDataSource.
    ''' </summary>
    Private Shared datasource As New Contact
    Public Shared MessageCaption As String = "Magazzino.RS"

    Public Shared ReadOnly Property getDataSource As Contact
        Get
            Return datasource
        End Get
    End Property


    ''' <summary>
    ''' Each call builds its own adapter and table, so callers never share the returned rows.
    ''' </summary>
    Public Shared Function getDesVarByChiave(ByVal chiave As String) As Contact.DesvarDataTable
        Dim ta As New ContactTableAdapters.DesvarTableAdapter
        Dim tm As New Contact.DesvarDataTable
        ta.FillByChiave(tm, chiave)
        Return tm
    End Function

    ''' <summary>
    ''' Get All Grid's View defined for the user
    ''' </summary>
    Public Shared Function GetDefinedViews(ByVal GridEx As Janus.Windows.GridEX.GridEX) As FolderView()
        Dim a As Integer

        Dim fullLayout As New ArrayList

        Dim fv As Janus.Windows.GridEX.GridEXLayout
        ' The current layout is read once, before the walk, and is only used to flag the matching
        ' view.
        fv = GridEx.CurrentLayout

        AddViews(GridEx.Layouts, fullLayout)

        ' With no visible layouts this declares views(-1), an empty array, and the loop below does
        ' not run.
        Dim views(fullLayout.Count - 1) As FolderView


        For a = 0 To fullLayout.Count - 1
            Dim layout As Janus.Windows.GridEX.GridEXLayout = CType(fullLayout(a), Janus.Windows.GridEX.GridEXLayout)
            views(a) = New FolderView(layout.Description, ContentViewType.GridView, layout.Key)
            If Not fv Is Nothing Then
                ' When the grid has no current layout, Selected keeps its default for every view.
                views(a).Selected = (fv.Key = views(a).LayoutName)
            End If
        Next
        Return views
    End Function


    ''' <summary>
    ''' Walks depth-first, adding each parent before its children; a layout tagged NOSHOW is left
    ''' out, but its child layouts are still visited.
    ''' </summary>
    Private Shared Sub AddViews(ByVal layouts As Janus.Windows.GridEX.GridEXLayoutCollection, ByVal list As ArrayList)
        Dim l As Janus.Windows.GridEX.GridEXLayout
        For Each l In layouts
            If CType(l.Tag, String) <> "NOSHOW" Then
                list.Add(l)
            End If
            AddViews(l.ChildLayouts, list)
        Next
    End Sub

    Public Shared Function salvaLayoutSuDB(ByVal Utente As String, ByVal NomeForm As String, ByVal NomeObj As String, ByVal stream As SqlTypes.SqlXml, ByVal key As String) As Boolean
        Dim ta As New ContactTableAdapters.LayoutTableAdapter
        Dim tm As New Contact.LayoutDataTable
        Dim tRow As Contact.LayoutRow
        Dim result As Integer
        Dim ok As Boolean
        Dim objConn As New SqlClient.SqlConnection
        Dim objTx As SqlClient.SqlTransaction = Nothing

        objConn.ConnectionString = My.Settings.CnnContact
        Try
            objConn.Open()
            ta.Connection = objConn
            ' The read and every write below run on this transaction and commit or roll back
            ' together.
            objTx = TableAdapterHelper.BeginTransaction(ta)
            result = ta.FillByPK(tm, NomeForm, NomeObj, Utente, key)
            ' Only exactly one match is updated in place; zero matches, or more than one, lead to
            ' inserting a new row.
            If result = 1 Then
                tRow = tm.Rows(0)
                tRow.Layout = stream.ToString()
                ta.Update(tm)
                tm.AcceptChanges()
            Else
                tRow = tm.NewLayoutRow()
                tRow.ID = Guid.NewGuid
                tRow.NomeObj = NomeObj
                tRow.Form = NomeForm
                tRow.Utente = Utente
                tRow.Layout = stream.ToString()
                tRow.layout_key = key
                tRow.UserIns = Utente
                tRow.DtaIns = Now
                tm.Rows.Add(tRow)
                ta.Update(tm)
                tm.AcceptChanges()
            End If
            ' tRow is set in both branches, so this second write targets either the updated row or
            ' the new one by its ID.
            ta.UpdateLayout(stream, Utente, Now, tRow.ID)

            objTx.Commit()
            ok = True
        Catch ex As Exception
            If objTx IsNot Nothing Then objTx.Rollback()
            ok = False
        Finally
            If objTx IsNot Nothing Then objTx.Dispose()
            objConn.Close()
        End Try
        Return ok
    End Function

    Public Shared Function loadLayoutByPK(ByVal Utente As String, ByVal NomeForm As String, ByVal NomeObj As String, ByVal key As String) As String
        Dim ta As New ContactTableAdapters.LayoutTableAdapter
        Try
            Return ta.getLayout(NomeForm, NomeObj, Utente, key)
        Catch ex As Exception
            ' Any exception is turned into Nothing for the caller.
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Uses the Caption first, then the Tag, then the Key. With Caption "", Tag Nothing and Key
    ''' "Qta", the result is "Qta".
    ''' </summary>
    Public Shared Function GetColumnFriendlyName(ByVal column As Janus.Windows.GridEX.GridEXColumn) As String
        If column.Caption.Length = 0 Then
            If Not (column.Tag Is Nothing) Then
                Return column.Tag
            Else
                Return column.Key
            End If
        Else
            Return column.Caption
        End If
    End Function

    ''' <summary>
    ''' Appends index to objName and retries with index + 1 until no Key matches, ignoring case.
    ''' With objName "Group", index 1 and keys "group1" and "Group2", the result is "Group3".
    ''' </summary>
    Public Shared Function GetCustomGroupName(ByVal groupRows As ICollection, ByVal objName As String, ByVal index As Integer) As String
        Dim newName As String = objName & index
        Dim c As Janus.Windows.GridEX.GridEXCustomGroup
        For Each c In groupRows
            If String.Compare(c.Key, newName, True) = 0 Then
                Return GetCustomGroupName(groupRows, objName, index + 1)
            End If
        Next
        Return newName
    End Function

    ''' <summary>
    ''' Uses the same search as GetCustomGroupName, but checks each row's GroupCaption.
    ''' </summary>
    Public Shared Function GetCustomGroupRowName(ByVal groupRows As ICollection, ByVal objName As String, ByVal index As Integer) As String
        Dim newName As String = objName & index
        Dim c As Janus.Windows.GridEX.GridEXCustomGroupRow
        For Each c In groupRows
            If String.Compare(c.GroupCaption, newName, True) = 0 Then
                Return GetCustomGroupRowName(groupRows, objName, index + 1)
            End If
        Next
        Return newName
    End Function
End Class
