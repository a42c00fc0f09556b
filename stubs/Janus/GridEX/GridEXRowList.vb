' Stand-in for the Janus.Windows.GridEX grid: the list of rows the grid shows, which it sorts and filters itself.
Imports System.ComponentModel

Namespace Janus.Windows.GridEX

    ''' <summary>The items of the bound list in the order the grid shows them: sorted and filtered by the grid, while the bound list keeps
    ''' its order and its position. Edits, new rows and deletions go to the bound list's own items.</summary>
    Friend Class GridEXRowList
        Inherits BindingList(Of Object)
        Implements ITypedList

        Friend ReadOnly Source As IBindingList
        Private ReadOnly _table As Func(Of DataTable)
        Private _order As DataView
        Private _sort As String = ""
        Private _filter As String = ""
        Private _sortProperty As PropertyDescriptor
        Private _sortDirection As ListSortDirection
        Private _following As Boolean

        Friend Sub New(source As IBindingList, table As Func(Of DataTable))
            Me.Source = source
            _table = table
            AddHandler source.ListChanged, AddressOf Source_ListChanged
            Rebuild()
        End Sub

        Friend Sub Detach()
            RemoveHandler Source.ListChanged, AddressOf Source_ListChanged
            If _order IsNot Nothing Then _order.Dispose()
        End Sub

        ''' <summary>A DataView sort string.</summary>
        Friend Property Sort As String
            Get
                Return _sort
            End Get
            Set(value As String)
                Apply(value, _filter)
                _sortProperty = Nothing
            End Set
        End Property

        ''' <summary>A DataView row filter.</summary>
        Friend Property Filter As String
            Get
                Return _filter
            End Get
            Set(value As String)
                Apply(_sort, value)
            End Set
        End Property

        ''' <summary>Shows the rows in this sort and filter; one the table can't take throws and changes nothing.</summary>
        Private Sub Apply(sort As String, filter As String)
            Dim o As DataView = Order()
            If o IsNot Nothing Then
                o.Sort = sort
                o.RowFilter = filter
            End If
            _sort = If(sort, "")
            _filter = If(filter, "")
            Rebuild()
        End Sub

        ''' <summary>A view of the bound rows' table that gives the grid's order and filter.</summary>
        Private Function Order() As DataView
            Dim t As DataTable = _table()
            If t Is Nothing Then Return Nothing
            If _order Is Nothing OrElse _order.Table IsNot t Then
                If _order IsNot Nothing Then _order.Dispose()
                _order = New DataView(t)
                Try
                    _order.Sort = _sort
                    _order.RowFilter = _filter
                Catch ex As Exception ' a sort or filter of columns the new table lacks leaves the rows in the list's order
                End Try
            End If
            Return _order
        End Function

        ''' <summary>The bound list's items: those in the table as the grid orders and filters them, then the rows being added.</summary>
        Friend Sub Rebuild()
            Dim items As List(Of Object) = Source.Cast(Of Object)().ToList()
            If _sort <> "" OrElse _filter <> "" Then
                Dim o As DataView = Order()
                If o IsNot Nothing Then
                    Dim rows As Dictionary(Of DataRow, Object) = items.OfType(Of DataRowView)().ToDictionary(Function(v) v.Row, Function(v) CObj(v))
                    items = o.Cast(Of DataRowView)().Where(Function(v) rows.ContainsKey(v.Row)).Select(Function(v) rows(v.Row)).
                        Concat(items.Where(Function(x) TypeOf x Is DataRowView AndAlso CType(x, DataRowView).Row.RowState = DataRowState.Detached)).ToList()
                End If
            End If
            _following = True
            RaiseListChangedEvents = False
            Try
                Clear()
                items.ForEach(AddressOf Add)
            Finally
                RaiseListChangedEvents = True
                _following = False
            End Try
            ResetBindings()
        End Sub

        ''' <summary>Follows the bound list: unsorted and unfiltered item by item, else a change of an item in place and a new order for the rest.
        ''' Mono's DataView tells of a new row committed by one more ItemAdded: an item already here is changed, not added.</summary>
        Private Sub Source_ListChanged(sender As Object, e As ListChangedEventArgs)
            Dim i As Integer = e.NewIndex
            Dim item As Object = If(i >= 0 AndAlso i < Source.Count, Source(i), Nothing)
            Dim asIs As Boolean = _sort = "" AndAlso _filter = ""
            _following = True
            Try
                If asIs AndAlso e.ListChangedType = ListChangedType.ItemAdded AndAlso Count + 1 = Source.Count Then
                    InsertItem(i, item)
                ElseIf asIs AndAlso e.ListChangedType = ListChangedType.ItemDeleted AndAlso Count = Source.Count + 1 Then
                    MyBase.RemoveItem(i)
                Else
                    Dim changed As Boolean = item IsNot Nothing AndAlso (e.ListChangedType = ListChangedType.ItemChanged OrElse e.ListChangedType = ListChangedType.ItemAdded)
                    Dim here As Integer = If(Not changed, -1, If(i < Count AndAlso Me(i) Is item, i, IndexOf(item)))
                    If here >= 0 Then Me(here) = item Else Rebuild()
                End If
            Finally
                _following = False
            End Try
        End Sub

        ''' <summary>Removing a row shown removes it from the bound list, whose change then removes it here.</summary>
        Protected Overrides Sub RemoveItem(index As Integer)
            If _following Then
                MyBase.RemoveItem(index)
            Else
                Source.RemoveAt(Source.IndexOf(Me(index)))
            End If
        End Sub

        Protected Overrides ReadOnly Property SupportsSortingCore As Boolean
            Get
                Return True
            End Get
        End Property

        Protected Overrides ReadOnly Property IsSortedCore As Boolean
            Get
                Return _sort <> ""
            End Get
        End Property

        Protected Overrides ReadOnly Property SortPropertyCore As PropertyDescriptor
            Get
                Return _sortProperty
            End Get
        End Property

        Protected Overrides ReadOnly Property SortDirectionCore As ListSortDirection
            Get
                Return _sortDirection
            End Get
        End Property

        ''' <summary>A click on a column header sorts by that column, written as a DataView writes it.</summary>
        Protected Overrides Sub ApplySortCore(prop As PropertyDescriptor, direction As ListSortDirection)
            Sort = "[" & prop.Name & "]" & If(direction = ListSortDirection.Descending, " DESC", "")
            _sortProperty = prop
            _sortDirection = direction
        End Sub

        Protected Overrides Sub RemoveSortCore()
            Sort = ""
        End Sub

        Public Function GetItemProperties(listAccessors() As PropertyDescriptor) As PropertyDescriptorCollection Implements ITypedList.GetItemProperties
            Return CType(Source, ITypedList).GetItemProperties(listAccessors)
        End Function

        Public Function GetListName(listAccessors() As PropertyDescriptor) As String Implements ITypedList.GetListName
            Return CType(Source, ITypedList).GetListName(listAccessors)
        End Function
    End Class
End Namespace
