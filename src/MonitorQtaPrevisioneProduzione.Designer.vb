<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class MonitorQtaPrevisioneProduzione
    Inherits GalriDor.frmData

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim GridEX1_DesignTimeLayout As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MonitorQtaPrevisioneProduzione))
        Me.GridEX1 = New Janus.Windows.GridEX.GridEX()
        Me.MonitorQtaPrevisionePBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RSDataSetMagazzino = New GalriDor.RSDataSetMagazzino()
        Me.MonitorQtaPrevisionePTableAdapter = New GalriDor.RSDataSetMagazzinoTableAdapters.MG_MonitorQtaPrevisionePTableAdapter()
        Me.pnlEditsFields.SuspendLayout()
        CType(Me.uiPanelMain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiPanelMain.SuspendLayout()
        CType(Me.uiPanelFunction, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiPanelFunction.SuspendLayout()
        Me.pnlFunzioni.SuspendLayout()
        CType(Me.UiPanelManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridEX1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MonitorQtaPrevisionePBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RSDataSetMagazzino, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlEditsFields
        '
        Me.pnlEditsFields.Controls.Add(Me.GridEX1)
        Me.pnlEditsFields.Size = New System.Drawing.Size(743, 278)
        '
        'uiPanelMain
        '
        Me.uiPanelMain.Size = New System.Drawing.Size(745, 280)
        '
        'uiPanelFunction
        '
        Me.uiPanelFunction.Location = New System.Drawing.Point(3, 283)
        Me.uiPanelFunction.Size = New System.Drawing.Size(745, 40)
        '
        'pnlFunzioni
        '
        Me.pnlFunzioni.Size = New System.Drawing.Size(743, 34)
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
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("a852a392-f3bb-4e0e-94f5-50a3a210cb1d"), Janus.Windows.UI.Dock.PanelDockStyle.Top, New System.Drawing.Size(745, 40), True)
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("5a132a01-46e0-4be3-841e-5e143e7f628a"), Janus.Windows.UI.Dock.PanelDockStyle.Fill, New System.Drawing.Size(745, 280), True)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("a852a392-f3bb-4e0e-94f5-50a3a210cb1d"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("5a132a01-46e0-4be3-841e-5e143e7f628a"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager1.EndPanelInfo()
        '
        'btnAnnulla
        '
        Me.btnAnnulla.Location = New System.Drawing.Point(670, 8)
        '
        'btnElimina
        '
        Me.btnElimina.Location = New System.Drawing.Point(532, 8)
        '
        'btnConferma
        '
        Me.btnConferma.Location = New System.Drawing.Point(601, 8)
        '
        'GridEX1
        '
        Me.GridEX1.DataSource = Me.MonitorQtaPrevisionePBindingSource
        GridEX1_DesignTimeLayout.LayoutString = resources.GetString("GridEX1_DesignTimeLayout.LayoutString")
        Me.GridEX1.DesignTimeLayout = GridEX1_DesignTimeLayout
        Me.GridEX1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridEX1.GroupByBoxVisible = False
        Me.GridEX1.Location = New System.Drawing.Point(0, 0)
        Me.GridEX1.Name = "GridEX1"
        Me.GridEX1.Size = New System.Drawing.Size(743, 278)
        Me.GridEX1.TabIndex = 0
        '
        'MonitorQtaPrevisionePBindingSource
        '
        Me.MonitorQtaPrevisionePBindingSource.DataMember = "MonitorQtaPrevisioneP"
        Me.MonitorQtaPrevisionePBindingSource.DataSource = Me.RSDataSetMagazzino
        '
        'RSDataSetMagazzino
        '
        Me.RSDataSetMagazzino.DataSetName = "RSDataSetMagazzino"
        Me.RSDataSetMagazzino.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'MonitorQtaPrevisionePTableAdapter
        '
        Me.MonitorQtaPrevisionePTableAdapter.ClearBeforeFill = True
        '
        'MonitorQtaPrevisioneProduzione
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(751, 326)
        Me.Name = "MonitorQtaPrevisioneProduzione"
        Me.Controls.SetChildIndex(Me.uiPanelFunction, 0)
        Me.Controls.SetChildIndex(Me.uiPanelMain, 0)
        Me.pnlEditsFields.ResumeLayout(False)
        CType(Me.uiPanelMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiPanelMain.ResumeLayout(False)
        CType(Me.uiPanelFunction, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiPanelFunction.ResumeLayout(False)
        Me.pnlFunzioni.ResumeLayout(False)
        CType(Me.UiPanelManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridEX1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MonitorQtaPrevisionePBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RSDataSetMagazzino, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GridEX1 As Janus.Windows.GridEX.GridEX
    Friend WithEvents RSDataSetMagazzino As GalriDor.RSDataSetMagazzino
    Friend WithEvents MonitorQtaPrevisionePBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MonitorQtaPrevisionePTableAdapter As GalriDor.RSDataSetMagazzinoTableAdapters.MG_MonitorQtaPrevisionePTableAdapter
End Class
