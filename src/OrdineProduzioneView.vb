' Shows production orders in an editable grid: Load fills the grid from its data provider, turns
' the StampaCartacea, ConfMan and ConfKit columns into 0/1 checkboxes and makes every other column
' read-only. Each edit first runs ControllaCheck, then writes the row's three flags back with one
' parameterized UPDATE keyed on ID. ControllaCheck also runs as each row is formatted. It decides
' from the current flag values which of the three checkboxes can be edited. Two toolbar commands
' print the selected orders or the DDT report through frmProduzione.
Imports Janus.Windows.GridEX
Imports System.Data.SqlClient

Public Class OrdineProduzioneView
    Inherits GridExView2
    ''' <summary>
    ''' Re-entry guard for ControllaCheck. Changing a cell's EditType can cause more formatting
    ''' events, and those must not run the check again while it is already running.
    ''' </summary>
    Dim blnNonControllareStato As Boolean
    ''' <summary>
    ''' Built once in Load, with its text and four Int parameters. Each edit only sets the parameter
    ''' values and runs it again.
    ''' </summary>
    Dim cmdUpdate As New SqlCommand
    ''' <summary>
    ''' Shared by every update. It is opened and closed around each single statement.
    ''' </summary>
    Dim cnn As New SqlConnection

    Private Sub OrdineProduzioneView_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.DataProvider = New OrdineProduzioneDataProvider
        ' loadTutto is True only when sql equals "TT", and it must be set before Fill runs.
        CType(DataProvider, OrdineProduzioneDataProvider).loadTutto = (sql = "TT")

        Me.DataProvider.Fill()
        BindingSource1.DataSource = Me.DataProvider.DataSet
        BindingSource1.DataMember = Me.DataProvider.DataMember
        GridEX.AllowEdit = InheritableBoolean.True

        cmdUpdate.CommandText = "UPDATE [Rs_Ordine_Produzione] SET StampaCartacea=@Cartacea, ConfMan=@Man, ConfKit=@Kit WHERE ID=@Id "
        cmdUpdate.Parameters.Add(New SqlParameter("@Cartacea", SqlDbType.Int))
        cmdUpdate.Parameters.Add(New SqlParameter("@Man", SqlDbType.Int))
        cmdUpdate.Parameters.Add(New SqlParameter("@Kit", SqlDbType.Int))
        cmdUpdate.Parameters.Add(New SqlParameter("@Id", SqlDbType.Int))
        For Each col As Janus.Windows.GridEX.GridEXColumn In GridEX.RootTable.Columns
            Select Case col.DataMember
                Case "StampaCartacea"
                    col.Caption = "Stampa"
                    col.FilterEditType = Janus.Windows.GridEX.FilterEditType.CheckBox
                    col.ColumnType = Janus.Windows.GridEX.ColumnType.CheckBox
                    col.EditType = EditType.CheckBox
                    ' Checked is stored as 1 and unchecked as 0. These values match the Int
                    ' parameters of cmdUpdate, and CType to Boolean in ControllaCheck reads them
                    ' as True and False.
                    col.CheckBoxTrueValue = 1
                    col.CheckBoxFalseValue = 0
                Case "ConfMan"
                    col.Caption = "Conf Manuale"
                    col.EditType = EditType.CheckBox
                    col.FilterEditType = Janus.Windows.GridEX.FilterEditType.CheckBox
                    col.ColumnType = Janus.Windows.GridEX.ColumnType.CheckBox
                    col.CheckBoxTrueValue = 1
                    col.CheckBoxFalseValue = 0
                Case "ConfKit"
                    col.Caption = "Conf Kit"
                    col.EditType = EditType.CheckBox
                    col.FilterEditType = Janus.Windows.GridEX.FilterEditType.CheckBox
                    col.ColumnType = Janus.Windows.GridEX.ColumnType.CheckBox
                    col.CheckBoxTrueValue = 1
                    col.CheckBoxFalseValue = 0
                Case "stato"
                    ' The state column gets its values from GridUtil.fillCombo, but users cannot
                    ' edit it.
                    GridUtil.fillCombo(GridEX, "stato", "STATO_PRODUZIONE")
                    col.EditType = EditType.NoEdit
                Case Else
                    col.EditType = EditType.NoEdit
            End Select
        Next
        BindingSource1.DataSource = Me.DataProvider.DataSet 'caricamento secondario per calcolare lo StateImage
    End Sub

    Private Sub GridEX_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GridEX.DoubleClick
        MyBase.Edit()
    End Sub


    Public Overrides Function cmdPressP(ByVal sender As Object, e As Janus.Windows.UI.CommandBars.CommandEventArgs) As Boolean
        Dim keyAction As String = e.Command.Key
        Select Case keyAction
            ' Returns True only for the print and DDT commands. For any other key it returns
            ' False, and the command is not handled here.
            Case cmdStampa.Key
                stampaOrdini()
                Return True
            Case cmdCreaDDT.Key
                stampaDDT()
                Return True
            Case Else
                Return False
        End Select
    End Function


    Sub stampaOrdini()

        Dim sele As String = ""
        ' Builds a list of the selected IDs with a leading comma. For example, IDs 5 and 9 give
        ' ",5,9", and Mid(sele, 2) trims that to "5,9". With nothing selected, the list is an
        ' empty string.
        For i As Integer = 0 To GridEX.SelectedItems.Count - 1
            Dim row As GridEXRow = GridEX.SelectedItems(i).GetRow()
            sele = sele + ("," & row.Cells("id").Value)
        Next

        Dim e As New RptEtichettaConfig
        e.numOrdine = Mid(sele, 2)
        frmProduzione.avvia(e, "DISTINTA3")
    End Sub

    Sub stampaDDT()
        Dim e As New RptEtichettaConfig
        frmProduzione.avvia(e, "DDTORDINI")
        GridEX.Refresh()
    End Sub

    ''' <summary>
    ''' Handles both CellEdited and CellValueChanged. It adjusts the row's edit permissions for the
    ''' new value before saving all three flags.
    ''' </summary>
    Private Sub GridEX_CellValueChanged(sender As Object, e As ColumnActionEventArgs) Handles GridEX.CellEdited, GridEX.CellValueChanged
        ControllaCheck(GridEX.CurrentRow)
        Try
            cnn.ConnectionString = My.Settings.CnnContact
            cnn.Open()
            cmdUpdate.Connection = cnn
            cmdUpdate.Parameters("@Cartacea").Value = GridEX.CurrentRow.Cells("StampaCartacea").Value
            cmdUpdate.Parameters("@Man").Value = GridEX.CurrentRow.Cells("ConfMan").Value
            cmdUpdate.Parameters("@Kit").Value = GridEX.CurrentRow.Cells("ConfKit").Value
            cmdUpdate.Parameters("@Id").Value = GridEX.CurrentRow.Cells("ID").Value
            cmdUpdate.ExecuteNonQuery()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        Finally
            ' Closing in Finally keeps the shared connection closed even after an error. Open
            ' would throw on the next edit if the connection were still open.
            cnn.Close()
        End Try

    End Sub

    Private Sub GridEX_FormattingRow(ByVal sender As Object, ByVal e As Janus.Windows.GridEX.RowLoadEventArgs) Handles GridEX.FormattingRow
        ControllaCheck(e.Row)
    End Sub

    ''' <summary>
    ''' Runs three checks in a fixed order, so a later check overrides an earlier one. For example,
    ''' with StampaCartacea=1 and ConfMan=ConfKit=0, the result is that StampaCartacea and ConfMan
    ''' can be edited and ConfKit cannot. With ConfKit=1, StampaCartacea is locked and ConfMan and
    ''' ConfKit can be edited.
    ''' </summary>
    Private Sub ControllaCheck(ByRef myRow As GridEXRow)
        Try
            If Not blnNonControllareStato Then
                blnNonControllareStato = True
                If Not currentGrid.RootTable.Columns("StampaCartacea") Is Nothing Then
                    Try
                        ' A null or non-numeric value makes CType throw. The inner Try absorbs the
                        ' error, so the remaining checks still run.
                        If CType(myRow.Cells("StampaCartacea").Value, Boolean) Then
                            myRow.Cells("ConfMan").EditType = EditType.CheckBox
                            myRow.Cells("ConfKit").EditType = EditType.NoEdit
                        Else
                            myRow.Cells("ConfMan").EditType = EditType.NoEdit
                            myRow.Cells("ConfKit").EditType = EditType.NoEdit
                        End If
                    Catch ex As Exception

                    End Try

                End If
                If Not currentGrid.RootTable.Columns("ConfMan") Is Nothing Then
                    Try
                        If CType(myRow.Cells("ConfMan").Value, Boolean) Then
                            myRow.Cells("ConfMan").EditType = EditType.CheckBox
                            myRow.Cells("StampaCartacea").EditType = EditType.CheckBox
                            myRow.Cells("ConfKit").EditType = EditType.CheckBox
                        Else
                            myRow.Cells("StampaCartacea").EditType = EditType.CheckBox
                            myRow.Cells("ConfKit").EditType = EditType.NoEdit

                        End If
                    Catch ex As Exception

                    End Try

                End If
                If Not currentGrid.RootTable.Columns("ConfKit") Is Nothing Then
                    Try
                        If CType(myRow.Cells("ConfKit").Value, Boolean) Then
                            myRow.Cells("ConfKit").EditType = EditType.CheckBox
                            myRow.Cells("StampaCartacea").EditType = EditType.NoEdit
                            myRow.Cells("ConfMan").EditType = EditType.CheckBox
                        Else
                            myRow.Cells("StampaCartacea").EditType = EditType.CheckBox
                        End If
                    Catch ex As Exception

                    End Try

                End If

                ' Cleared only on the normal path. If a line outside the inner Try blocks throws,
                ' the flag stays True and the later checks are skipped.
                blnNonControllareStato = False
            End If

        Catch ex As Exception
        End Try


    End Sub

End Class
