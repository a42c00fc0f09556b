''' <summary>
''' Turns a grid column into a drop-down list whose entries come from the Desvar rows matching a
''' key, storing each row's tag and showing its description.
''' </summary>
Public Class GridUtil

    Public Shared Sub fillCombo(gridEx As Janus.Windows.GridEX.GridEX, colonna As String, chiave As String)
        Dim dt As Contact.DesvarDataTable
        Dim da As ContactTableAdapters.DesvarTableAdapter

        da = New ContactTableAdapters.DesvarTableAdapter
        dt = da.GetDataByChiave(chiave)

        ' The column is changed only when the lookup returned rows and the grid has a root table;
        ' otherwise it is left as it was.
        If dt.Rows.Count > 0 And Not gridEx.RootTable Is Nothing Then
            With gridEx.RootTable.Columns(colonna)
                .HasValueList = True
                With .ValueList
                    .PopulateValueList(dt.DefaultView, "tag", "descrizione")
                End With
                ' Editing uses the same list that is used for display, so edited cells offer
                ' exactly the loaded tags.
                .EditValueList = gridEx.RootTable.Columns(colonna).ValueList
                .EditType = Janus.Windows.GridEX.EditType.DropDownList
                .ColumnType = Janus.Windows.GridEX.ColumnType.Text
                .DefaultGroupInterval = Janus.Windows.GridEX.GroupInterval.Text
            End With
        End If

    End Sub


End Class
