<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmShowFields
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
    Friend WithEvents btnCancel As Janus.Windows.EditControls.UIButton
    Friend WithEvents btnOk As Janus.Windows.EditControls.UIButton
    Friend WithEvents btnDown As Janus.Windows.EditControls.UIButton
    Friend WithEvents btnUp As Janus.Windows.EditControls.UIButton
    Friend WithEvents btnRemove As Janus.Windows.EditControls.UIButton
    Friend WithEvents btnAdd As Janus.Windows.EditControls.UIButton
    Friend WithEvents lstVisibili As System.Windows.Forms.ListBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lstDisponibili As System.Windows.Forms.ListBox
    Friend WithEvents grbBackground As Janus.Windows.EditControls.UIGroupBox

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.grbBackground = New Janus.Windows.EditControls.UIGroupBox()
        Me.btnReset = New Janus.Windows.EditControls.UIButton()
        Me.btnCancel = New Janus.Windows.EditControls.UIButton()
        Me.btnOk = New Janus.Windows.EditControls.UIButton()
        Me.btnDown = New Janus.Windows.EditControls.UIButton()
        Me.btnUp = New Janus.Windows.EditControls.UIButton()
        Me.btnRemove = New Janus.Windows.EditControls.UIButton()
        Me.btnAdd = New Janus.Windows.EditControls.UIButton()
        Me.lstVisibili = New System.Windows.Forms.ListBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lstDisponibili = New System.Windows.Forms.ListBox()
        Me.btnHasValueList = New Janus.Windows.EditControls.UIButton()
        CType(Me.grbBackground, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grbBackground.SuspendLayout()
        Me.SuspendLayout()
        '
        'grbBackground
        '
        Me.grbBackground.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.Custom
        Me.grbBackground.Controls.Add(Me.btnHasValueList)
        Me.grbBackground.Controls.Add(Me.btnReset)
        Me.grbBackground.Controls.Add(Me.btnCancel)
        Me.grbBackground.Controls.Add(Me.btnOk)
        Me.grbBackground.Controls.Add(Me.btnDown)
        Me.grbBackground.Controls.Add(Me.btnUp)
        Me.grbBackground.Controls.Add(Me.btnRemove)
        Me.grbBackground.Controls.Add(Me.btnAdd)
        Me.grbBackground.Controls.Add(Me.lstVisibili)
        Me.grbBackground.Controls.Add(Me.Label2)
        Me.grbBackground.Controls.Add(Me.Label1)
        Me.grbBackground.Controls.Add(Me.lstDisponibili)
        Me.grbBackground.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grbBackground.FrameStyle = Janus.Windows.EditControls.FrameStyle.NoTopBorder
        Me.grbBackground.Location = New System.Drawing.Point(0, 0)
        Me.grbBackground.Name = "grbBackground"
        Me.grbBackground.Size = New System.Drawing.Size(482, 245)
        Me.grbBackground.TabIndex = 0
        Me.grbBackground.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'btnReset
        '
        Me.btnReset.Location = New System.Drawing.Point(195, 151)
        Me.btnReset.Name = "btnReset"
        Me.btnReset.Size = New System.Drawing.Size(83, 24)
        Me.btnReset.TabIndex = 26
        Me.btnReset.Text = "Reset"
        Me.btnReset.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(393, 211)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(80, 24)
        Me.btnCancel.TabIndex = 25
        Me.btnCancel.Text = "Cancella"
        Me.btnCancel.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'btnOk
        '
        Me.btnOk.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnOk.Location = New System.Drawing.Point(307, 211)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(80, 24)
        Me.btnOk.TabIndex = 24
        Me.btnOk.Text = "OK"
        Me.btnOk.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'btnDown
        '
        Me.btnDown.Location = New System.Drawing.Point(195, 121)
        Me.btnDown.Name = "btnDown"
        Me.btnDown.Size = New System.Drawing.Size(83, 24)
        Me.btnDown.TabIndex = 23
        Me.btnDown.Text = "Sposta giu"
        Me.btnDown.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'btnUp
        '
        Me.btnUp.Location = New System.Drawing.Point(195, 90)
        Me.btnUp.Name = "btnUp"
        Me.btnUp.Size = New System.Drawing.Size(83, 24)
        Me.btnUp.TabIndex = 22
        Me.btnUp.Text = "Sposta su"
        Me.btnUp.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'btnRemove
        '
        Me.btnRemove.Location = New System.Drawing.Point(195, 60)
        Me.btnRemove.Name = "btnRemove"
        Me.btnRemove.Size = New System.Drawing.Size(83, 24)
        Me.btnRemove.TabIndex = 21
        Me.btnRemove.Text = "<- Rimuovi"
        Me.btnRemove.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'btnAdd
        '
        Me.btnAdd.Location = New System.Drawing.Point(195, 28)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(83, 24)
        Me.btnAdd.TabIndex = 20
        Me.btnAdd.Text = "Aggiungi ->"
        Me.btnAdd.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'lstVisibili
        '
        Me.lstVisibili.Location = New System.Drawing.Point(289, 28)
        Me.lstVisibili.Name = "lstVisibili"
        Me.lstVisibili.Size = New System.Drawing.Size(184, 173)
        Me.lstVisibili.TabIndex = 19
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(289, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(157, 13)
        Me.Label2.TabIndex = 18
        Me.Label2.Text = "Mostra questi campi nell'ordine:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(9, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(88, 13)
        Me.Label1.TabIndex = 17
        Me.Label1.Text = "Campi disponibili:"
        '
        'lstDisponibili
        '
        Me.lstDisponibili.Location = New System.Drawing.Point(9, 28)
        Me.lstDisponibili.Name = "lstDisponibili"
        Me.lstDisponibili.Size = New System.Drawing.Size(175, 173)
        Me.lstDisponibili.TabIndex = 16
        '
        'btnHasValueList
        '
        Me.btnHasValueList.Location = New System.Drawing.Point(195, 181)
        Me.btnHasValueList.Name = "btnHasValueList"
        Me.btnHasValueList.Size = New System.Drawing.Size(83, 24)
        Me.btnHasValueList.TabIndex = 27
        Me.btnHasValueList.Text = "HasValueList"
        Me.btnHasValueList.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'frmShowFields
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 14)
        Me.ClientSize = New System.Drawing.Size(482, 245)
        Me.Controls.Add(Me.grbBackground)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmShowFields"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Mostra campi"
        CType(Me.grbBackground, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbBackground.ResumeLayout(False)
        Me.grbBackground.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnReset As Janus.Windows.EditControls.UIButton
    Friend WithEvents btnHasValueList As Janus.Windows.EditControls.UIButton
End Class
