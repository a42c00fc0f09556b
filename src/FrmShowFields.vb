' Lets the user choose which columns of a Janus GridEX root table are shown, and in what order.
' ShowDialog stores the grid and splits its columns into two ArrayLists, one for hidden columns
' and one for visible columns. Two list boxes mirror these ArrayLists index for index, and every
' move rebuilds the affected list box from its ArrayList. Changes stay in the ArrayLists until OK
' writes Visible and Position back to the columns, while Cancel only closes the dialog. Reset
' rebuilds the grid's structure and reloads both lists.
Imports Janus.Windows.GridEX

Public Class frmShowFields

    ''' <summary>
    ''' Hidden columns, kept in the same order as lstDisponibili so that a list index picks the
    ''' matching column; created on first add.
    ''' </summary>
    Private campiDisponibili As ArrayList
    ''' <summary>
    ''' Visible columns in their final order; on OK the column at index i gets Position i.
    ''' </summary>
    Private campiVisibili As ArrayList

    Private grid As GridEX

    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        MyBase.OnLoad(e)

        ' Checks the backing field m_frmMain directly, so the test does not create a default
        ' frmMain instance, as referencing frmMain through My.Forms would.
        If My.Forms.m_frmMain IsNot Nothing Then
            frmMain.VisualStyleManager.AddControl(Me, True)
        End If
    End Sub

    Public Overloads Function ShowDialog(ByVal grid As GridEX, ByVal parent As Form) As DialogResult
        lstDisponibili.DisplayMember = "Caption"
        lstVisibili.DisplayMember = "Caption"

        ' The grid must be stored before loading, because caricaCampiDaGriglia and the Reset
        ' handler both read it.
        Me.grid = grid

        caricaCampiDaGriglia()

        Return MyBase.ShowDialog(parent)
    End Function

    ''' <summary>
    ''' Each column goes into exactly one of the two lists, by its current Visible flag, in the
    ''' order of the column positions.
    ''' </summary>
    Private Sub caricaCampiDaGriglia()

        ' Clears the existing lists instead of replacing them, so that Reset can reload into the
        ' same ArrayLists.
        If Not campiDisponibili Is Nothing Then campiDisponibili.Clear()
        If Not campiVisibili Is Nothing Then campiVisibili.Clear()

        ' Sorting by Position keeps the grid's display order: columns A, B and C at positions 2, 0
        ' and 1 load as B, C, A.
        For Each c As GridEXColumn In grid.RootTable.Columns.Cast(Of GridEXColumn)().OrderBy(Function(col) col.Position)

            If c.Visible Then
                AggiungiCampoVisibile(c, False)
            Else
                AggiungiCampoDisponibile(c, False)
            End If

        Next

        ' Columns were added with refresh False, so each list box is filled once here rather than
        ' once per column.
        caricaListaDisponibili()
        caricaListaVisibili()

    End Sub

    Private Sub AggiungiCampoDisponibile(ByVal column As GridEXColumn, ByVal refresh As Boolean)
        If campiDisponibili Is Nothing Then campiDisponibili = New ArrayList
        campiDisponibili.Add(column)

        If refresh Then
            caricaListaDisponibili()
        End If
    End Sub

    Private Sub caricaListaDisponibili()
        lstDisponibili.Items.Clear()
        If Not campiDisponibili Is Nothing Then
            For Each c As GridEXColumn In campiDisponibili
                lstDisponibili.Items.Add(ottieniNomeColonna(c))
            Next
        End If

        ' Selects the first item and enables Add only when the list has items.
        If lstDisponibili.Items.Count > 0 Then
            lstDisponibili.SelectedIndex = 0
            btnAdd.Enabled = True
        Else
            btnAdd.Enabled = False
        End If
    End Sub

    Private Sub AggiungiCampoVisibile(ByVal column As GridEXColumn, ByVal refresh As Boolean)
        If campiVisibili Is Nothing Then campiVisibili = New ArrayList
        campiVisibili.Add(column)

        If refresh Then
            caricaListaVisibili()
        End If
    End Sub

    Private Sub caricaListaVisibili()
        lstVisibili.Items.Clear()
        If Not campiVisibili Is Nothing Then
            For Each c As GridEXColumn In campiVisibili
                lstVisibili.Items.Add(ottieniNomeColonna(c))
            Next
        End If

        If lstVisibili.Items.Count > 0 Then
            lstVisibili.SelectedIndex = 0
            btnRemove.Enabled = True
        Else
            btnRemove.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Falls back from Caption to Tag and then to Key. For example, an empty Caption, a Tag of
    ''' Nothing and a Key of "Id" return "Id".
    ''' </summary>
    Public Function ottieniNomeColonna(ByVal column As GridEXColumn) As String
        If column.Caption.Length = 0 Then
            If column.Tag IsNot Nothing Then
                Return CStr(column.Tag)
            Else
                Return column.Key
            End If
        Else
            Return column.Caption
        End If
    End Function

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        If lstDisponibili.SelectedIndex <> -1 Then
            Dim index = lstDisponibili.SelectedIndex

            ' The selected list index is also the ArrayList index, because both lists are kept in
            ' the same order.
            Dim column As GridEXColumn = campiDisponibili.Item(index)
            campiDisponibili.Remove(column)
            caricaListaDisponibili()

            AggiungiCampoVisibile(column, True)
            ' Selects the column just appended at the end of the visible list.
            lstVisibili.SelectedIndex = lstVisibili.Items.Count - 1

            ' Keeps the selection on the same slot, or on the new last item when the removed one
            ' was last. For example, removing index 2 of 3 selects index 1. An emptied list gets
            ' SelectedIndex -1.
            If index < lstDisponibili.Items.Count Then
                lstDisponibili.SelectedIndex = index
            Else
                lstDisponibili.SelectedIndex = lstDisponibili.Items.Count - 1
            End If

        End If
    End Sub

    Private Sub btnRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemove.Click
        If lstVisibili.SelectedIndex <> -1 Then
            Dim index = lstVisibili.SelectedIndex
            Dim column As GridEXColumn = campiVisibili.Item(index)
            campiVisibili.Remove(column)
            caricaListaVisibili()

            AggiungiCampoDisponibile(column, True)
            lstDisponibili.SelectedIndex = lstDisponibili.Items.Count - 1

            If index < lstVisibili.Items.Count Then
                lstVisibili.SelectedIndex = index
            Else
                lstVisibili.SelectedIndex = lstVisibili.Items.Count - 1
            End If

        End If
    End Sub

    Private Sub lbVisible_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstVisibili.SelectedIndexChanged
        ' Up is disabled on the first item, and Down on the last.
        btnUp.Enabled = lstVisibili.SelectedIndex > 0
        btnDown.Enabled = lstVisibili.SelectedIndex < lstVisibili.Items.Count - 1
    End Sub

    Private Sub btnUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUp.Click
        Dim index = lstVisibili.SelectedIndex
        Dim column As GridEXColumn = campiVisibili.Item(index)
        campiVisibili.Remove(column)
        ' Removing and then inserting at index - 1 swaps the column with its upper neighbour: [A,
        ' B, C] with B selected becomes [B, A, C].
        campiVisibili.Insert(index - 1, column)
        caricaListaVisibili()
        ' Setting SelectedIndex after the reload raises SelectedIndexChanged, which updates the Up
        ' and Down buttons.
        lstVisibili.SelectedIndex = index - 1
    End Sub

    Private Sub btnDown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDown.Click
        Dim index = lstVisibili.SelectedIndex
        Dim column As GridEXColumn = campiVisibili.Item(index)
        campiVisibili.Remove(column)
        campiVisibili.Insert(index + 1, column)
        caricaListaVisibili()
        lstVisibili.SelectedIndex = index + 1
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Close()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click

        ' Hides the leftover columns first, then shows the chosen ones and numbers their positions
        ' 0 to n - 1 in list order.
        If Not campiDisponibili Is Nothing Then
            For Each c As GridEXColumn In campiDisponibili
                c.Visible = False
            Next
        End If

        If Not campiVisibili Is Nothing Then
            For i As Integer = 0 To campiVisibili.Count - 1
                campiVisibili.Item(i).Visible = True
                campiVisibili.Item(i).Position = i
            Next
        End If

        Close()
    End Sub

    Private Sub lstDisponibili_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstDisponibili.DoubleClick
        btnAdd_Click(Nothing, System.EventArgs.Empty)
    End Sub

    Private Sub lstVisibili_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstVisibili.DoubleClick
        btnRemove_Click(Nothing, System.EventArgs.Empty)
    End Sub

    Private Sub btnReset_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnReset.Click
        ' RetrieveStructure recreates the grid's columns, which discards earlier visibility and
        ' ordering. Both lists are then reloaded from the new columns.
        grid.RetrieveStructure()
        Application.DoEvents()
        caricaCampiDaGriglia()
    End Sub

    Private Sub btnHasValueList_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnHasValueList.Click
        Dim index = lstVisibili.SelectedIndex
        If index = -1 Then Return
        Dim column As GridEXColumn = campiVisibili.Item(index)
        ' Opens a value list dialog for the selected visible column. The form is disposed
        ' explicitly, because a form shown with ShowDialog is not disposed when it closes.
        Dim _frmValueList As New frmValueList
        _frmValueList.ShowDialog(column, Me)
        _frmValueList.Dispose()
    End Sub
End Class
