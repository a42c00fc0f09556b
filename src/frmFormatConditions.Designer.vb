<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFormatConditions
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
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lstCondizioni As System.Windows.Forms.ListBox
    Friend WithEvents btnRimuovi As Janus.Windows.EditControls.UIButton
    Friend WithEvents grpNuova As System.Windows.Forms.GroupBox
    Friend WithEvents lblColonna As System.Windows.Forms.Label
    Friend WithEvents cboColonna As System.Windows.Forms.ComboBox
    Friend WithEvents lblOperatore As System.Windows.Forms.Label
    Friend WithEvents cboOperatore As System.Windows.Forms.ComboBox
    Friend WithEvents lblValore As System.Windows.Forms.Label
    Friend WithEvents txtValore As System.Windows.Forms.TextBox
    Friend WithEvents chkGrassetto As System.Windows.Forms.CheckBox
    Friend WithEvents chkSoloColonna As System.Windows.Forms.CheckBox
    Friend WithEvents btnColoreTesto As Janus.Windows.EditControls.UIButton
    Friend WithEvents btnColoreSfondo As Janus.Windows.EditControls.UIButton
    Friend WithEvents btnAggiungi As Janus.Windows.EditControls.UIButton
    Friend WithEvents btnChiudi As Janus.Windows.EditControls.UIButton

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.grbBackground = New Janus.Windows.EditControls.UIGroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lstCondizioni = New System.Windows.Forms.ListBox()
        Me.btnRimuovi = New Janus.Windows.EditControls.UIButton()
        Me.grpNuova = New System.Windows.Forms.GroupBox()
        Me.lblColonna = New System.Windows.Forms.Label()
        Me.cboColonna = New System.Windows.Forms.ComboBox()
        Me.lblOperatore = New System.Windows.Forms.Label()
        Me.cboOperatore = New System.Windows.Forms.ComboBox()
        Me.lblValore = New System.Windows.Forms.Label()
        Me.txtValore = New System.Windows.Forms.TextBox()
        Me.chkGrassetto = New System.Windows.Forms.CheckBox()
        Me.chkSoloColonna = New System.Windows.Forms.CheckBox()
        Me.btnColoreTesto = New Janus.Windows.EditControls.UIButton()
        Me.btnColoreSfondo = New Janus.Windows.EditControls.UIButton()
        Me.btnAggiungi = New Janus.Windows.EditControls.UIButton()
        Me.btnChiudi = New Janus.Windows.EditControls.UIButton()
        CType(Me.grbBackground, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grbBackground.SuspendLayout()
        Me.grpNuova.SuspendLayout()
        Me.SuspendLayout()
        '
        'grbBackground
        '
        Me.grbBackground.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.Custom
        Me.grbBackground.Controls.Add(Me.btnChiudi)
        Me.grbBackground.Controls.Add(Me.grpNuova)
        Me.grbBackground.Controls.Add(Me.btnRimuovi)
        Me.grbBackground.Controls.Add(Me.lstCondizioni)
        Me.grbBackground.Controls.Add(Me.Label1)
        Me.grbBackground.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grbBackground.FrameStyle = Janus.Windows.EditControls.FrameStyle.NoTopBorder
        Me.grbBackground.Location = New System.Drawing.Point(0, 0)
        Me.grbBackground.Name = "grbBackground"
        Me.grbBackground.Size = New System.Drawing.Size(482, 332)
        Me.grbBackground.TabIndex = 0
        Me.grbBackground.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(9, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Condizioni di formattazione:"
        '
        'lstCondizioni
        '
        Me.lstCondizioni.IntegralHeight = False
        Me.lstCondizioni.Location = New System.Drawing.Point(9, 28)
        Me.lstCondizioni.Name = "lstCondizioni"
        Me.lstCondizioni.Size = New System.Drawing.Size(464, 108)
        Me.lstCondizioni.TabIndex = 1
        '
        'btnRimuovi
        '
        Me.btnRimuovi.Location = New System.Drawing.Point(393, 142)
        Me.btnRimuovi.Name = "btnRimuovi"
        Me.btnRimuovi.Size = New System.Drawing.Size(80, 24)
        Me.btnRimuovi.TabIndex = 2
        Me.btnRimuovi.Text = "Rimuovi"
        Me.btnRimuovi.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'grpNuova
        '
        Me.grpNuova.Controls.Add(Me.btnAggiungi)
        Me.grpNuova.Controls.Add(Me.btnColoreSfondo)
        Me.grpNuova.Controls.Add(Me.btnColoreTesto)
        Me.grpNuova.Controls.Add(Me.chkSoloColonna)
        Me.grpNuova.Controls.Add(Me.chkGrassetto)
        Me.grpNuova.Controls.Add(Me.txtValore)
        Me.grpNuova.Controls.Add(Me.lblValore)
        Me.grpNuova.Controls.Add(Me.cboOperatore)
        Me.grpNuova.Controls.Add(Me.lblOperatore)
        Me.grpNuova.Controls.Add(Me.cboColonna)
        Me.grpNuova.Controls.Add(Me.lblColonna)
        Me.grpNuova.BackColor = System.Drawing.Color.Transparent
        Me.grpNuova.Location = New System.Drawing.Point(9, 172)
        Me.grpNuova.Name = "grpNuova"
        Me.grpNuova.Size = New System.Drawing.Size(464, 118)
        Me.grpNuova.TabIndex = 3
        Me.grpNuova.Text = "Nuova condizione"
        '
        'lblColonna
        '
        Me.lblColonna.AutoSize = True
        Me.lblColonna.BackColor = System.Drawing.Color.Transparent
        Me.lblColonna.Location = New System.Drawing.Point(10, 24)
        Me.lblColonna.Name = "lblColonna"
        Me.lblColonna.TabIndex = 0
        Me.lblColonna.Text = "Colonna:"
        '
        'cboColonna
        '
        Me.cboColonna.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboColonna.Location = New System.Drawing.Point(70, 20)
        Me.cboColonna.Name = "cboColonna"
        Me.cboColonna.Size = New System.Drawing.Size(150, 21)
        Me.cboColonna.TabIndex = 1
        '
        'lblOperatore
        '
        Me.lblOperatore.AutoSize = True
        Me.lblOperatore.BackColor = System.Drawing.Color.Transparent
        Me.lblOperatore.Location = New System.Drawing.Point(232, 24)
        Me.lblOperatore.Name = "lblOperatore"
        Me.lblOperatore.TabIndex = 2
        Me.lblOperatore.Text = "Operatore:"
        '
        'cboOperatore
        '
        Me.cboOperatore.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboOperatore.Location = New System.Drawing.Point(300, 20)
        Me.cboOperatore.Name = "cboOperatore"
        Me.cboOperatore.Size = New System.Drawing.Size(154, 21)
        Me.cboOperatore.TabIndex = 3
        '
        'lblValore
        '
        Me.lblValore.AutoSize = True
        Me.lblValore.BackColor = System.Drawing.Color.Transparent
        Me.lblValore.Location = New System.Drawing.Point(10, 54)
        Me.lblValore.Name = "lblValore"
        Me.lblValore.TabIndex = 4
        Me.lblValore.Text = "Valore:"
        '
        'txtValore
        '
        Me.txtValore.Location = New System.Drawing.Point(70, 50)
        Me.txtValore.Name = "txtValore"
        Me.txtValore.Size = New System.Drawing.Size(190, 21)
        Me.txtValore.TabIndex = 5
        '
        'chkGrassetto
        '
        Me.chkGrassetto.AutoSize = True
        Me.chkGrassetto.BackColor = System.Drawing.Color.Transparent
        Me.chkGrassetto.Location = New System.Drawing.Point(272, 52)
        Me.chkGrassetto.Name = "chkGrassetto"
        Me.chkGrassetto.TabIndex = 6
        Me.chkGrassetto.Text = "Grassetto"
        '
        'chkSoloColonna
        '
        Me.chkSoloColonna.AutoSize = True
        Me.chkSoloColonna.BackColor = System.Drawing.Color.Transparent
        Me.chkSoloColonna.Location = New System.Drawing.Point(352, 52)
        Me.chkSoloColonna.Name = "chkSoloColonna"
        Me.chkSoloColonna.TabIndex = 7
        Me.chkSoloColonna.Text = "Solo la colonna"
        '
        'btnColoreTesto
        '
        Me.btnColoreTesto.Location = New System.Drawing.Point(10, 82)
        Me.btnColoreTesto.Name = "btnColoreTesto"
        Me.btnColoreTesto.Size = New System.Drawing.Size(100, 24)
        Me.btnColoreTesto.TabIndex = 8
        Me.btnColoreTesto.Text = "Colore testo..."
        Me.btnColoreTesto.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'btnColoreSfondo
        '
        Me.btnColoreSfondo.Location = New System.Drawing.Point(116, 82)
        Me.btnColoreSfondo.Name = "btnColoreSfondo"
        Me.btnColoreSfondo.Size = New System.Drawing.Size(100, 24)
        Me.btnColoreSfondo.TabIndex = 9
        Me.btnColoreSfondo.Text = "Colore sfondo..."
        Me.btnColoreSfondo.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'btnAggiungi
        '
        Me.btnAggiungi.Location = New System.Drawing.Point(374, 82)
        Me.btnAggiungi.Name = "btnAggiungi"
        Me.btnAggiungi.Size = New System.Drawing.Size(80, 24)
        Me.btnAggiungi.TabIndex = 10
        Me.btnAggiungi.Text = "Aggiungi"
        Me.btnAggiungi.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'btnChiudi
        '
        Me.btnChiudi.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnChiudi.Location = New System.Drawing.Point(393, 298)
        Me.btnChiudi.Name = "btnChiudi"
        Me.btnChiudi.Size = New System.Drawing.Size(80, 24)
        Me.btnChiudi.TabIndex = 4
        Me.btnChiudi.Text = "Chiudi"
        Me.btnChiudi.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'frmFormatConditions
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 14)
        Me.CancelButton = Me.btnChiudi
        Me.ClientSize = New System.Drawing.Size(482, 332)
        Me.Controls.Add(Me.grbBackground)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmFormatConditions"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Formatta condizioni"
        CType(Me.grbBackground, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbBackground.ResumeLayout(False)
        Me.grbBackground.PerformLayout()
        Me.grpNuova.ResumeLayout(False)
        Me.grpNuova.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
