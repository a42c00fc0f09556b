' Builds a SQL-style condition string from the condition tree held by a Janus filter editor. avvia
' runs first: it resets the grid to an empty bound DataTable and adds the supplied columns to its
' root table. creaSQL then walks the editor's root condition depth-first. Through
' leggiAlberoCondizioni and stampaNodo, each node's text is appended to the shared strSQL field,
' and the result is then shown.
Imports Janus.Windows.GridEX
Public Class StartFilter
    ''' <summary>
    ''' Holds the text being built. creaSQL clears it before each walk and leaves the finished text
    ''' here afterwards.
    ''' </summary>
    Public strSQL As String = ""

    Public Sub avvia(ByVal Campi As List(Of Janus.Windows.GridEX.GridEXColumn))
        ' Clearing the structure and binding an empty DataTable leaves the root table with no
        ' columns, so only the columns passed in end up in it.
        Me.GridEX.ClearStructure()
        Me.GridEX.SetDataBinding(New DataTable, "")
        Me.GridEX.RetrieveStructure()
        Me.GridEX.BoundMode = Janus.Windows.GridEX.BoundMode.Bound

        For i As Integer = 0 To Campi.Count - 1
            Me.GridEX.RootTable.Columns.Add(Campi.Item(i))
        Next

    End Sub

    Public Sub creaSQL()
        Dim rootNode As GridEXFilterCondition
        Me.strSQL = ""
        ' DirectCast throws if the editor holds another condition type. If it holds Nothing, the
        ' walk adds nothing and strSQL stays empty.
        rootNode = DirectCast(Me.FilterEditor.FilterCondition, GridEXFilterCondition)
        leggiAlberoCondizioni(rootNode, True)
        MsgBox(Me.strSQL)
    End Sub
    Private Sub leggiAlberoCondizioni(ByVal nodo As GridEXFilterCondition, ByVal isroot As Boolean)
        If Not nodo Is Nothing Then
            ' Each node appends its translated clause and nests its children before its
            ' closing parenthesis, e.g. " AND  ( Nome LIKE '%x%'  )".
            Me.strSQL = Me.strSQL & stampaNodo(nodo)
            For Each f As GridEXFilterCondition In nodo.Conditions
                leggiAlberoCondizioni(f, False)
            Next
            ' Every visited node, leaf or group, closes exactly one parenthesis, matching the one
            ' stampaNodo opened for it.
            Me.strSQL += " )"
        End If
    End Sub
    ''' <summary>
    ''' Returns the connective, an opening parenthesis, the column key and the operator with its
    ''' quoted value. The caller adds the closing parenthesis after any children.
    ''' </summary>
    Private Function stampaNodo(ByVal nodo As GridEXFilterCondition) As String
        Dim link, op, s As String
        link = ""
        op = ""
        s = ""

        Dim p As Boolean = False
        Dim n As Boolean = False

        ' Single quotes are doubled so the value stays inside its literal, e.g. l'ora becomes
        ' l''ora. A missing value converts to an empty string.
        Dim valore As String = Replace(Convert.ToString(nodo.Value1), "'", "''")
        Dim colonna As String = ""
        ' Group nodes carry no column, so for them only the connective and the opening parenthesis
        ' are emitted.
        If nodo.Column IsNot Nothing Then colonna = nodo.Column.Key

        Select Case nodo.LogicalOperator
            Case LogicalOperator.And
                link = " AND "
            Case LogicalOperator.AndNot
                p = True
                link = " AND NOT "
            Case LogicalOperator.Or
                link = " OR "
            Case LogicalOperator.OrNot
                p = True
                link = " OR NOT "
        End Select

        ' Every value is quoted as a text literal whatever the column type, e.g. GreaterThan with
        ' 5 gives > '5'. An operator with no assignment leaves op empty, so only the column key
        ' follows the parenthesis.
        Select Case nodo.ConditionOperator
            Case ConditionOperator.BeginsWith
                op = " LIKE '" & valore & "%' "
            Case ConditionOperator.Equal
                op = " = '" & valore & "' "
            Case ConditionOperator.NotEqual
                op = " <> '" & valore & "' "
            Case ConditionOperator.GreaterThan
                op = " > '" & valore & "' "
            Case ConditionOperator.GreaterThanOrEqualTo
                op = " >= '" & valore & "' "
            Case ConditionOperator.LessThan
                op = " < '" & valore & "' "
            Case ConditionOperator.LessThanOrEqualTo
                op = " <= '" & valore & "' "
            Case ConditionOperator.Between
            Case ConditionOperator.Contains
                op = " LIKE '%" & valore & "%' "
            Case ConditionOperator.EndsWith
                op = " LIKE '%" & valore & "' "

        End Select
        s = s & link & " ( " & colonna & op
        Return s
    End Function
End Class
