''' <summary>
''' A file-import dialog that runs in one of two modes, chosen by which importFile overload opens
''' it. With no provider it collects an Excel forecast file and a date into the public file and data
''' fields, which the caller reads after ShowDialog returns. With a provider, OK runs the production
''' import itself through ProduzioneManager, loads distinte for Excel files, then lists modified
''' production orders. The browse buttons fill txtFile, txtSize and fileXLS for OK to read, and
''' refuse files that countFileTmp reports as already imported.
''' </summary>
Public Class ProduzioneImportFileDialog
    Private pd As ProduzioneDataProvider
    ''' <summary>
    ''' Set only by the two importFile overloads; decides the browse, validation and OK behaviour.
    ''' </summary>
    Public importPrevisione As Boolean = False
    Public file As String
    Public data As DateTime
    ''' <summary>
    ''' Set True by btExcel and False by btFile, so it records which browse button last chose the
    ''' file.
    ''' </summary>
    Private fileXLS As Boolean = False

    Public Sub importFile()
        ' Forecast mode with no provider: the flag group is hidden and the date stays editable,
        ' because the caller uses the chosen date.
        Me.importPrevisione = True
        Me.pd = Nothing
        Me.txtFile.Text = ""
        Me.txtSize.Text = 0
        Me.dtpFile.Value = Now()
        Me.dtpFile.Enabled = True
        Me.chkProdMensile.Checked = False
        Me.Text = "Import previsione produzione"
        Me.gbFlags.Visible = False
        Me.ShowDialog()
    End Sub

    Public Sub importFile(ByVal pd As ProduzioneDataProvider)
        Me.importPrevisione = False
        Me.pd = pd
        Me.txtFile.Text = ""
        Me.txtSize.Text = 0
        Me.dtpFile.Value = Now()
        Me.chkProdMensile.Checked = False
        Me.ShowDialog()
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' Set first so that every path except the declined date check closes with OK.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK

        If Not importPrevisione Then
            Me.Cursor = Cursors.WaitCursor


            Dim pm As New ProduzioneManager(Me.pd)
            ' A return of 1 means some orders moved to state C, so only then is the user warned.
            If pm.importFile(Me.txtFile.Text, Me.chkProdMensile.Checked, chkFlagNuovo.Checked, Me.fileXLS) = 1 Then

                MsgBox("Attenzione alcuni ordini sono passati a stato C verificare!")
            End If

            'Inserisco le distinte e le lavorazioni
            If Me.fileXLS Then
                Dim dme As New DistintaExcelManager(Me.txtFile.Text)
                dme.importDistinte()
            End If

            'Se ci sono produzioni modificate visualizzo a video l'elenco
            Dim rods As New RSDataSetTableAdapters.Rs_Ordine_ProduzioneModTableAdapter
            Dim prodModTable As New RSDataSet.Rs_Ordine_ProduzioneModDataTable
            ' Fill returns the row count, so any modified row opens the order list instead of the
            ' "none" message.
            If rods.Fill(prodModTable, 4) > 0 Then
                Me.Cursor = Cursors.Default
                OrdiniProduzioneDialog.displayOrdini(prodModTable, Me)

            Else
                MsgBox("Nessuna produzione con distinta modificata")

            End If
            Me.Cursor = Cursors.Default
        Else
            ' A forecast date left at today is probably unintended; answering No resets
            ' DialogResult to None so the dialog stays open.
            If Me.dtpFile.Value.Date = Today Then
                If MessageBox.Show("Attenzione la data impostata è quella odierna e non sembra la data di previsione della produzione continuare?", "PREVISIONE", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.No Then
                    Me.DialogResult = System.Windows.Forms.DialogResult.None
                    Exit Sub
                End If

            End If

            Me.file = Me.txtFile.Text
            ' The caller reads these public fields once ShowDialog returns.
            Me.data = Me.dtpFile.Value
        End If

        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub btFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btFile.Click

        If Not importPrevisione Then
            Me.ofd.FileName = ""
            If Me.ofd.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                Dim fileInf As System.IO.FileInfo = My.Computer.FileSystem.GetFileInfo(Me.ofd.FileName)
                ' A zero count for the file name means it has not been imported yet.
                If countFileTmp(fileInf.Name) = 0 Then
                    Me.txtFile.Text = fileInf.FullName
                    ' In provider mode the date comes from the file's last write time.
                    Me.dtpFile.Value = fileInf.LastWriteTime
                    Me.txtSize.Text = fileInf.Length
                    fileXLS = False
                Else
                    MsgBox("Attenzione il file è gia stato importato!")
                End If

            End If
        Else
            ' Forecast files skip the duplicate check.
            If Me.ofExcel.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                Dim fileInf As System.IO.FileInfo = My.Computer.FileSystem.GetFileInfo(Me.ofExcel.FileName)
                Me.txtFile.Text = fileInf.FullName
                Me.txtSize.Text = fileInf.Length
            End If

        End If
    End Sub

    Private Sub chkProdMensile_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Checking the monthly box also forces the new flag on, but unchecking it leaves that flag
        ' as it is.
        If Me.chkProdMensile.Checked Then
            Me.chkFlagNuovo.Checked = True
        End If
    End Sub

    Private Sub txtSize_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSize.TextChanged
        ' EndsWith ignores case here, so paths ending in "XLS" in any case skip the size warning.
        If IsNumeric(Me.txtSize.Text) And Not importPrevisione And Not Me.txtFile.Text.EndsWith("XLS", StringComparison.OrdinalIgnoreCase) Then
            ' A 30000-byte file warns and a 20000-byte one does not.
            If Me.txtSize.Text > 25000 Then
                MsgBox("Attenzione il file che si sta importando probabilmente è un file mensile")
            End If
        End If
    End Sub

    Private Sub btExcel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btExcel.Click

        If Me.ofExcel.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            Dim fileInf As System.IO.FileInfo = My.Computer.FileSystem.GetFileInfo(Me.ofExcel.FileName)
            ' The duplicate lookup uses the name returned by getXLSFileName, not the raw file
            ' name.
            If countFileTmp(ProduzioneManager.getXLSFileName(fileInf.Name)) > 0 Then
                MsgBox("Attenzione file già inserito in data odierna")
            Else
                Me.txtFile.Text = fileInf.FullName
                Me.txtSize.Text = fileInf.Length
                Me.fileXLS = True
            End If
        End If
    End Sub

End Class
