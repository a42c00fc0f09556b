''' <summary>
''' Binds the fields of the current production order (data member "Rs_Ordine_Produzione", set in the
''' constructor) to this control's text box, date picker, check boxes and state combo. The state
''' combo offers the full "STATO_PRODUZIONE" list when the ConfKit box is checked, and the
''' "STATO_PRODUZIONE_INC" list when it is not. That choice is made both when the data source
''' changes and whenever the box is toggled. Before switching to the shorter list, a state above 2
''' is lowered to 2, so an order in state 4 becomes state 2. Each change of the ID text box reloads
''' that order's bill-of-materials rows, and the node rows, into the private dsDistinta dataset.
''' GridEX1 is then rebound to that dataset.
''' </summary>
Public Class OrdineDataControl
    Dim dsDistinta As New RSDataSet()

#Region " Data Methods "

    Private Sub Rs_Ordine_ProduzioneBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()

    End Sub

    Private Sub OrdineDataControl_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Protected Overrides Sub OnDataSourceChanged()
        AddBinding(Me.IdTextBox, "Text", Me.dataMember & ".ID")
        AddBinding(Me.dtpDataIns, "Value", Me.dataMember & ".data_ins")
        AddComboBinding(ContactApp.getDesVarByChiave("STATO_PRODUZIONE"), "Descrizione", "Tag", Me.cmbStato, "SelectedValue", dataMember & ".stato")

        AddBinding(Me.chkStampaCartacea, "Checked", Me.dataMember & ".StampaCartacea")
        AddBinding(Me.chkConfMan, "Checked", Me.dataMember & ".ConfMan")
        AddBinding(Me.chkConfKit, "Checked", Me.dataMember & ".ConfKit")
        If Not chkConfKit.Checked Then
            If CInt(Me.cmbStato.SelectedValue) > 2 Then
                Me.cmbStato.SelectedValue = 2
            End If
            AddComboBinding(ContactApp.getDesVarByChiave("STATO_PRODUZIONE_INC"), "Descrizione", "Tag", Me.cmbStato, "SelectedValue", dataMember & ".stato")

        End If
    End Sub

#End Region

   

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

        ' Set the Data Member
        Me.dataMember = "Rs_Ordine_Produzione"


    End Sub

    Private Sub IdTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IdTextBox.TextChanged
        Dim adp As New RSDataSetTableAdapters.RsDistintaBaseByOrdineTableAdapter()
        Dim adpNodi As New RSDataSetTableAdapters.Rs_Nodi_DistintaTableAdapter()

        Try
            dsDistinta.RsDistintaBaseByOrdine.Clear()
            If IdTextBox.Text <> "" Then
                adp.Fill(dsDistinta.RsDistintaBaseByOrdine, IdTextBox.Text)
                adpNodi.FillSenzaGruppoLibretto(dsDistinta.Rs_Nodi_Distinta)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message())
        End Try

        GridEX1.DataSource = dsDistinta
        GridEX1.DataMember = "RsDistintaBaseByOrdine"

    End Sub

    Private Sub Rs_Ordine_ProduzioneBindingSource_CurrentChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Rs_Ordine_ProduzioneBindingSource.CurrentChanged

    End Sub


    Private Sub chkConfKit_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkConfKit.CheckedChanged
        If chkConfKit.Checked Then
            AddComboBinding(ContactApp.getDesVarByChiave("STATO_PRODUZIONE"), "Descrizione", "Tag", Me.cmbStato, "SelectedValue", dataMember & ".stato")
        Else
            If CInt(Me.cmbStato.SelectedValue) > 2 Then
                Me.cmbStato.SelectedValue = 2
            End If
            AddComboBinding(ContactApp.getDesVarByChiave("STATO_PRODUZIONE_INC"), "Descrizione", "Tag", Me.cmbStato, "SelectedValue", dataMember & ".stato")
        End If
    End Sub
End Class
