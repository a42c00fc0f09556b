Imports Janus.Windows.GridEX

''' <summary>
''' The grid's look: font, grid lines, row headers, columns fitted to the width and border. The grid
''' changes only when OK is clicked.
''' </summary>
Public Class frmFormatView

    Private grid As GridEX
    ''' <summary>
    ''' Holds the chosen font until OK; Cancel or closing the form leaves grid.Font unchanged.
    ''' </summary>
    Private carattere As Font

    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        MyBase.OnLoad(e)
        If My.Forms.m_frmMain IsNot Nothing Then frmMain.VisualStyleManager.AddControl(Me, True)
    End Sub

    ''' <summary>
    ''' The controls are read from the grid's current state, and nothing is written back until
    ''' btnOk_Click.
    ''' </summary>
    Public Overloads Function ShowDialog(ByVal grid As GridEX, ByVal parent As Form) As DialogResult
        Me.grid = grid
        mostraCarattere(grid.Font)
        ' Any line style other than None counts as on, but OK writes back Solid, so a grid with
        ' dotted lines ends up with solid ones once OK is clicked.
        chkLinee.Checked = grid.GridLineStyle <> GridLineStyle.None
        chkIntestazioni.Checked = grid.RowHeaders = InheritableBoolean.True
        chkAdatta.Checked = grid.ColumnAutoResize
        ' In the same way, any border other than None becomes Flat on OK.
        chkBordo.Checked = grid.BorderStyle <> Janus.Windows.GridEX.BorderStyle.None
        Return MyBase.ShowDialog(parent)
    End Function

    Private Sub mostraCarattere(ByVal f As Font)
        carattere = f
        ' For example, an 8.25 pt bold Tahoma reads "Tahoma 8.25 grassetto".
        lblCarattere.Text = f.Name & " " & f.SizeInPoints & If(f.Bold, " grassetto", "") & If(f.Italic, " corsivo", "")
    End Sub

    Private Sub btnCarattere_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCarattere.Click
        Using dlg As New FontDialog With {.Font = carattere}
            If dlg.ShowDialog(Me) = DialogResult.OK Then mostraCarattere(dlg.Font)
        End Using
    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        grid.Font = carattere
        grid.GridLineStyle = If(chkLinee.Checked, GridLineStyle.Solid, GridLineStyle.None)
        grid.RowHeaders = If(chkIntestazioni.Checked, InheritableBoolean.True, InheritableBoolean.False)
        grid.ColumnAutoResize = chkAdatta.Checked
        grid.BorderStyle = If(chkBordo.Checked, Janus.Windows.GridEX.BorderStyle.Flat, Janus.Windows.GridEX.BorderStyle.None)
        Close()
    End Sub

    ''' <summary>
    ''' Closes without writing anything, so a font picked in the dialog is dropped.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Close()
    End Sub
End Class
