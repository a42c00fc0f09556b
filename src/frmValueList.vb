' Lets the user edit a grid column's value list as a two-column table of Value and Text pairs in a
' modal dialog. ShowDialog copies the column's existing items into a DataTable bound to
' GridExValues, and the Closing handler writes the table back into the column only when the dialog
' result is OK.
Imports Janus.Windows.GridEX
Imports System.Data

Public Class frmValueList

    Private mTwoValues As Boolean
    Private mColumn As GridEXColumn
    Private mDataValues As New DataTable


    ' Constructor.
    Public Sub New()

        ' Chiamata richiesta da Progettazione Windows Form.
        InitializeComponent()

        ' Inserire il codice di inizializzazione dopo la chiamata a InitializeComponent

    End Sub

    Protected Overrides Sub OnLoad(ByVal e As System.EventArgs)

        MyBase.OnLoad(e)

        ' The visual style is applied only when frmMain is not Nothing.
        If Not frmMain Is Nothing Then
            frmMain.VisualStyleManager.AddControl(Me, True)
        End If

    End Sub

    ' Show the form
    Public Overloads Sub ShowDialog(ByVal mColumn As GridEXColumn, ByVal parentForm As Form)

        Me.mColumn = mColumn

        mDataValues.Columns.Add("Value")
        mDataValues.Columns.Add("Text")

        ' If the column has no value list, the table stays empty and the grid starts with no rows.
        If mColumn.HasValueList Then
            Dim mDataRow As DataRow
            For Each selItem As GridEXValueListItem In mColumn.ValueList
                mDataRow = mDataValues.NewRow
                mDataRow.Item("Value") = selItem.Value
                mDataRow.Item("Text") = selItem.Text
                mDataValues.Rows.Add(mDataRow)
            Next
        End If

        Me.GridExValues.DataSource = mDataValues
        Me.GridExValues.Refetch()

        ' This is a modal call, so the Closing handler runs before it returns.
        MyBase.ShowDialog(parentForm)

    End Sub

    ' Format column
    Private Sub FormatsForm_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing

        ' Cancel, or any other close without OK, leaves the column unchanged.
        If Me.DialogResult = Windows.Forms.DialogResult.OK Then

            mColumn.HasValueList = True
            mColumn.ValueList.PopulateValueList(mDataValues.DefaultView, "Value", "Text")

            ' After OK, the column is edited through a drop-down list and grouped by value.
            mColumn.EditType = EditType.DropDownList
            mColumn.DefaultGroupInterval = GroupInterval.Value

        End If

    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        Me.DialogResult = DialogResult.OK
        Me.Close()

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click

        Me.DialogResult = DialogResult.Cancel
        Me.Close()

    End Sub

End Class
