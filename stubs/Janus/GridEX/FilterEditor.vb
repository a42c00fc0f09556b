' Stand-in for Janus.Windows.FilterEditor.FilterEditor: condition lines (field, operator, value) applied to a grid.
Imports System.Drawing
Imports System.Windows.Forms
Imports Janus.Windows.GridEX

Namespace Janus.Windows.FilterEditor

    Public Class FilterEditor
        Inherits UserControl
        Private Const LineHeight As Integer = 26
        Private ReadOnly _lines As New List(Of Line)
        Private ReadOnly _add As New Button With {.Text = "+", .Width = 24, .Height = 22, .Location = New Point(2, 2)}
        Private _grid As GridEX.GridEX
        Private _loading As Boolean

        Public Sub New()
            AutoScroll = True
            Controls.Add(_add)
            AddHandler _add.Click, Sub() AddLine(Nothing)
        End Sub

        ''' <summary>
        ''' Of these properties only AutoApply, AutomaticHeightResize and the height of MinSize act
        ''' here; the others are stored and never read, so the editor's built-in texts, look and
        ''' scrolling ignore them, unlike the library editor, where they set those.
        ''' </summary>
        Public Property AutoApply As Boolean
        Public Property AutomaticHeightResize As Boolean
        Public Property BuiltInTextsData As String
        Public Property InnerAreaStyle As Janus.Windows.UI.Dock.PanelInnerAreaStyle
        Public Property MinSize As Size
        Public Property ScrollMode As Janus.Windows.UI.Dock.ScrollMode
        Public Property ScrollStep As Integer
        Public Property VisualStyle As Janus.Windows.Common.VisualStyle

        ''' <summary>The grid whose columns are offered and which receives the filter.</summary>
        Public Property SourceControl As GridEX.GridEX
            Get
                Return _grid
            End Get
            Set(value As GridEX.GridEX)
                If _grid IsNot Nothing Then RemoveHandler _grid.FilterChanged, AddressOf Grid_FilterChanged
                _grid = value
                If _grid IsNot Nothing Then AddHandler _grid.FilterChanged, AddressOf Grid_FilterChanged
            End Set
        End Property

        ''' <summary>The first line's condition, with the following lines as its Conditions; Nothing when no line is complete.</summary>
        Public Property FilterCondition As Object
            Get
                Dim root As GridEXFilterCondition = Nothing
                For Each l As Line In _lines
                    Dim c As GridEXFilterCondition = l.Condition()
                    If c Is Nothing Then Continue For
                    If root Is Nothing Then
                        c.LogicalOperator = LogicalOperator.And
                        root = c
                    Else
                        root.Conditions.Add(c)
                    End If
                Next
                Return root
            End Get
            Set(value As Object)
                ' Conditions nested at any depth are read breadth-first into flat lines, and a
                ' condition without a Column gets no line, while the getter returns the first
                ' complete line with all the others as its direct Conditions, so grouping is lost
                ' on a round trip; the library editor shows and keeps nested groups of conditions.
                _loading = True
                For Each l As Line In _lines.ToList()
                    RemoveLine(l)
                Next
                Dim q As New Queue(Of GridEXFilterCondition)
                If TypeOf value Is GridEXFilterCondition Then q.Enqueue(CType(value, GridEXFilterCondition))
                While q.Count > 0
                    Dim c As GridEXFilterCondition = q.Dequeue()
                    If c.Column IsNot Nothing Then AddLine(c)
                    For Each k As GridEXFilterCondition In c.Conditions
                        q.Enqueue(k)
                    Next
                End While
                _loading = False
            End Set
        End Property

        Private Sub Grid_FilterChanged(sender As Object, e As EventArgs)
            If Not _loading AndAlso _grid.RootTable IsNot Nothing Then FilterCondition = _grid.RootTable.FilterCondition
        End Sub

        Private Sub AddLine(c As GridEXFilterCondition)
            Dim l As New Line(Me)
            _lines.Add(l)
            Controls.Add(l)
            If c IsNot Nothing Then l.Load(c)
            Arrange()
        End Sub

        Private Sub RemoveLine(l As Line)
            _lines.Remove(l)
            Controls.Remove(l)
            l.Dispose()
            Arrange()
            Changed()
        End Sub

        Private Sub Arrange()
            For i As Integer = 0 To _lines.Count - 1
                _lines(i).SetBounds(0, i * LineHeight + AutoScrollPosition.Y, Math.Max(ClientSize.Width, 460), LineHeight)
                _lines(i).Logical.Visible = i > 0
            Next
            _add.Top = _lines.Count * LineHeight + 2 + AutoScrollPosition.Y
            If AutomaticHeightResize AndAlso Dock <> DockStyle.Fill Then Height = Math.Max(MinSize.Height, (_lines.Count + 1) * LineHeight + 4)
        End Sub

        Protected Overrides Sub OnResize(e As EventArgs)
            MyBase.OnResize(e)
            If _lines IsNot Nothing Then Arrange()
        End Sub

        Friend Sub Changed()
            If _loading OrElse Not AutoApply OrElse _grid Is Nothing OrElse _grid.RootTable Is Nothing Then Return
            _loading = True
            Try
                _grid.RootTable.FilterCondition = CType(FilterCondition, GridEXFilterCondition)
            Finally
                _loading = False
            End Try
        End Sub

        Friend Function Columns() As List(Of GridEXColumn)
            If _grid Is Nothing OrElse _grid.RootTable Is Nothing Then Return New List(Of GridEXColumn)
            Return _grid.RootTable.Columns.ToList()
        End Function

        ''' <summary>One condition: logical operator, field, condition operator, one or two values, remove button.</summary>
        Private Class Line
            Inherits Panel
            Public ReadOnly Logical As New ComboBox With {.DropDownStyle = ComboBoxStyle.DropDownList, .Width = 70}
            Private ReadOnly _field As New ComboBox With {.DropDownStyle = ComboBoxStyle.DropDownList, .Width = 130}
            Private ReadOnly _op As New ComboBox With {.DropDownStyle = ComboBoxStyle.DropDownList, .Width = 120}
            Private ReadOnly _v1 As New TextBox With {.Width = 90}
            Private ReadOnly _v2 As New TextBox With {.Width = 90, .Visible = False}
            Private ReadOnly _del As New Button With {.Text = "x", .Width = 24, .Height = 22}
            Private ReadOnly _owner As FilterEditor
            Private _cols As List(Of GridEXColumn)

            Public Sub New(owner As FilterEditor)
                _owner = owner
                Logical.Items.AddRange({"And", "Or", "And Not", "Or Not"})
                Logical.SelectedIndex = 0
                _op.Items.AddRange([Enum].GetNames(GetType(ConditionOperator)))
                _op.SelectedIndex = ConditionOperator.Equal
                Dim x As Integer = 2
                For Each c As Control In New Control() {Logical, _field, _op, _v1, _v2, _del}
                    c.Location = New Point(x, 2)
                    x += c.Width + 4
                    Controls.Add(c)
                Next
                FillFields()
                AddHandler _field.DropDown, Sub() FillFields()
                AddHandler Logical.SelectedIndexChanged, Sub() _owner.Changed()
                AddHandler _field.SelectedIndexChanged, Sub() _owner.Changed()
                AddHandler _op.SelectedIndexChanged, Sub()
                                                         _v2.Visible = _op.SelectedIndex = ConditionOperator.Between
                                                         _owner.Changed()
                                                     End Sub
                AddHandler _v1.TextChanged, Sub() _owner.Changed()
                AddHandler _v2.TextChanged, Sub() _owner.Changed()
                AddHandler _del.Click, Sub() _owner.RemoveLine(Me)
            End Sub

            Private Sub FillFields()
                Dim sel As GridEXColumn = SelectedColumn()
                _cols = _owner.Columns()
                _field.Items.Clear()
                For Each c As GridEXColumn In _cols
                    _field.Items.Add(c.HeaderText)
                Next
                If sel IsNot Nothing Then _field.SelectedIndex = _cols.IndexOf(sel)
            End Sub

            Private Function SelectedColumn() As GridEXColumn
                If _cols Is Nothing OrElse _field.SelectedIndex < 0 OrElse _field.SelectedIndex >= _cols.Count Then Return Nothing
                Return _cols(_field.SelectedIndex)
            End Function

            Public Sub Load(c As GridEXFilterCondition)
                Logical.SelectedIndex = Array.IndexOf({LogicalOperator.And, LogicalOperator.Or, LogicalOperator.AndNot, LogicalOperator.OrNot}, c.LogicalOperator)
                FillFields()
                _field.SelectedIndex = _cols.FindIndex(Function(k) String.Equals(k.Key, c.Column.Key, StringComparison.OrdinalIgnoreCase))
                _op.SelectedIndex = c.ConditionOperator
                _v1.Text = Convert.ToString(c.Value1)
                _v2.Text = Convert.ToString(c.Value2)
            End Sub

            ''' <summary>The condition of this line, values converted to the field's type; Nothing when incomplete.</summary>
            Public Function Condition() As GridEXFilterCondition
                Dim col As GridEXColumn = SelectedColumn()
                Dim op As ConditionOperator = CType(_op.SelectedIndex, ConditionOperator)
                If col Is Nothing OrElse (_v1.Text = "" AndAlso op <> ConditionOperator.IsEmpty AndAlso op <> ConditionOperator.NotIsEmpty) Then Return Nothing
                Dim c As New GridEXFilterCondition(col, op, Typed(_v1.Text, col), If(_v2.Visible, Typed(_v2.Text, col), Nothing))
                c.LogicalOperator = {LogicalOperator.And, LogicalOperator.Or, LogicalOperator.AndNot, LogicalOperator.OrNot}(Math.Max(0, Logical.SelectedIndex))
                Return c
            End Function

            Private Shared Function Typed(s As String, col As GridEXColumn) As Object
                If col.DataTypeCode = TypeCode.String OrElse col.DataTypeCode = TypeCode.Empty OrElse col.DataTypeCode = TypeCode.Object Then Return s
                Try
                    Return Convert.ChangeType(s, col.DataTypeCode)
                Catch
                    Return s
                End Try
            End Function
        End Class
    End Class
End Namespace
