<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MovimentoMagDataForm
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
        Me.components = New System.ComponentModel.Container
        Dim GridEXLayout1 As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MovimentoMagDataForm))
        Dim GridEXLayout2 As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout
        Dim GridEXLayout3 As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout
        Me.UiPanelManager1 = New Janus.Windows.UI.Dock.UIPanelManager(Me.components)
        Me.uiPanel0 = New Janus.Windows.UI.Dock.UIPanelGroup
        Me.uiPanel1 = New Janus.Windows.UI.Dock.UIPanel
        Me.uiPanel1Container = New Janus.Windows.UI.Dock.UIPanelInnerContainer
        Me.UiGroupBox1 = New Janus.Windows.EditControls.UIGroupBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.mcCausale = New Janus.Windows.GridEX.EditControls.MultiColumnCombo
        Me.dsTestata = New System.Windows.Forms.BindingSource(Me.components)
        Me.RSDataSetMagazzino = New GalriDor.RSDataSetMagazzino
        Me.Label3 = New System.Windows.Forms.Label
        Me.mcMagazzino = New Janus.Windows.GridEX.EditControls.MultiColumnCombo
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtNumero = New Janus.Windows.GridEX.EditControls.EditBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.ccData = New Janus.Windows.CalendarCombo.CalendarCombo
        Me.uiPanel2 = New Janus.Windows.UI.Dock.UIPanel
        Me.uiPanel2Container = New Janus.Windows.UI.Dock.UIPanelInnerContainer
        Me.UiGroupBox2 = New Janus.Windows.EditControls.UIGroupBox
        Me.btnCancel = New Janus.Windows.EditControls.UIButton
        Me.btnOK = New Janus.Windows.EditControls.UIButton
        Me.GridEX1 = New Janus.Windows.GridEX.GridEX
        Me.dsMovimenti = New System.Windows.Forms.BindingSource(Me.components)
        Me.DocumentoTableAdapter = New GalriDor.RSDataSetMagazzinoTableAdapters.MG_DocumentoTableAdapter
        Me.MovimentoTableAdapter = New GalriDor.RSDataSetMagazzinoTableAdapters.MG_MovimentoTableAdapter
        Me.MagazzinoTableAdapter1 = New GalriDor.RSDataSetMagazzinoTableAdapters.MG_MagazzinoTableAdapter
        Me.CausaleMagazzinoTableAdapter1 = New GalriDor.RSDataSetMagazzinoTableAdapters.MG_CausaleMagazzinoTableAdapter
        Me.Rs_An_DistintaTableAdapter1 = New GalriDor.RSDataSetMagazzinoTableAdapters.MG_Rs_An_DistintaTableAdapter
        CType(Me.UiPanelManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uiPanel0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiPanel0.SuspendLayout()
        CType(Me.uiPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiPanel1.SuspendLayout()
        Me.uiPanel1Container.SuspendLayout()
        CType(Me.UiGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox1.SuspendLayout()
        CType(Me.mcCausale, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsTestata, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RSDataSetMagazzino, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mcMagazzino, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uiPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiPanel2.SuspendLayout()
        Me.uiPanel2Container.SuspendLayout()
        CType(Me.UiGroupBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox2.SuspendLayout()
        CType(Me.GridEX1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsMovimenti, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UiPanelManager1
        '
        Me.UiPanelManager1.ContainerControl = Me
        Me.uiPanel0.Id = New System.Guid("06ed8261-1c4d-42ad-9414-93c3a8862e74")
        Me.uiPanel0.StaticGroup = True
        Me.uiPanel1.Id = New System.Guid("81e6d38b-2b11-410f-8498-a11a4a85054b")
        Me.uiPanel0.Panels.Add(Me.uiPanel1)
        Me.uiPanel2.Id = New System.Guid("983454cd-fd74-4341-8313-e80c39fe4fc9")
        Me.uiPanel0.Panels.Add(Me.uiPanel2)
        Me.UiPanelManager1.Panels.Add(Me.uiPanel0)
        Me.UiPanelManager1.BeginPanelInfo()
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("06ed8261-1c4d-42ad-9414-93c3a8862e74"), Janus.Windows.UI.Dock.PanelGroupStyle.HorizontalTiles, Janus.Windows.UI.Dock.PanelDockStyle.Fill, True, New System.Drawing.Size(890, 453), True)
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("81e6d38b-2b11-410f-8498-a11a4a85054b"), New System.Guid("06ed8261-1c4d-42ad-9414-93c3a8862e74"), 74, True)
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("983454cd-fd74-4341-8313-e80c39fe4fc9"), New System.Guid("06ed8261-1c4d-42ad-9414-93c3a8862e74"), 375, True)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("06ed8261-1c4d-42ad-9414-93c3a8862e74"), Janus.Windows.UI.Dock.PanelGroupStyle.HorizontalTiles, True, New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("81e6d38b-2b11-410f-8498-a11a4a85054b"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("983454cd-fd74-4341-8313-e80c39fe4fc9"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager1.EndPanelInfo()
        '
        'uiPanel0
        '
        Me.uiPanel0.CaptionVisible = Janus.Windows.UI.InheritableBoolean.False
        Me.uiPanel0.Location = New System.Drawing.Point(3, 3)
        Me.uiPanel0.Name = "uiPanel0"
        Me.uiPanel0.Size = New System.Drawing.Size(890, 453)
        Me.uiPanel0.TabIndex = 4
        Me.uiPanel0.Text = "Panel 0"
        '
        'uiPanel1
        '
        Me.uiPanel1.InnerContainer = Me.uiPanel1Container
        Me.uiPanel1.Location = New System.Drawing.Point(0, 0)
        Me.uiPanel1.Name = "uiPanel1"
        Me.uiPanel1.Size = New System.Drawing.Size(890, 74)
        Me.uiPanel1.TabIndex = 4
        Me.uiPanel1.Text = "Testata Movimento"
        '
        'uiPanel1Container
        '
        Me.uiPanel1Container.Controls.Add(Me.UiGroupBox1)
        Me.uiPanel1Container.Location = New System.Drawing.Point(1, 23)
        Me.uiPanel1Container.Name = "uiPanel1Container"
        Me.uiPanel1Container.Size = New System.Drawing.Size(888, 50)
        Me.uiPanel1Container.TabIndex = 0
        '
        'UiGroupBox1
        '
        Me.UiGroupBox1.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.ControlContainer
        Me.UiGroupBox1.Controls.Add(Me.Label4)
        Me.UiGroupBox1.Controls.Add(Me.mcCausale)
        Me.UiGroupBox1.Controls.Add(Me.Label3)
        Me.UiGroupBox1.Controls.Add(Me.mcMagazzino)
        Me.UiGroupBox1.Controls.Add(Me.Label1)
        Me.UiGroupBox1.Controls.Add(Me.txtNumero)
        Me.UiGroupBox1.Controls.Add(Me.Label2)
        Me.UiGroupBox1.Controls.Add(Me.ccData)
        Me.UiGroupBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UiGroupBox1.Location = New System.Drawing.Point(0, 0)
        Me.UiGroupBox1.Name = "UiGroupBox1"
        Me.UiGroupBox1.Size = New System.Drawing.Size(888, 50)
        Me.UiGroupBox1.TabIndex = 0
        Me.UiGroupBox1.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Location = New System.Drawing.Point(647, 24)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(48, 13)
        Me.Label4.TabIndex = 25
        Me.Label4.Text = "Causale:"
        '
        'mcCausale
        '
        Me.mcCausale.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.dsTestata, "CausaleDocumento", True))
        Me.mcCausale.DataMember = "CausaleMagazzino"
        Me.mcCausale.DataSource = Me.RSDataSetMagazzino
        GridEXLayout1.LayoutString = resources.GetString("mcCausale_DesignTimeLayout.LayoutString")
        Me.mcCausale.DesignTimeLayout = GridEXLayout1
        Me.mcCausale.DisplayMember = "Descrizione"
        Me.mcCausale.Location = New System.Drawing.Point(704, 21)
        Me.mcCausale.Name = "mcCausale"
        Me.mcCausale.SelectedIndex = -1
        Me.mcCausale.SelectedItem = Nothing
        Me.mcCausale.Size = New System.Drawing.Size(170, 20)
        Me.mcCausale.TabIndex = 24
        Me.mcCausale.ValueMember = "Codice"
        '
        'dsTestata
        '
        Me.dsTestata.DataMember = "Documento"
        Me.dsTestata.DataSource = Me.RSDataSetMagazzino
        '
        'RSDataSetMagazzino
        '
        Me.RSDataSetMagazzino.DataSetName = "RSDataSetMagazzino"
        Me.RSDataSetMagazzino.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(404, 25)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(61, 13)
        Me.Label3.TabIndex = 23
        Me.Label3.Text = "Magazzino:"
        '
        'mcMagazzino
        '
        Me.mcMagazzino.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.dsTestata, "Magazzino", True))
        Me.mcMagazzino.DataMember = "Magazzino"
        Me.mcMagazzino.DataSource = Me.RSDataSetMagazzino
        GridEXLayout2.LayoutString = resources.GetString("mcMagazzino_DesignTimeLayout.LayoutString")
        Me.mcMagazzino.DesignTimeLayout = GridEXLayout2
        Me.mcMagazzino.DisplayMember = "Descrizione"
        Me.mcMagazzino.Location = New System.Drawing.Point(471, 21)
        Me.mcMagazzino.Name = "mcMagazzino"
        Me.mcMagazzino.SelectedIndex = -1
        Me.mcMagazzino.SelectedItem = Nothing
        Me.mcMagazzino.Size = New System.Drawing.Size(170, 20)
        Me.mcMagazzino.TabIndex = 22
        Me.mcMagazzino.ValueMember = "Codice"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(190, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(58, 13)
        Me.Label1.TabIndex = 21
        Me.Label1.Text = "Numero rif:"
        '
        'txtNumero
        '
        Me.txtNumero.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.dsTestata, "NumeroRiferimento", True))
        Me.txtNumero.Location = New System.Drawing.Point(254, 21)
        Me.txtNumero.Name = "txtNumero"
        Me.txtNumero.Size = New System.Drawing.Size(144, 20)
        Me.txtNumero.TabIndex = 20
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(8, 24)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(33, 13)
        Me.Label2.TabIndex = 19
        Me.Label2.Text = "Data:"
        '
        'ccData
        '
        Me.ccData.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.dsTestata, "Data", True))
        Me.ccData.Location = New System.Drawing.Point(72, 21)
        Me.ccData.Name = "ccData"
        Me.ccData.Size = New System.Drawing.Size(109, 20)
        Me.ccData.TabIndex = 0
        '
        'uiPanel2
        '
        Me.uiPanel2.InnerContainer = Me.uiPanel2Container
        Me.uiPanel2.Location = New System.Drawing.Point(0, 78)
        Me.uiPanel2.Name = "uiPanel2"
        Me.uiPanel2.Size = New System.Drawing.Size(890, 375)
        Me.uiPanel2.TabIndex = 4
        Me.uiPanel2.Text = "Dettaglio Movimento"
        '
        'uiPanel2Container
        '
        Me.uiPanel2Container.Controls.Add(Me.UiGroupBox2)
        Me.uiPanel2Container.Location = New System.Drawing.Point(1, 23)
        Me.uiPanel2Container.Name = "uiPanel2Container"
        Me.uiPanel2Container.Size = New System.Drawing.Size(888, 351)
        Me.uiPanel2Container.TabIndex = 0
        '
        'UiGroupBox2
        '
        Me.UiGroupBox2.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.ControlContainer
        Me.UiGroupBox2.Controls.Add(Me.btnCancel)
        Me.UiGroupBox2.Controls.Add(Me.btnOK)
        Me.UiGroupBox2.Controls.Add(Me.GridEX1)
        Me.UiGroupBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UiGroupBox2.Location = New System.Drawing.Point(0, 0)
        Me.UiGroupBox2.Name = "UiGroupBox2"
        Me.UiGroupBox2.Size = New System.Drawing.Size(888, 351)
        Me.UiGroupBox2.TabIndex = 1
        Me.UiGroupBox2.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(796, 321)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(84, 24)
        Me.btnCancel.TabIndex = 20
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnOK.Location = New System.Drawing.Point(704, 321)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(84, 24)
        Me.btnOK.TabIndex = 19
        Me.btnOK.Text = "OK"
        Me.btnOK.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'GridEX1
        '
        Me.GridEX1.AllowAddNew = Janus.Windows.GridEX.InheritableBoolean.True
        Me.GridEX1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridEX1.DataSource = Me.dsMovimenti
        GridEXLayout3.LayoutString = resources.GetString("GridEX1_DesignTimeLayout.LayoutString")
        Me.GridEX1.DesignTimeLayout = GridEXLayout3
        Me.GridEX1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridEX1.GroupByBoxVisible = False
        Me.GridEX1.Location = New System.Drawing.Point(1, 11)
        Me.GridEX1.Name = "GridEX1"
        Me.GridEX1.Size = New System.Drawing.Size(888, 301)
        Me.GridEX1.TabIndex = 1
        Me.GridEX1.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'dsMovimenti
        '
        Me.dsMovimenti.DataSource = Me.dsTestata
        Me.dsMovimenti.DataMember = "FK_Movimento_Documento"
        '
        'DocumentoTableAdapter
        '
        Me.DocumentoTableAdapter.ClearBeforeFill = True
        '
        'MovimentoTableAdapter
        '
        Me.MovimentoTableAdapter.ClearBeforeFill = True
        '
        'MagazzinoTableAdapter1
        '
        Me.MagazzinoTableAdapter1.ClearBeforeFill = True
        '
        'CausaleMagazzinoTableAdapter1
        '
        Me.CausaleMagazzinoTableAdapter1.ClearBeforeFill = True
        '
        'Rs_An_DistintaTableAdapter1
        '
        Me.Rs_An_DistintaTableAdapter1.ClearBeforeFill = True
        '
        'MovimentoMagDataForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(896, 459)
        Me.Controls.Add(Me.uiPanel0)
        Me.Name = "MovimentoMagDataForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Gestione movimenti magazzino"
        CType(Me.UiPanelManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uiPanel0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiPanel0.ResumeLayout(False)
        CType(Me.uiPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiPanel1.ResumeLayout(False)
        Me.uiPanel1Container.ResumeLayout(False)
        CType(Me.UiGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox1.ResumeLayout(False)
        Me.UiGroupBox1.PerformLayout()
        CType(Me.mcCausale, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsTestata, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RSDataSetMagazzino, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mcMagazzino, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uiPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiPanel2.ResumeLayout(False)
        Me.uiPanel2Container.ResumeLayout(False)
        CType(Me.UiGroupBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox2.ResumeLayout(False)
        CType(Me.GridEX1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsMovimenti, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents UiPanelManager1 As Janus.Windows.UI.Dock.UIPanelManager
    Friend WithEvents uiPanel0 As Janus.Windows.UI.Dock.UIPanelGroup
    Friend WithEvents uiPanel1 As Janus.Windows.UI.Dock.UIPanel
    Friend WithEvents uiPanel1Container As Janus.Windows.UI.Dock.UIPanelInnerContainer
    Friend WithEvents uiPanel2 As Janus.Windows.UI.Dock.UIPanel
    Friend WithEvents uiPanel2Container As Janus.Windows.UI.Dock.UIPanelInnerContainer
    Friend WithEvents UiGroupBox1 As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents ccData As Janus.Windows.CalendarCombo.CalendarCombo
    Friend WithEvents dsTestata As System.Windows.Forms.BindingSource
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtNumero As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents mcMagazzino As Janus.Windows.GridEX.EditControls.MultiColumnCombo
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents mcCausale As Janus.Windows.GridEX.EditControls.MultiColumnCombo
    Friend WithEvents RSDataSetMagazzino As GalriDor.RSDataSetMagazzino
    Friend WithEvents DocumentoTableAdapter As GalriDor.RSDataSetMagazzinoTableAdapters.MG_DocumentoTableAdapter
    Friend WithEvents MovimentoTableAdapter As GalriDor.RSDataSetMagazzinoTableAdapters.MG_MovimentoTableAdapter
    Friend WithEvents UiGroupBox2 As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents btnCancel As Janus.Windows.EditControls.UIButton
    Friend WithEvents btnOK As Janus.Windows.EditControls.UIButton
    Friend WithEvents GridEX1 As Janus.Windows.GridEX.GridEX
    Friend WithEvents MagazzinoTableAdapter1 As GalriDor.RSDataSetMagazzinoTableAdapters.MG_MagazzinoTableAdapter
    Friend WithEvents CausaleMagazzinoTableAdapter1 As GalriDor.RSDataSetMagazzinoTableAdapters.MG_CausaleMagazzinoTableAdapter
    Friend WithEvents Rs_An_DistintaTableAdapter1 As GalriDor.RSDataSetMagazzinoTableAdapters.MG_Rs_An_DistintaTableAdapter
    Friend WithEvents dsMovimenti As System.Windows.Forms.BindingSource
End Class
