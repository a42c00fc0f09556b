<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmViewSummary
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents grbBackground As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents btnCampi As Janus.Windows.EditControls.UIButton
    Friend WithEvents lblCampi As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblGruppi As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblOrdinamento As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblFiltro As System.Windows.Forms.Label
    Friend WithEvents btnCondizioni As Janus.Windows.EditControls.UIButton
    Friend WithEvents lblCondizioni As System.Windows.Forms.Label
    Friend WithEvents btnGriglia As Janus.Windows.EditControls.UIButton
    Friend WithEvents lblGriglia As System.Windows.Forms.Label
    Friend WithEvents btnChiudi As Janus.Windows.EditControls.UIButton

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.grbBackground = New Janus.Windows.EditControls.UIGroupBox()
        Me.btnCampi = New Janus.Windows.EditControls.UIButton()
        Me.lblCampi = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblGruppi = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblOrdinamento = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblFiltro = New System.Windows.Forms.Label()
        Me.btnCondizioni = New Janus.Windows.EditControls.UIButton()
        Me.lblCondizioni = New System.Windows.Forms.Label()
        Me.btnGriglia = New Janus.Windows.EditControls.UIButton()
        Me.lblGriglia = New System.Windows.Forms.Label()
        Me.btnChiudi = New Janus.Windows.EditControls.UIButton()
        CType(Me.grbBackground, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grbBackground.SuspendLayout()
        Me.SuspendLayout()
        '
        'grbBackground
        '
        Me.grbBackground.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.Custom
        Me.grbBackground.Controls.Add(Me.btnChiudi)
        Me.grbBackground.Controls.Add(Me.lblGriglia)
        Me.grbBackground.Controls.Add(Me.btnGriglia)
        Me.grbBackground.Controls.Add(Me.lblCondizioni)
        Me.grbBackground.Controls.Add(Me.btnCondizioni)
        Me.grbBackground.Controls.Add(Me.lblFiltro)
        Me.grbBackground.Controls.Add(Me.Label3)
        Me.grbBackground.Controls.Add(Me.lblOrdinamento)
        Me.grbBackground.Controls.Add(Me.Label2)
        Me.grbBackground.Controls.Add(Me.lblGruppi)
        Me.grbBackground.Controls.Add(Me.Label1)
        Me.grbBackground.Controls.Add(Me.lblCampi)
        Me.grbBackground.Controls.Add(Me.btnCampi)
        Me.grbBackground.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grbBackground.FrameStyle = Janus.Windows.EditControls.FrameStyle.NoTopBorder
        Me.grbBackground.Location = New System.Drawing.Point(0, 0)
        Me.grbBackground.Name = "grbBackground"
        Me.grbBackground.Size = New System.Drawing.Size(482, 316)
        Me.grbBackground.TabIndex = 0
        Me.grbBackground.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'btnCampi
        '
        Me.btnCampi.Location = New System.Drawing.Point(9, 12)
        Me.btnCampi.Name = "btnCampi"
        Me.btnCampi.Size = New System.Drawing.Size(150, 24)
        Me.btnCampi.TabIndex = 0
        Me.btnCampi.Text = "Campi..."
        Me.btnCampi.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'lblCampi
        '
        Me.lblCampi.AutoEllipsis = True
        Me.lblCampi.BackColor = System.Drawing.Color.Transparent
        Me.lblCampi.Location = New System.Drawing.Point(170, 16)
        Me.lblCampi.Name = "lblCampi"
        Me.lblCampi.Size = New System.Drawing.Size(303, 36)
        Me.lblCampi.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(9, 60)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(150, 16)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Raggruppamenti:"
        '
        'lblGruppi
        '
        Me.lblGruppi.AutoEllipsis = True
        Me.lblGruppi.BackColor = System.Drawing.Color.Transparent
        Me.lblGruppi.Location = New System.Drawing.Point(170, 60)
        Me.lblGruppi.Name = "lblGruppi"
        Me.lblGruppi.Size = New System.Drawing.Size(303, 36)
        Me.lblGruppi.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(9, 104)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(150, 16)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Ordinamento:"
        '
        'lblOrdinamento
        '
        Me.lblOrdinamento.AutoEllipsis = True
        Me.lblOrdinamento.BackColor = System.Drawing.Color.Transparent
        Me.lblOrdinamento.Location = New System.Drawing.Point(170, 104)
        Me.lblOrdinamento.Name = "lblOrdinamento"
        Me.lblOrdinamento.Size = New System.Drawing.Size(303, 36)
        Me.lblOrdinamento.TabIndex = 5
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(9, 148)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(150, 16)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Filtro:"
        '
        'lblFiltro
        '
        Me.lblFiltro.AutoEllipsis = True
        Me.lblFiltro.BackColor = System.Drawing.Color.Transparent
        Me.lblFiltro.Location = New System.Drawing.Point(170, 148)
        Me.lblFiltro.Name = "lblFiltro"
        Me.lblFiltro.Size = New System.Drawing.Size(303, 36)
        Me.lblFiltro.TabIndex = 7
        '
        'btnCondizioni
        '
        Me.btnCondizioni.Location = New System.Drawing.Point(9, 188)
        Me.btnCondizioni.Name = "btnCondizioni"
        Me.btnCondizioni.Size = New System.Drawing.Size(150, 24)
        Me.btnCondizioni.TabIndex = 8
        Me.btnCondizioni.Text = "Formattazione condizionale..."
        Me.btnCondizioni.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'lblCondizioni
        '
        Me.lblCondizioni.AutoEllipsis = True
        Me.lblCondizioni.BackColor = System.Drawing.Color.Transparent
        Me.lblCondizioni.Location = New System.Drawing.Point(170, 192)
        Me.lblCondizioni.Name = "lblCondizioni"
        Me.lblCondizioni.Size = New System.Drawing.Size(303, 36)
        Me.lblCondizioni.TabIndex = 9
        '
        'btnGriglia
        '
        Me.btnGriglia.Location = New System.Drawing.Point(9, 232)
        Me.btnGriglia.Name = "btnGriglia"
        Me.btnGriglia.Size = New System.Drawing.Size(150, 24)
        Me.btnGriglia.TabIndex = 10
        Me.btnGriglia.Text = "Altre impostazioni..."
        Me.btnGriglia.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'lblGriglia
        '
        Me.lblGriglia.AutoEllipsis = True
        Me.lblGriglia.BackColor = System.Drawing.Color.Transparent
        Me.lblGriglia.Location = New System.Drawing.Point(170, 236)
        Me.lblGriglia.Name = "lblGriglia"
        Me.lblGriglia.Size = New System.Drawing.Size(303, 36)
        Me.lblGriglia.TabIndex = 11
        '
        'btnChiudi
        '
        Me.btnChiudi.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnChiudi.Location = New System.Drawing.Point(393, 282)
        Me.btnChiudi.Name = "btnChiudi"
        Me.btnChiudi.Size = New System.Drawing.Size(80, 24)
        Me.btnChiudi.TabIndex = 12
        Me.btnChiudi.Text = "Chiudi"
        Me.btnChiudi.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'frmViewSummary
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 14)
        Me.CancelButton = Me.btnChiudi
        Me.ClientSize = New System.Drawing.Size(482, 316)
        Me.Controls.Add(Me.grbBackground)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmViewSummary"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Formatta"
        CType(Me.grbBackground, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbBackground.ResumeLayout(False)
        Me.grbBackground.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
