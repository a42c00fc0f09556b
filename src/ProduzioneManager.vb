' Reads order files in a fixed-width text layout, or the same fields from an .xls sheet, into the
' temporary order table. Each row is then merged into the cached order table held by the data
' provider, and each order's state is set from the change flags importaDaTmp returns. The
' temporary and order rows are saved in one SQL transaction, together with bulk updates on all
' stored orders. Forecast files take a separate path: fixed-width lines become temporary forecast
' rows, an earlier import of the same file name can be deleted, and each row is copied into the
' final forecast table. creaOrdineRS creates a production order header and links cached orders to
' it; it and importFile share the provider's DataSet, and importFile reloads the provider at the
' end.
Imports log4net
Imports GalriDor.RSDataSet
Imports System.Data.SqlClient
Imports System.IO
Imports NPOI.SS.UserModel

Public Class ProduzioneManager
    Private _log As ILog = LogManager.GetLogger(System.Reflection.MethodBase.GetCurrentMethod().DeclaringType)

    ''' <summary>
    ''' Provider whose DataSet holds the cached order and production-order tables; importFile and
    ''' creaOrdineRS change those cached tables rather than fresh ones.
    ''' </summary>
    Private dp As ProduzioneDataProvider
    ''' <summary>
    ''' End positions of the fixed-width fields: field i runs from the previous entry (1 for the
    ''' first) up to one before its own entry, so 8 and 16 give chars 1-7 and 8-15. The 13 fields
    ''' fill the first 13 columns of the temporary table by position, so the table's column order
    ''' must match.
    ''' </summary>
    Private indiciFile() As Integer = {8, 16, 17, 23, 40, 42, 44, 50, 59, 72, 73, 74, 75}
    ''' <summary>
    ''' Same scheme for forecast lines: 24 fields, the first only char 1 (2 minus 1), the last chars
    ''' 185 to 234.
    ''' </summary>
    Private indiciFilePrevisionale() As Integer = {2, 9, 17, 27, 42, 67, 75, 77, 85, 94, 96, 104, 113, 115, 124, 133, 141, 142, 151, 166, 174, 183, 185, 235}


    ''' <summary>
    ''' Each line becomes one row cut by indiciFile, and every row of a file carries the same file
    ''' name, modification time and size; nothing is written to the database here.
    ''' </summary>
    Public Function loadProduzioneTMPDataTable(ByVal file As String) As Rs_TMP_Produzione_IxrolixDataTable


        Dim fileNo As Integer
        Dim riga As String
        Dim a, i As Integer
        Dim first As Integer
        Dim r As System.Data.DataRow
        Dim fi As FileInfo

        ' FileOpen stays outside the Try, so a file that fails to open needs no close; LockWrite
        ' lets others read the file but not write it while lines are read.
        fileNo = FreeFile()

        loadProduzioneTMPDataTable = New Rs_TMP_Produzione_IxrolixDataTable()
        first = 1
        a = 1
        FileOpen(fileNo, file, OpenMode.Input, OpenAccess.Read, OpenShare.LockWrite)
        Try

            fi = My.Computer.FileSystem.GetFileInfo(file)

            Do While Not EOF(fileNo)
                riga = LineInput(fileNo)
                r = loadProduzioneTMPDataTable.NewRow()

                ' first must be reset for each line because the field loop leaves it at the
                ' second-to-last boundary.
                first = 1

                For i = 0 To indiciFile.Length - 1
                    If i > 0 Then
                        first = indiciFile(i - 1)
                    End If
                    a = indiciFile(i)

                    ' Mid past the end of a short line returns a shorter or empty string instead
                    ' of throwing, so a truncated line gives short or empty trailing fields.
                    r.Item(i) = Mid(riga, first, a - first)
                Next

                r.Item("filename") = fi.Name
                r.Item("data_file") = fi.LastWriteTime
                r.Item("dimensione_file") = fi.Length
                r.Item("data_ins") = Now

                ' The marker is compared with the raw cut text, so only an exact "9999999" drops
                ' the line.
                If r.Item("num_ordine").ToString <> "9999999" Then
                    loadProduzioneTMPDataTable.Rows.Add(r)
                End If

            Loop

        Finally
            ' FileClose takes an array of file numbers, so the single number is wrapped in one.
            Dim c() As Integer = {fileNo}

            FileClose(c)
        End Try
    End Function

    ''' <summary>
    ''' Same fields as the .ETI reader, from the first sheet of an .xls: row 0 is the header, then one
    ''' order per row with field i in column i, cut to the .ETI width. Rows with an empty first cell
    ''' and num_ordine "9999999" are dropped. filename is getXLSFileName of the name, which is what
    ''' the dialog checks for a file already imported.
    ''' </summary>
    Public Function loadProduzioneTMPDataTableXLS(ByVal file As String) As Rs_TMP_Produzione_IxrolixDataTable
        Dim fi As FileInfo = My.Computer.FileSystem.GetFileInfo(file)
        Dim foglio As ISheet
        ' HSSFWorkbook reads the whole file when constructed, so the sheet is still read after the
        ' stream is closed.
        Using fs As New FileStream(file, FileMode.Open, FileAccess.Read)
            foglio = New NPOI.HSSF.UserModel.HSSFWorkbook(fs).GetSheetAt(0)
        End Using

        loadProduzioneTMPDataTableXLS = New Rs_TMP_Produzione_IxrolixDataTable()
        ' LastRowNum is the zero-based index of the last row, so starting at 1 skips the header; a
        ' sheet holding only a header gives an empty table.
        For n As Integer = 1 To foglio.LastRowNum
            Dim riga As IRow = foglio.GetRow(n)
            ' GetRow returns Nothing for a row with no cells, which testoCella turns into "", so
            ' such rows are skipped as well.
            If testoCella(riga, 0) = "" Then Continue For
            Dim r As System.Data.DataRow = loadProduzioneTMPDataTableXLS.NewRow()
            For i As Integer = 0 To indiciFile.Length - 1
                ' Field 0 keeps at most 7 chars (8 - 1) and field 1 at most 8 (16 - 8); longer
                ' cell text is cut, shorter text is kept as it is.
                r.Item(i) = Mid(testoCella(riga, i), 1, indiciFile(i) - If(i > 0, indiciFile(i - 1), 1))
            Next

            r.Item("filename") = getXLSFileName(fi.Name)
            r.Item("data_file") = fi.LastWriteTime
            r.Item("dimensione_file") = fi.Length
            r.Item("data_ins") = Now

            If r.Item("num_ordine").ToString <> "9999999" Then
                loadProduzioneTMPDataTableXLS.Rows.Add(r)
            End If
        Next
    End Function

    ''' <summary>
    ''' The cell's text as Excel shows it, trimmed; a date cell gives yyyyMMdd like the .ETI dates. A
    ''' missing row or cell gives "".
    ''' </summary>
    Public Shared Function testoCella(ByVal riga As IRow, ByVal col As Integer) As String
        Dim c As ICell = If(riga Is Nothing, Nothing, riga.GetCell(col))
        If c Is Nothing Then Return ""
        If c.CellType = CellType.Numeric AndAlso DateUtil.IsCellDateFormatted(c) Then Return Format(c.DateCellValue, "yyyyMMdd")
        Return Trim(New DataFormatter().FormatCellValue(c))
    End Function

    ''' <summary>
    ''' Prefixes the name with today's date as yyyyMMdd and an underscore, month and day padded
    ''' (month 3 becomes "03"), so one workbook imported on different days gets different names.
    ''' </summary>
    Public Shared Function getXLSFileName(ByVal name As String) As String
        getXLSFileName = String.Format("{0}{1}{2}", Now.Year, Now.Month.ToString.PadLeft(2, "0"), Now.Day.ToString.PadLeft(2, "0")) & "_" & name
    End Function

    ''' <summary>
    ''' Returns 1 when flag 2 from importaDaTmp hit at least one order already linked to a
    ''' production order, otherwise 0. The two Boolean options only switch the bulk SQL updates run
    ''' before the rows are saved.
    ''' </summary>
    Public Function importFile(ByVal file As String, ByVal fileProduzioneMensile As Boolean, ByVal azzeraFlagNuovo As Boolean, ByVal fileXLS As Boolean) As Integer

        Dim s As Integer = 0

        Dim ds As Rs_TMP_Produzione_IxrolixDataTable

        If Not fileXLS Then
            ds = loadProduzioneTMPDataTable(file)
        Else
            ds = loadProduzioneTMPDataTableXLS(file)
        End If

        Dim newOrdini As New Collection

        Dim dtProd As Rs_Produzione_IxrolixDataTable
        dtProd = CType(dp.DataSet, RSDataSet).Rs_Produzione_Ixrolix

        For Each o As Rs_TMP_Produzione_IxrolixRow In ds.Rows

            Dim ord As Rs_Produzione_IxrolixRow
            ' The cache is searched first; on a miss the order is loaded from the database and
            ' appended, because ClearBeforeFill is off and the rows already cached are kept.
            ord = dtProd.FindBynum_ordine(o.num_ordine)

            If ord Is Nothing Then
                dp.Rs_Produzione_IxrolixTableAdapter1.ClearBeforeFill = False

                Dim z As Integer = dp.Rs_Produzione_IxrolixTableAdapter1.FillByNumOrdine(CType(dp.DataSet, RSDataSet).Rs_Produzione_Ixrolix, o.num_ordine)
                If z > 0 Then
                    ord = dtProd.FindBynum_ordine(o.num_ordine)
                    ' When the order exists in the database, its stored temporary rows are loaded
                    ' into the dataset as well.
                    dp.Rs_TMP_Produzione_IxrolixTableAdapter1.FillByNumOrdine(CType(dp.DataSet, RSDataSet).Rs_TMP_Produzione_Ixrolix, o.num_ordine)

                End If
            End If

            ' Still missing means a new order: it starts flagged new, with state NON_MODIFICATO,
            ' production state NUOVO and the insert user and time.
            If ord Is Nothing Then
                ord = dtProd.NewRow()
                ord.flag_nuovo = True
                ord.stato = Rs_Produzione_IxrolixDataTable.STATO.NON_MODIFICATO
                ord.data_ins = Now
                ord.user_ins = frmMain.MioUtente.CurrentUserName
                ord.stato_produzione = Rs_Produzione_IxrolixDataTable.STATOPRODUZIONE.NUOVO

                Dim vAggiornamento() As Boolean = dtProd.importaDaTmp(o, ord)

                dtProd.Rows.Add(ord)
                ' Flag 1 is the only flag that changes a new order's state, and it is applied
                ' after the row joins the table.
                If vAggiornamento(1) Then
                    ord.stato = Rs_Produzione_IxrolixDataTable.STATO.BLOCCATO
                End If
            Else

                ' For an existing order flag_nuovo is cleared whatever the flags say, and the
                ' flags decide the state.
                Dim vAggiornamento() As Boolean = dtProd.importaDaTmp(o, ord)

                ord.flag_nuovo = False
                If vAggiornamento(0) Or vAggiornamento(1) Or vAggiornamento(2) Then
                    ord.data_mod = Now
                    ord.user_mod = frmMain.MioUtente.CurrentUserName

                    ' With any of flags 0-2 set: 0 and 1 give MODIFICATO_BLOCCATO, 0 without 1
                    ' gives MODIFICATO whatever flag 2 is, and any mix without flag 0 gives
                    ' BLOCCATO.
                    If vAggiornamento(0) And vAggiornamento(1) Then 'Se è variato sia il tipo materiale che le qta
                        ord.stato = Rs_Produzione_IxrolixDataTable.STATO.MODIFICATO_BLOCCATO
                    ElseIf vAggiornamento(0) And vAggiornamento(1) = False Then 'variato solo il tipo materiale
                        ord.stato = Rs_Produzione_IxrolixDataTable.STATO.MODIFICATO
                    Else
                        ord.stato = Rs_Produzione_IxrolixDataTable.STATO.BLOCCATO
                    End If

                    ' Flag 2 on an order already linked to a production order overrides the state
                    ' above and makes the method return 1; flags 0 and 2 on a linked order end as
                    ' MODIFICATO_STATO_C_PRODOTTO, not MODIFICATO.
                    If vAggiornamento(2) And Not ord.Isid_ordine_produzione_rsNull Then
                        ord.stato = Rs_Produzione_IxrolixDataTable.STATO.MODIFICATO_STATO_C_PRODOTTO
                        s = 1
                    End If
                End If

                ' Flag 3 only records the number for the final message; with flag 3 alone the
                ' state keeps the value it already had.
                If vAggiornamento(3) Then
                    newOrdini.Add(ord.num_ordine)
                End If
                If Not vAggiornamento(0) And Not vAggiornamento(1) And Not vAggiornamento(2) And Not vAggiornamento(3) Then
                    ord.stato = Rs_Produzione_IxrolixDataTable.STATO.NON_MODIFICATO
                End If

            End If

            ' Every order in the file is written as not deleted, so when the adapter saves the row
            ' it overrides the bulk deleted mark set for monthly files.
            ord.flag_eliminato = False
        Next
        ' Restores the adapter default so later fills replace the cache instead of appending.
        dp.Rs_Produzione_IxrolixTableAdapter1.ClearBeforeFill = True

        Dim c As New SqlConnection()
        Dim trans As SqlTransaction = Nothing

        Try
            c.ConnectionString = My.Settings.CnnContact
            c.Open()
            trans = c.BeginTransaction()

            Dim cmd As New SqlCommand()
            cmd.Connection = c
            cmd.Transaction = trans
            cmd.CommandType = CommandType.Text
            ' The bulk updates run inside the transaction before the adapters save, so they first
            ' set values on every stored row and the rows saved afterwards overwrite them; this
            ' one sets stato to 1 everywhere.
            cmd.CommandText = "Update Rs_Produzione_Ixrolix set stato=@stato"
            cmd.Parameters.Add(New SqlParameter("stato", SqlDbType.Int, 1))
            cmd.Parameters.Add(New SqlParameter("nuovo", SqlDbType.Bit, 1))
            cmd.Parameters.Item("stato").Value = 1
            cmd.Parameters.Item("nuovo").Value = False


            cmd.ExecuteNonQuery()

            ' Clears flag_nuovo on every stored row, so only rows the save writes with the flag
            ' set keep it.
            If azzeraFlagNuovo Then
                Dim cmd1 As New SqlCommand()
                cmd1.Connection = c
                cmd1.Transaction = trans
                cmd1.CommandType = CommandType.Text
                cmd1.CommandText = "Update Rs_Produzione_Ixrolix set flag_nuovo=@nuovo"
                cmd1.Parameters.Add(New SqlParameter("nuovo", SqlDbType.Bit, 1))
                cmd1.Parameters.Item("nuovo").Value = False

                cmd1.ExecuteNonQuery()
            End If

            ' Monthly files mark every stored order deleted.
            If fileProduzioneMensile Then
                Dim cmd2 As New SqlCommand()
                cmd2.Connection = c
                cmd2.Transaction = trans
                cmd2.CommandType = CommandType.Text
                cmd2.CommandText = "Update Rs_Produzione_Ixrolix set flag_eliminato=@eliminato"
                cmd2.Parameters.Add(New SqlParameter("eliminato", SqlDbType.Bit, 1))
                cmd2.Parameters.Item("eliminato").Value = True

                cmd2.ExecuteNonQuery()

            End If

            ' The adapters use the open connection and transaction, so the row saves commit or
            ' roll back together with the bulk updates.
            Dim tempAdp As New RSDataSetTableAdapters.Rs_TMP_Produzione_IxrolixTableAdapter
            Dim ordAdp As New RSDataSetTableAdapters.Rs_Produzione_IxrolixTableAdapter
            tempAdp.Connection = c
            ordAdp.Connection = c
            TableAdapterHelper.SetTransaction(tempAdp, trans)
            TableAdapterHelper.SetTransaction(ordAdp, trans)

            ' All temporary rows were added in the loaders, so this inserts the file's lines; the
            ' order save then writes every pending change in the cached table, including changes
            ' made before this import.
            tempAdp.Update(ds)
            Dim z As Integer = ordAdp.Update(dtProd)

            trans.Commit()
            ' Changes are accepted only after the commit, so on failure the cached rows keep their
            ' pending state.
            dtProd.AcceptChanges()
            If newOrdini.Count > 0 Then
                Dim strOrdini As String = ""
                For Each ordine As String In newOrdini
                    strOrdini &= ordine & ","
                Next
                ' Drops the trailing comma: "A,B," becomes "A,B".
                strOrdini = Strings.Left(strOrdini, Len(strOrdini) - 1)
                MsgBox("Attenzione i seguenti ordini di produzione sono stati ripristinati: " & strOrdini)
            End If


        Catch ex As Exception
            ' After a commit the transaction's Connection is Nothing, so an error raised later,
            ' such as from the message box, attempts no rollback.
            If trans IsNot Nothing AndAlso trans.Connection IsNot Nothing Then
                trans.Rollback()
            End If
            MsgBox(ex.Message)
            _log.Error("Errore import file...", ex)
        Finally
            c.Close()

        End Try

        ' Runs after success and failure alike.
        dp.Fill()

        Return s
    End Function

    ''' <summary>
    ''' Returns 0 in every path, since z is never changed. Unlike importFile, no transaction is
    ''' used, and errors after the file is read are only logged, with no message to the user.
    ''' </summary>
    Public Function importFilePrevisione(ByVal file As String) As Integer


        Dim c As New SqlConnection()
        Dim fileNo As Integer = FreeFile()
        Dim tPrevAdp As New RSDataSetTableAdapters.Rs_TMP_Previsione_ProduzioneTableAdapter
        Dim prevAdp As New RSDataSetTableAdapters.Rs_Previsione_Produzione_IxrolixTableAdapter

        Dim z As Integer = 0

        Dim tmpPrev As RSDataSet.Rs_TMP_Previsione_ProduzioneDataTable
        tmpPrev = New RSDataSet.Rs_TMP_Previsione_ProduzioneDataTable

        Dim riga As String
        Dim a, i As Integer
        Dim first As Integer
        Dim r As System.Data.DataRow
        Dim fi As FileInfo

        first = 1
        a = 1
        ' Same fixed-width parsing as loadProduzioneTMPDataTable, but with indiciFilePrevisionale;
        ' the database is opened only after the file is closed.
        FileOpen(fileNo, file, OpenMode.Input, OpenAccess.Read, OpenShare.LockWrite)
        Try

            fi = My.Computer.FileSystem.GetFileInfo(file)
            ' nfile numbers only the kept lines, starting at 1, so dropped "9999999" lines leave
            ' no gaps in ID.
            Dim nfile As Integer = 1


            Do While Not EOF(fileNo)
                riga = LineInput(fileNo)
                r = tmpPrev.NewRow()

                first = 1

                For i = 0 To indiciFilePrevisionale.Length - 1
                    If i > 0 Then
                        first = indiciFilePrevisionale(i - 1)
                    End If
                    a = indiciFilePrevisionale(i)

                    r.Item(i) = Mid(riga, first, a - first)
                Next

                r.Item("file_name") = fi.Name
                r.Item("data_file") = fi.LastWriteTime
                r.Item("dimensioni_file") = fi.Length
                r.Item("data_ins") = Now
                r.Item("ID") = nfile

                If r.Item("numero_ordine") <> "9999999" Then
                    tmpPrev.Rows.Add(r)
                    nfile += 1
                End If

            Loop

        Finally
            Dim c1() As Integer = {fileNo}

            FileClose(c1)
        End Try

        Try
            c.ConnectionString = My.Settings.CnnContact
            c.Open()

            tPrevAdp.Connection = c

            Dim previsoneProduzione As New RSDataSet.Rs_Previsione_Produzione_IxrolixDataTable
            Dim tmpPrevisione As New RSDataSet.Rs_TMP_Previsione_ProduzioneDataTable


            ' An earlier import is found by the plain file name in the temporary table; the final
            ' rows with that name are loaded too so both sets can be deleted.
            tPrevAdp.FillByFileName(tmpPrevisione, fi.Name)
            prevAdp.FillByFileName(previsoneProduzione, fi.Name)

            If tmpPrevisione.Rows.Count > 0 Then
                ' Answering No only skips the deletion; the import below runs either way, so the
                ' same lines are stored again.
                Dim w As Boolean = MsgBox("Attenzione file già importato continuare ? ", MsgBoxStyle.YesNo) = MsgBoxResult.Yes
                If w = True Then
                    For Each rm As DataRow In tmpPrevisione.Rows
                        rm.Delete()
                    Next
                    For Each rp As DataRow In previsoneProduzione.Rows
                        rp.Delete()
                    Next

                    tPrevAdp.Update(tmpPrevisione)
                    prevAdp.Update(previsoneProduzione)
                End If
            End If

            ' Each temporary row is copied into a new final row by column name, so every temporary
            ' column except "fine" must exist in the final table.
            Dim d As New RSDataSet.Rs_Previsione_Produzione_IxrolixDataTable

            For Each r1 As Rs_TMP_Previsione_ProduzioneRow In tmpPrev.Rows
                Dim d1 As Rs_Previsione_Produzione_IxrolixRow = d.NewRow()
                For Each col As DataColumn In tmpPrev.Columns
                    Select Case col.ColumnName
                        Case "data_registrazione", "data_consegna_previsionale", "data_consegna", "vecchia_data_consegna"
                            ' A "00000000" date is left unset, so that column stays DBNull.
                            If r1.Item(col.ColumnName) <> "00000000" Then
                                d1.Item(col.ColumnName) = convertData(r1.Item(col.ColumnName))
                            End If

                        Case "settimana_prev"
                            d1.Item(col.ColumnName) = CInt(r1.Item(col.ColumnName))
                        Case "qta_previsionale_uma93", "qta_da_consegnare_uma93", "qta_da_consegnare_in_um_interna", "vecchia_qta_consegna_uma", "qta_ordine_progr_annuo93", "qta_non_evasa93"
                            d1.Item(col.ColumnName) = convertIntero(r1.Item(col.ColumnName))
                        Case "fine"

                        Case Else
                            ' Other text columns are trimmed; DBNull and non-string values are
                            ' copied unchanged.
                            If col.DataType Is GetType(String) AndAlso Not IsDBNull(r1.Item(col.ColumnName)) Then
                                d1.Item(col.ColumnName) = Trim(r1.Item(col.ColumnName))
                            Else
                                d1.Item(col.ColumnName) = r1.Item(col.ColumnName)

                            End If

                    End Select

                Next

                d1.Item("flg_elaborato") = False
                d1.Item("flg_canc") = False

                d.Rows.Add(d1)

            Next
            ' The message counts only the rows saved to the temporary table.
            Dim inserite As Integer = tPrevAdp.Update(tmpPrev)
            prevAdp.Update(d)

            MsgBox("Inserite " & inserite & " righe di previsione produzione")

        Catch ex As Exception
            _log.Error("Errore import file previsione produzione...", ex)
        Finally
            c.Close()
        End Try

        Return z

    End Function
    ''' <summary>
    ''' Parses yyyyMMdd: chars 1-4 are the year, 5-6 the month, the rest the day. "00000000" returns
    ''' Date's default value, and an impossible date or non-digit text throws.
    ''' </summary>
    Public Shared Function convertData(ByVal str As String) As Date
        If str <> "00000000" Then
            convertData = New Date(CInt(Mid(str, 1, 4)), CInt(Mid(str, 5, 2)), CInt(Mid(str, 7)))
        End If
    End Function

    ''' <summary>
    ''' Drops the last three characters and parses the rest, so "0001250000" becomes "0001250" and
    ''' then 1250; the dropped part is not rounded. A value of three characters or fewer throws.
    ''' </summary>
    Public Shared Function convertIntero(ByVal str As String) As Integer
        convertIntero = CInt(Mid(str, 1, Len(str) - 3))
    End Function

    ''' <summary>
    ''' Links each listed order found in the cache to the new header and sets it DA_PRODURRE;
    ''' numbers not in the cache are skipped. Returns the new id, or -1 after any error, which is
    ''' logged and shown.
    ''' </summary>
    Public Function creaOrdineRS(ByVal numOrdimeIxrolix() As String, ByVal numSegnalazioniIxrolix As String) As Integer
        Dim c As New SqlConnection()
        Dim idOrdine As Integer = -1
        Dim trans As SqlTransaction = Nothing
        Try
            c.ConnectionString = My.Settings.CnnContact
            c.Open()
            trans = c.BeginTransaction()

            Dim odpAdp As New RSDataSetTableAdapters.Rs_Ordine_ProduzioneTableAdapter
            Dim prodAdp As New RSDataSetTableAdapters.Rs_Produzione_IxrolixTableAdapter

            odpAdp.Connection = c
            prodAdp.Connection = c

            TableAdapterHelper.SetTransaction(odpAdp, trans)
            TableAdapterHelper.SetTransaction(prodAdp, trans)

            Dim odp As RSDataSet.Rs_Ordine_ProduzioneDataTable
            odp = CType(dp.DataSet, RSDataSet).Rs_Ordine_Produzione
            Dim odr As Rs_Ordine_ProduzioneRow = odp.NewRow()
            odr.data_ins = Now
            odr.user_ins = frmMain.MioUtente.CurrentUserName
            odr.stato = 1
            ' A counter value of 12 for the current year gives a Numeratore of "12/" followed by
            ' that year.
            odr.id = CInt(ContatoreManager.getNext("ordine_produzione"))
            odr.Numeratore = CInt(ContatoreManager.getNext(Now.Year.ToString)) & "/" & Now.Year.ToString
            odr.ConAccessori = numSegnalazioniIxrolix
            odr.StampaCartacea = 0
            odr.ConfMan = 0
            odr.ConfKit = 0

            Dim prod As RSDataSet.Rs_Produzione_IxrolixDataTable
            prod = CType(dp.DataSet, RSDataSet).Rs_Produzione_Ixrolix

            odp.Rows.Add(odr)

            For i As Integer = 0 To numOrdimeIxrolix.Length - 1
                Dim pr As Rs_Produzione_IxrolixRow = prod.FindBynum_ordine((numOrdimeIxrolix(i)))
                If Not pr Is Nothing Then
                    pr.id_ordine_produzione_rs = odr.id
                    pr.stato_produzione = Rs_Produzione_IxrolixDataTable.STATOPRODUZIONE.DA_PRODURRE
                End If
            Next

            ' The header is saved before the linked orders, which reference its id.
            ' Copies are saved so that the cached rows keep their pending changes until the commit.
            Try
                odpAdp.Update(CType(odp.GetChanges(), RSDataSet.Rs_Ordine_ProduzioneDataTable))
                ' GetChanges takes every pending change in the cached tables, so edits not yet
                ' saved elsewhere are written in this transaction too. prod.GetChanges is Nothing
                ' when no row changed, while odp always holds at least the new header.
                Dim prodChanges As RSDataSet.Rs_Produzione_IxrolixDataTable = CType(prod.GetChanges(), RSDataSet.Rs_Produzione_IxrolixDataTable)
                If prodChanges IsNot Nothing Then
                    prodAdp.Update(prodChanges)
                End If
                trans.Commit()
            Catch
                ' Only this order's own changes are undone; other pending edits stay for a later save.
                For i As Integer = 0 To numOrdimeIxrolix.Length - 1
                    Dim pr As Rs_Produzione_IxrolixRow = prod.FindBynum_ordine(numOrdimeIxrolix(i))
                    If Not pr Is Nothing Then pr.RejectChanges()
                Next
                ' RejectChanges on the added header removes it from the cached table.
                odr.RejectChanges()
                Throw
            End Try
            ' Accepting both whole tables matches what was saved, since GetChanges took all of
            ' their pending rows.
            odp.AcceptChanges()
            prod.AcceptChanges()

            idOrdine = odr.id
        Catch ex As Exception
            If trans IsNot Nothing Then
                trans.Rollback()
            End If
            _log.Error("Errore creaOrdineRS:", ex)
            MsgBox("Errore creaOrdineRS:" & ex.Message)
            idOrdine = -1
        Finally
            If trans IsNot Nothing Then
                trans.Dispose()
            End If
            c.Close()
        End Try


        Return idOrdine
    End Function

    ''' <summary>
    ''' importFile and creaOrdineRS use the provider without a check, so it must be given here.
    ''' </summary>
    Public Sub New(ByVal p As ProduzioneDataProvider)
        dp = p

    End Sub
End Class
