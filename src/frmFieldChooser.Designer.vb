<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFieldChooser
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
    Friend WithEvents lstCampi As System.Windows.Forms.CheckedListBox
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
        Me.lstCampi = New System.Windows.Forms.CheckedListBox()
        Me.btnChiudi = New Janus.Windows.EditControls.UIButton()
        CType(Me.grbBackground, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grbBackground.SuspendLayout()
        Me.SuspendLayout()
        '
        'grbBackground
        '
        Me.grbBackground.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.Custom
        Me.grbBackground.Controls.Add(Me.btnChiudi)
        Me.grbBackground.Controls.Add(Me.lstCampi)
        Me.grbBackground.Controls.Add(Me.Label1)
        Me.grbBackground.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grbBackground.FrameStyle = Janus.Windows.EditControls.FrameStyle.NoTopBorder
        Me.grbBackground.Location = New System.Drawing.Point(0, 0)
        Me.grbBackground.Name = "grbBackground"
        Me.grbBackground.Size = New System.Drawing.Size(230, 300)
        Me.grbBackground.TabIndex = 0
        Me.grbBackground.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(9, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(110, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Campi mostrati nella griglia:"
        '
        'lstCampi
        '
        Me.lstCampi.CheckOnClick = True
        Me.lstCampi.IntegralHeight = False
        Me.lstCampi.Location = New System.Drawing.Point(9, 28)
        Me.lstCampi.Name = "lstCampi"
        Me.lstCampi.Size = New System.Drawing.Size(212, 232)
        Me.lstCampi.TabIndex = 1
        '
        'btnChiudi
        '
        Me.btnChiudi.Location = New System.Drawing.Point(141, 268)
        Me.btnChiudi.Name = "btnChiudi"
        Me.btnChiudi.Size = New System.Drawing.Size(80, 24)
        Me.btnChiudi.TabIndex = 2
        Me.btnChiudi.Text = "Chiudi"
        Me.btnChiudi.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'frmFieldChooser
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 14)
        Me.ClientSize = New System.Drawing.Size(230, 300)
        Me.Controls.Add(Me.grbBackground)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmFieldChooser"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Formatta campi"
        CType(Me.grbBackground, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbBackground.ResumeLayout(False)
        Me.grbBackground.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
