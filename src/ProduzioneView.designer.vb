<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ProduzioneView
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
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim GridEX_DesignTimeLayout As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ProduzioneView))
        Me.cmdProduzione = New Janus.Windows.UI.CommandBars.UICommand("cmdProduzione")
        Me.cmdProduzioneDistinta = New Janus.Windows.UI.CommandBars.UICommand("cmdProduzioneDistinta")
        Me.cmdProduzione1 = New Janus.Windows.UI.CommandBars.UICommand("cmdProduzione")
        Me.cmdProduzioneDistinta1 = New Janus.Windows.UI.CommandBars.UICommand("cmdProduzioneDistinta")
        Me.UiCommandBar2 = New Janus.Windows.UI.CommandBars.UICommandBar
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
        GridEX_DesignTimeLayout.LayoutString = resources.GetString("GridEX_DesignTimeLayout.LayoutString")
        Me.GridEX.DesignTimeLayout = GridEX_DesignTimeLayout
        Me.GridEX.AllowDelete = Janus.Windows.GridEX.InheritableBoolean.[True]
        Me.GridEX.Hierarchical = True
        Me.GridEX.SelectionMode = Janus.Windows.GridEX.SelectionMode.MultipleSelection
        Me.GridEX.Size = New System.Drawing.Size(812, 414)
        '
        'FilterEditor
        '
        Me.FilterEditor.Size = New System.Drawing.Size(812, 62)
        '
        'CommandManagerP
        '
        Me.CommandManagerP.CommandBars.AddRange(New Janus.Windows.UI.CommandBars.UICommandBar() {Me.UiCommandBar2})
        Me.CommandManagerP.Commands.AddRange(New Janus.Windows.UI.CommandBars.UICommand() {Me.cmdProduzione, Me.cmdProduzioneDistinta})
        '
        'uiPanelView
        '
        Me.uiPanelView.Id = New System.Guid("2cdbabaf-de03-4347-b5df-3e06d98a32bf")
        '
        'UiPanelManager1
        '
        Me.UiPanelManager1.Panels.Add(Me.uiPanelView)
        Me.UiPanelManager1.BeginPanelInfo()
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("2cdbabaf-de03-4347-b5df-3e06d98a32bf"), Janus.Windows.UI.Dock.PanelDockStyle.Fill, New System.Drawing.Size(814, 478), True)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("6196f526-4a4b-4934-81db-3c056422deb0"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("b6091524-3d9e-4c0e-b734-a3537d0884c7"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("2cdbabaf-de03-4347-b5df-3e06d98a32bf"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("799bbdad-437f-469d-a438-3f470cf1df84"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager1.EndPanelInfo()
        '
        'uiPanelViewContainer
        '
        Me.uiPanelViewContainer.Size = New System.Drawing.Size(812, 476)
        '
        'uiPanelView
        '
        Me.uiPanelView.Location = New System.Drawing.Point(3, 59)
        Me.uiPanelView.Size = New System.Drawing.Size(814, 478)
        '
        'cmdProduzione
        '
        Me.cmdProduzione.Image = CType(resources.GetObject("cmdProduzione.Image"), System.Drawing.Image)
        Me.cmdProduzione.ImageKey = "Produzione"
        Me.cmdProduzione.Key = "cmdProduzione"
        Me.cmdProduzione.Name = "cmdProduzione"
        Me.cmdProduzione.Text = "Produzione"
        '
        'cmdProduzioneDistinta
        '
        Me.cmdProduzioneDistinta.Image = CType(resources.GetObject("cmdProduzioneDistinta.Image"), System.Drawing.Image)
        Me.cmdProduzioneDistinta.ImageIndex = 1
        Me.cmdProduzioneDistinta.Key = "cmdProduzioneDistinta"
        Me.cmdProduzioneDistinta.Name = "cmdProduzioneDistinta"
        Me.cmdProduzioneDistinta.Text = "Distinta"
        '
        'cmdProduzione1
        '
        Me.cmdProduzione1.Key = "cmdProduzione"
        Me.cmdProduzione1.Name = "cmdProduzione1"
        '
        'cmdProduzioneDistinta1
        '
        Me.cmdProduzioneDistinta1.Key = "cmdProduzioneDistinta"
        Me.cmdProduzioneDistinta1.Name = "cmdProduzioneDistinta1"
        '
        'UiCommandBar2
        '
        Me.UiCommandBar2.CommandManager = Me.CommandManagerP
        Me.UiCommandBar2.Commands.AddRange(New Janus.Windows.UI.CommandBars.UICommand() {Me.cmdProduzione1, Me.cmdProduzioneDistinta1})
        Me.UiCommandBar2.Key = "ProduzioneMenu"
        Me.UiCommandBar2.Location = New System.Drawing.Point(0, 0)
        Me.UiCommandBar2.Name = "UiCommandBar2"
        Me.UiCommandBar2.RowIndex = 0
        Me.UiCommandBar2.Size = New System.Drawing.Size(180, 28)
        Me.UiCommandBar2.Text = "ProduzioneMenu"
        '
        'ProduzioneView
        '
        Me.Name = "ProduzioneView"
        Me.Size = New System.Drawing.Size(820, 540)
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
    Friend WithEvents cmdProduzione1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdProduzioneDistinta1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdProduzione As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdProduzioneDistinta As Janus.Windows.UI.CommandBars.UICommand

End Class
