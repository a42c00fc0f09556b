<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class StartFilter
    Inherits System.Windows.Forms.UserControl

    'UserControl esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla con l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.GridEX = New Janus.Windows.GridEX.GridEX()
        Me.FilterEditor = New Janus.Windows.FilterEditor.FilterEditor()
        CType(Me.GridEX, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GridEX
        '
        Me.GridEX.AllowEdit = Janus.Windows.GridEX.InheritableBoolean.[True]
        Me.GridEX.BackColor = System.Drawing.SystemColors.Control
        Me.GridEX.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridEX.Location = New System.Drawing.Point(0, 0)
        Me.GridEX.Name = "GridEX"
        Me.GridEX.Size = New System.Drawing.Size(540, 395)
        Me.GridEX.TabIndex = 7
        Me.GridEX.Visible = False
        '
        'FilterEditor
        '
        Me.FilterEditor.AutoApply = True
        Me.FilterEditor.AutomaticHeightResize = True
        Me.FilterEditor.BackColor = System.Drawing.SystemColors.Control
        Me.FilterEditor.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FilterEditor.InnerAreaStyle = Janus.Windows.UI.Dock.PanelInnerAreaStyle.UseFormatStyle
        Me.FilterEditor.Location = New System.Drawing.Point(0, 0)
        Me.FilterEditor.MinSize = New System.Drawing.Size(0, 0)
        Me.FilterEditor.Name = "FilterEditor"
        Me.FilterEditor.ScrollMode = Janus.Windows.UI.Dock.ScrollMode.Automatic
        Me.FilterEditor.ScrollStep = 15
        Me.FilterEditor.Size = New System.Drawing.Size(540, 395)
        Me.FilterEditor.SourceControl = Me.GridEX
        Me.FilterEditor.VisualStyle = Janus.Windows.Common.VisualStyle.Office2003
        '
        'StartFilter
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.FilterEditor)
        Me.Controls.Add(Me.GridEX)
        Me.Name = "StartFilter"
        Me.Size = New System.Drawing.Size(540, 395)
        CType(Me.GridEX, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents GridEX As Janus.Windows.GridEX.GridEX
    Protected Friend WithEvents FilterEditor As Janus.Windows.FilterEditor.FilterEditor

End Class
