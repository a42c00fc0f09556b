' Stand-in for the Janus.Windows.GridEX grid control, built on DataGridView (a second one shows child rows).
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms
Imports System.Xml.Linq

Namespace Janus.Windows.GridEX

    Public Class GridEX
        Inherits UserControl
        Implements ISupportInitialize

        Private ReadOnly _split As New SplitContainer With {.Dock = DockStyle.Fill, .Orientation = Orientation.Horizontal}
        Friend ReadOnly View As DataGridView = NewView()
        Private ReadOnly _childViews As New List(Of DataGridView)
        ''' <summary>
        ''' New rows come from this bar below the grid, from Insert, or from Down on the last row,
        ''' each going through AddNewRow; the library grid instead offers a new-record row inside
        ''' the grid itself.
        ''' </summary>
        Private ReadOnly _newRow As New Button With {.Text = "+ nuova riga", .Dock = DockStyle.Bottom, .Height = 22, .FlatStyle = FlatStyle.Flat, .Visible = False, .TabStop = False}
        Private _dataSource As Object
        Private _dataMember As String = ""
        Private _root As GridEXTable
        Private _sig As String
        Private _layoutXml As XElement
        Private _initializing As Boolean
        Private _list As IBindingList
        Private _shown As GridEXRowList
        Private _adding As Boolean
        Private _bs, _parentBs As BindingSource
        Private _edited As Boolean
        Private _deleting As GridEXRow
        Private _hierarchical As Boolean
        Private _allowAddNew, _allowDelete, _allowEdit As InheritableBoolean
        Private _current As GridEXLayout
        Private _designLayout As GridEXLayout
        Private _bold As Font
        Friend DropDownOwner As GridEX

        Public Event FormattingRow As EventHandler(Of RowLoadEventArgs)
        Public Event DeletingRecord As EventHandler(Of RowActionCancelEventArgs)
        Public Event RecordsDeleted As EventHandler
        Public Event CellValueChanged As EventHandler(Of ColumnActionEventArgs)
        Public Event CellUpdated As EventHandler(Of ColumnActionEventArgs)
        Public Event CellEdited As EventHandler(Of ColumnActionEventArgs)

        Public Sub New()
            Layouts = New GridEXLayoutCollection(Me)
            _split.Panel1.Controls.Add(View)
            _split.Panel1.Controls.Add(_newRow)
            AddHandler _newRow.Click, Sub(s, e) AddNewRow()
            CType(View, GridView).AddRow = AddressOf AddNewRow
            _split.Panel2Collapsed = True
            Controls.Add(_split)
            Hook(View)
            AddHandler View.CellDoubleClick, Sub(s, e) If e.RowIndex >= 0 Then OnDoubleClick(e)
            AddHandler View.CurrentCellChanged, Sub(s, e)
                                                    SyncPosition()
                                                    ShowChildRows()
                                                End Sub
            AddHandler View.UserDeletingRow, AddressOf View_UserDeletingRow
            AddHandler View.UserDeletedRow, Sub(s, e) RaiseEvent RecordsDeleted(Me, EventArgs.Empty)
            UpdateFlags()
        End Sub

        Private Sub Hook(v As DataGridView)
                AddHandler v.CellFormatting, AddressOf View_CellFormatting
                AddHandler v.CellBeginEdit, AddressOf View_CellBeginEdit
                AddHandler v.CellPainting, AddressOf View_CellPainting
                AddHandler v.CellMouseClick, AddressOf View_CellMouseClick
                AddHandler v.CellValueChanged, AddressOf View_CellValueChanged
                AddHandler v.CellEndEdit, AddressOf View_CellEndEdit
                AddHandler v.DataError, Sub(s, e) e.ThrowException = False
                AddHandler v.Sorted, Sub(s, e) InvalidateAll()
        End Sub

        ''' <summary>The view that shows child table i: the first fills the lower pane, the others sit below it.</summary>
        Private Function ChildView(i As Integer) As DataGridView
            While _childViews.Count <= i
                Dim v As DataGridView = NewView()
                If _childViews.Count > 0 Then
                    v.Dock = DockStyle.Bottom
                    v.Height = Math.Max(60, _split.Panel2.Height \ 2)
                End If
                v.ReadOnly = View.ReadOnly
                FitColumns(v, ColumnAutoResize)
                Hook(v)
                _childViews.Add(v)
                _split.Panel2.Controls.Add(v)
            End While
            Return _childViews(i)
        End Function

        Private Shared Function NewView() As DataGridView
            Return New GridView With {.Dock = DockStyle.Fill, .AutoGenerateColumns = False, .SelectionMode = DataGridViewSelectionMode.FullRowSelect,
                .MultiSelect = False, .RowHeadersVisible = False, .AllowUserToAddRows = False, .AllowUserToDeleteRows = False,
                .BackgroundColor = SystemColors.Window, .EditMode = DataGridViewEditMode.EditOnKeystrokeOrF2}
        End Function

        ''' <summary>Mono's DataGridView removes the selected rows on Delete without raising UserDeletingRow: this view raises it and keeps cancelled rows.
        ''' Insert, or Down on the last row, adds a row through AddRow.</summary>
        Private Class GridView
            Inherits DataGridView
            Friend AddRow As Func(Of Boolean)

            Protected Overrides Function ProcessCmdKey(ByRef msg As Message, keyData As Keys) As Boolean
                If AddRow IsNot Nothing AndAlso (keyData = Keys.Insert OrElse keyData = Keys.Down AndAlso Not TypeOf EditingControl Is ComboBox AndAlso
                   (CurrentCell Is Nothing OrElse CurrentCell.RowIndex = Rows.Count - 1)) AndAlso AddRow() Then Return True
                Return MyBase.ProcessCmdKey(msg, keyData)
            End Function

            ''' <summary>A reset of the list while a cell is edited leaves Mono's grid on that cell, whose row is gone, with its editor shown; leaving
            ''' the cell then fails, and so does every later reset (the grid stays blank): the editor is hidden and the cell left.</summary>
            Protected Overrides Sub OnCellLeave(e As DataGridViewCellEventArgs)
                If e.RowIndex < Rows.Count Then
                    MyBase.OnCellLeave(e)
                ElseIf EditingControl IsNot Nothing Then
                    EditingControl.Visible = False
                End If
            End Sub

            ''' <summary>Mono's grid keeps in its cell styles the font it was made with: the control's font (the GridEX's) goes to cells, headers and rows.</summary>
            Protected Overrides Sub OnFontChanged(e As EventArgs)
                MyBase.OnFontChanged(e)
                DefaultCellStyle.Font = Font
                ColumnHeadersDefaultCellStyle.Font = Font
                RowTemplate.Height = Font.Height + 9
                ColumnHeadersHeight = Font.Height + 10
                For Each r As DataGridViewRow In Rows
                    r.Height = RowTemplate.Height
                Next
            End Sub

            Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
                If e.KeyData <> Keys.Delete OrElse Not AllowUserToDeleteRows OrElse IsCurrentCellInEditMode Then
                    MyBase.OnKeyDown(e)
                    Return
                End If
                e.Handled = True
                For Each r As DataGridViewRow In SelectedRows.Cast(Of DataGridViewRow)().Where(Function(x) Not x.IsNewRow).OrderByDescending(Function(x) x.Index).ToList()
                    Dim a As New DataGridViewRowCancelEventArgs(r)
                    OnUserDeletingRow(a)
                    If a.Cancel Then Continue For
                    Dim cm As CurrencyManager = If(DataSource Is Nothing, Nothing, TryCast(BindingContext(DataSource, DataMember), CurrencyManager))
                    If cm IsNot Nothing Then cm.RemoveAt(r.Index) Else Rows.RemoveAt(r.Index)
                    OnUserDeletedRow(New DataGridViewRowEventArgs(r))
                Next
            End Sub
        End Class

        ''' <summary>Mono's combo cell takes the text chosen as the cell's value, and its editor opens on the first choice, which leaving
        ''' the cell stores: the editor opens on the cell's choice, a choice's text gives the value of its item, and no choice (a value
        ''' not in the list) keeps the value.</summary>
        Private Class ChoiceCell
            Inherits DataGridViewComboBoxCell

            Public Overrides Sub InitializeEditingControl(rowIndex As Integer, initialFormattedValue As Object, dataGridViewCellStyle As DataGridViewCellStyle)
                MyBase.InitializeEditingControl(rowIndex, initialFormattedValue, dataGridViewCellStyle)
                Dim cb As ComboBox = CType(DataGridView.EditingControl, ComboBox)
                cb.SelectedIndex = cb.FindStringExact(Convert.ToString(initialFormattedValue))
            End Sub

            Public Overrides Function ParseFormattedValue(formattedValue As Object, cellStyle As DataGridViewCellStyle, formattedValueTypeConverter As TypeConverter, valueTypeConverter As TypeConverter) As Object
                Dim items As DataTable = TryCast(DataSource, DataTable)
                Dim hit As DataRow = If(items Is Nothing, Nothing, items.Rows.Cast(Of DataRow).FirstOrDefault(Function(r) Equals(r("Text"), Convert.ToString(formattedValue))))
                If hit IsNot Nothing Then Return hit("Value")
                If items IsNot Nothing AndAlso Convert.ToString(formattedValue) = "" Then Return Value
                Return MyBase.ParseFormattedValue(formattedValue, cellStyle, formattedValueTypeConverter, valueTypeConverter)
            End Function
        End Class

