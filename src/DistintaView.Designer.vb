<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DistintaView
    Inherits GalriDor.GridExView2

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
        Dim GridEX_Layout_0 As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DistintaView))
        Dim GridEX_Layout_1 As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
        Me.openFileDistinta = New System.Windows.Forms.OpenFileDialog()
        Me.cmdStampa = New Janus.Windows.UI.CommandBars.UICommand("cmdStampa")
        Me.UiCommandBar2 = New Janus.Windows.UI.CommandBars.UICommandBar()
        Me.cmdStampa1 = New Janus.Windows.UI.CommandBars.UICommand("cmdStampa")
        Me.cmdExcel1 = New Janus.Windows.UI.CommandBars.UICommand("cmdExcel")
        Me.cmdExcel = New Janus.Windows.UI.CommandBars.UICommand("cmdExcel")
        Me.GridEXExporter1 = New Janus.Windows.GridEX.Export.GridEXExporter(Me.components)
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.OpenFileDialogExcel = New System.Windows.Forms.OpenFileDialog()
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
        Me.GridEX.DesignTimeLayout = Nothing
        Me.GridEX.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.GridEX.Hierarchical = True
        GridEX_Layout_0.Description = "conStorico"
        GridEX_Layout_0.Key = "conStorico"
        GridEX_Layout_0.LayoutString = resources.GetString("GridEX_Layout_0.LayoutString")
        GridEX_Layout_1.Description = "senzaStorico"
        GridEX_Layout_1.IsCurrentLayout = True
        GridEX_Layout_1.Key = "senzaStorico"
        GridEX_Layout_1.LayoutString = resources.GetString("GridEX_Layout_1.LayoutString")
        Me.GridEX.Layouts.AddRange(New Janus.Windows.GridEX.GridEXLayout() {GridEX_Layout_0, GridEX_Layout_1})
        Me.GridEX.Location = New System.Drawing.Point(0, 44)
        Me.GridEX.SelectionMode = Janus.Windows.GridEX.SelectionMode.MultipleSelection
        Me.GridEX.Size = New System.Drawing.Size(783, 489)
        '
        'FilterEditor
        '
        Me.FilterEditor.MinSize = New System.Drawing.Size(16, 44)
        Me.FilterEditor.Size = New System.Drawing.Size(783, 44)
        '
        'CommandManagerP
        '
        Me.CommandManagerP.CommandBars.AddRange(New Janus.Windows.UI.CommandBars.UICommandBar() {Me.UiCommandBar2})
        Me.CommandManagerP.Commands.AddRange(New Janus.Windows.UI.CommandBars.UICommand() {Me.cmdStampa, Me.cmdExcel})
        '
        'UiPanelManager1
        '
        Me.uiPanelView.Id = New System.Guid("2cdbabaf-de03-4347-b5df-3e06d98a32bf")
        Me.UiPanelManager1.Panels.Add(Me.uiPanelView)
        Me.UiPanelManager1.BeginPanelInfo()
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("2cdbabaf-de03-4347-b5df-3e06d98a32bf"), Janus.Windows.UI.Dock.PanelDockStyle.Fill, New System.Drawing.Size(785, 535), True)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("6196f526-4a4b-4934-81db-3c056422deb0"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("b6091524-3d9e-4c0e-b734-a3537d0884c7"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("2cdbabaf-de03-4347-b5df-3e06d98a32bf"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("799bbdad-437f-469d-a438-3f470cf1df84"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager1.EndPanelInfo()
        '
        'uiPanelViewContainer
        '
        Me.uiPanelViewContainer.Size = New System.Drawing.Size(783, 533)
        '
        'uiPanelView
        '
        Me.uiPanelView.Location = New System.Drawing.Point(3, 59)
        Me.uiPanelView.Size = New System.Drawing.Size(785, 535)
        '
        'openFileDistinta
        '
        Me.openFileDistinta.Filter = "File MDB|*.MDB"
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
        Me.UiCommandBar2.Commands.AddRange(New Janus.Windows.UI.CommandBars.UICommand() {Me.cmdStampa1, Me.cmdExcel1})
        Me.UiCommandBar2.Key = "CommandBar1"
        Me.UiCommandBar2.Location = New System.Drawing.Point(0, 0)
        Me.UiCommandBar2.Name = "UiCommandBar2"
        Me.UiCommandBar2.RowIndex = 0
        Me.UiCommandBar2.Size = New System.Drawing.Size(106, 28)
        Me.UiCommandBar2.Text = "CommandBar1"
        '
        'cmdStampa1
        '
        Me.cmdStampa1.Key = "cmdStampa"
        Me.cmdStampa1.Name = "cmdStampa1"
        '
        'cmdExcel1
        '
        Me.cmdExcel1.Key = "cmdExcel"
        Me.cmdExcel1.Name = "cmdExcel1"
        '
        'cmdExcel
        '
        Me.cmdExcel.Key = "cmdExcel"
        Me.cmdExcel.Name = "cmdExcel"
        Me.cmdExcel.Text = "Excel"
        '
        'GridEXExporter1
        '
        Me.GridEXExporter1.GridEX = Me.GridEX
        Me.GridEXExporter1.IncludeChildTables = True
        Me.GridEXExporter1.SheetName = "Distinta"
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.DefaultExt = "xls"
        Me.SaveFileDialog1.FileName = "distinte"
        Me.SaveFileDialog1.Filter = "File xls|*.xls"
        '
        'OpenFileDialogExcel
        '
        Me.OpenFileDialogExcel.Filter = "File XLS|*.XLS"
        '
        'DistintaView
        '
        Me.Name = "DistintaView"
        Me.Size = New System.Drawing.Size(791, 597)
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
    Friend WithEvents openFileDistinta As System.Windows.Forms.OpenFileDialog
    Friend WithEvents cmdStampa As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents UiCommandBar2 As Janus.Windows.UI.CommandBars.UICommandBar
    Friend WithEvents cmdStampa1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdExcel1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdExcel As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents GridEXExporter1 As Janus.Windows.GridEX.Export.GridEXExporter
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents OpenFileDialogExcel As System.Windows.Forms.OpenFileDialog

End Class
