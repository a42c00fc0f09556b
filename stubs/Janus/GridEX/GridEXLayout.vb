' Stand-in for the layouts of the Janus.Windows.GridEX grid: the layout string is XML written from the grid's state.
Imports System.Collections.ObjectModel
Imports System.Drawing
Imports System.Globalization
Imports System.Xml.Linq

Namespace Janus.Windows.GridEX

    Public Class GridEXLayout
        Friend Owner As GridEX
        Friend Stored As String
        Friend StoredDataSource As Object
        Friend Current As Boolean
        Public Property Key As String = ""
        Public Property Description As String = ""
        Public Property Tag As Object
        Public ReadOnly Property ChildLayouts As New GridEXLayoutCollection(Nothing)

        ''' <summary>The layout as XML; for the grid's current layout, its present state.</summary>
        Public Property LayoutString As String
            Get
                If Current AndAlso Owner IsNot Nothing Then Return Owner.SaveState().ToString()
                Return Stored
            End Get
            Set(value As String)
                Stored = value
                If Current AndAlso Owner IsNot Nothing Then
                    Owner.CurrentLayout = Nothing
                    Owner.CurrentLayout = Me
                End If
            End Set
        End Property

        Public Property IsCurrentLayout As Boolean
            Get
                Return Current
            End Get
            Set(value As Boolean)
                If Owner Is Nothing Then
                    Current = value
                ElseIf value Then
                    Owner.CurrentLayout = Me
                ElseIf Current Then
                    Owner.CurrentLayout = Nothing
                End If
            End Set
        End Property

        ''' <summary>The data shown with this layout; for the current layout, the grid's data source.</summary>
        Public Property DataSource As Object
            Get
                If Current AndAlso Owner IsNot Nothing Then Return Owner.DataSource
                Return StoredDataSource
            End Get
            Set(value As Object)
                StoredDataSource = value
                If Current AndAlso Owner IsNot Nothing Then Owner.DataSource = value
            End Set
        End Property
    End Class

    Public Class GridEXLayoutCollection
        Inherits Collection(Of GridEXLayout)
        Private ReadOnly _owner As GridEX

        Friend Sub New(owner As GridEX)
            _owner = owner
        End Sub

        Public Sub AddRange(layouts As GridEXLayout())
            For Each l As GridEXLayout In layouts
                Add(l)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As GridEXLayout)
            If Contains(item) Then Return
            MyBase.InsertItem(index, item)
            If _owner Is Nothing Then Return
            item.Owner = _owner
            If item.Current Then
                item.Current = False
                _owner.CurrentLayout = item
            End If
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            Dim l As GridEXLayout = Me(index)
            If _owner IsNot Nothing AndAlso _owner.CurrentLayout Is l Then _owner.CurrentLayout = Nothing
            l.Owner = Nothing
            MyBase.RemoveItem(index)
        End Sub

        Protected Overrides Sub ClearItems()
            If _owner IsNot Nothing Then _owner.CurrentLayout = Nothing
            MyBase.ClearItems()
        End Sub
    End Class

    ''' <summary>Reading and writing the layout XML.</summary>
    Friend Module LayoutXml
        Private ReadOnly Inv As CultureInfo = CultureInfo.InvariantCulture

        Function Parse(s As String) As XElement
            If String.IsNullOrWhiteSpace(s) Then Return Nothing
            Try
                Dim x As XElement = XElement.Parse(s)
                Return If(x.Name.LocalName = "GridEXLayoutData", x, x.Descendants("GridEXLayoutData").FirstOrDefault())
            Catch
                Return Nothing
            End Try
        End Function

        Function Find(ls As GridEXLayoutCollection, key As String) As GridEXLayout
            For Each l As GridEXLayout In ls
                If String.Equals(l.Key, key, StringComparison.OrdinalIgnoreCase) Then Return l
                Dim c As GridEXLayout = Find(l.ChildLayouts, key)
                If c IsNot Nothing Then Return c
            Next
            Return Nothing
        End Function

        Function WriteLayout(l As GridEXLayout) As XElement
            Dim x As New XElement("Layout", New XAttribute("Key", If(l.Key, "")), New XAttribute("Description", If(l.Description, "")), New XAttribute("Current", l.IsCurrentLayout))
            If TypeOf l.Tag Is String Then x.Add(New XAttribute("Tag", l.Tag))
            Dim data As XElement = Parse(l.LayoutString)
            If data IsNot Nothing Then x.Add(data)
            If l.ChildLayouts.Count > 0 Then x.Add(New XElement("ChildLayouts", l.ChildLayouts.Select(AddressOf WriteLayout)))
            Return x
        End Function

        Function ReadLayout(x As XElement) As GridEXLayout
            Dim l As New GridEXLayout With {.Key = CStr(x.Attribute("Key")), .Description = CStr(x.Attribute("Description")), .Tag = CStr(x.Attribute("Tag"))}
            Dim data As XElement = x.Element("GridEXLayoutData")
            If data IsNot Nothing Then l.Stored = data.ToString()
            For Each c As XElement In x.Elements("ChildLayouts").Elements("Layout")
                l.ChildLayouts.Add(ReadLayout(c))
            Next
            Return l
        End Function

        Private Sub WriteValue(x As XElement, name As String, v As Object)
            If v Is Nothing OrElse TypeOf v Is DBNull Then Return
            x.Add(New XAttribute(name, Convert.ToString(v, Inv)), New XAttribute(name & "Type", Type.GetTypeCode(v.GetType()).ToString()))
        End Sub

        Private Function ReadValue(x As XElement, name As String) As Object
            Dim a As XAttribute = x.Attribute(name)
            If a Is Nothing Then Return Nothing
            Dim tc As TypeCode = TypeCode.String
            If x.Attribute(name & "Type") IsNot Nothing Then [Enum].TryParse(CStr(x.Attribute(name & "Type")), tc)
            Try
                Return Convert.ChangeType(a.Value, tc, Inv)
            Catch
                Return a.Value
            End Try
        End Function

        Private Function Attr(Of T As Structure)(x As XElement, name As String, def As T) As T
            Dim a As XAttribute = x.Attribute(name)
            If a Is Nothing Then Return def
            Dim v As T = def
            If GetType(T).IsEnum Then Return If([Enum].TryParse(a.Value, True, v), v, def)
            Try
                Return CType(Convert.ChangeType(a.Value, GetType(T), Inv), T)
            Catch
                Return def
            End Try
        End Function

        Function ReadColumn(x As XElement) As GridEXColumn
            Dim c As New GridEXColumn(CStr(x.Attribute("Key")))
            If x.Attribute("DataMember") IsNot Nothing Then c.DataMember = CStr(x.Attribute("DataMember"))
            c.Caption = If(CStr(x.Attribute("Caption")), "")
            c.Tag = CStr(x.Attribute("Tag"))
            c.Visible = Attr(x, "Visible", True)
            c.Width = Attr(x, "Width", 100)
            c.Position = Attr(x, "Position", -1)
            c.EditType = Attr(x, "EditType", EditType.TextBox)
            c.ColumnType = Attr(x, "ColumnType", ColumnType.Text)
            c.FilterEditType = Attr(x, "FilterEditType", FilterEditType.Default)
            c.DataTypeCode = Attr(x, "DataTypeCode", TypeCode.String)
            c.FormatString = If(CStr(x.Attribute("FormatString")), "")
            c.DropDown = CStr(x.Attribute("DropDown"))
            If x.Attribute("CheckBoxTrueValue") IsNot Nothing Then c.CheckBoxTrueValue = ReadValue(x, "CheckBoxTrueValue")
            If x.Attribute("CheckBoxFalseValue") IsNot Nothing Then c.CheckBoxFalseValue = ReadValue(x, "CheckBoxFalseValue")
            For Each i As XElement In x.Elements("ValueList").Elements("Item")
                c.ValueList.Add(ReadValue(i, "Value"), CStr(i.Attribute("Text")))
            Next
            c.HasValueList = Attr(x, "HasValueList", False)
            Return c
        End Function

        Private Function WriteColumn(c As GridEXColumn) As XElement
            Dim x As New XElement("Column", New XAttribute("Key", c.Key), New XAttribute("DataMember", If(c.DataMember, "")), New XAttribute("Caption", c.Caption),
                New XAttribute("Visible", c.Visible), New XAttribute("Width", c.Width), New XAttribute("Position", c.Position), New XAttribute("EditType", c.EditType),
                New XAttribute("ColumnType", c.ColumnType), New XAttribute("DataTypeCode", c.DataTypeCode), New XAttribute("HasValueList", c.HasValueList))
            If TypeOf c.Tag Is String Then x.Add(New XAttribute("Tag", c.Tag))
            If c.FormatString <> "" Then x.Add(New XAttribute("FormatString", c.FormatString))
            If c.DropDown <> "" Then x.Add(New XAttribute("DropDown", c.DropDown))
            If c.FilterEditType <> FilterEditType.Default Then x.Add(New XAttribute("FilterEditType", c.FilterEditType))
            If c.ColumnType = ColumnType.CheckBox OrElse c.EditType = EditType.CheckBox Then
                WriteValue(x, "CheckBoxTrueValue", c.CheckBoxTrueValue)
                WriteValue(x, "CheckBoxFalseValue", c.CheckBoxFalseValue)
            End If
            If c.HasValueList AndAlso c.ValueList.Count > 0 Then
                Dim vl As New XElement("ValueList")
                For Each it As GridEXValueListItem In c.ValueList
                    Dim ix As New XElement("Item", New XAttribute("Text", If(it.Text, "")))
                    WriteValue(ix, "Value", it.Value)
                    vl.Add(ix)
                Next
                x.Add(vl)
            End If
            Return x
        End Function

        Private Function WriteCondition(f As GridEXFilterCondition) As XElement
            Dim x As New XElement("Condition", New XAttribute("Operator", f.ConditionOperator), New XAttribute("Logical", f.LogicalOperator))
            If f.Column IsNot Nothing Then x.Add(New XAttribute("Column", f.Column.Key))
            WriteValue(x, "Value1", f.Value1)
            WriteValue(x, "Value2", f.Value2)
            For Each c As GridEXFilterCondition In f.Conditions
                x.Add(WriteCondition(c))
            Next
            Return x
        End Function

        Private Function ReadCondition(t As GridEXTable, x As XElement) As GridEXFilterCondition
            Dim f As New GridEXFilterCondition(If(x.Attribute("Column") Is Nothing, Nothing, t.Columns(CStr(x.Attribute("Column")))),
                Attr(x, "Operator", ConditionOperator.Equal), ReadValue(x, "Value1"), ReadValue(x, "Value2"))
            f.LogicalOperator = Attr(x, "Logical", LogicalOperator.And)
            For Each c As XElement In x.Elements("Condition")
                f.Conditions.Add(ReadCondition(t, c))
            Next
            Return f
        End Function

        ''' <summary>
        ''' The table XML keeps columns, groups, the filter, format conditions, custom groups and
        ''' child tables but no sort order, which Janus layouts also store, so sorting is not part
        ''' of a layout saved here.
        ''' </summary>
        Function WriteTable(name As String, t As GridEXTable) As XElement
            Dim x As New XElement(name, New XAttribute("Key", t.Key), New XAttribute("Caption", t.Caption),
                New XElement("Columns", t.Columns.Select(AddressOf WriteColumn)))
            If t.Groups.Count > 0 Then x.Add(New XElement("Groups", t.Groups.Select(Function(g) New XElement("Group", New XAttribute("Column", g.Key)))))
            If t.FilterCondition IsNot Nothing Then x.Add(New XElement("FilterCondition", WriteCondition(t.FilterCondition)))
            If t.FormatConditions.Count > 0 Then
                Dim fx As New XElement("FormatConditions")
                For Each fc As GridEXFormatCondition In t.FormatConditions
                    Dim e As New XElement("FormatCondition", New XAttribute("Key", fc.Key), New XAttribute("Operator", fc.ConditionOperator), New XAttribute("Enabled", fc.Enabled),
                        New XAttribute("BackColor", ColorTranslator.ToHtml(fc.FormatStyle.BackColor)), New XAttribute("ForeColor", ColorTranslator.ToHtml(fc.FormatStyle.ForeColor)),
                        New XAttribute("Bold", fc.FormatStyle.FontBold))
                    If fc.Column IsNot Nothing Then e.Add(New XAttribute("Column", fc.Column.Key))
                    If fc.TargetColumn IsNot Nothing Then e.Add(New XAttribute("TargetColumn", fc.TargetColumn.Key))
                    WriteValue(e, "Value1", fc.Value1)
                    WriteValue(e, "Value2", fc.Value2)
                    fx.Add(e)
                Next
                x.Add(fx)
            End If
            If t.CustomGroups.Count > 0 Then
                x.Add(New XElement("CustomGroups", t.CustomGroups.Select(Function(g) New XElement("CustomGroup", New XAttribute("Key", g.Key),
                    g.CustomGroupRows.Select(Function(r) New XElement("Row", New XAttribute("Caption", r.GroupCaption), If(r.Condition Is Nothing, Nothing, WriteCondition(r.Condition))))))))
            End If
            If t.ChildTables.Count > 0 Then x.Add(New XElement("ChildTables", t.ChildTables.Select(Function(c) WriteTable("Table", c))))
            Return x
        End Function

        ''' <summary>Groups, filter, format conditions and custom groups of a table whose columns exist.</summary>
        Sub ReadTableSettings(t As GridEXTable, x As XElement)
            For Each g As XElement In x.Elements("Groups").Elements("Group")
                Dim c As GridEXColumn = t.Columns(CStr(g.Attribute("Column")))
                If c IsNot Nothing Then t.Groups.Add(c)
            Next
            Dim fx As XElement = x.Elements("FilterCondition").Elements("Condition").FirstOrDefault()
            If fx IsNot Nothing Then t.FilterCondition = ReadCondition(t, fx)
            For Each e As XElement In x.Elements("FormatConditions").Elements("FormatCondition")
                Dim fc As New GridEXFormatCondition(t.Columns(If(CStr(e.Attribute("Column")), "")), Attr(e, "Operator", ConditionOperator.Equal), ReadValue(e, "Value1")) With {
                    .Key = If(CStr(e.Attribute("Key")), ""), .Value2 = ReadValue(e, "Value2"), .Enabled = Attr(e, "Enabled", True),
                    .TargetColumn = If(e.Attribute("TargetColumn") Is Nothing, Nothing, t.Columns(CStr(e.Attribute("TargetColumn"))))}
                fc.FormatStyle.BackColor = ColorTranslator.FromHtml(If(CStr(e.Attribute("BackColor")), ""))
                fc.FormatStyle.ForeColor = ColorTranslator.FromHtml(If(CStr(e.Attribute("ForeColor")), ""))
                fc.FormatStyle.FontBold = Attr(e, "Bold", False)
                t.FormatConditions.Add(fc)
            Next
            For Each g As XElement In x.Elements("CustomGroups").Elements("CustomGroup")
                Dim cg As New GridEXCustomGroup With {.Key = CStr(g.Attribute("Key"))}
                For Each r As XElement In g.Elements("Row")
                    Dim c As XElement = r.Element("Condition")
                    cg.CustomGroupRows.Add(New GridEXCustomGroupRow With {.GroupCaption = CStr(r.Attribute("Caption")), .Condition = If(c Is Nothing, Nothing, ReadCondition(t, c))})
                Next
                t.CustomGroups.Add(cg)
            Next
        End Sub
    End Module
End Namespace
