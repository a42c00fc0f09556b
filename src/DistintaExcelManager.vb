' Imports a legacy binary Excel sheet of kit rows into the bill-of-materials tables in SQL Server,
' all inside one transaction. The constructor loads the first sheet, and importDistinte runs three
' steps in a fixed order: the item registry, then the bills with their node trees, then the links
' from each item to its bill. The sheet is parsed once by righeKit and cached in righeLette, so
' all three steps see the same rows. Before a known bill's nodes or an item's link change, the
' current rows are copied to history tables stamped with the single dataOra taken at the start.
' verificaNodi compares the rebuilt nodes with that snapshot to set flg_modifica.
Imports NPOI.HSSF.UserModel
Imports NPOI.SS.UserModel
Imports System.Data.SqlClient


Partial Public Class DistintaExcelManager
    Private Shared ReadOnly _log As log4net.ILog = log4net.LogManager.GetLogger(System.Reflection.MethodBase.GetCurrentMethod().DeclaringType)

    Dim nodoTA As New GalriDor.RSDataSetTableAdapters.Rs_Nodi_DistintaTableAdapter

    Private hssfworkbook As HSSFWorkbook
    Private sheet As ISheet
    ''' <summary>
    ''' NPOI reads the whole workbook from the stream while constructing HSSFWorkbook, so the file
    ''' can be closed at End Using and later reads use only the in-memory first sheet.
    ''' </summary>
    Public Sub New(file As String)
        Using fs As New System.IO.FileStream(file, IO.FileMode.Open, IO.FileAccess.Read)
            hssfworkbook = New HSSFWorkbook(fs)
            sheet = hssfworkbook.GetSheetAt(0)
        End Using
    End Sub
    ''' <summary>
    ''' Returns True only after Commit. On any exception the transaction is rolled back, a message
    ''' box is shown and the function falls through without a Return, so it yields False.
    ''' </summary>
    Public Function importDistinte() As Boolean

        Dim cnn As New SqlConnection
        ' One timestamp for the whole run, so that every history row written by storicizzaNodi and
        ' storicizzaDistinta shares it, and verificaNodi can find the snapshot by this exact
        ' value.
        Dim dataOra As Date = Now()
        Dim trn As SqlTransaction = Nothing
        Try
            cnn.ConnectionString = My.Settings.CnnContact
            cnn.Open()
            trn = cnn.BeginTransaction()

            ' The order matters: the registry codes, then the bills, then the item links that
            ' point at the bills' group codes.
            importAnagraficaArticoli(trn)
            importAnagraficaDistinte(trn, dataOra)
            importArticoloDistinta(trn, dataOra)

            trn.Commit()
            Return True
        Catch ex As Exception
            ' trn is still Nothing if the failure happened in Open or BeginTransaction, so there
            ' is nothing to roll back.
            If trn IsNot Nothing Then trn.Rollback()
            MsgBox("Errore import distinte:" & ex.ToString)
        Finally
            ' The Finally block also runs after Return True, so the connection is closed on both
            ' paths.
            cnn.Close()
            If trn IsNot Nothing Then trn.Dispose()
        End Try

    End Function

    ''' <summary>
    ''' Loads the current children of idRoot and the history rows stored for idRoot at date data,
    ''' the snapshot storicizzaNodi took earlier in the same run. Returns True when they differ,
    ''' meaning the counts differ or some current node's article cannot be matched against the
    ''' remaining history quantity.
    ''' </summary>
    Protected Function verificaNodi(idRoot As String, data As Date, trn As SqlTransaction) As Boolean
        Dim nodoTA As New GalriDor.RSDataSetTableAdapters.Rs_Nodi_DistintaTableAdapter
        Dim storicoTA As New GalriDor.RSDataSetTableAdapters.Rs_Nodi_Distinta_StoricoTableAdapter
        Dim nodi As New RSDataSet.Rs_Nodi_DistintaDataTable
        Dim nsdt As New RSDataSet.Rs_Nodi_Distinta_StoricoDataTable

        TableAdapterHelper.SetTransaction(nodoTA, trn)
        TableAdapterHelper.SetTransaction(storicoTA, trn)

        nodoTA.FillByPadrePK(nodi, idRoot)
        storicoTA.FillByPadrePK(nsdt, idRoot, data)

        'Parto dicendo che l'analisi è positiva.
        'Cerco, poi, inconsistenze e fermo il ciclo se c'è né almeno 1!!!

        '====================================================================
        'Verifico che non siano stati ESlusi/Aggiunto dei nodi della distinta
        Dim verificato As Boolean = True

        ' A count mismatch already decides the result, so the per-article match is skipped.
        verificato = (nodi.Rows.Count = nsdt.Rows.Count)
        If verificato Then
            Dim nodo As RSDataSet.Rs_Nodi_DistintaRow
            For Each nodo In nodi.Rows
                ' After the first node that is not matched, verificato stays False and the
                ' remaining nodes are not searched.
                If verificato Then verificato = cercaArticolo(nsdt, nodo.id_articolo)
            Next
        End If


        'pulisco da morte =================================================
        nodi.Dispose()
        storicoTA.Dispose()
        '==================================================================

        '======Restituisco il risultato dell'ultimo test (che includo tutti i test precedenti=========================
        Return Not (verificato)

    End Function
    ''' <summary>
    ''' Walks the history rows until one with the same article still has quantity left. A matching
    ''' row whose qta is already 0 leaves trovato False, so the search goes on to later rows. The
    ''' decrement changes only the in-memory table. Example: one history row for article A with qta
    ''' 2 matches two current A nodes (2→1, 1→0), and a third A node fails.
    ''' </summary>
    Private Function cercaArticolo(nsdt As RSDataSet.Rs_Nodi_Distinta_StoricoDataTable, idArticolo As String) As Boolean
        Dim nodo As RSDataSet.Rs_Nodi_Distinta_StoricoRow
        Dim trovato As Boolean = False
        For Each nodo In nsdt.Rows
            If Not (trovato) Then
                trovato = (nodo.id_articolo = idArticolo)
                'devo calare la qta di 1:ogn riga di backup verrà utilizzata(calatà) al max 1 volta.
                '(esempio: la dist.padre ha 2 grilli  e la backup ne ha 1:questa verrà utilizzata 1 volta
                If trovato Then
                    trovato = (nodo.qta > 0)
                    nodo.qta = nodo.qta - 1
                End If
            End If
        Next

        Return trovato
    End Function
    ''' <summary>
    ''' Copies every current link row of codiceArticolo into the history table under the run
    ''' timestamp, keeping the original id. It runs inside trn, so it is undone along with the rest
    ''' of the import.
    ''' </summary>
    Protected Sub storicizzaDistinta(codiceArticolo As String, data As Date, trn As SqlTransaction)

        Dim cmd As New SqlCommand
        cmd.Connection = trn.Connection
        cmd.Transaction = trn
        Dim sql As String = _
        "INSERT INTO [Rs_Articolo_Distinta_Storico] " & _
        "([id], " & _
          "[codice_articolo],[data], " & _
          "[codice_libretto], " & _
          "[flg_nuovo], " & _
          "[flg_modifica], " & _
          "[dta_ins], " & _
          "[dta_mod], " & _
          "[user_ins], " & _
          "[user_mod]) " & _
          "SELECT id, codice_articolo,@data, codice_libretto, flg_nuovo, flg_modifica, dta_ins, dta_mod, user_ins, user_mod " & _
          "FROM Rs_Articolo_Distinta " & _
          "WHERE (codice_articolo = @codiceArticolo)"


        cmd.CommandText = sql
        cmd.Parameters.Add(New SqlParameter("@data", SqlDbType.DateTime))
        cmd.Parameters.Add(New SqlParameter("@codiceArticolo", SqlDbType.NVarChar))
        cmd.Parameters("@data").Value = data
        cmd.Parameters("@codiceArticolo").Value = codiceArticolo
        cmd.ExecuteNonQuery()
        cmd.Dispose()
    End Sub
    ''' <summary>
    ''' Copies every node whose parent is idRoot into history under the run timestamp. Because
    ''' creaNodo makes a root its own parent, the root row is copied too. This must run before
    ''' eliminaNodi, or the snapshot would be empty.
    ''' </summary>
    Protected Sub storicizzaNodi(idRoot As String, data As Date, trn As SqlTransaction)

        Dim cmd As New SqlCommand
        cmd.Connection = trn.Connection
        cmd.Transaction = trn
        Dim sql As String = _
        "INSERT INTO [Rs_Nodi_Distinta_Storico] " & _
        "([id], " & _
          "[data], " & _
          "[id_padre_fk], " & _
          "[id_articolo], " & _
          "[seq], " & _
          "[qta]) " & _
        " SELECT  " & _
          "[id], " & _
          "@Data, " & _
          "[id_padre_fk], " & _
          "[id_articolo], " & _
          "[seq], " & _
          "[qta] " & _
        "FROM  " & _
        "[Rs_Nodi_Distinta] " & _
        "WHERE id_padre_fk=@idRoot"


        cmd.CommandText = sql
        cmd.Parameters.Add(New SqlParameter("@data", SqlDbType.DateTime))
        cmd.Parameters.Add(New SqlParameter("@idRoot", SqlDbType.Int))
        cmd.Parameters("@data").Value = data
        cmd.Parameters("@idRoot").Value = idRoot
        cmd.ExecuteNonQuery()
        cmd.Dispose()

    End Sub

    ''' <summary>
    ''' Deletes the children but keeps the self-parented root (id&lt;&gt;id_padre_fk), so
    ''' Rs_Distinta.id_nodo_fk still points at a live node. Returns the number of rows deleted.
    ''' </summary>
    Protected Function eliminaNodi(idRoot As String, trn As SqlTransaction)
        Dim cmd As New SqlCommand
        cmd.Connection = trn.Connection
        cmd.Transaction = trn
        cmd.CommandType = CommandType.Text
        cmd.CommandText = "Delete Rs_Nodi_Distinta WHERE id_padre_fk=@IDPadre AND id<>id_padre_fk"
        cmd.Parameters.Add(New SqlParameter("@IDPadre", SqlDbType.BigInt))
        cmd.Parameters("@IDPadre").Value = idRoot
        Dim result = cmd.ExecuteNonQuery()
        cmd.Dispose()
        Return result
    End Function


    ''' <summary>
    ''' Creates the child only when the parent has no node with that article yet, and then returns
    ''' its new id. When one already exists, the function reaches its end without a Return and
    ''' yields 0.
    ''' </summary>
    Protected Function creaNodoBusta(idPadre As Integer, codice As String, qta As Integer, trn As SqlTransaction) As Integer
        Try
            Dim cmd = trn.Connection.CreateCommand
            cmd.CommandText = "select count(1) from RS_Nodi_Distinta where ID_Articolo=@Codice and ID_Padre_Fk=@padre"
            cmd.Transaction = trn
            cmd.Parameters.Add(New SqlParameter("@Codice", SqlDbType.NVarChar, 50))
            cmd.Parameters.Add(New SqlParameter("@padre", SqlDbType.Int))
            cmd.Parameters("@Codice").Value = codice
            cmd.Parameters("@padre").Value = idPadre
            Dim count As Integer = cmd.ExecuteScalar

            If count = 0 Then
                'non esiste il nodo busta:va creato
                Return creaNodo(idPadre, codice, qta, trn)
            End If
        Catch ex As Exception
            Throw
        End Try


    End Function
    ''' <summary>
    ''' Children get the siblings' highest seq plus 10: under a parent whose children have seq 10
    ''' and 20, the next one gets 30. A root (idPadre &lt;= 0) keeps seq 0 and is inserted as its
    ''' own parent, which is the self-reference that storicizzaNodi and eliminaNodi rely on.
    ''' </summary>
    Protected Function creaNodo(idPadre As Integer, codice As String, qta As Integer, trn As SqlTransaction) As Integer
        Dim nodoTA As New GalriDor.RSDataSetTableAdapters.Rs_Nodi_DistintaTableAdapter
        Dim seq As Integer = 0
        TableAdapterHelper.SetTransaction(nodoTA, trn)
        If idPadre > 0 Then 'è figlio di qualcuno!
            seq = nodoTA.getMaxSeq(idPadre) + 10
        End If

        'a manteniamo coerente la tabella ==========================
        Dim id As String = ContatoreManager.getNext("nodi_distinta")
        '===========================================================

        nodoTA.Insert(id, IIf(idPadre > 0, idPadre, id), _
                                    codice, seq, qta)


        Return id
    End Function

    ''' <summary>
    ''' Sheet 0: row 0 is the header, then one order per row. Columns 0-12 are the .ETI fields
    ''' (3 = codice_articolo), 13 is GruppoLibretto and from 14 one column per component type, header =
    ''' description and cell = code, as KitLibrettiRS in Access.
    ''' </summary>
    Private Const colCodice As Integer = 3
    Private Const colGruppo As Integer = 13

    ''' <summary>
    ''' The text of the header (index 0) and of each data row that names a GruppoLibretto, one cell
    ''' per column up to the header's last; the sheet is read once for the three import steps.
    ''' </summary>
    Private Function righeKit() As List(Of String())
        If righeLette IsNot Nothing Then Return righeLette
        Dim righe As New List(Of String())
        ' The width is the header's cell count, but never less than colGruppo + 1 = 14, so
        ' v(colGruppo) always exists. With no header row it is 14. With a 20-cell header it covers
        ' columns 0 to 19.
        Dim n As Integer = Math.Max(If(sheet.GetRow(0)?.LastCellNum, 0), colGruppo + 1)
        For i As Integer = 0 To sheet.LastRowNum
            Dim riga As IRow = sheet.GetRow(i)
            Dim v(n - 1) As String
            For c As Integer = 0 To n - 1
                v(c) = ProduzioneManager.testoCella(riga, c)
            Next
            ' The header is always kept at index 0, which is why callers use Skip(1). Data rows
            ' with an empty group cell are dropped here, so no import step sees them.
            If i = 0 Or v(colGruppo) <> "" Then righe.Add(v)
        Next
        righeLette = righe
        Return righe
    End Function
    Private righeLette As List(Of String())

    ''' <summary>
    ''' As DistintaManager.importAnagraficaArticoli: every code of GruppoLibretto and of the component
    ''' columns not yet in Rs_An_Distinta is added, with the column header as description.
    ''' </summary>
    Public Sub importAnagraficaArticoli(trn As SqlTransaction)
        ' Clears flg_nuovo on the whole table first, so after the import only the codes inserted
        ' in this run are flagged as new.
        Dim adAN_Distinta As New RSDataSet.Rs_An_DistintaDataTable
        Dim taDist As New GalriDor.RSDataSetTableAdapters.Rs_An_DistintaTableAdapter
        Try
            TableAdapterHelper.SetTransaction(taDist, trn)
            Dim cmdUpdate = trn.Connection.CreateCommand
            cmdUpdate.Transaction = trn
            cmdUpdate.CommandText = "Update Rs_An_Distinta set flg_nuovo=@flgNuovo"
            cmdUpdate.Parameters.Add(New SqlParameter("flgNuovo", SqlDbType.Bit))
            cmdUpdate.Parameters("flgNuovo").Value = False
            cmdUpdate.ExecuteNonQuery()

            Dim righe = righeKit()
            ' Covers the group column and every component column after it, so bill codes are
            ' registered alongside component codes.
            For idColonna As Integer = colGruppo To righe(0).Length - 1
                Dim k As Integer = idColonna
                ' k holds this iteration's column for the lambda. A code that appears in two
                ' columns is found by FillByPK on the second pass, so it is inserted once, with
                ' the first column's header as description.
                For Each codice In righe.Skip(1).Select(Function(v) v(k)).Where(Function(x) x <> "").Distinct()
                    If 0 = taDist.FillByPK(adAN_Distinta, codice) Then
                        taDist.Insert(ContatoreManager.getNext("An_Distinta"), codice, righe(0)(idColonna), True, Now, Nothing, frmMain.MioUtente.CurrentUserName, Nothing, 0, 0)
                    End If
                Next
            Next

            'escludi stampa distinte di lavoro commessa
            cmdUpdate.CommandText = "update RS_AN_Distinta set flg_EscludiStampa=1  " & _
            "WHERE (Codice like '91477%' or Codice like '91478%' or Codice like '91353%' " & _
            "or Codice like '91309%' or Codice like '91137%' or Codice like '92849%' or Codice like '97477%' or Codice like '97478%') " & _
            " AND flg_EscludiStampa=0"
            ' Only rows still at 0 are set to 1, so rows already at another value keep it.
            cmdUpdate.ExecuteNonQuery()
            cmdUpdate.CommandText = "update RS_AN_Distinta set flg_EscludiStampa=2 where Codice in ('914774927','914774932','914775522','914774983','911370387','911370388','911370389','913093792')"
            ' This runs after the prefix update, so a listed code that also matches a prefix ends
            ' at 2.
            cmdUpdate.ExecuteNonQuery()
        Catch ex As Exception
            _log.Error("Errore creazione anagrafica articoli distinta", ex)
            Throw
        Finally
            taDist.Dispose()
            adAN_Distinta.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' As DistintaManager.importAnagraficaDistinte: one bill per GruppoLibretto, its children rebuilt
    ''' from the group's first row (history copy first for a known bill), plus the bag node.
    ''' </summary>
    Public Sub importAnagraficaDistinte(trn As SqlTransaction, dataOra As Date)
        ' Clears flg_nuovo and flg_modifica on all bills, then handles one bill per group, in
        ' group order.
        Dim ad As New RSDataSet.Rs_DistintaDataTable
        Dim taDist As New GalriDor.RSDataSetTableAdapters.Rs_DistintaTableAdapter
        Try
            TableAdapterHelper.SetTransaction(taDist, trn)
            Dim cmdUpdate = trn.Connection.CreateCommand
            cmdUpdate.Transaction = trn
            cmdUpdate.CommandText = "Update RS_Distinta set flg_nuovo=@flgNuovo,flg_modifica=@flgModifica"
            cmdUpdate.Parameters.Add(New SqlParameter("@flgNuovo", SqlDbType.Bit))
            cmdUpdate.Parameters.Add(New SqlParameter("@flgModifica", SqlDbType.Bit))
            cmdUpdate.Parameters("@flgNuovo").Value = False
            cmdUpdate.Parameters("@flgModifica").Value = False
            cmdUpdate.ExecuteNonQuery()

            ' La prima riga di ogni gruppo, in ordine di gruppo.
            For Each riga In righeKit().Skip(1).GroupBy(Function(v) v(colGruppo)).Select(Function(g) g.First()).OrderBy(Function(v) v(colGruppo))
                Dim gruppo As String = riga(colGruppo)
                Dim nr As RSDataSet.Rs_DistintaRow = Nothing
                Dim idNodo As Integer
                ' For a known bill, the snapshot has to come before the delete, and the root node
                ' id is reused so the bill row needs no change to its node link.
                If taDist.FillByPK(ad, gruppo) > 0 Then
                    nr = ad.Rows(0)
                    storicizzaNodi(nr.id_nodo_fk, dataOra, trn)
                    eliminaNodi(nr.id_nodo_fk, trn)
                    idNodo = nr.id_nodo_fk
                Else
                    ' For a new bill, passing -1 makes the root its own parent, and the bill row
                    ' is inserted with the new node id.
                    idNodo = creaNodo(-1, gruppo, 1, trn)
                    taDist.Insert(ContatoreManager.getNext("distinta"), gruppo, gruppo, idNodo, True, False, Now, Nothing, frmMain.MioUtente.CurrentUserName, Nothing, 0, 0, False)
                End If

                'Creo un figlio per ogni componente della prima riga del gruppo
                For idColonna As Integer = colGruppo + 1 To riga.Length - 1
                    ' Each non-empty component cell becomes one child with qta 1, numbered 10, 20,
                    ' … in column order.
                    If riga(idColonna) <> "" Then creaNodo(idNodo, riga(idColonna), 1, trn)
                Next
                'Aggiungo un figlio per sigillo
                creaNodoBusta(idNodo, "760690719", 1, trn)

                If nr IsNot Nothing Then
                    ' True means the rebuilt children differ from this run's snapshot.
                    nr.flg_modifica = verificaNodi(nr.id_nodo_fk, dataOra, trn)
                    taDist.Update(nr)
                End If
            Next
        Catch ex As Exception
            _log.Error("Errore crea anagrafiche distinte:", ex)
            Throw
        Finally
            taDist.Dispose()
            ad.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' As DistintaManager.importArticoloDistinta: links each codice_articolo to its GruppoLibretto; a
    ''' changed group is copied to history before it is updated.
    ''' </summary>
    Public Sub importArticoloDistinta(trn As SqlTransaction, dataOra As Date)
        ' Clears both flags on every link, then walks the data rows that have a codice_articolo,
        ' which always have a group because of righeKit.
        Dim ad As New RSDataSet.Rs_Articolo_DistintaDataTable
        Dim taArt As New GalriDor.RSDataSetTableAdapters.Rs_Articolo_DistintaTableAdapter
        Try
            TableAdapterHelper.SetTransaction(taArt, trn)
            Dim cmdUpdate = trn.Connection.CreateCommand
            cmdUpdate.Transaction = trn
            cmdUpdate.CommandText = "Update Rs_Articolo_Distinta SET flg_nuovo=@flgNuovo,flg_modifica=@flgModifica"
            cmdUpdate.Parameters.Add(New SqlParameter("@flgNuovo", SqlDbType.Bit))
            cmdUpdate.Parameters.Add(New SqlParameter("@flgModifica", SqlDbType.Bit))
            cmdUpdate.Parameters("@flgNuovo").Value = False
            cmdUpdate.Parameters("@flgModifica").Value = False
            cmdUpdate.ExecuteNonQuery()

            For Each v In righeKit().Skip(1).Where(Function(x) x(colCodice) <> "")
                ' A missing link is inserted as new. If the same code appears again later in the
                ' sheet, that row finds it within the transaction, so the last row's group wins,
                ' with a history copy taken for each change.
                If 0 = taArt.FillByPK(ad, v(colCodice)) Then
                    taArt.Insert(ContatoreManager.getNext("articolo_distinta"), v(colCodice), 0, v(colGruppo), True, False, Now, Nothing, frmMain.MioUtente.CurrentUserName, Nothing)
                Else
                    Dim ar As RSDataSet.Rs_Articolo_DistintaRow = ad.Rows(0)
                    ' Only a changed group causes a history copy and an update, and the copy is
                    ' taken before the row is changed.
                    If ar.codice_libretto <> v(colGruppo) Then
                        'storicizzo il modello distinta prima di aggiornarlo
                        storicizzaDistinta(v(colCodice), dataOra, trn)
                        ar.codice_libretto = v(colGruppo)
                        ar.dta_mod = dataOra
                        ar.user_mod = frmMain.MioUtente.CurrentUserName
                        ar.flg_modifica = True
                        taArt.Update(ar)
                    End If
                End If
            Next
        Catch ex As Exception
            _log.Error("Errore creazione associazione articolo-distinta: ", ex)
            Throw
        Finally
            ad.Dispose()
            taArt.Dispose()
        End Try
    End Sub

End Class
