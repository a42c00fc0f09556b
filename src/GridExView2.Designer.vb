<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GridExView2
    Inherits GridExContentViewControl

    'UserControl overrides dispose to clean up the component list.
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
        Dim GridEX_DesignTimeLayout As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(GridExView2))
        Me.GridEX = New Janus.Windows.GridEX.GridEX()
        Me.FilterEditor = New Janus.Windows.FilterEditor.FilterEditor()
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.CommandManagerP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UiPanelManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiPanelViewContainer.SuspendLayout()
        CType(Me.uiPanelView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiPanelView.SuspendLayout()
        CType(Me.GridEX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'uiPanelView
        '
        Me.uiPanelView.Id = New System.Guid("2cdbabaf-de03-4347-b5df-3e06d98a32bf")
        Me.UiPanelManager1.Panels.Add(Me.uiPanelView)
        '
        'UiPanelManager1
        '
        Me.UiPanelManager1.BeginPanelInfo()
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("2cdbabaf-de03-4347-b5df-3e06d98a32bf"), Janus.Windows.UI.Dock.PanelDockStyle.Fill, New System.Drawing.Size(653, 462), True)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("6196f526-4a4b-4934-81db-3c056422deb0"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("b6091524-3d9e-4c0e-b734-a3537d0884c7"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("2cdbabaf-de03-4347-b5df-3e06d98a32bf"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("799bbdad-437f-469d-a438-3f470cf1df84"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager1.EndPanelInfo()
        '
        'uiPanelViewContainer
        '
        Me.uiPanelViewContainer.Controls.Add(Me.GridEX)
        Me.uiPanelViewContainer.Controls.Add(Me.FilterEditor)
        '
        'GridEX
        '
        Me.GridEX.AllowEdit = Janus.Windows.GridEX.InheritableBoolean.True
        GridEX_DesignTimeLayout.LayoutString = resources.GetString("GridEX_DesignTimeLayout.LayoutString")
        Me.GridEX.DesignTimeLayout = GridEX_DesignTimeLayout
        Me.GridEX.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridEX.GridLineStyle = Janus.Windows.GridEX.GridLineStyle.Solid
        Me.GridEX.Location = New System.Drawing.Point(0, 62)
        Me.GridEX.Name = "GridEX"
        Me.GridEX.Size = New System.Drawing.Size(651, 398)
        Me.GridEX.TabIndex = 6
        '
        'FilterEditor
        '
        Me.FilterEditor.AutoApply = True
        Me.FilterEditor.AutomaticHeightResize = True
        Me.FilterEditor.BackColor = System.Drawing.SystemColors.Window
        Me.FilterEditor.BuiltInTextsData = resources.GetString("FilterEditor.BuiltInTextsData")
        Me.FilterEditor.Dock = System.Windows.Forms.DockStyle.Top
        Me.FilterEditor.InnerAreaStyle = CType(2, Janus.Windows.UI.Dock.PanelInnerAreaStyle)
        Me.FilterEditor.Location = New System.Drawing.Point(0, 0)
        Me.FilterEditor.MinSize = New System.Drawing.Size(0, 0)
        Me.FilterEditor.Name = "FilterEditor"
        Me.FilterEditor.ScrollMode = CType(2, Janus.Windows.UI.Dock.ScrollMode)
        Me.FilterEditor.ScrollStep = 15
        Me.FilterEditor.Size = New System.Drawing.Size(651, 62)
        Me.FilterEditor.SourceControl = Me.GridEX
        '
        'GridExView2
        '
        Me.Name = "GridExView2"
        Me.Controls.SetChildIndex(Me.uiPanelView, 0)
        CType(Me.CommandManagerP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UiPanelManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiPanelViewContainer.ResumeLayout(False)
        CType(Me.uiPanelView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiPanelView.ResumeLayout(False)
        CType(Me.GridEX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Public WithEvents GridEX As Janus.Windows.GridEX.GridEX
    Protected Friend WithEvents FilterEditor As Janus.Windows.FilterEditor.FilterEditor
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource

End Class
