<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmProduzione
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
    Me.RptEtichetta1 = New GalriDor.RptEtichetta()
    Me.RptDistintaBaseOrdine1 = New GalriDor.RptDistintaBaseOrdine()
    Me.RptOrdineProduzioneDistinte1 = New GalriDor.RptOrdineProduzioneDistinte()
    Me.rptDistinta1 = New GalriDor.rptDistinta()
    Me.CrystalReportViewer1 = New CrystalDecisions.Windows.Forms.CrystalReportViewer()
    Me.crystalReport11 = New GalriDor.CrystalReport1()
    Me.rptOrdineProduzione21 = New GalriDor.rptOrdineProduzione2()
    Me.SuspendLayout()
    '
    'CrystalReportViewer1
    '
    Me.CrystalReportViewer1.ActiveViewIndex = -1
    Me.CrystalReportViewer1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.CrystalReportViewer1.Cursor = System.Windows.Forms.Cursors.Default
    Me.CrystalReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
    Me.CrystalReportViewer1.Location = New System.Drawing.Point(0, 0)
    Me.CrystalReportViewer1.Name = "CrystalReportViewer1"
    Me.CrystalReportViewer1.Size = New System.Drawing.Size(870, 560)
    Me.CrystalReportViewer1.TabIndex = 0
    '
    'frmProduzione
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.ClientSize = New System.Drawing.Size(870, 560)
    Me.Controls.Add(Me.CrystalReportViewer1)
    Me.Name = "frmProduzione"
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
    Me.Text = "Spedizione"
    Me.ResumeLayout(False)

  End Sub
  Friend WithEvents RptEtichetta1 As RptEtichetta
  Friend WithEvents RptDistintaBaseOrdine1 As RptDistintaBaseOrdine
  Friend WithEvents RptOrdineProduzioneDistinte1 As RptOrdineProduzioneDistinte
  Friend WithEvents rptDistinta1 As rptDistinta
  Friend WithEvents CrystalReportViewer1 As CrystalDecisions.Windows.Forms.CrystalReportViewer
  Friend WithEvents crystalReport11 As GalriDor.CrystalReport1
  Friend WithEvents rptOrdineProduzione21 As rptOrdineProduzione2

End Class
