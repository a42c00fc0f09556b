' Stand-in for the table, column, row, cell and value-list types of the Janus.Windows.GridEX grid.
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports System.Windows.Forms

Namespace Janus.Windows.GridEX

    Public Class GridEXTable
        Private _filter As GridEXFilterCondition
        Public Property Key As String = ""
        Public Property Caption As String = ""
        Public Property DataMember As String = ""
        Public ReadOnly Property Columns As GridEXColumnCollection
        Public ReadOnly Property ChildTables As New List(Of GridEXTable)
        Public ReadOnly Property FormatConditions As New List(Of GridEXFormatCondition)
        Public ReadOnly Property Groups As New List(Of GridEXColumn)
        Public ReadOnly Property CustomGroups As New List(Of GridEXCustomGroup)
        Friend Grid As GridEX
        Friend View As DataGridView
        Friend Schema As DataTable
        Friend ReadOnly States As New Dictionary(Of Integer, RowState)
        Friend ReadOnly Unbound As New Dictionary(Of Object, Dictionary(Of String, Object))
        Friend ReadOnly Matches As New Dictionary(Of GridEXFormatCondition, HashSet(Of DataRow))

        Public Sub New()
            Columns = New GridEXColumnCollection(Me)
        End Sub

        ''' <summary>Conditions that select the rows shown; Nothing shows all rows.</summary>
        Public Property FilterCondition As GridEXFilterCondition
            Get
                Return _filter
            End Get
            Set(value As GridEXFilterCondition)
                _filter = value
                If Grid IsNot Nothing Then Grid.ApplyFilter(Me)
            End Set
        End Property

        Friend Sub Invalidate()
            States.Clear()
            Matches.Clear()
            If View IsNot Nothing Then View.Invalidate()
        End Sub

        Friend Function StateOf(index As Integer) As RowState
            Dim s As RowState = Nothing
            If Not States.TryGetValue(index, s) Then
                s = New RowState
                States(index) = s
            End If
            Return s
        End Function

        Friend Function ItemAt(index As Integer) As Object
            If View Is Nothing OrElse index < 0 OrElse index >= View.Rows.Count OrElse View.Rows(index).IsNewRow Then Return Nothing
            Return View.Rows(index).DataBoundItem
        End Function

        Friend Function RowAt(index As Integer) As GridEXRow
            If View Is Nothing OrElse index < 0 OrElse index >= View.Rows.Count Then Return Nothing
            Dim t As RowType = If(View.Rows(index).IsNewRow, RowType.NewRecord, RowType.Record)
            Return New GridEXRow(Me, ItemAt(index), index, t, StateOf(index))
        End Function

        Friend Sub SyncView()
            If Grid IsNot Nothing AndAlso View IsNot Nothing Then Grid.BuildViewColumns(Me)
        End Sub
    End Class

    Friend Class RowState
        Public Formatted As Boolean
        Public ReadOnly Texts As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
        Public ReadOnly EditTypes As New Dictionary(Of String, EditType)(StringComparer.OrdinalIgnoreCase)
    End Class

    Public Class GridEXColumnCollection
        Inherits Collection(Of GridEXColumn)
        Private ReadOnly _table As GridEXTable

        Friend Sub New(table As GridEXTable)
            _table = table
        End Sub

        ''' <summary>The column whose Key matches, ignoring case; Nothing when there is none.</summary>
        Default Public Overloads ReadOnly Property Item(key As String) As GridEXColumn
            Get
                For Each c As GridEXColumn In Me
                    If String.Equals(c.Key, key, StringComparison.OrdinalIgnoreCase) Then Return c
                Next
                Return Nothing
            End Get
        End Property

        Protected Overrides Sub InsertItem(index As Integer, item As GridEXColumn)
            item.Table = _table
            MyBase.InsertItem(index, item)
            _table.SyncView()
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            _table.SyncView()
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            _table.SyncView()
        End Sub
    End Class

    Public Class GridEXColumn
        Private _caption As String = ""
        Private _visible As Boolean = True
        Private _position As Integer = -1
        Private _width As Integer = 100
        Private _hasValueList As Boolean
        Private _valueList As GridEXValueList
        Private _editType As EditType = EditType.TextBox
        Private _columnType As ColumnType = ColumnType.Text
        Private _dropDown As String = ""
        Public Property Key As String = ""
        Public Property DataMember As String = ""
        Public Property Tag As Object
        Public Property FilterEditType As FilterEditType
        Public Property CheckBoxTrueValue As Object = True
        Public Property CheckBoxFalseValue As Object = False
        Public Property DefaultGroupInterval As GroupInterval
        Public Property BoundMode As ColumnBoundMode
        Public Property DataTypeCode As TypeCode = TypeCode.String
        Public Property FormatString As String = ""
        Public Property EditValueList As GridEXValueList
        Friend Table As GridEXTable
        Friend ViewColumn As DataGridViewColumn

        Public Sub New(key As String)
            Me.Key = key
            DataMember = key
        End Sub

        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = If(value, "")
                If ViewColumn IsNot Nothing Then ViewColumn.HeaderText = HeaderText
            End Set
        End Property

        Friend ReadOnly Property HeaderText As String
            Get
                Return If(_caption <> "", _caption, If(Tag IsNot Nothing, CStr(Tag), Key))
            End Get
        End Property

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
                If ViewColumn IsNot Nothing Then ViewColumn.Visible = value
            End Set
        End Property

        ''' <summary>Display order among the columns of the table.</summary>
        Public Property Position As Integer
            Get
                If ViewColumn IsNot Nothing AndAlso ViewColumn.DataGridView IsNot Nothing Then Return ViewColumn.DisplayIndex
                Return If(_position < 0 AndAlso Table IsNot Nothing, Table.Columns.IndexOf(Me), _position)
            End Get
            Set(value As Integer)
                If Table Is Nothing Then
                    _position = value
                    Return
                End If
                Dim order As List(Of GridEXColumn) = Table.Columns.OrderBy(Function(c) c.Position).ToList()
                order.Remove(Me)
                order.Insert(Math.Max(0, Math.Min(value, order.Count)), Me)
                For i As Integer = 0 To order.Count - 1
                    order(i)._position = i
                Next
                Changed()
            End Set
        End Property

        Public Property Width As Integer
            Get
                Return If(ViewColumn IsNot Nothing, ViewColumn.Width, _width)
            End Get
            Set(value As Integer)
                _width = value
                If ViewColumn IsNot Nothing Then ViewColumn.Width = Math.Max(2, value)
            End Set
        End Property

        Public Property HasValueList As Boolean
            Get
                Return _hasValueList
            End Get
            Set(value As Boolean)
                _hasValueList = value
                Changed()
            End Set
        End Property

        ''' <summary>The code-to-text list of the column, created on first use.</summary>
        Public ReadOnly Property ValueList As GridEXValueList
            Get
                If _valueList Is Nothing Then _valueList = New GridEXValueList(Me)
                Return _valueList
            End Get
        End Property

        Public Property EditType As EditType
            Get
                Return _editType
            End Get
            Set(value As EditType)
                _editType = value
                Changed()
            End Set
        End Property

        Public Property ColumnType As ColumnType
            Get
                Return _columnType
            End Get
            Set(value As ColumnType)
                _columnType = value
                Changed()
            End Set
        End Property

        ''' <summary>Key of the grid's drop-down whose rows give the choices of this column.</summary>
        Public Property DropDown As String
            Get
                Return _dropDown
            End Get
            Set(value As String)
                _dropDown = If(value, "")
                Changed()
            End Set
        End Property

        Friend ReadOnly Property StoredPosition As Integer
            Get
                Return _position
            End Get
        End Property

        Friend Sub Changed()
            If Table IsNot Nothing Then Table.SyncView()
        End Sub

        ''' <summary>The text shown for a stored value: value-list text, formatted value or plain text.</summary>
        Friend Function FormatValue(value As Object) As String
            If value Is Nothing OrElse TypeOf value Is DBNull Then Return ""
            If _hasValueList AndAlso _valueList IsNot Nothing Then
                For Each it As GridEXValueListItem In _valueList
                    If ValuesEqual(it.Value, value) Then Return it.Text
                Next
            End If
            If FormatString <> "" AndAlso TypeOf value Is IFormattable Then Return CType(value, IFormattable).ToString(FormatString, Nothing)
            Return value.ToString()
        End Function

        Friend Shared Function ValuesEqual(a As Object, b As Object) As Boolean
            If a Is Nothing OrElse TypeOf a Is DBNull Then Return b Is Nothing OrElse TypeOf b Is DBNull
            If b Is Nothing OrElse TypeOf b Is DBNull Then Return False
            If a.Equals(b) Then Return True
            Dim x, y As Decimal
            If Decimal.TryParse(Convert.ToString(a, Globalization.CultureInfo.InvariantCulture), Globalization.NumberStyles.Any, Globalization.CultureInfo.InvariantCulture, x) AndAlso
               Decimal.TryParse(Convert.ToString(b, Globalization.CultureInfo.InvariantCulture), Globalization.NumberStyles.Any, Globalization.CultureInfo.InvariantCulture, y) Then Return x = y
            If TypeOf a Is Boolean OrElse TypeOf b Is Boolean Then
                Try
                    Return CBool(a) = CBool(b)
                Catch
                    Return False
                End Try
            End If
            Return String.Equals(a.ToString(), b.ToString(), StringComparison.OrdinalIgnoreCase)
        End Function
    End Class

    Public Class GridEXRow
        Friend ReadOnly Item As Object
        Friend ReadOnly State As RowState
        Private ReadOnly _table As GridEXTable
        Private ReadOnly _type As RowType

        Friend Sub New(table As GridEXTable, item As Object, index As Integer, type As RowType, state As RowState)
            _table = table
            Me.Item = item
            RowIndex = index
            _type = type
            Me.State = If(state, New RowState)
            Cells = New GridEXCellCollection(Me)
        End Sub

        Public ReadOnly Property RowIndex As Integer
        Public ReadOnly Property Cells As GridEXCellCollection

        Public ReadOnly Property Table As GridEXTable
            Get
                Return _table
            End Get
        End Property

        Public ReadOnly Property RowType As RowType
            Get
                Return _type
            End Get
        End Property

        Friend ReadOnly Property DataRow As DataRow
            Get
                If TypeOf Item Is DataRowView Then Return CType(Item, DataRowView).Row
                Return TryCast(Item, DataRow)
            End Get
        End Property

        ''' <summary>The rows of the child tables that belong to this row, through the data set's relations.</summary>
        Public Function GetChildRecords() As GridEXRow()
            Dim result As New List(Of GridEXRow)
            Dim dr As DataRow = DataRow
            If dr IsNot Nothing Then
                For Each ct As GridEXTable In _table.ChildTables
                    If dr.Table.ChildRelations.Contains(ct.DataMember) Then
                        For Each c As DataRow In dr.GetChildRows(ct.DataMember)
                            result.Add(New GridEXRow(ct, c, -1, RowType.Record, Nothing))
                        Next
                    End If
                Next
            End If
            Return result.ToArray()
        End Function
    End Class

    Public Class GridEXCellCollection
        Private ReadOnly _row As GridEXRow

        Friend Sub New(row As GridEXRow)
            _row = row
        End Sub

        ''' <summary>The cell of the column whose Key matches, ignoring case; Nothing when there is none.</summary>
        Default Public ReadOnly Property Item(key As String) As GridEXCell
            Get
                Dim c As GridEXColumn = _row.Table.Columns(key)
                Return If(c Is Nothing, Nothing, New GridEXCell(_row, c))
            End Get
        End Property

        Default Public ReadOnly Property Item(index As Integer) As GridEXCell
            Get
                Return New GridEXCell(_row, _row.Table.Columns(index))
            End Get
        End Property
    End Class

    Public Class GridEXCell
        Private ReadOnly _row As GridEXRow

        Friend Sub New(row As GridEXRow, column As GridEXColumn)
            _row = row
            Me.Column = column
        End Sub

        Public ReadOnly Property Column As GridEXColumn

        ''' <summary>The field of the bound row; writing it writes the row.</summary>
        Public Property Value As Object
            Get
                Dim item As Object = _row.Item
                If item Is Nothing Then Return Nothing
                Dim dr As DataRow = _row.DataRow
                If dr IsNot Nothing Then
                    If dr.Table.Columns.Contains(Column.DataMember) Then
                        If dr.RowState = DataRowState.Deleted Then Return dr(Column.DataMember, DataRowVersion.Original)
                        ' A cell of a row still being added has no value yet.
                        If dr.RowState = DataRowState.Detached AndAlso IsDBNull(dr(Column.DataMember)) Then Return Nothing
                        Return dr(Column.DataMember)
                    End If
                Else
                    Dim pd As PropertyDescriptor = TypeDescriptor.GetProperties(item).Find(Column.DataMember, True)
                    If pd IsNot Nothing Then Return pd.GetValue(item)
                End If
                Dim d As Dictionary(Of String, Object) = Nothing
                Dim v As Object = Nothing
                If _row.Table.Unbound.TryGetValue(If(CObj(dr), item), d) AndAlso d.TryGetValue(Column.Key, v) Then Return v
                Return Nothing
            End Get
            Set(value As Object)
                Dim item As Object = _row.Item
                If item Is Nothing Then Return
                Dim dr As DataRow = _row.DataRow
                If dr IsNot Nothing AndAlso dr.Table.Columns.Contains(Column.DataMember) Then
                    dr(Column.DataMember) = If(value, DBNull.Value)
                Else
                    Dim pd As PropertyDescriptor = If(dr Is Nothing, TypeDescriptor.GetProperties(item).Find(Column.DataMember, True), Nothing)
                    If pd IsNot Nothing Then
                        pd.SetValue(item, value)
                    Else
                        Dim k As Object = If(CObj(dr), item)
                        If Not _row.Table.Unbound.ContainsKey(k) Then _row.Table.Unbound(k) = New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
                        _row.Table.Unbound(k)(Column.Key) = value
                    End If
                End If
                If _row.Table.View IsNot Nothing Then _row.Table.View.Invalidate()
            End Set
        End Property

        ''' <summary>The text shown in the cell; writing it changes what is shown, not the data.</summary>
        Public Property Text As String
            Get
                Dim t As String = Nothing
                If _row.State.Texts.TryGetValue(Column.Key, t) Then Return t
                Return Column.FormatValue(Value)
            End Get
            Set(value As String)
                _row.State.Texts(Column.Key) = value
                If _row.Table.View IsNot Nothing AndAlso _row.RowIndex >= 0 AndAlso Column.ViewColumn IsNot Nothing AndAlso Column.ViewColumn.Index >= 0 Then
                    _row.Table.View.InvalidateCell(Column.ViewColumn.Index, _row.RowIndex)
                End If
            End Set
        End Property

        ''' <summary>Editor of this cell alone; NoEdit makes it read-only.</summary>
        Public Property EditType As EditType
            Get
                Dim t As EditType
                If _row.State.EditTypes.TryGetValue(Column.Key, t) Then Return t
                Return Column.EditType
            End Get
            Set(value As EditType)
                _row.State.EditTypes(Column.Key) = value
            End Set
        End Property
    End Class

    Public Class GridEXSelectedItem
        Private ReadOnly _row As GridEXRow

        Friend Sub New(row As GridEXRow)
            _row = row
        End Sub

        Public Function GetRow() As GridEXRow
            Return _row
        End Function
    End Class

    Public Class GridEXSelectedItemCollection
        Inherits ReadOnlyCollection(Of GridEXSelectedItem)

        Friend Sub New(items As IList(Of GridEXSelectedItem))
            MyBase.New(items)
        End Sub
    End Class

    Public Class GridEXValueListItem
        Public Sub New(value As Object, text As String)
            Me.Value = value
            Me.Text = text
        End Sub

        Public Property Value As Object
        Public Property Text As String
    End Class

    Public Class GridEXValueList
        Inherits Collection(Of GridEXValueListItem)
        Private ReadOnly _column As GridEXColumn

        Friend Sub New(column As GridEXColumn)
            _column = column
        End Sub

        Public Overloads Function Add(value As Object, text As String) As GridEXValueListItem
            Dim it As New GridEXValueListItem(value, text)
            Add(it)
            Return it
        End Function

        ''' <summary>Replaces the items with one per element of list, reading the two named fields (ignoring case).</summary>
        Public Sub PopulateValueList(list As IEnumerable, valueMember As String, displayMember As String)
            Items.Clear()
            For Each o As Object In list
                Items.Add(New GridEXValueListItem(Field(o, valueMember), Convert.ToString(Field(o, displayMember))))
            Next
            Changed()
        End Sub

        Private Shared Function Field(o As Object, name As String) As Object
            Dim pd As PropertyDescriptor = TypeDescriptor.GetProperties(o).Find(name, True)
            Return If(pd Is Nothing, Nothing, pd.GetValue(o))
        End Function

        Protected Overrides Sub InsertItem(index As Integer, item As GridEXValueListItem)
            MyBase.InsertItem(index, item)
            Changed()
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            Changed()
        End Sub

        Private Sub Changed()
            If _column IsNot Nothing Then _column.Changed()
        End Sub
    End Class

    Public Class GridEXCustomGroupRow
        Public Property GroupCaption As String = ""
        Public Property Condition As GridEXFilterCondition
    End Class

    Public Class GridEXCustomGroup
        Public Property Key As String = ""
        Public ReadOnly Property CustomGroupRows As New List(Of GridEXCustomGroupRow)
    End Class

    Public Class RowLoadEventArgs
        Inherits EventArgs

        Public Sub New(row As GridEXRow)
            Me.Row = row
        End Sub

        Public ReadOnly Property Row As GridEXRow
    End Class

    Public Class RowActionCancelEventArgs
        Inherits CancelEventArgs

        Public Sub New(row As GridEXRow)
            Me.Row = row
        End Sub

        Public ReadOnly Property Row As GridEXRow
    End Class

    Public Class ColumnActionEventArgs
        Inherits EventArgs

        Public Sub New(column As GridEXColumn)
            Me.Column = column
        End Sub

        Public ReadOnly Property Column As GridEXColumn
    End Class
End Namespace
