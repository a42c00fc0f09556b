<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmData
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.UiPanelManager1 = New Janus.Windows.UI.Dock.UIPanelManager(Me.components)
        Me.uiPanelFunction = New Janus.Windows.UI.Dock.UIPanel()
        Me.pnlFunzioni = New Janus.Windows.UI.Dock.UIPanelInnerContainer()
        Me.btnElimina = New Janus.Windows.EditControls.UIButton()
        Me.btnAnnulla = New Janus.Windows.EditControls.UIButton()
        Me.btnConferma = New Janus.Windows.EditControls.UIButton()
        Me.uiPanelMain = New Janus.Windows.UI.Dock.UIPanel()
        Me.pnlEditsFields = New Janus.Windows.UI.Dock.UIPanelInnerContainer()
        CType(Me.UiPanelManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uiPanelFunction, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiPanelFunction.SuspendLayout()
        Me.pnlFunzioni.SuspendLayout()
        CType(Me.uiPanelMain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiPanelMain.SuspendLayout()
        Me.SuspendLayout()
        '
        'UiPanelManager1
        '
        Me.UiPanelManager1.ContainerControl = Me
        Me.uiPanelFunction.Id = New System.Guid("a852a392-f3bb-4e0e-94f5-50a3a210cb1d")
        Me.UiPanelManager1.Panels.Add(Me.uiPanelFunction)
        Me.uiPanelMain.Id = New System.Guid("5a132a01-46e0-4be3-841e-5e143e7f628a")
        Me.UiPanelManager1.Panels.Add(Me.uiPanelMain)
        '
        'Design Time Panel Info:
        '
        Me.UiPanelManager1.BeginPanelInfo()
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("a852a392-f3bb-4e0e-94f5-50a3a210cb1d"), Janus.Windows.UI.Dock.PanelDockStyle.Bottom, New System.Drawing.Size(437, 40), True)
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("5a132a01-46e0-4be3-841e-5e143e7f628a"), Janus.Windows.UI.Dock.PanelDockStyle.Fill, New System.Drawing.Size(437, 256), True)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("a852a392-f3bb-4e0e-94f5-50a3a210cb1d"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("5a132a01-46e0-4be3-841e-5e143e7f628a"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager1.EndPanelInfo()
        '
        'uiPanelFunction
        '
        Me.uiPanelFunction.AllowResize = Janus.Windows.UI.InheritableBoolean.[False]
        Me.uiPanelFunction.CaptionVisible = Janus.Windows.UI.InheritableBoolean.[False]
        Me.uiPanelFunction.InnerAreaStyle = Janus.Windows.UI.Dock.PanelInnerAreaStyle.GroupBoxInactive
        Me.uiPanelFunction.InnerContainer = Me.pnlFunzioni
        Me.uiPanelFunction.Location = New System.Drawing.Point(3, 259)
        Me.uiPanelFunction.Name = "uiPanelFunction"
        Me.uiPanelFunction.Size = New System.Drawing.Size(437, 40)
        Me.uiPanelFunction.TabIndex = 4
        Me.uiPanelFunction.Text = "Panel 0"
        '
        'pnlFunzioni
        '
        Me.pnlFunzioni.Controls.Add(Me.btnElimina)
        Me.pnlFunzioni.Controls.Add(Me.btnConferma)
        Me.pnlFunzioni.Controls.Add(Me.btnAnnulla)
        Me.pnlFunzioni.Location = New System.Drawing.Point(1, 5)
        Me.pnlFunzioni.Name = "pnlFunzioni"
        Me.pnlFunzioni.Size = New System.Drawing.Size(435, 34)
        Me.pnlFunzioni.TabIndex = 0
        '
        'btnElimina
        '
        Me.btnElimina.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnElimina.Location = New System.Drawing.Point(224, 8)
        Me.btnElimina.Name = "btnElimina"
        Me.btnElimina.Size = New System.Drawing.Size(63, 20)
        Me.btnElimina.TabIndex = 5
        Me.btnElimina.Text = "Elimina"
        '
        'btnAnnulla
        '
        Me.btnAnnulla.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAnnulla.Location = New System.Drawing.Point(362, 8)
        Me.btnAnnulla.Name = "btnAnnulla"
        Me.btnAnnulla.Size = New System.Drawing.Size(65, 20)
        Me.btnAnnulla.TabIndex = 3
        Me.btnAnnulla.Text = "Annulla"
        '
        'btnConferma
        '
        Me.btnConferma.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnConferma.Location = New System.Drawing.Point(293, 8)
        Me.btnConferma.Name = "btnConferma"
        Me.btnConferma.Size = New System.Drawing.Size(63, 20)
        Me.btnConferma.TabIndex = 4
        Me.btnConferma.Text = "Conferma"
        '
        'uiPanelMain
        '
        Me.uiPanelMain.CaptionVisible = Janus.Windows.UI.InheritableBoolean.[False]
        Me.uiPanelMain.InnerAreaStyle = Janus.Windows.UI.Dock.PanelInnerAreaStyle.GroupBoxInactive
        Me.uiPanelMain.InnerContainer = Me.pnlEditsFields
        Me.uiPanelMain.Location = New System.Drawing.Point(3, 3)
        Me.uiPanelMain.Name = "uiPanelMain"
        Me.uiPanelMain.Size = New System.Drawing.Size(437, 256)
        Me.uiPanelMain.TabIndex = 4
        Me.uiPanelMain.Text = "Panel 0"
        '
        'pnlEditsFields
        '
        Me.pnlEditsFields.Location = New System.Drawing.Point(1, 1)
        Me.pnlEditsFields.Name = "pnlEditsFields"
        Me.pnlEditsFields.Size = New System.Drawing.Size(435, 254)
        Me.pnlEditsFields.TabIndex = 0
        '
        'frmData
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(443, 302)
        Me.Controls.Add(Me.uiPanelMain)
        Me.Controls.Add(Me.uiPanelFunction)
        Me.Name = "frmData"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmData"
        CType(Me.UiPanelManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uiPanelFunction, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiPanelFunction.ResumeLayout(False)
        Me.pnlFunzioni.ResumeLayout(False)
        CType(Me.uiPanelMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiPanelMain.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents pnlEditsFields As Janus.Windows.UI.Dock.UIPanelInnerContainer
    Public WithEvents uiPanelMain As Janus.Windows.UI.Dock.UIPanel
    Public WithEvents uiPanelFunction As Janus.Windows.UI.Dock.UIPanel
    Public WithEvents pnlFunzioni As Janus.Windows.UI.Dock.UIPanelInnerContainer
    Public WithEvents UiPanelManager1 As Janus.Windows.UI.Dock.UIPanelManager
    Public WithEvents btnAnnulla As Janus.Windows.EditControls.UIButton
    Public WithEvents btnElimina As Janus.Windows.EditControls.UIButton
    Public WithEvents btnConferma As Janus.Windows.EditControls.UIButton
End Class
