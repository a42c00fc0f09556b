' Stand-in for the filter and format conditions of the Janus.Windows.GridEX grid, applied as DataView expressions.
Imports System.Drawing
Imports System.Globalization

Namespace Janus.Windows.GridEX

    Public Class GridEXFilterCondition
        Public Sub New(column As GridEXColumn, conditionOperator As ConditionOperator, value1 As Object)
            Me.Column = column
            Me.ConditionOperator = conditionOperator
            Me.Value1 = value1
        End Sub

        Public Sub New(column As GridEXColumn, conditionOperator As ConditionOperator, value1 As Object, value2 As Object)
            Me.New(column, conditionOperator, value1)
            Me.Value2 = value2
        End Sub

        Public Property Column As GridEXColumn
        Public Property ConditionOperator As ConditionOperator
        Public Property Value1 As Object
        Public Property Value2 As Object
        ''' <summary>How this condition joins the ones before it.</summary>
        Public Property LogicalOperator As LogicalOperator
        Public ReadOnly Property Conditions As New List(Of GridEXFilterCondition)

        ''' <summary>This condition and its children as a DataColumn expression; "" when it tests nothing.</summary>
        Friend Function ToExpression(schema As DataTable) As String
            Dim result As String = If(Column Is Nothing, "", Leaf(schema))
            For Each c As GridEXFilterCondition In Conditions
                Dim e As String = c.ToExpression(schema)
                If e = "" Then Continue For
                Dim neg As Boolean = c.LogicalOperator = LogicalOperator.AndNot OrElse c.LogicalOperator = LogicalOperator.OrNot
                If neg Then e = "NOT (" & e & ")"
                If result = "" Then
                    result = e
                Else
                    Dim op As String = If(c.LogicalOperator = LogicalOperator.Or OrElse c.LogicalOperator = LogicalOperator.OrNot, " OR ", " AND ")
                    result = "(" & result & ")" & op & "(" & e & ")"
                End If
            Next
            Return result
        End Function

        Private Function Leaf(schema As DataTable) As String
            If schema Is Nothing OrElse Not schema.Columns.Contains(Column.DataMember) Then Return ""
            Dim dc As DataColumn = schema.Columns(Column.DataMember)
            Dim f As String = "[" & dc.ColumnName.Replace("\", "\\").Replace("]", "\]") & "]"
            Dim s As String = "Convert(" & f & ", 'System.String')"
            Dim empty As String = "(" & f & " IS NULL OR " & s & " = '')"
            Select Case ConditionOperator
                Case ConditionOperator.IsEmpty : Return empty
                Case ConditionOperator.NotIsEmpty : Return "NOT " & empty
                Case ConditionOperator.Contains : Return s & " LIKE '%" & LikeText(Value1) & "%'"
                Case ConditionOperator.NotContains : Return "NOT (" & s & " LIKE '%" & LikeText(Value1) & "%')"
                Case ConditionOperator.BeginsWith : Return s & " LIKE '" & LikeText(Value1) & "%'"
                Case ConditionOperator.EndsWith : Return s & " LIKE '%" & LikeText(Value1) & "'"
            End Select
            Dim lhs As String = f
            Dim a As String = Literal(Value1, dc.DataType)
            Dim b As String = Literal(Value2, dc.DataType)
            If a Is Nothing OrElse (ConditionOperator = ConditionOperator.Between AndAlso b Is Nothing) Then
                lhs = s
                a = Literal(Value1, GetType(String))
                b = Literal(Value2, GetType(String))
            End If
            Select Case ConditionOperator
                Case ConditionOperator.NotEqual : Return lhs & " <> " & a
                Case ConditionOperator.GreaterThan : Return lhs & " > " & a
                Case ConditionOperator.GreaterThanOrEqualTo : Return lhs & " >= " & a
                Case ConditionOperator.LessThan : Return lhs & " < " & a
                Case ConditionOperator.LessThanOrEqualTo : Return lhs & " <= " & a
                Case ConditionOperator.Between : Return "(" & lhs & " >= " & a & " AND " & lhs & " <= " & b & ")"
                Case Else : Return lhs & " = " & a
            End Select
        End Function

        Private Shared Function LikeText(v As Object) As String
            Dim sb As New System.Text.StringBuilder
            For Each ch As Char In Convert.ToString(v, CultureInfo.InvariantCulture)
                If "*%[]".IndexOf(ch) >= 0 Then
                    sb.Append("["c).Append(ch).Append("]"c)
                ElseIf ch = "'"c Then
                    sb.Append("''")
                Else
                    sb.Append(ch)
                End If
            Next
            Return sb.ToString()
        End Function

        ''' <summary>The value written as a literal of the given type; Nothing when it does not convert.</summary>
        Private Shared Function Literal(v As Object, t As Type) As String
            If v Is Nothing OrElse TypeOf v Is DBNull Then v = ""
            Try
                If t Is GetType(String) OrElse t Is GetType(Guid) OrElse t Is GetType(Char) Then
                    Return "'" & Convert.ToString(v, CultureInfo.InvariantCulture).Replace("'", "''") & "'"
                ElseIf t Is GetType(DateTime) Then
                    Dim d As DateTime = If(TypeOf v Is DateTime, CDate(v), DateTime.Parse(v.ToString(), CultureInfo.CurrentCulture))
                    Return "#" & d.ToString("MM/dd/yyyy HH:mm:ss", CultureInfo.InvariantCulture) & "#"
                ElseIf t Is GetType(Boolean) Then
                    Dim s As String = v.ToString().Trim()
                    Return If(s = "1" OrElse Boolean.Parse(If(s = "0", "False", s)), "true", "false")
                End If
                Dim n As Object = If(TypeOf v Is String, Convert.ChangeType(Decimal.Parse(CStr(v), NumberStyles.Any, CultureInfo.CurrentCulture), t), Convert.ChangeType(v, t))
                Return Convert.ToString(n, CultureInfo.InvariantCulture)
            Catch
                Return Nothing
            End Try
        End Function
    End Class

    ''' <summary>
    ''' Only back colour, fore colour and bold are kept here, while a Janus GridEXFormatStyle also
    ''' carries other font and alignment settings.
    ''' </summary>
    Public Class GridEXFormatStyle
        Public Property BackColor As Color = Color.Empty
        Public Property ForeColor As Color = Color.Empty
        Public Property FontBold As Boolean
    End Class

    ''' <summary>A condition on the rows of a table and the look the matching rows (or one column of them) take.</summary>
    Public Class GridEXFormatCondition
        Public Sub New(column As GridEXColumn, conditionOperator As ConditionOperator, value1 As Object)
            Me.Column = column
            Me.ConditionOperator = conditionOperator
            Me.Value1 = value1
        End Sub

        Public Property Key As String = ""
        Public Property Column As GridEXColumn
        Public Property ConditionOperator As ConditionOperator
        Public Property Value1 As Object
        Public Property Value2 As Object
        Public Property TargetColumn As GridEXColumn
        Public Property Enabled As Boolean = True
        Public ReadOnly Property FormatStyle As New GridEXFormatStyle

        Friend Function Matches(table As GridEXTable, row As DataRow) As Boolean
            ' Only rows of the DataTable held as the table's schema can match here, unlike Janus,
            ' whose format conditions also work on grids bound to other lists. The matching rows
            ' are found once per condition with DataTable.Select and kept in table.Matches, and an
            ' expression that Select rejects matches no row.
            If Not Enabled OrElse row Is Nothing OrElse table.Schema Is Nothing OrElse row.Table IsNot table.Schema Then Return False
            Dim hs As HashSet(Of DataRow) = Nothing
            If Not table.Matches.TryGetValue(Me, hs) Then
                hs = New HashSet(Of DataRow)
                Dim expr As String = New GridEXFilterCondition(Column, ConditionOperator, Value1, Value2).ToExpression(table.Schema)
                If expr <> "" Then
                    Try
                        hs.UnionWith(table.Schema.Select(expr))
                    Catch
                    End Try
                End If
                table.Matches(Me) = hs
            End If
            Return hs.Contains(row)
        End Function
    End Class
End Namespace