#Region "Properties"
        Public Property AllowAddNew As InheritableBoolean
            Get
                Return _allowAddNew
            End Get
            Set(value As InheritableBoolean)
                _allowAddNew = value
                UpdateFlags()
            End Set
        End Property

        Public Property AllowDelete As InheritableBoolean
            Get
                Return _allowDelete
            End Get
            Set(value As InheritableBoolean)
                _allowDelete = value
                UpdateFlags()
            End Set
        End Property

        Public Property AllowEdit As InheritableBoolean
            Get
                Return _allowEdit
            End Get
            Set(value As InheritableBoolean)
                _allowEdit = value
                UpdateFlags()
            End Set
        End Property

        Private Sub UpdateFlags()
            _newRow.Visible = _allowAddNew = InheritableBoolean.True ' Mono's own new-row loses cells and throws: AddNewRow adds rows instead
            View.AllowUserToDeleteRows = _allowDelete = InheritableBoolean.True
            View.ReadOnly = _allowEdit = InheritableBoolean.False
            _childViews.ForEach(Sub(v) v.ReadOnly = View.ReadOnly)
        End Sub

        Public Property AutoEdit As Boolean
            Get
                Return View.EditMode = DataGridViewEditMode.EditOnEnter
            End Get
            Set(value As Boolean)
                View.EditMode = If(value, DataGridViewEditMode.EditOnEnter, DataGridViewEditMode.EditOnKeystrokeOrF2)
            End Set
        End Property

        Public Shadows Property BorderStyle As BorderStyle
            Get
                Return If(MyBase.BorderStyle = System.Windows.Forms.BorderStyle.None, BorderStyle.None, BorderStyle.Flat)
            End Get
            Set(value As BorderStyle)
                MyBase.BorderStyle = If(value = BorderStyle.None, System.Windows.Forms.BorderStyle.None, System.Windows.Forms.BorderStyle.FixedSingle)
                View.BorderStyle = If(value = BorderStyle.None, System.Windows.Forms.BorderStyle.None, System.Windows.Forms.BorderStyle.FixedSingle)
            End Set
        End Property

        Public Property ColumnAutoResize As Boolean
            Get
                Return View.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            End Get
            Set(value As Boolean)
                FitColumns(View, value)
                _childViews.ForEach(Sub(v) FitColumns(v, value))
            End Set
        End Property

        Private Shared Sub FitColumns(v As DataGridView, fit As Boolean)
            v.AutoSizeColumnsMode = If(fit, DataGridViewAutoSizeColumnsMode.Fill, DataGridViewAutoSizeColumnsMode.None)
            v.ScrollBars = If(fit, ScrollBars.Vertical, ScrollBars.Both) ' Mono's rounding of the fitted widths would leave a bar for a pixel or two
            v.PerformLayout() ' Mono's grid fits its columns to the width only when laid out
        End Sub

        Public Property GridLineStyle As GridLineStyle
            Get
                Return If(View.CellBorderStyle = DataGridViewCellBorderStyle.None, GridLineStyle.None, GridLineStyle.Solid)
            End Get
            Set(value As GridLineStyle)
                View.CellBorderStyle = If(value = GridLineStyle.None, DataGridViewCellBorderStyle.None, DataGridViewCellBorderStyle.Single)
            End Set
        End Property

        Public Property RowHeaders As InheritableBoolean
            Get
                Return If(View.RowHeadersVisible, InheritableBoolean.True, InheritableBoolean.False)
            End Get
            Set(value As InheritableBoolean)
                View.RowHeadersVisible = value = InheritableBoolean.True
            End Set
        End Property

        Public Shadows Property SelectionMode As SelectionMode
            Get
                Return If(View.MultiSelect, SelectionMode.MultipleSelection, SelectionMode.SingleSelection)
            End Get
            Set(value As SelectionMode)
                View.MultiSelect = value = SelectionMode.MultipleSelection
            End Set
        End Property

        ''' <summary>
        ''' Child tables of the current root row are shown in separate views in a lower pane, not
        ''' nested under each parent row as in the library grid; a change here rebuilds the
        ''' structure from SaveState, so columns, sort and filter carry over.
        ''' </summary>
        Public Property Hierarchical As Boolean
            Get
                Return _hierarchical
            End Get
            Set(value As Boolean)
                If value = _hierarchical Then Return
                _hierarchical = value
                If _root IsNot Nothing Then ApplyLayoutXml(SaveState())
            End Set
        End Property

        ''' <summary>
        ''' GroupByBoxVisible, ImageList, RecordNavigator, ScrollBarWidth, VisualStyle and BoundMode
        ''' are only stored and never read by this class, so no group-by box, record navigator or
        ''' visual style appears, unlike the library grid, where they change what is shown.
        ''' </summary>
        Public Property GroupByBoxVisible As Boolean = True
        Public Property ImageList As ImageList
        Public Property RecordNavigator As Boolean
        Public Property ScrollBarWidth As Integer
        Public Property VisualStyle As VisualStyle
        Public Property BoundMode As BoundMode
        Public ReadOnly Property Layouts As GridEXLayoutCollection
        Public ReadOnly Property DropDowns As New GridEXDropDownCollection

        Public ReadOnly Property RootTable As GridEXTable
            Get
                Return _root
            End Get
        End Property

        Public Property DataSource As Object
            Get
                Return _dataSource
            End Get
            Set(value As Object)
                If value Is _dataSource Then Return
                _dataSource = value
                Bind()
            End Set
        End Property

        Public Property DataMember As String
            Get
                Return _dataMember
            End Get
            Set(value As String)
                _dataMember = If(value, "")
                Bind()
            End Set
        End Property

        ''' <summary>The layout the designer gives; Nothing or an empty string means no layout.</summary>
        Public Property DesignTimeLayout As GridEXLayout
            Get
                Return _designLayout
            End Get
            Set(value As GridEXLayout)
                _designLayout = value
                If _current Is Nothing Then ApplyLayoutString(If(value Is Nothing, Nothing, value.LayoutString))
            End Set
        End Property

        ''' <summary>The layout in use; setting it applies its columns, conditions and data source.</summary>
        Public Property CurrentLayout As GridEXLayout
            Get
                Return _current
            End Get
            Set(value As GridEXLayout)
                If value Is _current Then Return
                If _current IsNot Nothing Then
                    _current.Stored = SaveState().ToString()
                    _current.Current = False
                End If
                _current = value
                If value Is Nothing Then Return
                value.Current = True
                ApplyLayoutString(value.Stored)
                If value.StoredDataSource IsNot Nothing Then DataSource = value.StoredDataSource
            End Set
        End Property

        ''' <summary>The row under the cursor (while records are being deleted, the row being deleted).</summary>
        Public ReadOnly Property CurrentRow As GridEXRow
            Get
                If _deleting IsNot Nothing Then Return _deleting
                If _root Is Nothing OrElse View.CurrentRow Is Nothing Then Return Nothing
                Return _root.RowAt(View.CurrentRow.Index)
            End Get
        End Property

        Public ReadOnly Property SelectedItems As GridEXSelectedItemCollection
            Get
                Dim idx As New List(Of Integer)
                For Each r As DataGridViewRow In View.SelectedRows
                    If Not r.IsNewRow Then idx.Add(r.Index)
                Next
                If idx.Count = 0 AndAlso View.CurrentRow IsNot Nothing AndAlso Not View.CurrentRow.IsNewRow Then idx.Add(View.CurrentRow.Index)
                idx.Sort()
                Dim items As New List(Of GridEXSelectedItem)
                If _root IsNot Nothing Then
                    For Each i As Integer In idx
                        items.Add(New GridEXSelectedItem(_root.RowAt(i)))
                    Next
                End If
                Return New GridEXSelectedItemCollection(items)
            End Get
        End Property
#End Region

#Region "Binding and structure"
        Public Sub SetDataBinding(dataSource As Object, dataMember As String)
            _dataSource = dataSource
            _dataMember = If(dataMember, "")
            Bind()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _initializing = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            _initializing = False
            Bind()
        End Sub

        Private Sub Bind()
            If _initializing Then Return
            If _bs IsNot Nothing Then
                RemoveHandler _bs.DataSourceChanged, AddressOf Source_Changed
                RemoveHandler _bs.DataMemberChanged, AddressOf Source_Changed
            End If
            If _parentBs IsNot Nothing Then RemoveHandler _parentBs.ListChanged, AddressOf Parent_ListChanged
            _bs = TryCast(_dataSource, BindingSource)
            _parentBs = If(_bs Is Nothing, Nothing, TryCast(_bs.DataSource, BindingSource))
            If _bs IsNot Nothing Then
                AddHandler _bs.DataSourceChanged, AddressOf Source_Changed
                AddHandler _bs.DataMemberChanged, AddressOf Source_Changed
            End If
            If _parentBs IsNot Nothing Then AddHandler _parentBs.ListChanged, AddressOf Parent_ListChanged
            View.DataSource = Nothing
            HookList()
            EnsureStructure(False)
            If DropDownOwner IsNot Nothing AndAlso DropDownOwner._root IsNot Nothing Then DropDownOwner.BuildViewColumns(DropDownOwner._root)
        End Sub

        Protected Overrides Sub OnBindingContextChanged(e As EventArgs)
            MyBase.OnBindingContextChanged(e)
            HookList()
        End Sub

        Private Function Manager() As CurrencyManager
            If _dataSource Is Nothing OrElse View.BindingContext Is Nothing Then Return Nothing
            Try
                Return TryCast(View.BindingContext(_dataSource, _dataMember), CurrencyManager)
            Catch
                Return Nothing
            End Try
        End Function

        ''' <summary>Binds the view to a GridEXRowList of the bound list's items when the list is of data rows (a BindingSource or a DataView):
        ''' the grid sorts and filters those itself, leaving the list and its position to the data source. Other lists are shown as they are.</summary>
        Private Sub HookList()
            Dim cm As CurrencyManager = Manager()
            Dim l As IBindingList = If(cm Is Nothing, Nothing, TryCast(cm.List, IBindingList))
            Dim rows As IBindingList = If(TypeOf l Is ITypedList, l, Nothing)
            If rows IsNot Nothing AndAlso _shown IsNot Nothing AndAlso _shown.Source Is rows AndAlso View.DataSource Is _shown Then Return
            If _list IsNot Nothing Then RemoveHandler _list.ListChanged, AddressOf List_Changed
            Dim sort As String = If(_shown Is Nothing, "", _shown.Sort)
            If _shown IsNot Nothing Then _shown.Detach()
            _shown = If(rows Is Nothing, Nothing, New GridEXRowList(rows, AddressOf Schema))
            If _shown IsNot Nothing Then
                View.DataSource = _shown
            ElseIf View.DataSource IsNot _dataSource OrElse View.DataMember <> _dataMember Then
                View.DataSource = _dataSource
                View.DataMember = _dataMember ' after DataSource: Mono's grid drops a member set before its source
            End If
            _list = If(_shown, l)
            If _list IsNot Nothing Then AddHandler _list.ListChanged, AddressOf List_Changed
            If _shown IsNot Nothing Then
                SetSort(sort)
                ApplyFilter(_root)
            End If
        End Sub

        ''' <summary>The bound list's position follows the row the grid shows as current.</summary>
        Private Sub SyncPosition()
            Dim cm As CurrencyManager = Manager()
            If _adding OrElse _shown Is Nothing OrElse cm Is Nothing OrElse View.CurrentRow Is Nothing OrElse View.CurrentRow.Index >= _shown.Count Then Return
            Dim i As Integer = cm.List.IndexOf(_shown(View.CurrentRow.Index))
            If i >= 0 AndAlso i <> cm.Position Then cm.Position = i
        End Sub

        ''' <summary>Mono's BindingSource on a relation of a parent BindingSource that was empty keeps an empty list when the parent
        ''' gets rows (and ignores its member set again to the same name): setting the member anew binds it to the relation.</summary>
        Private Sub Parent_ListChanged(sender As Object, e As EventArgs)
            If _bs Is Nothing OrElse _bs.DataMember = "" OrElse TypeOf _bs.List Is DataView OrElse _parentBs.Current Is Nothing Then Return
            Dim m As String = _bs.DataMember
            _bs.DataMember = ""
            _bs.DataMember = m
        End Sub

        Private Sub Source_Changed(sender As Object, e As EventArgs)
            EnsureStructure(False)
        End Sub

        Private Sub List_Changed(sender As Object, e As ListChangedEventArgs)
            If e.ListChangedType = ListChangedType.Reset OrElse e.ListChangedType = ListChangedType.PropertyDescriptorAdded OrElse
               e.ListChangedType = ListChangedType.PropertyDescriptorDeleted OrElse e.ListChangedType = ListChangedType.PropertyDescriptorChanged Then
                EnsureStructure(False)
                SyncPosition()
                ShowChildRows()
            End If
            InvalidateAll()
        End Sub

        Private Sub InvalidateAll()
            If _root Is Nothing Then Return
            _root.Invalidate()
            For Each c As GridEXTable In _root.ChildTables
                c.Invalidate()
            Next
        End Sub

        ''' <summary>The DataTable behind the bound list, if any.</summary>
        Private Function Schema() As DataTable
            If _dataSource Is Nothing Then Return Nothing
            Dim l As Object
            Try
                l = ListBindingHelper.GetList(_dataSource, _dataMember)
            Catch
                Return Nothing
            End Try
            While TypeOf l Is BindingSource
                l = CType(l, BindingSource).List
            End While
            If TypeOf l Is DataView Then Return CType(l, DataView).Table
            Return TryCast(l, DataTable)
        End Function

        ''' <summary>Field names and types of the bound list; Nothing when nothing is bound.</summary>
        Private Function Fields(schema As DataTable) As List(Of KeyValuePair(Of String, Type))
            If _dataSource Is Nothing Then Return Nothing
            Dim result As New List(Of KeyValuePair(Of String, Type))
            If schema IsNot Nothing Then
                For Each dc As DataColumn In schema.Columns
                    result.Add(New KeyValuePair(Of String, Type)(dc.ColumnName, dc.DataType))
                Next
            Else
                Try
                    For Each pd As PropertyDescriptor In ListBindingHelper.GetListItemProperties(_dataSource, _dataMember, Nothing)
                        If Not GetType(IList).IsAssignableFrom(pd.PropertyType) Then result.Add(New KeyValuePair(Of String, Type)(pd.Name, pd.PropertyType))
                    Next
                Catch
                End Try
            End If
            Return result
        End Function

        Private Sub EnsureStructure(force As Boolean)
            If _initializing Then Return
            Dim sch As DataTable = Schema()
            Dim f = Fields(sch)
            Dim sig As String = If(f Is Nothing, Nothing, String.Join("|", f.Select(Function(p) p.Key)) & "#" & If(sch Is Nothing, "", sch.TableName))
            If Not force AndAlso _root IsNot Nothing AndAlso sig = _sig Then Return
            _sig = sig
            ' A structure built from the layout alone (nothing bound yet) has no child tables: the layout still tells them.
            Dim lay As XElement = If(force, Nothing, If(_root IsNot Nothing AndAlso (_root.Schema IsNot Nothing OrElse _layoutXml Is Nothing), SaveState(), _layoutXml))
            Dim rootXml As XElement = If(lay Is Nothing, Nothing, lay.Element("RootTable"))
            If f Is Nothing AndAlso (rootXml Is Nothing OrElse rootXml.Element("Columns") Is Nothing) Then
                _root = Nothing
                View.Columns.Clear()
                _split.Panel2Collapsed = True
                Return
            End If
            _root = BuildTable(sch, If(f, New List(Of KeyValuePair(Of String, Type))), rootXml, If(sch Is Nothing, _dataMember, sch.TableName))
            _root.View = View
            BuildViewColumns(_root)
            For i As Integer = 0 To If(_hierarchical, _root.ChildTables.Count - 1, -1)
                _root.ChildTables(i).View = ChildView(i)
                BuildViewColumns(_root.ChildTables(i))
            Next
            For i As Integer = 0 To _childViews.Count - 1
                _childViews(i).Visible = _hierarchical AndAlso i < _root.ChildTables.Count
            Next
            _split.Panel2Collapsed = Not (_hierarchical AndAlso _root.ChildTables.Count > 0)
            If lay IsNot Nothing AndAlso lay.Element("Sort") IsNot Nothing Then SetSort(CStr(lay.Element("Sort")))
            ApplyFilter(_root)
            ShowChildRows()
        End Sub

        Private ReadOnly _building As New HashSet(Of DataTable)

        Private Function BuildTable(sch As DataTable, f As List(Of KeyValuePair(Of String, Type)), x As XElement, caption As String) As GridEXTable
            Dim t As New GridEXTable With {.Schema = sch, .Caption = caption, .Key = caption}
            Dim laid As Boolean = x IsNot Nothing AndAlso x.Element("Columns") IsNot Nothing AndAlso x.Element("Columns").HasElements
            If x IsNot Nothing Then
                For Each cx As XElement In x.Elements("Columns").Elements("Column")
                    t.Columns.Add(LayoutXml.ReadColumn(cx))
                Next
            End If
            For Each p In f
                Dim c As GridEXColumn = t.Columns.FirstOrDefault(Function(k) String.Equals(k.DataMember, p.Key, StringComparison.OrdinalIgnoreCase))
                If c Is Nothing Then
                    c = New GridEXColumn(p.Key) With {.Caption = p.Key, .Visible = Not laid}
                    If p.Value Is GetType(Boolean) Then
                        c.ColumnType = ColumnType.CheckBox
                        c.EditType = EditType.CheckBox
                    End If
                    t.Columns.Add(c)
                End If
                c.DataMember = p.Key
                Dim u As Type = If(Nullable.GetUnderlyingType(p.Value), p.Value)
                c.DataTypeCode = Type.GetTypeCode(u)
            Next
            t.Grid = Me
            If _hierarchical AndAlso sch IsNot Nothing AndAlso _building.Add(sch) Then
                For Each rel As DataRelation In sch.ChildRelations
                    If _building.Contains(rel.ChildTable) Then Continue For ' a relation back to a table above would nest without end
                    Dim cx As XElement = If(x Is Nothing, Nothing, x.Elements("ChildTables").Elements("Table").FirstOrDefault(Function(e) CStr(e.Attribute("Key")) = rel.RelationName))
                    If cx Is Nothing AndAlso x IsNot Nothing AndAlso x.Element("ChildTables") IsNot Nothing Then Continue For ' a layout that lists its child tables shows only those
                    Dim cf = rel.ChildTable.Columns.Cast(Of DataColumn).Select(Function(dc) New KeyValuePair(Of String, Type)(dc.ColumnName, dc.DataType)).ToList()
                    Dim ct As GridEXTable = BuildTable(rel.ChildTable, cf, cx, rel.ChildTable.TableName)
                    ct.Key = rel.RelationName
                    ct.DataMember = rel.RelationName
                    t.ChildTables.Add(ct)
                Next
                _building.Remove(sch)
            End If
            If x IsNot Nothing Then LayoutXml.ReadTableSettings(t, x)
            Return t
        End Function

        Public Sub RetrieveStructure()
            _layoutXml = Nothing
            EnsureStructure(True)
        End Sub

        Public Sub ClearStructure()
            _root = Nothing
            _sig = Nothing
            _layoutXml = Nothing
            View.Columns.Clear()
            _split.Panel2Collapsed = True
        End Sub

        Public Sub Refetch()
            EnsureStructure(False)
            If _bs IsNot Nothing Then
                _bs.ResetBindings(False)
            ElseIf _shown IsNot Nothing Then
                _shown.Rebuild()
            Else
                Dim cm As CurrencyManager = Manager()
                If cm IsNot Nothing Then cm.Refresh()
            End If
            InvalidateAll()
            ShowChildRows()
        End Sub

        Public Overrides Sub Refresh()
            InvalidateAll()
            MyBase.Refresh()
        End Sub

        ''' <summary>Commits the pending cell edit and the current row to the data source.</summary>
        Public Sub UpdateData()
            View.EndEdit()
            Dim cm As CurrencyManager = Manager()
            If cm IsNot Nothing AndAlso cm.Count > 0 Then cm.EndCurrentEdit()
        End Sub

        ''' <summary>Commits the current row, adds one to the bound list and puts the current cell on it, so typing edits it.</summary>
        Friend Function AddNewRow() As Boolean
            Dim cm As CurrencyManager = Manager()
            If cm Is Nothing OrElse _root Is Nothing OrElse _allowAddNew <> InheritableBoolean.True OrElse View.ReadOnly Then Return False
            UpdateData()
            Dim n As Integer = cm.Count
            _adding = True
            Try
                If _bs IsNot Nothing Then _bs.AddNew() Else cm.AddNew()
            Catch ex As ArgumentException When cm.Count > n
                ' Mono's BindingSource adds a second time the row that an AddingNew handler already added to the list
            Finally
                _adding = False
            End Try
            If cm.Count <= n Then Return False
            cm.Position = cm.Count - 1
            Dim r As Integer = If(_shown Is Nothing, cm.Position, _shown.IndexOf(cm.Current))
            Dim c As DataGridViewColumn = View.Columns.Cast(Of DataGridViewColumn).Where(Function(x) x.Visible AndAlso Not x.ReadOnly).OrderBy(Function(x) x.DisplayIndex).FirstOrDefault()
            If c IsNot Nothing AndAlso r >= 0 AndAlso r < View.Rows.Count Then View.CurrentCell = View.Rows(r).Cells(c.Index)
            View.Focus()
            Return True
        End Function

        ''' <summary>Leaving the grid commits the row being edited (a new row goes into the list).</summary>
        Protected Overrides Sub OnLeave(e As EventArgs)
            If _allowAddNew = InheritableBoolean.True Then
                Try
                    UpdateData()
                Catch ex As Exception
                End Try
            End If
            MyBase.OnLeave(e)
        End Sub

        Public Function GetRow() As GridEXRow
            Return CurrentRow
        End Function

        ''' <summary>The record rows of the root table in the order shown, each formatted.</summary>
        Friend Function RecordRows() As List(Of GridEXRow)
            Dim result As New List(Of GridEXRow)
            If _root Is Nothing Then Return result
            For i As Integer = 0 To View.Rows.Count - 1
                Dim r As GridEXRow = _root.RowAt(i)
                If r.RowType = RowType.Record Then
                    EnsureFormatted(r)
                    result.Add(r)
                End If
            Next
            Return result
        End Function

        Friend Sub EnsureFormatted(r As GridEXRow)
            If r.State.Formatted Then Return
            r.State.Formatted = True
            Try
                RaiseEvent FormattingRow(Me, New RowLoadEventArgs(r))
            Catch
            End Try
        End Sub

        Friend Event FilterChanged As EventHandler

        Private Sub ShowChildRows()
            If _root Is Nothing OrElse Not _hierarchical OrElse _root.ChildTables.Count = 0 Then Return
            Dim drv As DataRowView = If(View.CurrentRow Is Nothing, Nothing, TryCast(View.CurrentRow.DataBoundItem, DataRowView))
            For Each ct As GridEXTable In _root.ChildTables.Where(Function(c) c.View IsNot Nothing)
                Dim dv As DataView = Nothing
                If drv IsNot Nothing AndAlso drv.Row.Table.ChildRelations.Contains(ct.DataMember) Then dv = drv.CreateChildView(ct.DataMember)
                ct.View.DataSource = dv
                ApplyFilter(ct)
            Next
        End Sub

        ''' <summary>Applies the table's filter condition to the rows shown.</summary>
        Friend Sub ApplyFilter(t As GridEXTable)
            If t Is Nothing Then Return
            Dim expr As String = ""
            If t.FilterCondition IsNot Nothing Then expr = t.FilterCondition.ToExpression(t.Schema)
            Try
                If t Is _root Then
                    If _shown IsNot Nothing Then _shown.Filter = expr
                ElseIf t.View IsNot Nothing AndAlso TypeOf t.View.DataSource Is DataView Then
                    CType(t.View.DataSource, DataView).RowFilter = expr
                End If
            Catch
            End Try
            t.Invalidate()
            If t Is _root Then RaiseEvent FilterChanged(Me, EventArgs.Empty)
        End Sub

        ''' <summary>The sort of the rows shown, as a DataView sort string.</summary>
        Friend Function GetSort() As String
            Return If(_shown Is Nothing, Nothing, _shown.Sort)
        End Function

        Friend Sub SetSort(s As String)
            Try
                ' Groups only put their fields first in the sort, each ascending, and no group
                ' header rows are shown as in the library grid; a sort part on a grouped field is
                ' dropped, so groups on A with sort "[A] DESC, [B] ASC" give "[A] ASC, [B] ASC".
                If _root IsNot Nothing AndAlso _root.Groups.Count > 0 Then
                    Dim g = _root.Groups.Where(Function(c) c.DataMember <> "").Select(Function(c) "[" & c.DataMember & "] ASC").ToList()
                    For Each part As String In If(s, "").Split(","c)
                        If part.Trim() <> "" AndAlso Not g.Any(Function(x) part.Trim().StartsWith(x.Substring(0, x.Length - 4), StringComparison.OrdinalIgnoreCase)) Then g.Add(part.Trim())
                    Next
                    s = String.Join(", ", g)
                End If
                If _shown IsNot Nothing Then _shown.Sort = s
            Catch
            End Try
        End Sub
