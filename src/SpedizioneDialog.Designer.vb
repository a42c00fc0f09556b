<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SpedizioneDialog
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim GridEX1_DesignTimeLayout As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SpedizioneDialog))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.UiPanelManager1 = New Janus.Windows.UI.Dock.UIPanelManager(Me.components)
        Me.uiPanel0 = New Janus.Windows.UI.Dock.UIPanelGroup()
        Me.uiPanel1 = New Janus.Windows.UI.Dock.UIPanel()
        Me.uiPanel1Container = New Janus.Windows.UI.Dock.UIPanelInnerContainer()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtQta = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cmbSimbolo = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtCassette = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtQtaCassetta = New System.Windows.Forms.TextBox()
        Me.uiPanel2 = New Janus.Windows.UI.Dock.UIPanel()
        Me.uiPanel2Container = New Janus.Windows.UI.Dock.UIPanelInnerContainer()
        Me.GridEX1 = New Janus.Windows.GridEX.GridEX()
        Me.RptSpedizioneBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Contact = New GalriDor.Contact()
        Me.DesvarBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DesvarTableAdapter = New GalriDor.ContactTableAdapters.DesvarTableAdapter()
        Me.FillBySimboloCodiceArticoloToolStrip = New System.Windows.Forms.ToolStrip()
        Me.CodiceArticoloToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.CodiceArticoloToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillBySimboloCodiceArticoloToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.UiPanelManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uiPanel0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiPanel0.SuspendLayout()
        CType(Me.uiPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiPanel1.SuspendLayout()
        Me.uiPanel1Container.SuspendLayout()
        CType(Me.uiPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiPanel2.SuspendLayout()
        Me.uiPanel2Container.SuspendLayout()
        CType(Me.GridEX1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RptSpedizioneBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Contact, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DesvarBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FillBySimboloCodiceArticoloToolStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(418, 54)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(146, 29)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(76, 3)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(67, 23)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "Annulla"
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.Location = New System.Drawing.Point(3, 3)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(67, 23)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "OK"
        '
        'UiPanelManager1
        '
        Me.UiPanelManager1.ContainerControl = Me
        Me.uiPanel0.Id = New System.Guid("f86127d5-f73a-4fa3-8c96-78295e5947b9")
        Me.uiPanel0.StaticGroup = True
        Me.uiPanel1.Id = New System.Guid("9a34a9ae-fe56-4ad0-a646-87135177eabf")
        Me.uiPanel0.Panels.Add(Me.uiPanel1)
        Me.uiPanel2.Id = New System.Guid("32e4f0c0-05cf-4570-ab34-f9064533cfa8")
        Me.uiPanel0.Panels.Add(Me.uiPanel2)
        Me.UiPanelManager1.Panels.Add(Me.uiPanel0)
        '
        'Design Time Panel Info:
        '
        Me.UiPanelManager1.BeginPanelInfo()
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("f86127d5-f73a-4fa3-8c96-78295e5947b9"), CType(0, Janus.Windows.UI.Dock.PanelGroupStyle), CType(4, Janus.Windows.UI.Dock.PanelDockStyle), True, New System.Drawing.Size(582, 388), True)
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("9a34a9ae-fe56-4ad0-a646-87135177eabf"), New System.Guid("f86127d5-f73a-4fa3-8c96-78295e5947b9"), 108, True)
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("32e4f0c0-05cf-4570-ab34-f9064533cfa8"), New System.Guid("f86127d5-f73a-4fa3-8c96-78295e5947b9"), 301, True)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("f86127d5-f73a-4fa3-8c96-78295e5947b9"), CType(0, Janus.Windows.UI.Dock.PanelGroupStyle), True, New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("9a34a9ae-fe56-4ad0-a646-87135177eabf"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("32e4f0c0-05cf-4570-ab34-f9064533cfa8"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager1.EndPanelInfo()
        '
        'uiPanel0
        '
        Me.uiPanel0.CaptionVisible = Janus.Windows.UI.InheritableBoolean.[False]
        Me.uiPanel0.Location = New System.Drawing.Point(3, 28)
        Me.uiPanel0.Name = "uiPanel0"
        Me.uiPanel0.Size = New System.Drawing.Size(582, 388)
        Me.uiPanel0.TabIndex = 4
        Me.uiPanel0.Text = "Panel 0"
        '
        'uiPanel1
        '
        Me.uiPanel1.CaptionVisible = Janus.Windows.UI.InheritableBoolean.[False]
        Me.uiPanel1.InnerContainer = Me.uiPanel1Container
        Me.uiPanel1.Location = New System.Drawing.Point(0, 0)
        Me.uiPanel1.Name = "uiPanel1"
        Me.uiPanel1.Size = New System.Drawing.Size(582, 102)
        Me.uiPanel1.TabIndex = 4
        Me.uiPanel1.Text = "Panel 1"
        '
        'uiPanel1Container
        '
        Me.uiPanel1Container.Controls.Add(Me.Label4)
        Me.uiPanel1Container.Controls.Add(Me.txtQta)
        Me.uiPanel1Container.Controls.Add(Me.Label3)
        Me.uiPanel1Container.Controls.Add(Me.cmbSimbolo)
        Me.uiPanel1Container.Controls.Add(Me.Label2)
        Me.uiPanel1Container.Controls.Add(Me.txtCassette)
        Me.uiPanel1Container.Controls.Add(Me.Label1)
        Me.uiPanel1Container.Controls.Add(Me.txtQtaCassetta)
        Me.uiPanel1Container.Controls.Add(Me.TableLayoutPanel1)
        Me.uiPanel1Container.Location = New System.Drawing.Point(1, 1)
        Me.uiPanel1Container.Name = "uiPanel1Container"
        Me.uiPanel1Container.Size = New System.Drawing.Size(580, 100)
        Me.uiPanel1Container.TabIndex = 0
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(16, 16)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(24, 13)
        Me.Label4.TabIndex = 16
        Me.Label4.Text = "Qta"
        '
        'txtQta
        '
        Me.txtQta.Location = New System.Drawing.Point(46, 13)
        Me.txtQta.Name = "txtQta"
        Me.txtQta.Size = New System.Drawing.Size(65, 20)
        Me.txtQta.TabIndex = 15
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(415, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(44, 13)
        Me.Label3.TabIndex = 14
        Me.Label3.Text = "Simbolo"
        '
        'cmbSimbolo
        '
        Me.cmbSimbolo.Font = New System.Drawing.Font("Webdings", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.cmbSimbolo.FormattingEnabled = True
        Me.cmbSimbolo.Location = New System.Drawing.Point(465, 13)
        Me.cmbSimbolo.Name = "cmbSimbolo"
        Me.cmbSimbolo.Size = New System.Drawing.Size(99, 32)
        Me.cmbSimbolo.TabIndex = 13
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(279, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(59, 13)
        Me.Label2.TabIndex = 12
        Me.Label2.Text = "N Cassette"
        '
        'txtCassette
        '
        Me.txtCassette.Enabled = False
        Me.txtCassette.Location = New System.Drawing.Point(344, 13)
        Me.txtCassette.Name = "txtCassette"
        Me.txtCassette.Size = New System.Drawing.Size(65, 20)
        Me.txtCassette.TabIndex = 11
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(117, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(85, 13)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = "Qta per cassetta"
        '
        'txtQtaCassetta
        '
        Me.txtQtaCassetta.Location = New System.Drawing.Point(208, 13)
        Me.txtQtaCassetta.Name = "txtQtaCassetta"
        Me.txtQtaCassetta.Size = New System.Drawing.Size(65, 20)
        Me.txtQtaCassetta.TabIndex = 9
        '
        'uiPanel2
        '
        Me.uiPanel2.InnerContainer = Me.uiPanel2Container
        Me.uiPanel2.Location = New System.Drawing.Point(0, 106)
        Me.uiPanel2.Name = "uiPanel2"
        Me.uiPanel2.Size = New System.Drawing.Size(582, 282)
        Me.uiPanel2.TabIndex = 4
        Me.uiPanel2.Text = "Qta cassette"
        '
        'uiPanel2Container
        '
        Me.uiPanel2Container.Controls.Add(Me.GridEX1)
        Me.uiPanel2Container.Location = New System.Drawing.Point(1, 23)
        Me.uiPanel2Container.Name = "uiPanel2Container"
        Me.uiPanel2Container.Size = New System.Drawing.Size(580, 258)
        Me.uiPanel2Container.TabIndex = 0
        '
        'GridEX1
        '
        Me.GridEX1.AllowDelete = Janus.Windows.GridEX.InheritableBoolean.[True]
        Me.GridEX1.DataSource = Me.RptSpedizioneBindingSource
        GridEX1_DesignTimeLayout.LayoutString = resources.GetString("GridEX1_DesignTimeLayout.LayoutString")
        Me.GridEX1.DesignTimeLayout = GridEX1_DesignTimeLayout
        Me.GridEX1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridEX1.GroupByBoxVisible = False
        Me.GridEX1.Location = New System.Drawing.Point(0, 0)
        Me.GridEX1.Name = "GridEX1"
        Me.GridEX1.RecordNavigator = True
        Me.GridEX1.RowHeaders = Janus.Windows.GridEX.InheritableBoolean.[True]
        Me.GridEX1.Size = New System.Drawing.Size(580, 258)
        Me.GridEX1.TabIndex = 0
        '
        'Contact
        '
        Me.Contact.DataSetName = "Contact"
        Me.Contact.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DesvarBindingSource
        '
        Me.DesvarBindingSource.DataMember = "Desvar"
        Me.DesvarBindingSource.DataSource = Me.Contact
        '
        'DesvarTableAdapter
        '
        Me.DesvarTableAdapter.ClearBeforeFill = True
        '
        'FillBySimboloCodiceArticoloToolStrip
        '
        Me.FillBySimboloCodiceArticoloToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CodiceArticoloToolStripLabel, Me.CodiceArticoloToolStripTextBox, Me.FillBySimboloCodiceArticoloToolStripButton})
        Me.FillBySimboloCodiceArticoloToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.FillBySimboloCodiceArticoloToolStrip.Name = "FillBySimboloCodiceArticoloToolStrip"
        Me.FillBySimboloCodiceArticoloToolStrip.Size = New System.Drawing.Size(588, 25)
        Me.FillBySimboloCodiceArticoloToolStrip.TabIndex = 5
        Me.FillBySimboloCodiceArticoloToolStrip.Text = "FillBySimboloCodiceArticoloToolStrip"
        '
        'CodiceArticoloToolStripLabel
        '
        Me.CodiceArticoloToolStripLabel.Name = "CodiceArticoloToolStripLabel"
        Me.CodiceArticoloToolStripLabel.Size = New System.Drawing.Size(77, 22)
        Me.CodiceArticoloToolStripLabel.Text = "codiceArticolo:"
        '
        'CodiceArticoloToolStripTextBox
        '
        Me.CodiceArticoloToolStripTextBox.Name = "CodiceArticoloToolStripTextBox"
        Me.CodiceArticoloToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'FillBySimboloCodiceArticoloToolStripButton
        '
        Me.FillBySimboloCodiceArticoloToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillBySimboloCodiceArticoloToolStripButton.Name = "FillBySimboloCodiceArticoloToolStripButton"
        Me.FillBySimboloCodiceArticoloToolStripButton.Size = New System.Drawing.Size(139, 22)
        Me.FillBySimboloCodiceArticoloToolStripButton.Text = "FillBySimboloCodiceArticolo"
        '
        'SpedizioneDialog
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(588, 419)
        Me.Controls.Add(Me.uiPanel0)
        Me.Controls.Add(Me.FillBySimboloCodiceArticoloToolStrip)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "SpedizioneDialog"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Seleziona quantità per stampa etichette"
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.UiPanelManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uiPanel0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiPanel0.ResumeLayout(False)
        CType(Me.uiPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiPanel1.ResumeLayout(False)
        Me.uiPanel1Container.ResumeLayout(False)
        Me.uiPanel1Container.PerformLayout()
        CType(Me.uiPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiPanel2.ResumeLayout(False)
        Me.uiPanel2Container.ResumeLayout(False)
        CType(Me.GridEX1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RptSpedizioneBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Contact, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DesvarBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FillBySimboloCodiceArticoloToolStrip.ResumeLayout(False)
        Me.FillBySimboloCodiceArticoloToolStrip.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents UiPanelManager1 As Janus.Windows.UI.Dock.UIPanelManager
    Friend WithEvents uiPanel0 As Janus.Windows.UI.Dock.UIPanelGroup
    Friend WithEvents uiPanel1 As Janus.Windows.UI.Dock.UIPanel
    Friend WithEvents uiPanel1Container As Janus.Windows.UI.Dock.UIPanelInnerContainer
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtQta As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cmbSimbolo As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtCassette As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtQtaCassetta As System.Windows.Forms.TextBox
    Friend WithEvents uiPanel2 As Janus.Windows.UI.Dock.UIPanel
    Friend WithEvents uiPanel2Container As Janus.Windows.UI.Dock.UIPanelInnerContainer
    Friend WithEvents GridEX1 As Janus.Windows.GridEX.GridEX
    Friend WithEvents RptSpedizioneBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Contact As GalriDor.Contact
    Friend WithEvents DesvarBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DesvarTableAdapter As GalriDor.ContactTableAdapters.DesvarTableAdapter
    Friend WithEvents FillBySimboloCodiceArticoloToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents CodiceArticoloToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents CodiceArticoloToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents FillBySimboloCodiceArticoloToolStripButton As System.Windows.Forms.ToolStripButton
End Class
