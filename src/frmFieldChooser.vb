Imports Janus.Windows.GridEX

''' <summary>
''' Modeless field chooser: ticking or unticking a field shows or hides its column at once.
''' </summary>
Public Class frmFieldChooser

    Private grid As GridEX
    Private ReadOnly colonne As New List(Of GridEXColumn)
    Private caricamento As Boolean

    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        MyBase.OnLoad(e)
        If My.Forms.m_frmMain IsNot Nothing Then frmMain.VisualStyleManager.AddControl(Me, True)
    End Sub

    ''' <summary>
    ''' Lists the root table's columns in display order. When the chooser is already open it switches
    ''' to the grid given and comes to the front.
    ''' </summary>
    Public Overloads Sub Show(ByVal grid As GridEX, ByVal parent As Form)
        Me.grid = grid
        caricaCampi()
        If Visible Then
            Activate()
        Else
            MyBase.Show(parent)
        End If
    End Sub

    Private Sub caricaCampi()
        caricamento = True
        lstCampi.Items.Clear()
        colonne.Clear()
        If grid IsNot Nothing AndAlso grid.RootTable IsNot Nothing Then
            For Each c As GridEXColumn In grid.RootTable.Columns.OrderBy(Function(k) k.Position).ToList()
                colonne.Add(c)
                lstCampi.Items.Add(GetColumnFriendlyName(c), c.Visible)
            Next
        End If
        caricamento = False
    End Sub

    Private Sub lstCampi_ItemCheck(ByVal sender As Object, ByVal e As ItemCheckEventArgs) Handles lstCampi.ItemCheck
        If caricamento Then Return
        colonne(e.Index).Visible = (e.NewValue = CheckState.Checked)
    End Sub

    Private Sub btnChiudi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChiudi.Click
        Close()
    End Sub
End Class