#End Region

#Region "View"
        Friend Sub BuildViewColumns(t As GridEXTable)
            Dim dgv As DataGridView = t.View
            If dgv Is Nothing Then Return
            dgv.CurrentCell = Nothing
            dgv.Columns.Clear()
            For Each col As GridEXColumn In t.Columns.OrderBy(Function(c) If(c.StoredPosition >= 0, c.StoredPosition, t.Columns.IndexOf(c))).ToList()
                Dim dc As DataGridViewColumn
                Dim items As DataTable = ChoiceTable(t, col)
                If IsCheck(col) Then
                    dc = New DataGridViewTextBoxColumn With {.ReadOnly = True}
                ElseIf items IsNot Nothing Then
                    ' A column with a drop-down grid or a value list becomes a combo of single
                    ' texts taken from ChoiceTable, where the library shows a named drop-down as a
                    ' grid with several columns.
                    dc = New DataGridViewComboBoxColumn With {.CellTemplate = New ChoiceCell, .DataSource = items, .ValueMember = "Value", .DisplayMember = "Text",
                        .DisplayStyle = DataGridViewComboBoxDisplayStyle.Nothing}
                Else
                    dc = New DataGridViewTextBoxColumn
                End If
                dc.Name = col.Key
                dc.HeaderText = col.HeaderText
                dc.Width = Math.Max(2, col.Width)
                dc.Visible = col.Visible
                If t.Schema IsNot Nothing AndAlso t.Schema.Columns.Contains(col.DataMember) Then dc.DataPropertyName = t.Schema.Columns(col.DataMember).ColumnName
                dc.SortMode = If(dc.DataPropertyName <> "", DataGridViewColumnSortMode.Automatic, DataGridViewColumnSortMode.NotSortable)
                col.ViewColumn = Nothing
                dgv.Columns.Add(dc)
                col.ViewColumn = dc
            Next
            t.Invalidate()
        End Sub

        ''' <summary>Value/Text choices of a drop-down column (value list or drop-down grid), typed as the column's field.</summary>
        Private Function ChoiceTable(t As GridEXTable, col As GridEXColumn) As DataTable
            Dim src As New List(Of KeyValuePair(Of Object, String))
            Dim dd As GridEXDropDown = If(col.DropDown = "", Nothing, DropDowns(col.DropDown))
            If dd IsNot Nothing AndAlso dd.DataSource IsNot Nothing Then
                Dim l As IEnumerable = ListBindingHelper.GetList(dd.DataSource, dd.DataMember)
                For Each o As Object In l
                    Dim props As PropertyDescriptorCollection = TypeDescriptor.GetProperties(o)
                    Dim vp = props.Find(dd.ValueMember, True)
                    Dim tp = If(props.Find(dd.DisplayMember, True), vp)
                    If vp IsNot Nothing Then src.Add(New KeyValuePair(Of Object, String)(vp.GetValue(o), Convert.ToString(tp.GetValue(o))))
                Next
            ElseIf col.HasValueList AndAlso col.EditType = EditType.DropDownList Then
                For Each it As GridEXValueListItem In col.ValueList
                    src.Add(New KeyValuePair(Of Object, String)(it.Value, it.Text))
                Next
            Else
                Return Nothing
            End If
            Dim vt As Type = GetType(String)
            If t.Schema IsNot Nothing AndAlso t.Schema.Columns.Contains(col.DataMember) Then vt = t.Schema.Columns(col.DataMember).DataType
            Dim items As New DataTable
            items.Columns.Add("Value", vt)
            items.Columns.Add("Text", GetType(String))
            For Each p In src
                Try
                    items.Rows.Add(If(p.Key Is Nothing OrElse TypeOf p.Key Is DBNull, DBNull.Value, Convert.ChangeType(p.Key, vt, Globalization.CultureInfo.InvariantCulture)), p.Value)
                Catch
                End Try
            Next
            Return items
        End Function

        Private Function TableOf(sender As Object) As GridEXTable
            If _root Is Nothing Then Return Nothing
            If sender Is View Then Return _root
            Return _root.ChildTables.FirstOrDefault(Function(c) c.View Is sender)
        End Function

        Private Shared Function ColumnOf(t As GridEXTable, index As Integer) As GridEXColumn
            If index < 0 OrElse index >= t.View.Columns.Count Then Return Nothing
            Return t.Columns(t.View.Columns(index).Name)
        End Function

        Private Sub View_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs)
            Dim t As GridEXTable = TableOf(sender)
            If t Is Nothing OrElse e.RowIndex < 0 Then Return
            Dim col As GridEXColumn = ColumnOf(t, e.ColumnIndex)
            If col Is Nothing Then Return
            Dim row As GridEXRow = t.RowAt(e.RowIndex)
            If row.RowType = RowType.NewRecord Then Return
            EnsureFormatted(row)
            Dim cell As GridEXCell = row.Cells(col.Key)
            e.Value = If(IsCheck(col), "", cell.Text)
            e.FormattingApplied = True
            Dim items As DataTable = If(TypeOf col.ViewColumn Is DataGridViewComboBoxColumn, TryCast(CType(col.ViewColumn, DataGridViewComboBoxColumn).DataSource, DataTable), Nothing)
            If items IsNot Nothing AndAlso Not row.State.Texts.ContainsKey(col.Key) Then
                Dim hit As DataRow = items.Rows.Cast(Of DataRow).FirstOrDefault(Function(r) GridEXColumn.ValuesEqual(r(0), cell.Value))
                If hit IsNot Nothing Then e.Value = hit(1)
            End If
            Dim dr As DataRow = row.DataRow
            For Each fc As GridEXFormatCondition In t.FormatConditions
                If (fc.TargetColumn Is Nothing OrElse fc.TargetColumn Is col) AndAlso fc.Matches(t, dr) Then
                    If fc.FormatStyle.BackColor <> Color.Empty Then e.CellStyle.BackColor = fc.FormatStyle.BackColor
                    If fc.FormatStyle.ForeColor <> Color.Empty Then e.CellStyle.ForeColor = fc.FormatStyle.ForeColor
                    If fc.FormatStyle.FontBold Then
                        If _bold Is Nothing Then _bold = New Font(DirectCast(sender, DataGridView).Font, FontStyle.Bold)
                        e.CellStyle.Font = _bold
                    End If
                End If
            Next
        End Sub

        Private Sub View_CellBeginEdit(sender As Object, e As DataGridViewCellCancelEventArgs)
            Dim t As GridEXTable = TableOf(sender)
            If t Is Nothing OrElse e.RowIndex < 0 Then Return
            Dim col As GridEXColumn = ColumnOf(t, e.ColumnIndex)
            If col Is Nothing Then Return
            Dim row As GridEXRow = t.RowAt(e.RowIndex)
            If row.RowType = RowType.Record Then EnsureFormatted(row)
            If row.Cells(col.Key).EditType = EditType.NoEdit Then e.Cancel = True
        End Sub

        Private Shared Function IsCheck(col As GridEXColumn) As Boolean
            Return col.ColumnType = ColumnType.CheckBox OrElse col.EditType = EditType.CheckBox
        End Function

        Private Sub View_CellPainting(sender As Object, e As DataGridViewCellPaintingEventArgs)
            Dim t As GridEXTable = TableOf(sender)
            If t Is Nothing OrElse e.RowIndex < 0 Then Return
            Dim col As GridEXColumn = ColumnOf(t, e.ColumnIndex)
            If col Is Nothing OrElse Not IsCheck(col) OrElse t.View.Rows(e.RowIndex).IsNewRow Then Return
            e.Paint(e.ClipBounds, DataGridViewPaintParts.All And Not DataGridViewPaintParts.ContentForeground)
            Dim checked As Boolean = GridEXColumn.ValuesEqual(t.RowAt(e.RowIndex).Cells(col.Key).Value, col.CheckBoxTrueValue)
            Dim r As New Rectangle(e.CellBounds.X + (e.CellBounds.Width - 13) \ 2, e.CellBounds.Y + (e.CellBounds.Height - 13) \ 2, 13, 13)
            ControlPaint.DrawCheckBox(e.Graphics, r, If(checked, ButtonState.Checked, ButtonState.Normal) Or ButtonState.Flat)
            e.Handled = True
        End Sub

        ''' <summary>A click on a check cell writes the column's true or false value to the row.</summary>
        Private Sub View_CellMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs)
            Dim t As GridEXTable = TableOf(sender)
            If t Is Nothing OrElse e.RowIndex < 0 OrElse e.Button <> MouseButtons.Left OrElse t.View.ReadOnly OrElse t.View.Rows(e.RowIndex).IsNewRow Then Return
            Dim col As GridEXColumn = ColumnOf(t, e.ColumnIndex)
            If col Is Nothing OrElse Not IsCheck(col) Then Return
            Dim row As GridEXRow = t.RowAt(e.RowIndex)
            EnsureFormatted(row)
            Dim cell As GridEXCell = row.Cells(col.Key)
            If cell.EditType = EditType.NoEdit Then Return
            Dim v As Object = If(GridEXColumn.ValuesEqual(cell.Value, col.CheckBoxTrueValue), col.CheckBoxFalseValue, col.CheckBoxTrueValue)
            Try
                If t.Schema IsNot Nothing AndAlso t.Schema.Columns.Contains(col.DataMember) Then v = Convert.ChangeType(v, t.Schema.Columns(col.DataMember).DataType)
                cell.Value = v
            Catch
                Return
            End Try
            t.Invalidate()
            Dim a As New ColumnActionEventArgs(col)
            RaiseEvent CellValueChanged(Me, a)
            RaiseEvent CellUpdated(Me, a)
            RaiseEvent CellEdited(Me, a)
        End Sub

        Private Sub View_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs)
            Dim t As GridEXTable = TableOf(sender)
            If t Is Nothing OrElse e.RowIndex < 0 Then Return
            Dim col As GridEXColumn = ColumnOf(t, e.ColumnIndex)
            If col Is Nothing Then Return
            If col.ViewColumn.DataPropertyName = "" Then t.RowAt(e.RowIndex).Cells(col.Key).Value = t.View.Rows(e.RowIndex).Cells(e.ColumnIndex).Value
            _edited = True
            t.Invalidate()
            Dim a As New ColumnActionEventArgs(col)
            RaiseEvent CellValueChanged(Me, a)
            RaiseEvent CellUpdated(Me, a)
        End Sub

        Private Sub View_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs)
            Dim t As GridEXTable = TableOf(sender)
            If Not _edited OrElse t Is Nothing Then Return
            _edited = False
            RaiseEvent CellEdited(Me, New ColumnActionEventArgs(ColumnOf(t, e.ColumnIndex)))
        End Sub

        Private Sub View_UserDeletingRow(sender As Object, e As DataGridViewRowCancelEventArgs)
            If _root Is Nothing Then Return
            Dim a As New RowActionCancelEventArgs(_root.RowAt(e.Row.Index))
            _deleting = a.Row
            Try
                RaiseEvent DeletingRecord(Me, a)
            Finally
                _deleting = Nothing
            End Try
            e.Cancel = a.Cancel
            If a.Cancel Then InvalidateAll()
        End Sub
