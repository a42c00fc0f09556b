<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class OrdineDataForm
    Inherits GalriDor.frmData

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(OrdineDataForm))
        Me.uiPanel1 = New Janus.Windows.UI.Dock.UIPanel
        Me.uiPanel1Container = New Janus.Windows.UI.Dock.UIPanelInnerContainer
        Me.OrdineDataControl1 = New GalriDor.OrdineDataControl
        Me.btnSpedizione = New Janus.Windows.EditControls.UIButton
        Me.btDistintaBase = New Janus.Windows.EditControls.UIButton
        Me.btStampaOrdineProduzione = New Janus.Windows.EditControls.UIButton
        Me.DocumentoTableAdapter1 = New GalriDor.RSDataSetMagazzinoTableAdapters.MG_DocumentoTableAdapter
        Me.Rs_Nodi_DistintaTableAdapter1 = New GalriDor.RSDataSetTableAdapters.Rs_Nodi_DistintaTableAdapter
        Me.MG_Rs_An_DistintaTableAdapter1 = New GalriDor.RSDataSetMagazzinoTableAdapters.MG_Rs_An_DistintaTableAdapter
        Me.MG_MovimentoTableAdapter1 = New GalriDor.RSDataSetMagazzinoTableAdapters.MG_MovimentoTableAdapter
        Me.MG_CausaleMagazzinoTableAdapter1 = New GalriDor.RSDataSetMagazzinoTableAdapters.MG_CausaleMagazzinoTableAdapter
        Me.pnlEditsFields.SuspendLayout()
        CType(Me.uiPanelMain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiPanelMain.SuspendLayout()
        CType(Me.uiPanelFunction, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiPanelFunction.SuspendLayout()
        Me.pnlFunzioni.SuspendLayout()
        CType(Me.UiPanelManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uiPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlEditsFields
        '
        Me.pnlEditsFields.Controls.Add(Me.OrdineDataControl1)
        Me.pnlEditsFields.Size = New System.Drawing.Size(706, 488)
        '
        'uiPanelMain
        '
        Me.uiPanelMain.Size = New System.Drawing.Size(708, 490)
        '
        'uiPanelFunction
        '
        Me.uiPanelFunction.Location = New System.Drawing.Point(3, 493)
        Me.uiPanelFunction.Size = New System.Drawing.Size(708, 40)
        '
        'pnlFunzioni
        '
        Me.pnlFunzioni.Controls.Add(Me.btStampaOrdineProduzione)
        Me.pnlFunzioni.Controls.Add(Me.btDistintaBase)
        Me.pnlFunzioni.Controls.Add(Me.btnSpedizione)
        Me.pnlFunzioni.Size = New System.Drawing.Size(706, 34)
        Me.pnlFunzioni.Controls.SetChildIndex(Me.btnAnnulla, 0)
        Me.pnlFunzioni.Controls.SetChildIndex(Me.btnConferma, 0)
        Me.pnlFunzioni.Controls.SetChildIndex(Me.btnElimina, 0)
        Me.pnlFunzioni.Controls.SetChildIndex(Me.btnSpedizione, 0)
        Me.pnlFunzioni.Controls.SetChildIndex(Me.btDistintaBase, 0)
        Me.pnlFunzioni.Controls.SetChildIndex(Me.btStampaOrdineProduzione, 0)
        '
        'uiPanelFunction
        '
        Me.uiPanelFunction.Id = New System.Guid("a852a392-f3bb-4e0e-94f5-50a3a210cb1d")
        Me.UiPanelManager1.Panels.Add(Me.uiPanelFunction)
        '
        'uiPanelMain
        '
        Me.uiPanelMain.Id = New System.Guid("5a132a01-46e0-4be3-841e-5e143e7f628a")
        Me.UiPanelManager1.Panels.Add(Me.uiPanelMain)
        '
        'UiPanelManager1
        '
        Me.UiPanelManager1.BeginPanelInfo()
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("a852a392-f3bb-4e0e-94f5-50a3a210cb1d"), Janus.Windows.UI.Dock.PanelDockStyle.Bottom, New System.Drawing.Size(708, 40), true)
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("5a132a01-46e0-4be3-841e-5e143e7f628a"), Janus.Windows.UI.Dock.PanelDockStyle.Fill, New System.Drawing.Size(708, 490), true)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("a852a392-f3bb-4e0e-94f5-50a3a210cb1d"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), false)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("5a132a01-46e0-4be3-841e-5e143e7f628a"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), false)
        Me.UiPanelManager1.EndPanelInfo()
        '
        'btnAnnulla
        '
        Me.btnAnnulla.Location = New System.Drawing.Point(633, 5)
        '
        'btnElimina
        '
        Me.btnElimina.Location = New System.Drawing.Point(491, 5)
        '
        'btnConferma
        '
        Me.btnConferma.Location = New System.Drawing.Point(562, 5)
        '
        'uiPanel1
        '
        Me.uiPanel1.InnerContainer = Me.uiPanel1Container
        Me.uiPanel1.Location = New System.Drawing.Point(0, 0)
        Me.uiPanel1.Name = "uiPanel1"
        Me.uiPanel1.Size = New System.Drawing.Size(790, 490)
        Me.uiPanel1.TabIndex = 4
        Me.uiPanel1.Text = "Dati Ordine"
        '
        'uiPanel1Container
        '
        Me.uiPanel1Container.Location = New System.Drawing.Point(0, 0)
        Me.uiPanel1Container.Name = "uiPanel1Container"
        Me.uiPanel1Container.Size = New System.Drawing.Size(790, 490)
        Me.uiPanel1Container.TabIndex = 0
        '
        'OrdineDataControl1
        '
        Me.OrdineDataControl1.AllowEdit = True
        Me.OrdineDataControl1.BackColor = System.Drawing.SystemColors.Control
        Me.OrdineDataControl1.dataMember = "Rs_Ordine_Produzione"
        Me.OrdineDataControl1.DataSource = Nothing
        Me.OrdineDataControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.OrdineDataControl1.IsAddNew = False
        Me.OrdineDataControl1.Location = New System.Drawing.Point(0, 0)
        Me.OrdineDataControl1.Name = "OrdineDataControl1"
        Me.OrdineDataControl1.Size = New System.Drawing.Size(706, 488)
        Me.OrdineDataControl1.TabIndex = 0
        Me.OrdineDataControl1.UseTabBackground = False
        '
        'btnSpedizione
        '
        Me.btnSpedizione.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnSpedizione.Location = New System.Drawing.Point(10, 5)
        Me.btnSpedizione.Name = "btnSpedizione"
        Me.btnSpedizione.Size = New System.Drawing.Size(95, 23)
        Me.btnSpedizione.TabIndex = 6
        Me.btnSpedizione.Text = "Etichetta"
        '
        'btDistintaBase
        '
        Me.btDistintaBase.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btDistintaBase.Location = New System.Drawing.Point(111, 5)
        Me.btDistintaBase.Name = "btDistintaBase"
        Me.btDistintaBase.Size = New System.Drawing.Size(95, 23)
        Me.btDistintaBase.TabIndex = 7
        Me.btDistintaBase.Text = "Distinta base"
        '
        'btStampaOrdineProduzione
        '
        Me.btStampaOrdineProduzione.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btStampaOrdineProduzione.Location = New System.Drawing.Point(212, 5)
        Me.btStampaOrdineProduzione.Name = "btStampaOrdineProduzione"
        Me.btStampaOrdineProduzione.Size = New System.Drawing.Size(95, 23)
        Me.btStampaOrdineProduzione.TabIndex = 8
        Me.btStampaOrdineProduzione.Text = "Ordine"
        '
        'DocumentoTableAdapter1
        '
        Me.DocumentoTableAdapter1.ClearBeforeFill = True
        '
        'Rs_Nodi_DistintaTableAdapter1
        '
        Me.Rs_Nodi_DistintaTableAdapter1.ClearBeforeFill = True
        '
        'MG_Rs_An_DistintaTableAdapter1
        '
        Me.MG_Rs_An_DistintaTableAdapter1.ClearBeforeFill = True
        '
        'MG_MovimentoTableAdapter1
        '
        Me.MG_MovimentoTableAdapter1.ClearBeforeFill = True
        '
        'MG_CausaleMagazzinoTableAdapter1
        '
        Me.MG_CausaleMagazzinoTableAdapter1.ClearBeforeFill = True
        '
        'OrdineDataForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(714, 536)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "OrdineDataForm"
        Me.Text = "Ordine ProduzioneRS"
        Me.Controls.SetChildIndex(Me.uiPanelFunction, 0)
        Me.Controls.SetChildIndex(Me.uiPanelMain, 0)
        Me.pnlEditsFields.ResumeLayout(False)
        CType(Me.uiPanelMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiPanelMain.ResumeLayout(False)
        CType(Me.uiPanelFunction, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiPanelFunction.ResumeLayout(False)
        Me.pnlFunzioni.ResumeLayout(False)
        CType(Me.UiPanelManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uiPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents uiPanel1 As Janus.Windows.UI.Dock.UIPanel
    Friend WithEvents uiPanel1Container As Janus.Windows.UI.Dock.UIPanelInnerContainer
    Friend WithEvents OrdineDataControl1 As GalriDor.OrdineDataControl
    Friend WithEvents btnSpedizione As Janus.Windows.EditControls.UIButton
    Friend WithEvents btDistintaBase As Janus.Windows.EditControls.UIButton
    Friend WithEvents btStampaOrdineProduzione As Janus.Windows.EditControls.UIButton
    Friend WithEvents DocumentoTableAdapter1 As GalriDor.RSDataSetMagazzinoTableAdapters.MG_DocumentoTableAdapter
    Friend WithEvents Rs_Nodi_DistintaTableAdapter1 As GalriDor.RSDataSetTableAdapters.Rs_Nodi_DistintaTableAdapter
    Friend WithEvents MG_Rs_An_DistintaTableAdapter1 As GalriDor.RSDataSetMagazzinoTableAdapters.MG_Rs_An_DistintaTableAdapter
    Friend WithEvents MG_MovimentoTableAdapter1 As GalriDor.RSDataSetMagazzinoTableAdapters.MG_MovimentoTableAdapter
    Friend WithEvents MG_CausaleMagazzinoTableAdapter1 As GalriDor.RSDataSetMagazzinoTableAdapters.MG_CausaleMagazzinoTableAdapter
End Class
