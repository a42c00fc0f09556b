<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SQLQueryView2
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
        Dim GridEXLayout1 As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
        CType(Me.GridEX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandManagerP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UiPanelManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiPanelViewContainer.SuspendLayout()
        CType(Me.uiPanelView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiPanelView.SuspendLayout()
        Me.SuspendLayout()
        '
        'GridEX
        '
        GridEXLayout1.LayoutString = "<GridEXLayoutData><RootTable><GroupCondition /></RootTable></GridEXLayoutData>"
        Me.GridEX.DesignTimeLayout = GridEXLayout1
        Me.GridEX.Location = New System.Drawing.Point(0, 44)
        Me.GridEX.SelectionMode = Janus.Windows.GridEX.SelectionMode.MultipleSelection
        Me.GridEX.Size = New System.Drawing.Size(651, 416)
        '
        'FilterEditor
        '
        Me.FilterEditor.MinSize = New System.Drawing.Size(16, 44)
        Me.FilterEditor.Size = New System.Drawing.Size(651, 44)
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
        'SQLQueryView2
        '
        Me.Name = "SQLQueryView2"
        Me.Controls.SetChildIndex(Me.uiPanelView, 0)
        CType(Me.GridEX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandManagerP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UiPanelManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiPanelViewContainer.ResumeLayout(False)
        CType(Me.uiPanelView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiPanelView.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
