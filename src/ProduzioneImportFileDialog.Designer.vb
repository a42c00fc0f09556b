<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ProduzioneImportFileDialog
    Inherits System.Windows.Forms.Form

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ProduzioneImportFileDialog))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.ofd = New System.Windows.Forms.OpenFileDialog()
        Me.txtFile = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.txtSize = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.dtpFile = New System.Windows.Forms.DateTimePicker()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.gbFlags = New System.Windows.Forms.GroupBox()
        Me.chkFlagNuovo = New System.Windows.Forms.CheckBox()
        Me.chkProdMensile = New System.Windows.Forms.CheckBox()
        Me.ofExcel = New System.Windows.Forms.OpenFileDialog()
        Me.btExcel = New System.Windows.Forms.Button()
        Me.btFile = New System.Windows.Forms.Button()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.gbFlags.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(315, 156)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(146, 29)
        Me.TableLayoutPanel1.TabIndex = 0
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
        'ofd
        '
        Me.ofd.FileName = "OpenFileDialog1"
        Me.ofd.Filter = """File di produzione ixrolix (*.ETI)|*.ETI| Tutti i file|*.*"""
        '
        'txtFile
        '
        Me.txtFile.Enabled = False
        Me.txtFile.Location = New System.Drawing.Point(75, 19)
        Me.txtFile.Name = "txtFile"
        Me.txtFile.Size = New System.Drawing.Size(268, 20)
        Me.txtFile.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(23, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "File"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.btExcel)
        Me.GroupBox1.Controls.Add(Me.txtSize)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.dtpFile)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.btFile)
        Me.GroupBox1.Controls.Add(Me.txtFile)
        Me.GroupBox1.Location = New System.Drawing.Point(4, 15)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(454, 93)
        Me.GroupBox1.TabIndex = 5
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Informazioni file"
        '
        'txtSize
        '
        Me.txtSize.Enabled = False
        Me.txtSize.Location = New System.Drawing.Point(75, 67)
        Me.txtSize.Name = "txtSize"
        Me.txtSize.Size = New System.Drawing.Size(268, 20)
        Me.txtSize.TabIndex = 7
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(6, 70)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(58, 13)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Dimensioni"
        '
        'dtpFile
        '
        Me.dtpFile.Enabled = False
        Me.dtpFile.Location = New System.Drawing.Point(75, 43)
        Me.dtpFile.Name = "dtpFile"
        Me.dtpFile.Size = New System.Drawing.Size(268, 20)
        Me.dtpFile.TabIndex = 5
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 47)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(30, 13)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Data"
        '
        'gbFlags
        '
        Me.gbFlags.Controls.Add(Me.chkFlagNuovo)
        Me.gbFlags.Controls.Add(Me.chkProdMensile)
        Me.gbFlags.Location = New System.Drawing.Point(4, 114)
        Me.gbFlags.Name = "gbFlags"
        Me.gbFlags.Size = New System.Drawing.Size(200, 71)
        Me.gbFlags.TabIndex = 7
        Me.gbFlags.TabStop = False
        '
        'chkFlagNuovo
        '
        Me.chkFlagNuovo.AutoSize = True
        Me.chkFlagNuovo.Location = New System.Drawing.Point(9, 42)
        Me.chkFlagNuovo.Name = "chkFlagNuovo"
        Me.chkFlagNuovo.Size = New System.Drawing.Size(111, 17)
        Me.chkFlagNuovo.TabIndex = 8
        Me.chkFlagNuovo.Text = "Azzera flag nuovo"
        Me.chkFlagNuovo.UseVisualStyleBackColor = True
        '
        'chkProdMensile
        '
        Me.chkProdMensile.AutoSize = True
        Me.chkProdMensile.Location = New System.Drawing.Point(9, 19)
        Me.chkProdMensile.Name = "chkProdMensile"
        Me.chkProdMensile.Size = New System.Drawing.Size(137, 17)
        Me.chkProdMensile.TabIndex = 7
        Me.chkProdMensile.Text = "File Produzione Mensile"
        Me.chkProdMensile.UseVisualStyleBackColor = True
        '
        'ofExcel
        '
        Me.ofExcel.FileName = "produzione.xlsx"
        Me.ofExcel.Filter = "File XLS|*.XLS"
        '
        'btExcel
        '
        Me.btExcel.Image = My.Resources.Resources.table_excel_icon
        Me.btExcel.Location = New System.Drawing.Point(391, 9)
        Me.btExcel.Name = "btExcel"
        Me.btExcel.Size = New System.Drawing.Size(36, 29)
        Me.btExcel.TabIndex = 8
        Me.btExcel.Text = "..."
        Me.btExcel.UseVisualStyleBackColor = True
        '
        'btFile
        '
        Me.btFile.Image = My.Resources.Resources.file_extension_txt_icon
        Me.btFile.Location = New System.Drawing.Point(349, 9)
        Me.btFile.Name = "btFile"
        Me.btFile.Size = New System.Drawing.Size(36, 29)
        Me.btFile.TabIndex = 2
        Me.btFile.Text = "..."
        Me.btFile.UseVisualStyleBackColor = True
        '
        'ProduzioneImportFileDialog
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(473, 197)
        Me.Controls.Add(Me.gbFlags)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ProduzioneImportFileDialog"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Import file di produzione Ixrolix"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.gbFlags.ResumeLayout(False)
        Me.gbFlags.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents ofd As System.Windows.Forms.OpenFileDialog
    Friend WithEvents txtFile As System.Windows.Forms.TextBox
    Friend WithEvents btFile As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtSize As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents dtpFile As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents gbFlags As System.Windows.Forms.GroupBox
    Friend WithEvents chkFlagNuovo As System.Windows.Forms.CheckBox
    Friend WithEvents chkProdMensile As System.Windows.Forms.CheckBox
    Friend WithEvents ofExcel As System.Windows.Forms.OpenFileDialog
    Friend WithEvents btExcel As System.Windows.Forms.Button

End Class
