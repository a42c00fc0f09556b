' Shows the result of an SQL query in a grid and lets it be edited when the query allows it. On
' load, a SqlQueryDataProvider is built from sql and tableName, filled, and its data table is
' bound to the grid. Its read-only flag decides whether the grid may add, delete and edit, and
' whether UpdateChanges saves. Edit and addNew send the Magazzino table to MovimentoMagDataForm,
' then refill the provider so the grid shows what the form changed.
Imports Janus.Windows.GridEX
Imports Janus.Windows.GridEX.EditControls
Public Class SQLQueryView2

    Private Sub SQLQueryView2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.DataProvider = New GalriDor.SqlQueryDataProvider(sql, tableName)
        Me.DataProvider.Fill()


        ' Binding comes after Fill, so the grid receives rows that are already loaded.
        Me.BindingSource1.DataSource = CType(Me.DataProvider, SqlQueryDataProvider).dataTable
        If CType(Me.DataProvider, SqlQueryDataProvider).isReadOnly Then
            Me.currentGrid.AllowAddNew = InheritableBoolean.False
            Me.currentGrid.AllowDelete = InheritableBoolean.False
            Me.currentGrid.AllowEdit = InheritableBoolean.False
        Else
            Me.currentGrid.AllowAddNew = InheritableBoolean.True
            Me.currentGrid.AllowDelete = InheritableBoolean.True
            Me.currentGrid.AllowEdit = InheritableBoolean.True
        End If

        ' This is applied only when the query returns this column; the stored integer codes 0, 1
        ' and 2 appear as labels in a dropdown.
        If Not Me.currentGrid.RootTable.Columns("flg_EscludiStampa") Is Nothing Then
            Me.currentGrid.RootTable.Columns("flg_EscludiStampa").Caption = "In stampa"
            Me.currentGrid.RootTable.Columns("flg_EscludiStampa").HasValueList = True
            Me.currentGrid.RootTable.Columns("flg_EscludiStampa").EditType = EditType.DropDownList
            Me.currentGrid.RootTable.Columns("flg_EscludiStampa").ValueList.Add(0, "Standard")
            Me.currentGrid.RootTable.Columns("flg_EscludiStampa").ValueList.Add(1, "Lavoro a 0")
            Me.currentGrid.RootTable.Columns("flg_EscludiStampa").ValueList.Add(2, "Prezzo e lavoro a 0")
        End If
    End Sub

    Public Overrides Function UpdateChanges() As Boolean
        ' When the provider is read-only, Update is skipped and the function returns its default,
        ' False.
        If Not CType(Me.DataProvider, SqlQueryDataProvider).isReadOnly Then
            UpdateChanges = Me.DataProvider.Update
        End If
    End Function

    ' On the Magazzino view the current document opens in the warehouse form; other views open FormName.
    Public Overrides Sub Edit()
        If Me.tableName = "Magazzino" Then
            Call New MovimentoMagDataForm().edit(BindingSource1.Current("ID"))
            ' The form saves on its own, so a refill is needed to bring its changes into the grid.
            DataProvider.Fill()
        Else
            MyBase.Edit()
        End If
    End Sub

    Private Sub GridEX_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GridEX.DoubleClick
        Edit()
    End Sub


    Public Overrides Sub addNew()
        If Me.tableName = "Magazzino" Then
            Dim form As MovimentoMagDataForm = New MovimentoMagDataForm()
            Dim retValue As Object = form.nuovo()
            ' A return greater than 0 means a movement was created; otherwise the grid is not
            ' reloaded. Tables other than Magazzino do nothing here.
            If retValue > 0 Then
                DataProvider.Fill()
            End If
        End If


    End Sub

End Class
