<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class OrdineProduzioneView
    Inherits GalriDor.GridExView2

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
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
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim GridEX_DesignTimeLayout As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(OrdineProduzioneView))
        Me.cmdStampa = New Janus.Windows.UI.CommandBars.UICommand("cmdStampa")
        Me.UiCommandBar2 = New Janus.Windows.UI.CommandBars.UICommandBar
        Me.cmdStampa1 = New Janus.Windows.UI.CommandBars.UICommand("cmdStampa")
        Me.Separator1 = New Janus.Windows.UI.CommandBars.UICommand("Separator")
        Me.cmdCreaDDT1 = New Janus.Windows.UI.CommandBars.UICommand("cmdCreaDDT")
        Me.cmdCreaDDT = New Janus.Windows.UI.CommandBars.UICommand("cmdCreaDDT")
        CType(Me.GridEX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandManagerP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UiPanelManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiPanelViewContainer.SuspendLayout()
        CType(Me.uiPanelView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiPanelView.SuspendLayout()
        CType(Me.UiCommandBar2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GridEX
        '
        Me.GridEX.AllowEdit = Janus.Windows.GridEX.InheritableBoolean.True
        Me.GridEX.AutoEdit = True
        GridEX_DesignTimeLayout.LayoutString = resources.GetString("GridEX_DesignTimeLayout.LayoutString")
        Me.GridEX.DesignTimeLayout = GridEX_DesignTimeLayout
        Me.GridEX.Size = New System.Drawing.Size(651, 370)
        '
        'CommandManagerP
        '
        Me.CommandManagerP.CommandBars.AddRange(New Janus.Windows.UI.CommandBars.UICommandBar() {Me.UiCommandBar2})
        Me.CommandManagerP.Commands.AddRange(New Janus.Windows.UI.CommandBars.UICommand() {Me.cmdStampa, Me.cmdCreaDDT})
        '
        'uiPanelView
        '
        Me.uiPanelView.Id = New System.Guid("2cdbabaf-de03-4347-b5df-3e06d98a32bf")
        '
        'UiPanelManager1
        '
        Me.UiPanelManager1.Panels.Add(Me.uiPanelView)
        Me.UiPanelManager1.BeginPanelInfo()
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("2cdbabaf-de03-4347-b5df-3e06d98a32bf"), Janus.Windows.UI.Dock.PanelDockStyle.Right, New System.Drawing.Size(653, 434), True)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("6196f526-4a4b-4934-81db-3c056422deb0"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("b6091524-3d9e-4c0e-b734-a3537d0884c7"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("2cdbabaf-de03-4347-b5df-3e06d98a32bf"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("799bbdad-437f-469d-a438-3f470cf1df84"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager1.EndPanelInfo()
        '
        'uiPanelViewContainer
        '
        Me.uiPanelViewContainer.Size = New System.Drawing.Size(651, 432)
        '
        'uiPanelView
        '
        Me.uiPanelView.Location = New System.Drawing.Point(3, 59)
        Me.uiPanelView.Size = New System.Drawing.Size(653, 434)
        '
        'cmdStampa
        '
        Me.cmdStampa.Key = "cmdStampa"
        Me.cmdStampa.Name = "cmdStampa"
        Me.cmdStampa.Text = "Stampa"
        '
        'UiCommandBar2
        '
        Me.UiCommandBar2.CommandManager = Me.CommandManagerP
        Me.UiCommandBar2.Commands.AddRange(New Janus.Windows.UI.CommandBars.UICommand() {Me.cmdStampa1, Me.Separator1, Me.cmdCreaDDT1})
        Me.UiCommandBar2.Key = "CommandBar1"
        Me.UiCommandBar2.Location = New System.Drawing.Point(0, 0)
        Me.UiCommandBar2.Name = "UiCommandBar2"
        Me.UiCommandBar2.RowIndex = 0
        Me.UiCommandBar2.Size = New System.Drawing.Size(133, 28)
        Me.UiCommandBar2.Text = "CommandBar1"
        '
        'cmdStampa1
        '
        Me.cmdStampa1.Key = "cmdStampa"
        Me.cmdStampa1.Name = "cmdStampa1"
        '
        'Separator1
        '
        Me.Separator1.CommandType = Janus.Windows.UI.CommandBars.CommandType.Separator
        Me.Separator1.Key = "Separator"
        Me.Separator1.Name = "Separator1"
        '
        'cmdCreaDDT1
        '
        Me.cmdCreaDDT1.Key = "cmdCreaDDT"
        Me.cmdCreaDDT1.Name = "cmdCreaDDT1"
        '
        'cmdCreaDDT
        '
        Me.cmdCreaDDT.Key = "cmdCreaDDT"
        Me.cmdCreaDDT.Name = "cmdCreaDDT"
        Me.cmdCreaDDT.Text = "Crea DDT"
        '
        'OrdineProduzioneView
        '
        Me.Name = "OrdineProduzioneView"
        Me.Controls.SetChildIndex(Me.uiPanelView, 0)
        CType(Me.GridEX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandManagerP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UiPanelManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiPanelViewContainer.ResumeLayout(False)
        CType(Me.uiPanelView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiPanelView.ResumeLayout(False)
        CType(Me.UiCommandBar2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents UiCommandBar2 As Janus.Windows.UI.CommandBars.UICommandBar
    Friend WithEvents cmdStampa1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdStampa As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents Separator1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdCreaDDT1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdCreaDDT As Janus.Windows.UI.CommandBars.UICommand

End Class
