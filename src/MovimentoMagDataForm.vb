''' <summary>
''' A modal dialog for entering one warehouse document header and its movement lines, held in the
''' typed DataSet RSDataSetMagazzino. The constructor loads warehouses and movement reasons, and
''' nuovo then uses the first row of each as defaults for a new header. It saves that header and
''' shows the dialog, while edit loads an existing header and its lines by ID. New grid lines copy
''' their defaults from the current header. OK saves the header before the lines, and Cancel closes
''' without saving.
''' </summary>
Public Class MovimentoMagDataForm

    Public Function nuovo() As Long
        Dim c As RSDataSetMagazzino.DocumentoRow
        c = RSDataSetMagazzino.Documento.NewDocumentoRow
        c.Data = Now
        c.UserIns = frmMain.MioUtente.CurrentUserName
        c.NumeroRiferimento = "PROVA"
        ' Both defaults index row 0, so an empty Magazzino or CausaleMagazzino table makes nuovo
        ' throw.
        c.Magazzino = RSDataSetMagazzino.Magazzino(0).Codice
        c.CausaleDocumento = RSDataSetMagazzino.CausaleMagazzino(0).Codice
        RSDataSetMagazzino.Documento.Rows.Add(c)
        ' The header is written to the database before the dialog opens, so it stays stored even
        ' if the user then cancels.
        DocumentoTableAdapter.Update(RSDataSetMagazzino.Documento)
        RSDataSetMagazzino.Documento.AcceptChanges()

        Me.ShowDialog()

        ' The ID is read only after the modal dialog has closed.
        Return c.ID
    End Function

    Public Sub edit(ByVal idDoc As Long)
        DocumentoTableAdapter.FillByID(RSDataSetMagazzino.Documento, idDoc)
        MovimentoTableAdapter.FillByDocumento(RSDataSetMagazzino.Movimento, idDoc)
        Me.ShowDialog()
    End Sub
    Private Sub MovimentoMagDataForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Rs_An_DistintaTableAdapter1.Fill(Me.RSDataSetMagazzino.Rs_An_Distinta)
        ' The first dropdown of GridEX1 is bound to Rs_An_Distinta, so the table must be filled
        ' first.
        CType(Me.GridEX1.DropDowns(0), Janus.Windows.GridEX.GridEX).SetDataBinding(Me.RSDataSetMagazzino, "Rs_An_Distinta")
    End Sub
    Public Sub New()

        ' Chiamata richiesta da Progettazione Windows Form.
        InitializeComponent()

        ' Aggiungere qualsiasi inizializzazione dopo la chiamata a InitializeComponent().
        Me.MagazzinoTableAdapter1.Fill(Me.RSDataSetMagazzino.Magazzino)
        Me.CausaleMagazzinoTableAdapter1.Fill(Me.RSDataSetMagazzino.CausaleMagazzino)
    End Sub

    Private Sub GridEX1_CellUpdated(ByVal sender As Object, ByVal e As Janus.Windows.GridEX.ColumnActionEventArgs) Handles GridEX1.CellUpdated
        Dim r As Object = Me.GridEX1.GetRow
        ' Fills the description only when a code is entered and the description is still empty.
        ' For example, typing a code copies its descrizione found by FindBycodice.
        If r.cells(0).value <> "" AndAlso r.cells(1).value Is Nothing Then r.cells(1).value = Me.RSDataSetMagazzino.Rs_An_Distinta.FindBycodice(r.cells(0).value).descrizione
    End Sub

    Private Sub dsMovimenti_AddingNew(ByVal sender As Object, ByVal e As System.ComponentModel.AddingNewEventArgs) Handles dsMovimenti.AddingNew
        ' The row is built here and handed back through e.NewObject, so each new line starts with
        ' header-derived values instead of blanks.
        Dim drv As DataRowView = CType(Me.dsMovimenti.List, System.Data.DataView).AddNew

        Dim dr As RSDataSetMagazzino.MovimentoRow = drv.Row
        ' Requires a current header in dsTestata, since this links the line to it and copies its
        ' date and reference.
        dr.DocumentoRow = Me.dsTestata.Current.row
        dr.DataDocumento = dr.DocumentoRow.Data
        dr.DataMovimento = dr.DocumentoRow.Data
        dr.NumeroDocumento = dr.DocumentoRow.NumeroRiferimento
        dr.PXC = 1
        dr.UM = "PZ"
        dr.DtaIns = Now
        dr.UserIns = frmMain.MioUtente.CurrentUserName
        e.NewObject = drv
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If MsgBox("Attenzione confermi le modifiche?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            ' The header is saved before the lines; the values the fields wrote to it are committed first.
            Me.dsTestata.EndEdit()
            DocumentoTableAdapter.Update(RSDataSetMagazzino.Documento)

            Dim dr As RSDataSetMagazzino.DocumentoRow = Me.dsTestata.Current.row
            ' Takes the first row found for the header's reason code, so an unknown code throws
            ' before any line is saved.
            Dim causale As RSDataSetMagazzino.CausaleMagazzinoRow = CausaleMagazzinoTableAdapter1.GetDataByCodice(dr.CausaleDocumento)(0)

            ' For an outbound (SCARICO) reason the lines added in this form are sign-flipped before
            ' saving, e.g. 5 becomes -5; lines already stored keep their sign.
            For Each c As RSDataSetMagazzino.MovimentoRow In RSDataSetMagazzino.Movimento.Rows
                If causale.TipoMovimento = "SCARICO" AndAlso c.RowState = DataRowState.Added Then c.Qta = -c.Qta
            Next
            MovimentoTableAdapter.Update(RSDataSetMagazzino.Movimento)
            Me.Close()
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        If MsgBox("Attenzione uscire senza salvare le modifiche?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then Me.Close()
    End Sub
End Class