#End Region

#Region "Layouts"
        Private Sub ApplyLayoutString(s As String)
            ApplyLayoutXml(LayoutXml.Parse(s))
        End Sub

        Private Sub ApplyLayoutXml(x As XElement)
            _layoutXml = x
            If x IsNot Nothing Then
                For Each a As String In {"AllowAddNew", "AllowDelete", "AllowEdit"}
                    If x.Attribute(a) IsNot Nothing Then CallByName(Me, a, CallType.Set, [Enum].Parse(GetType(InheritableBoolean), CStr(x.Attribute(a))))
                Next
                If x.Element("DropDowns") IsNot Nothing Then
                    DropDowns.Clear()
                    For Each d As XElement In x.Element("DropDowns").Elements("DropDown")
                        DropDowns.Add(New GridEXDropDown With {.Key = CStr(d.Attribute("Key")), .ValueMember = CStr(d.Attribute("ValueMember")),
                                      .DisplayMember = CStr(d.Attribute("DisplayMember")), .DropDownOwner = Me})
                    Next
                End If
            End If
            _root = Nothing
            EnsureStructure(False)
        End Sub

        ''' <summary>The grid's present state (columns, sort, groups, filter, format conditions) as layout XML.</summary>
        Friend Function SaveState() As XElement
            If _root Is Nothing Then Return If(_layoutXml, New XElement("GridEXLayoutData"))
            Dim x As New XElement("GridEXLayoutData",
                New XAttribute("AllowAddNew", _allowAddNew), New XAttribute("AllowDelete", _allowDelete), New XAttribute("AllowEdit", _allowEdit),
                LayoutXml.WriteTable("RootTable", _root))
            Dim s As String = GetSort()
            If Not String.IsNullOrEmpty(s) Then x.Add(New XElement("Sort", s))
            If DropDowns.Count > 0 Then
                x.Add(New XElement("DropDowns", DropDowns.Select(Function(d) New XElement("DropDown", New XAttribute("Key", d.Key),
                      New XAttribute("ValueMember", If(d.ValueMember, "")), New XAttribute("DisplayMember", If(d.DisplayMember, ""))))))
            End If
            Return x
        End Function

        ''' <summary>A new layout holding the grid's present state.</summary>
        Public Function GetLayout() As GridEXLayout
            Return New GridEXLayout With {.LayoutString = SaveState().ToString()}
        End Function

        Public Function FindLayout(key As String) As GridEXLayout
            Return LayoutXml.Find(Layouts, key)
        End Function

        ''' <summary>Writes every layout (or the present state when there is none) as UTF-8 XML.</summary>
        Public Sub SaveLayoutFile(stream As IO.Stream)
            Dim root As New XElement("GridEXLayoutFile")
            If Layouts.Count = 0 Then
                root.Add(New XElement("Layout", New XAttribute("Key", ""), New XAttribute("Current", True), SaveState()))
            Else
                For Each l As GridEXLayout In Layouts
                    root.Add(LayoutXml.WriteLayout(l))
                Next
            End If
            Dim w As Xml.XmlWriter = Xml.XmlWriter.Create(stream, New Xml.XmlWriterSettings With {.Encoding = New System.Text.UTF8Encoding(False), .CloseOutput = False})
            root.WriteTo(w)
            w.Flush()
            stream.Flush()
            If stream.CanSeek Then stream.Position = 0
        End Sub

        ''' <summary>Reads what SaveLayoutFile wrote and restores the layouts and the current one.</summary>
        Public Sub LoadLayoutFile(stream As IO.Stream)
            Dim root As XElement
            Try
                root = XDocument.Load(stream).Root
            Catch
                Return
            End Try
            If root.Name.LocalName = "GridEXLayoutData" Then
                ApplyLayoutXml(root)
                Return
            End If
            Dim ls As List(Of XElement) = root.Elements("Layout").ToList()
            If ls.Count = 1 AndAlso CStr(ls(0).Attribute("Key")) = "" AndAlso Layouts.Count = 0 Then
                ApplyLayoutXml(ls(0).Element("GridEXLayoutData"))
                Return
            End If
            _current = Nothing
            Layouts.Clear()
            Dim cur As GridEXLayout = Nothing
            For Each lx As XElement In ls
                Dim l As GridEXLayout = LayoutXml.ReadLayout(lx)
                Layouts.Add(l)
                If CStr(lx.Attribute("Current")) = "true" Then cur = l
            Next
            CurrentLayout = If(cur, If(Layouts.Count > 0, Layouts(0), Nothing))
        End Sub
#End Region

        ''' <summary>The "+ nuova riga" bar and the bold font of format conditions follow the grid's font.</summary>
        Protected Overrides Sub OnFontChanged(e As EventArgs)
            MyBase.OnFontChanged(e)
            _newRow.Height = Font.Height + 9
            If _bold IsNot Nothing Then _bold.Dispose()
            _bold = Nothing
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing AndAlso _bold IsNot Nothing Then _bold.Dispose()
            If disposing AndAlso _shown IsNot Nothing Then _shown.Detach()
            MyBase.Dispose(disposing)
        End Sub
    End Class

    ''' <summary>A grid that a layout names as the choice list of a column.</summary>
    Public Class GridEXDropDown
        Inherits GridEX
        Public Property Key As String = ""
        Public Property ValueMember As String = ""
        Public Property DisplayMember As String = ""
    End Class

    Public Class GridEXDropDownCollection
        Inherits ObjectModel.Collection(Of GridEXDropDown)

        Default Public Overloads ReadOnly Property Item(key As String) As GridEXDropDown
            Get
                Return Me.FirstOrDefault(Function(d) String.Equals(d.Key, key, StringComparison.OrdinalIgnoreCase))
            End Get
        End Property
    End Class
End Namespace
