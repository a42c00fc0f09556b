Imports Janus.Windows.GridEX

''' <summary>
''' Summary of the view: fields shown, groups, sort, filter, format conditions and look, with buttons
''' that open the dialogs changing them.
''' </summary>
Public Class frmViewSummary

    Private grid As GridEX
    ''' <summary>
    ''' Nothing means the summary describes grid.RootTable; otherwise it describes this table.
    ''' </summary>
    Private tabella As GridEXTable

    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        MyBase.OnLoad(e)
        If My.Forms.m_frmMain IsNot Nothing Then frmMain.VisualStyleManager.AddControl(Me, True)
    End Sub

    ''' <summary>
    ''' tabella is the table summarised; Nothing means the grid's root table.
    ''' </summary>
    Public Overloads Function ShowDialog(ByVal grid As GridEX, ByVal parent As Form, ByVal tabella As GridEXTable) As DialogResult
        Me.grid = grid
        Me.tabella = tabella
        ' The labels are filled before the dialog opens, and again after each child dialog closes.
        aggiorna()
        Return MyBase.ShowDialog(parent)
    End Function

    Private Sub aggiorna()
        Dim t As GridEXTable = If(tabella, grid.RootTable)
        ' The font and grid-line line comes from the grid itself, so it is filled even when there
        ' is no table.
        lblGriglia.Text = grid.Font.Name & " " & grid.Font.SizeInPoints & If(grid.GridLineStyle = GridLineStyle.None, ", senza", ", con") & " linee della griglia"
        If t Is Nothing Then
            For Each l As Label In {lblCampi, lblGruppi, lblOrdinamento, lblFiltro, lblCondizioni}
                l.Text = "(nessuno)"
            Next
            Return
        End If
        ' Only visible columns appear, in display order, for example "Codice; Nome; Prezzo".
        lblCampi.Text = elenco(t.Columns.Where(Function(c) c.Visible).OrderBy(Function(c) c.Position).Select(Function(c) GetColumnFriendlyName(c)))
        ' Column groups are listed first, then the keys of custom groups.
        lblGruppi.Text = elenco(t.Groups.Select(Function(c) GetColumnFriendlyName(c)).Concat(t.CustomGroups.Select(Function(g) g.Key)))
        lblOrdinamento.Text = elenco(ordinamento(t))
        lblFiltro.Text = If(t.FilterCondition Is Nothing, "", descriviFiltro(t.FilterCondition))
        ' An empty filter description, including a filter with no column and no usable nested
        ' conditions, shows as "(nessuno)".
        If lblFiltro.Text = "" Then lblFiltro.Text = "(nessuno)"
        lblCondizioni.Text = elenco(t.FormatConditions.Select(Function(fc) frmFormatConditions.DescriviFormato(fc)))
    End Sub

    ''' <summary>
    ''' An empty sequence gives "(nessuno)". voci is enumerated twice, once by Any and once by Join,
    ''' so a query is run twice.
    ''' </summary>
    Private Shared Function elenco(ByVal voci As IEnumerable(Of String)) As String
        Return If(voci.Any(), String.Join("; ", voci), "(nessuno)")
    End Function

    ''' <summary>The grid's sort (read from its layout), for example "Nome (crescente)". Only the root table is sorted.</summary>
    Private Function ordinamento(ByVal t As GridEXTable) As IEnumerable(Of String)
        ' Reads the Sort element of the saved layout XML, for example "[Nome] ASC, Prezzo DESC"; a
        ' layout with no Sort element gives an empty list.
        Dim x As XElement = XElement.Parse(grid.GetLayout().LayoutString).Element("Sort")
        ' Any table other than the root gets an empty list, so its summary shows "(nessuno)".
        If x Is Nothing OrElse t IsNot grid.RootTable Then Return New String() {}
        Dim result As New List(Of String)
        For Each parte As String In x.Value.Split(","c)
            parte = parte.Trim()
            If parte = "" Then Continue For
            Dim discendente As Boolean = parte.EndsWith(" DESC", StringComparison.OrdinalIgnoreCase)
            ' "Prezzo DESC" loses its last word and becomes "Prezzo"; a part with no ASC or DESC
            ' is kept whole and counted as ascending.
            If discendente OrElse parte.EndsWith(" ASC", StringComparison.OrdinalIgnoreCase) Then parte = parte.Substring(0, parte.LastIndexOf(" "c))
            parte = parte.Trim().Trim("["c, "]"c)
            ' The name is matched to a column's DataMember without regard to case; when nothing
            ' matches, the raw name is shown, as in "Codice (crescente)".
            Dim col As GridEXColumn = t.Columns.FirstOrDefault(Function(c) String.Equals(c.DataMember, parte, StringComparison.OrdinalIgnoreCase))
            result.Add(If(col Is Nothing, parte, GetColumnFriendlyName(col)) & If(discendente, " (decrescente)", " (crescente)"))
        Next
        Return result
    End Function

    ''' <summary>The filter and its nested conditions, joined by e / o / e non / o non.</summary>
    Private Shared Function descriviFiltro(ByVal f As GridEXFilterCondition) As String
        ' A condition without a column adds only its nested conditions. "Stato uguale a 2" with a
        ' nested "Prezzo maggiore di 10" joined by operator 1 gives "(Stato uguale a 2) o (Prezzo
        ' maggiore di 10)".
        Dim s As String = If(f.Column Is Nothing, "", frmFormatConditions.DescriviCondizione(f.Column, f.ConditionOperator, f.Value1, f.Value2))
        For Each c As GridEXFilterCondition In f.Conditions
            Dim d As String = descriviFiltro(c)
            If d = "" Then Continue For
            ' LogicalOperator indexes the four joining words directly; a value outside 0 to 3
            ' throws.
            Dim unione As String = {"e", "o", "e non", "o non"}(c.LogicalOperator)
            ' When nothing precedes a condition, "and not" or "or not" leaves just "non " in front
            ' of it, and the joining word is dropped.
            s = If(s = "", If(unione.EndsWith("non"), "non ", "") & d, "(" & s & ") " & unione & " (" & d & ")")
        Next
        Return s
    End Function

    Private Sub btnCampi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCampi.Click
        Using f As New frmShowFields
            ' Each child dialog is a new instance disposed by Using, so none keeps the old grid
            ' between clicks.
            f.ShowDialog(grid, Me)
        End Using
        aggiorna()
    End Sub

    Private Sub btnCondizioni_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCondizioni.Click
        Using f As New frmFormatConditions
            f.ShowDialog(grid, Me)
        End Using
        aggiorna()
    End Sub

    Private Sub btnGriglia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGriglia.Click
        Using f As New frmFormatView
            f.ShowDialog(grid, Me)
        End Using
        ' The summary is rebuilt even after Cancel in frmFormatView, which changes nothing and so
        ' shows the same values.
        aggiorna()
    End Sub

    Private Sub btnChiudi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChiudi.Click
        Close()
    End Sub
End Class
