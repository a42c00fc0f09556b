<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ContentViewControl
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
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
        Me.components = New System.ComponentModel.Container
        Me.UiPanelManager1 = New Janus.Windows.UI.Dock.UIPanelManager(Me.components)
        Me.uiPanelView = New Janus.Windows.UI.Dock.UIPanel
        Me.uiPanelViewContainer = New Janus.Windows.UI.Dock.UIPanelInnerContainer
        CType(Me.UiPanelManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uiPanelView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiPanelView.SuspendLayout()
        Me.SuspendLayout()
        '
        'UiPanelManager1
        '
        Me.UiPanelManager1.ContainerControl = Me
        Me.uiPanelView.Id = New System.Guid("2cdbabaf-de03-4347-b5df-3e06d98a32bf")
        Me.UiPanelManager1.Panels.Add(Me.uiPanelView)
        Me.UiPanelManager1.BeginPanelInfo()
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("2cdbabaf-de03-4347-b5df-3e06d98a32bf"), Janus.Windows.UI.Dock.PanelDockStyle.Left, New System.Drawing.Size(653, 490), True)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("6196f526-4a4b-4934-81db-3c056422deb0"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("b6091524-3d9e-4c0e-b734-a3537d0884c7"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("2cdbabaf-de03-4347-b5df-3e06d98a32bf"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("799bbdad-437f-469d-a438-3f470cf1df84"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager1.EndPanelInfo()
        '
        'uiPanelView
        '
        Me.uiPanelView.CaptionVisible = Janus.Windows.UI.InheritableBoolean.[True]
        Me.uiPanelView.InnerContainer = Me.uiPanelViewContainer
        Me.uiPanelView.Location = New System.Drawing.Point(3, 3)
        Me.uiPanelView.Name = "uiPanelView"
        Me.uiPanelView.Size = New System.Drawing.Size(653, 490)
        Me.uiPanelView.TabIndex = 4
        Me.uiPanelView.Text = "View"
        '
        'uiPanelViewContainer
        '
        Me.uiPanelViewContainer.Location = New System.Drawing.Point(1, 1)
        Me.uiPanelViewContainer.Name = "uiPanelViewContainer"
        Me.uiPanelViewContainer.Size = New System.Drawing.Size(651, 488)
        Me.uiPanelViewContainer.TabIndex = 0
        '
        'ContentViewControl
        '
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.Controls.Add(Me.uiPanelView)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "ContentViewControl"
        Me.Size = New System.Drawing.Size(659, 496)
        CType(Me.UiPanelManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uiPanelView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiPanelView.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents UiPanelManager1 As Janus.Windows.UI.Dock.UIPanelManager
    Public WithEvents uiPanelViewContainer As Janus.Windows.UI.Dock.UIPanelInnerContainer
    Public WithEvents uiPanelView As Janus.Windows.UI.Dock.UIPanel

End Class
