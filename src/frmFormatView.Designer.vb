<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFormatView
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
    Friend WithEvents lblCarattere As System.Windows.Forms.Label
    Friend WithEvents btnCarattere As Janus.Windows.EditControls.UIButton
    Friend WithEvents chkLinee As System.Windows.Forms.CheckBox
    Friend WithEvents chkIntestazioni As System.Windows.Forms.CheckBox
    Friend WithEvents chkAdatta As System.Windows.Forms.CheckBox
    Friend WithEvents chkBordo As System.Windows.Forms.CheckBox
    Friend WithEvents btnOk As Janus.Windows.EditControls.UIButton
    Friend WithEvents btnCancel As Janus.Windows.EditControls.UIButton

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.grbBackground = New Janus.Windows.EditControls.UIGroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblCarattere = New System.Windows.Forms.Label()
        Me.btnCarattere = New Janus.Windows.EditControls.UIButton()
        Me.chkLinee = New System.Windows.Forms.CheckBox()
        Me.chkIntestazioni = New System.Windows.Forms.CheckBox()
        Me.chkAdatta = New System.Windows.Forms.CheckBox()
        Me.chkBordo = New System.Windows.Forms.CheckBox()
        Me.btnOk = New Janus.Windows.EditControls.UIButton()
        Me.btnCancel = New Janus.Windows.EditControls.UIButton()
        CType(Me.grbBackground, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grbBackground.SuspendLayout()
        Me.SuspendLayout()
        '
        'grbBackground
        '
        Me.grbBackground.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.Custom
        Me.grbBackground.Controls.Add(Me.btnCancel)
        Me.grbBackground.Controls.Add(Me.btnOk)
        Me.grbBackground.Controls.Add(Me.chkBordo)
        Me.grbBackground.Controls.Add(Me.chkAdatta)
        Me.grbBackground.Controls.Add(Me.chkIntestazioni)
        Me.grbBackground.Controls.Add(Me.chkLinee)
        Me.grbBackground.Controls.Add(Me.btnCarattere)
        Me.grbBackground.Controls.Add(Me.lblCarattere)
        Me.grbBackground.Controls.Add(Me.Label1)
        Me.grbBackground.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grbBackground.FrameStyle = Janus.Windows.EditControls.FrameStyle.NoTopBorder
        Me.grbBackground.Location = New System.Drawing.Point(0, 0)
        Me.grbBackground.Name = "grbBackground"
        Me.grbBackground.Size = New System.Drawing.Size(300, 202)
        Me.grbBackground.TabIndex = 0
        Me.grbBackground.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(9, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(56, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Carattere:"
        '
        'lblCarattere
        '
        Me.lblCarattere.BackColor = System.Drawing.Color.Transparent
        Me.lblCarattere.Location = New System.Drawing.Point(80, 12)
        Me.lblCarattere.Name = "lblCarattere"
        Me.lblCarattere.Size = New System.Drawing.Size(211, 16)
        Me.lblCarattere.TabIndex = 1
        '
        'btnCarattere
        '
        Me.btnCarattere.Location = New System.Drawing.Point(9, 34)
        Me.btnCarattere.Name = "btnCarattere"
        Me.btnCarattere.Size = New System.Drawing.Size(90, 24)
        Me.btnCarattere.TabIndex = 2
        Me.btnCarattere.Text = "Carattere..."
        Me.btnCarattere.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'chkLinee
        '
        Me.chkLinee.AutoSize = True
        Me.chkLinee.BackColor = System.Drawing.Color.Transparent
        Me.chkLinee.Location = New System.Drawing.Point(9, 72)
        Me.chkLinee.Name = "chkLinee"
        Me.chkLinee.TabIndex = 3
        Me.chkLinee.Text = "Linee della griglia"
        '
        'chkIntestazioni
        '
        Me.chkIntestazioni.AutoSize = True
        Me.chkIntestazioni.BackColor = System.Drawing.Color.Transparent
        Me.chkIntestazioni.Location = New System.Drawing.Point(9, 96)
        Me.chkIntestazioni.Name = "chkIntestazioni"
        Me.chkIntestazioni.TabIndex = 4
        Me.chkIntestazioni.Text = "Intestazioni di riga"
        '
        'chkAdatta
        '
        Me.chkAdatta.AutoSize = True
        Me.chkAdatta.BackColor = System.Drawing.Color.Transparent
        Me.chkAdatta.Location = New System.Drawing.Point(9, 120)
        Me.chkAdatta.Name = "chkAdatta"
        Me.chkAdatta.TabIndex = 5
        Me.chkAdatta.Text = "Adatta le colonne alla larghezza"
        '
        'chkBordo
        '
        Me.chkBordo.AutoSize = True
        Me.chkBordo.BackColor = System.Drawing.Color.Transparent
        Me.chkBordo.Location = New System.Drawing.Point(9, 144)
        Me.chkBordo.Name = "chkBordo"
        Me.chkBordo.TabIndex = 6
        Me.chkBordo.Text = "Bordo"
        '
        'btnOk
        '
        Me.btnOk.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnOk.Location = New System.Drawing.Point(125, 170)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(80, 24)
        Me.btnOk.TabIndex = 7
        Me.btnOk.Text = "OK"
        Me.btnOk.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(211, 170)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(80, 24)
        Me.btnCancel.TabIndex = 8
        Me.btnCancel.Text = "Annulla"
        Me.btnCancel.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'frmFormatView
        '
        Me.AcceptButton = Me.btnOk
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 14)
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(300, 202)
        Me.Controls.Add(Me.grbBackground)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmFormatView"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Formatta griglia"
        CType(Me.grbBackground, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbBackground.ResumeLayout(False)
        Me.grbBackground.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
