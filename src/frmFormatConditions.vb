Imports Janus.Windows.GridEX

''' <summary>
''' The format conditions of the grid's root table. Each condition added or removed here changes the
''' grid at once.
''' </summary>
Public Class frmFormatConditions

    ''' <summary>
    ''' Set by ShowDialog; every condition added or removed goes straight to this grid's root table.
    ''' </summary>
    Private grid As GridEX
    ''' <summary>
    ''' Kept parallel to cboColonna: item i of the combo is colonne(i), which btnAggiungi_Click
    ''' relies on to find the chosen column.
    ''' </summary>
    Private ReadOnly colonne As New List(Of GridEXColumn)
    ''' <summary>
    ''' Color.Empty means no colour chosen, and DescriviFormato then leaves the colour out; both
    ''' colours stay chosen for later additions until changed.
    ''' </summary>
    Private coloreTesto As Color = Color.Empty
    Private coloreSfondo As Color = Color.Empty

    ''' <summary>Names of the ConditionOperator values, in the order of the enumeration.</summary>
    Friend Shared ReadOnly NomiOperatori As String() = {"uguale a", "diverso da", "maggiore di", "maggiore o uguale a",
        "minore di", "minore o uguale a", "contiene", "non contiene", "inizia con", "finisce con", "compreso tra", "vuoto", "non vuoto"}

    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        MyBase.OnLoad(e)
        If My.Forms.m_frmMain IsNot Nothing Then frmMain.VisualStyleManager.AddControl(Me, True)
    End Sub

    ''' <summary>
    ''' The grid must not be Nothing, because its RootTable is read at once; with no root table the
    ''' column list stays empty and adding is refused.
    ''' </summary>
    Public Overloads Function ShowDialog(ByVal grid As GridEX, ByVal parent As Form) As DialogResult
        Me.grid = grid
        colonne.Clear()
        cboColonna.Items.Clear()
        If grid.RootTable IsNot Nothing Then
            For Each c As GridEXColumn In grid.RootTable.Columns
                colonne.Add(c)
                cboColonna.Items.Add(GetColumnFriendlyName(c))
            Next
        End If
        ' Operators are added only once, so that showing the same instance again does not double
        ' them; their order must match ConditionOperator, since the selected index is cast to it.
        If cboOperatore.Items.Count = 0 Then cboOperatore.Items.AddRange(NomiOperatori)
        cboOperatore.SelectedIndex = 0
        caricaCondizioni()
        Return MyBase.ShowDialog(parent)
    End Function

    ''' <summary>
    ''' Rebuilds the list in FormatConditions order, so list index i is condition i;
    ''' btnRimuovi_Click removes by that index.
    ''' </summary>
    Private Sub caricaCondizioni()
        lstCondizioni.Items.Clear()
        If grid.RootTable Is Nothing Then Return
        For Each fc As GridEXFormatCondition In grid.RootTable.FormatConditions
            lstCondizioni.Items.Add(DescriviFormato(fc))
        Next
        btnRimuovi.Enabled = lstCondizioni.Items.Count > 0
        ' Selecting the last item highlights a condition just added.
        If lstCondizioni.Items.Count > 0 Then lstCondizioni.SelectedIndex = lstCondizioni.Items.Count - 1
    End Sub

    ''' <summary>For example "Prezzo maggiore di 10".</summary>
    Friend Shared Function DescriviCondizione(ByVal col As GridEXColumn, ByVal op As ConditionOperator, ByVal v1 As Object, ByVal v2 As Object) As String
        ' op indexes NomiOperatori directly, so a value outside 0 to 12 throws
        ' IndexOutOfRangeException; a missing column leaves a leading space.
        Dim s As String = If(col Is Nothing, "", GetColumnFriendlyName(col)) & " " & NomiOperatori(op)
        If op = ConditionOperator.IsEmpty OrElse op = ConditionOperator.NotIsEmpty Then Return s
        s &= " " & Convert.ToString(v1)
        ' For example, Between with 10 and 20 on Prezzo gives "Prezzo compreso tra 10 e 20".
        If op = ConditionOperator.Between Then s &= " e " & Convert.ToString(v2)
        Return s
    End Function

    ''' <summary>The condition followed by the look it gives, for example "Stato uguale a 2: grassetto, sfondo Yellow".</summary>
    Friend Shared Function DescriviFormato(ByVal fc As GridEXFormatCondition) As String
        Dim stile As New List(Of String)
        ' Parts appear in this fixed order; bold, red text on a condition limited to Stato gives
        ' "grassetto, testo Red, solo Stato".
        If fc.FormatStyle.FontBold Then stile.Add("grassetto")
        If fc.FormatStyle.ForeColor <> Color.Empty Then stile.Add("testo " & fc.FormatStyle.ForeColor.Name)
        If fc.FormatStyle.BackColor <> Color.Empty Then stile.Add("sfondo " & fc.FormatStyle.BackColor.Name)
        If fc.TargetColumn IsNot Nothing Then stile.Add("solo " & GetColumnFriendlyName(fc.TargetColumn))
        If Not fc.Enabled Then stile.Add("disattivata")
        Return DescriviCondizione(fc.Column, fc.ConditionOperator, fc.Value1, fc.Value2) & If(stile.Count = 0, "", ": " & String.Join(", ", stile))
    End Function

    ''' <summary>
    ''' Cancel returns the old colour and leaves the button's colour as it was; OK also paints the
    ''' button so the choice is visible.
    ''' </summary>
    Private Function scegliColore(ByVal colore As Color, ByVal pulsante As Button) As Color
        Using dlg As New ColorDialog With {.Color = colore}
            If dlg.ShowDialog(Me) <> DialogResult.OK Then Return colore
            pulsante.BackColor = dlg.Color
            Return dlg.Color
        End Using
    End Function

    Private Sub btnColoreTesto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnColoreTesto.Click
        coloreTesto = scegliColore(coloreTesto, btnColoreTesto)
    End Sub

    Private Sub btnColoreSfondo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnColoreSfondo.Click
        coloreSfondo = scegliColore(coloreSfondo, btnColoreSfondo)
    End Sub

    ''' <summary>
    ''' "compreso tra" takes its two values separated by ";". A value that does not suit the column's
    ''' type is compared as text.
    ''' </summary>
    Private Sub btnAggiungi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAggiungi.Click
        If cboColonna.SelectedIndex < 0 Then
            MsgBox("Scegliere una colonna", MsgBoxStyle.Exclamation, Text)
            Return
        End If
        Dim op As ConditionOperator = CType(cboOperatore.SelectedIndex, ConditionOperator)
        ' For Between, "10; 20" splits into {"10", " 20"}. Text with no ";" sets only Value1, and
        ' parts after the second are ignored. Other operators keep any ";" inside the value.
        Dim valori As String() = If(op = ConditionOperator.Between, txtValore.Text.Split(";"c), {txtValore.Text})
        Dim fc As New GridEXFormatCondition(colonne(cboColonna.SelectedIndex), op, valori(0).Trim())
        If valori.Length > 1 Then fc.Value2 = valori(1).Trim()
        fc.FormatStyle.ForeColor = coloreTesto
        fc.FormatStyle.BackColor = coloreSfondo
        fc.FormatStyle.FontBold = chkGrassetto.Checked
        ' Limits the style to the condition's own column, and the description then shows "solo
        ' <column>".
        If chkSoloColonna.Checked Then fc.TargetColumn = fc.Column
        grid.RootTable.FormatConditions.Add(fc)
        ' Refresh makes the new style show at once, before the list is rebuilt.
        grid.Refresh()
        caricaCondizioni()
    End Sub

    Private Sub btnRimuovi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRimuovi.Click
        If lstCondizioni.SelectedIndex < 0 Then Return
        ' The list index is used as the FormatConditions index, which holds because
        ' caricaCondizioni fills the list in that order.
        grid.RootTable.FormatConditions.RemoveAt(lstCondizioni.SelectedIndex)
        grid.Refresh()
        caricaCondizioni()
    End Sub

    Private Sub btnChiudi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChiudi.Click
        Close()
    End Sub
End Class
