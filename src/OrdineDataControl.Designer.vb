<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class OrdineDataControl
    Inherits GalriDor.DataControl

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
        Dim GridEX1_DesignTimeLayout As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout
        Dim IdLabel As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(OrdineDataControl))
        Me.UiTab1 = New Janus.Windows.UI.Tab.UITab
        Me.UiTabPage1 = New Janus.Windows.UI.Tab.UITabPage
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.chkConfKit = New System.Windows.Forms.CheckBox
        Me.chkConfMan = New System.Windows.Forms.CheckBox
        Me.chkStampaCartacea = New System.Windows.Forms.CheckBox
        Me.dtpDataIns = New System.Windows.Forms.DateTimePicker
        Me.Rs_Ordine_ProduzioneBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RSDataSet1 = New GalriDor.RSDataSet
        Me.cmbStato = New System.Windows.Forms.ComboBox
        Me.IdTextBox = New System.Windows.Forms.TextBox
        Me.UiPanelManager1 = New Janus.Windows.UI.Dock.UIPanelManager(Me.components)
        Me.uiPanel0 = New Janus.Windows.UI.Dock.UIPanelGroup
        Me.uiPanel1 = New Janus.Windows.UI.Dock.UIPanel
        Me.uiPanel1Container = New Janus.Windows.UI.Dock.UIPanelInnerContainer
        Me.uiPanel2 = New Janus.Windows.UI.Dock.UIPanel
        Me.uiPanel2Container = New Janus.Windows.UI.Dock.UIPanelInnerContainer
        Me.GridEX1 = New Janus.Windows.GridEX.GridEX
        IdLabel = New System.Windows.Forms.Label
        Label1 = New System.Windows.Forms.Label
        Label2 = New System.Windows.Forms.Label
        CType(Me.UiTab1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiTab1.SuspendLayout()
        Me.UiTabPage1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.Rs_Ordine_ProduzioneBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RSDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.SuspendLayout()
        '
        'IdLabel
        '
        IdLabel.AutoSize = True
        IdLabel.BackColor = System.Drawing.Color.Transparent
        IdLabel.Location = New System.Drawing.Point(15, 38)
        IdLabel.Name = "IdLabel"
        IdLabel.Size = New System.Drawing.Size(44, 13)
        IdLabel.TabIndex = 0
        IdLabel.Text = "Numero"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.BackColor = System.Drawing.Color.Transparent
        Label1.Location = New System.Drawing.Point(15, 64)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(32, 13)
        Label1.TabIndex = 3
        Label1.Text = "Stato"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.BackColor = System.Drawing.Color.Transparent
        Label2.Location = New System.Drawing.Point(15, 92)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(33, 13)
        Label2.TabIndex = 5
        Label2.Text = "Data "
        '
        'UiTab1
        '
        Me.UiTab1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UiTab1.FirstTabOffset = 3
        Me.UiTab1.Location = New System.Drawing.Point(0, 0)
        Me.UiTab1.Name = "UiTab1"
        Me.UiTab1.Size = New System.Drawing.Size(859, 190)
        Me.UiTab1.TabIndex = 4
        Me.UiTab1.TabPages.AddRange(New Janus.Windows.UI.Tab.UITabPage() {Me.UiTabPage1})
        Me.UiTab1.VisualStyle = Janus.Windows.UI.Tab.TabVisualStyle.Office2003
        '
        'UiTabPage1
        '
        Me.UiTabPage1.Controls.Add(Me.GroupBox1)
        Me.UiTabPage1.Controls.Add(Label2)
        Me.UiTabPage1.Controls.Add(Me.dtpDataIns)
        Me.UiTabPage1.Controls.Add(Label1)
        Me.UiTabPage1.Controls.Add(Me.cmbStato)
        Me.UiTabPage1.Controls.Add(IdLabel)
        Me.UiTabPage1.Controls.Add(Me.IdTextBox)
        Me.UiTabPage1.Location = New System.Drawing.Point(1, 21)
        Me.UiTabPage1.Name = "UiTabPage1"
        Me.UiTabPage1.Size = New System.Drawing.Size(857, 168)
        Me.UiTabPage1.TabStop = True
        Me.UiTabPage1.Text = "Dati Ordine"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.chkConfKit)
        Me.GroupBox1.Controls.Add(Me.chkConfMan)
        Me.GroupBox1.Controls.Add(Me.chkStampaCartacea)
        Me.GroupBox1.Location = New System.Drawing.Point(291, 15)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(232, 102)
        Me.GroupBox1.TabIndex = 9
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Operazioni eseguite"
        '
        'chkConfKit
        '
        Me.chkConfKit.AutoSize = True
        Me.chkConfKit.BackColor = System.Drawing.Color.Transparent
        Me.chkConfKit.Location = New System.Drawing.Point(40, 77)
        Me.chkConfKit.Name = "chkConfKit"
        Me.chkConfKit.Size = New System.Drawing.Size(123, 17)
        Me.chkConfKit.TabIndex = 11
        Me.chkConfKit.Text = "Confezionamento Kit"
        Me.chkConfKit.UseVisualStyleBackColor = False
        '
        'chkConfMan
        '
        Me.chkConfMan.AutoSize = True
        Me.chkConfMan.BackColor = System.Drawing.Color.Transparent
        Me.chkConfMan.Location = New System.Drawing.Point(40, 49)
        Me.chkConfMan.Name = "chkConfMan"
        Me.chkConfMan.Size = New System.Drawing.Size(152, 17)
        Me.chkConfMan.TabIndex = 10
        Me.chkConfMan.Text = "Confezionamento Manuale"
        Me.chkConfMan.UseVisualStyleBackColor = False
        '
        'chkStampaCartacea
        '
        Me.chkStampaCartacea.AutoSize = True
        Me.chkStampaCartacea.BackColor = System.Drawing.Color.Transparent
        Me.chkStampaCartacea.Location = New System.Drawing.Point(40, 24)
        Me.chkStampaCartacea.Name = "chkStampaCartacea"
        Me.chkStampaCartacea.Size = New System.Drawing.Size(108, 17)
        Me.chkStampaCartacea.TabIndex = 9
        Me.chkStampaCartacea.Text = "Stampa Cartacea"
        Me.chkStampaCartacea.UseVisualStyleBackColor = False
        '
        'dtpDataIns
        '
        Me.dtpDataIns.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.Rs_Ordine_ProduzioneBindingSource, "data_ins", True))
        Me.dtpDataIns.Location = New System.Drawing.Point(69, 88)
        Me.dtpDataIns.Name = "dtpDataIns"
        Me.dtpDataIns.Size = New System.Drawing.Size(200, 20)
        Me.dtpDataIns.TabIndex = 4
        '
        'Rs_Ordine_ProduzioneBindingSource
        '
        Me.Rs_Ordine_ProduzioneBindingSource.DataMember = "Rs_Ordine_Produzione"
        Me.Rs_Ordine_ProduzioneBindingSource.DataSource = Me.RSDataSet1
        '
        'RSDataSet1
        '
        Me.RSDataSet1.DataSetName = "RSDataSet"
        Me.RSDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'cmbStato
        '
        Me.cmbStato.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Rs_Ordine_ProduzioneBindingSource, "stato", True))
        Me.cmbStato.DisplayMember = "stato"
        Me.cmbStato.FormattingEnabled = True
        Me.cmbStato.Location = New System.Drawing.Point(69, 61)
        Me.cmbStato.Name = "cmbStato"
        Me.cmbStato.Size = New System.Drawing.Size(121, 21)
        Me.cmbStato.TabIndex = 2
        '
        'IdTextBox
        '
        Me.IdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Rs_Ordine_ProduzioneBindingSource, "id", True))
        Me.IdTextBox.Location = New System.Drawing.Point(69, 35)
        Me.IdTextBox.Name = "IdTextBox"
        Me.IdTextBox.Size = New System.Drawing.Size(121, 20)
        Me.IdTextBox.TabIndex = 1
        '
        'UiPanelManager1
        '
        Me.UiPanelManager1.ContainerControl = Me
        Me.uiPanel0.Id = New System.Guid("9eb7f14e-96d1-43fa-998b-f461394971a1")
        Me.uiPanel0.StaticGroup = True
        Me.uiPanel1.Id = New System.Guid("8f48ce6a-c2fe-4cf4-920d-8e77fde3ec32")
        Me.uiPanel0.Panels.Add(Me.uiPanel1)
        Me.uiPanel2.Id = New System.Guid("095967a1-75c8-4af2-a716-bfb68e72ad28")
        Me.uiPanel0.Panels.Add(Me.uiPanel2)
        Me.UiPanelManager1.Panels.Add(Me.uiPanel0)
        '
        'Design Time Panel Info:
        '
        Me.UiPanelManager1.BeginPanelInfo()
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("9eb7f14e-96d1-43fa-998b-f461394971a1"), CType(0, Janus.Windows.UI.Dock.PanelGroupStyle), CType(4, Janus.Windows.UI.Dock.PanelDockStyle), True, New System.Drawing.Size(861, 535), True)
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("8f48ce6a-c2fe-4cf4-920d-8e77fde3ec32"), New System.Guid("9eb7f14e-96d1-43fa-998b-f461394971a1"), 150, True)
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("095967a1-75c8-4af2-a716-bfb68e72ad28"), New System.Guid("9eb7f14e-96d1-43fa-998b-f461394971a1"), 223, True)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("9eb7f14e-96d1-43fa-998b-f461394971a1"), CType(0, Janus.Windows.UI.Dock.PanelGroupStyle), True, New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("8f48ce6a-c2fe-4cf4-920d-8e77fde3ec32"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("095967a1-75c8-4af2-a716-bfb68e72ad28"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager1.EndPanelInfo()
        '
        'uiPanel0
        '
        Me.uiPanel0.CaptionVisible = Janus.Windows.UI.InheritableBoolean.[False]
        Me.uiPanel0.Location = New System.Drawing.Point(3, 3)
        Me.uiPanel0.Name = "uiPanel0"
        Me.uiPanel0.Size = New System.Drawing.Size(861, 535)
        Me.uiPanel0.TabIndex = 4
        Me.uiPanel0.Text = "mainPanel"
        '
        'uiPanel1
        '
        Me.uiPanel1.InnerContainer = Me.uiPanel1Container
        Me.uiPanel1.Location = New System.Drawing.Point(0, 0)
        Me.uiPanel1.Name = "uiPanel1"
        Me.uiPanel1.Size = New System.Drawing.Size(861, 214)
        Me.uiPanel1.TabIndex = 4
        Me.uiPanel1.Text = "Dati Ordine"
        '
        'uiPanel1Container
        '
        Me.uiPanel1Container.Controls.Add(Me.UiTab1)
        Me.uiPanel1Container.Location = New System.Drawing.Point(1, 23)
        Me.uiPanel1Container.Name = "uiPanel1Container"
        Me.uiPanel1Container.Size = New System.Drawing.Size(859, 190)
        Me.uiPanel1Container.TabIndex = 0
        '
        'uiPanel2
        '
        Me.uiPanel2.InnerContainer = Me.uiPanel2Container
        Me.uiPanel2.Location = New System.Drawing.Point(0, 218)
        Me.uiPanel2.Name = "uiPanel2"
        Me.uiPanel2.Size = New System.Drawing.Size(861, 317)
        Me.uiPanel2.TabIndex = 4
        Me.uiPanel2.Text = "Distinta Base"
        '
        'uiPanel2Container
        '
        Me.uiPanel2Container.Controls.Add(Me.GridEX1)
        Me.uiPanel2Container.Location = New System.Drawing.Point(1, 23)
        Me.uiPanel2Container.Name = "uiPanel2Container"
        Me.uiPanel2Container.Size = New System.Drawing.Size(859, 293)
        Me.uiPanel2Container.TabIndex = 0
        '
        'GridEX1
        '
        GridEX1_DesignTimeLayout.LayoutString = resources.GetString("GridEX1_DesignTimeLayout.LayoutString")
        Me.GridEX1.DesignTimeLayout = GridEX1_DesignTimeLayout
        Me.GridEX1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridEX1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.GridEX1.Hierarchical = True
        Me.GridEX1.Location = New System.Drawing.Point(0, 0)
        Me.GridEX1.Name = "GridEX1"
        Me.GridEX1.Size = New System.Drawing.Size(859, 293)
        Me.GridEX1.TabIndex = 0
        '
        'OrdineDataControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.Controls.Add(Me.uiPanel0)
        Me.Name = "OrdineDataControl"
        Me.Size = New System.Drawing.Size(867, 541)
        Me.Controls.SetChildIndex(Me.uiPanel0, 0)
        CType(Me.UiTab1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiTab1.ResumeLayout(False)
        Me.UiTabPage1.ResumeLayout(False)
        Me.UiTabPage1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.Rs_Ordine_ProduzioneBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RSDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UiPanelManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uiPanel0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiPanel0.ResumeLayout(False)
        CType(Me.uiPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiPanel1.ResumeLayout(False)
        Me.uiPanel1Container.ResumeLayout(False)
        CType(Me.uiPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiPanel2.ResumeLayout(False)
        Me.uiPanel2Container.ResumeLayout(False)
        CType(Me.GridEX1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents UiTab1 As Janus.Windows.UI.Tab.UITab
    Friend WithEvents UiTabPage1 As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents IdTextBox As System.Windows.Forms.TextBox
    Friend WithEvents cmbStato As System.Windows.Forms.ComboBox
    Friend WithEvents dtpDataIns As System.Windows.Forms.DateTimePicker
    Friend WithEvents UiPanelManager1 As Janus.Windows.UI.Dock.UIPanelManager
    Friend WithEvents uiPanel0 As Janus.Windows.UI.Dock.UIPanelGroup
    Friend WithEvents uiPanel1 As Janus.Windows.UI.Dock.UIPanel
    Friend WithEvents uiPanel1Container As Janus.Windows.UI.Dock.UIPanelInnerContainer
    Friend WithEvents uiPanel2 As Janus.Windows.UI.Dock.UIPanel
    Friend WithEvents uiPanel2Container As Janus.Windows.UI.Dock.UIPanelInnerContainer
    Friend WithEvents GridEX1 As Janus.Windows.GridEX.GridEX
    Friend WithEvents Rs_Ordine_ProduzioneBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RSDataSet1 As GalriDor.RSDataSet
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents chkConfKit As System.Windows.Forms.CheckBox
    Friend WithEvents chkConfMan As System.Windows.Forms.CheckBox
    Friend WithEvents chkStampaCartacea As System.Windows.Forms.CheckBox

End Class
