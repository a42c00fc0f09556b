' Imports a bill-of-materials structure from the Access table KitLibrettiRS into SQL Server
' tables, all inside one transaction. The constructor opens the OleDb connection that every import
' step reads from. importDistinte then runs three steps in order, sharing one SqlTransaction and
' one history timestamp: the registry of codes, the distinta headers with their node trees, and
' the article-to-distinta links. Before an existing distinta or link is rewritten, its rows are
' copied into the matching _Storico table with that timestamp. verificaNodi later reads those
' archived rows back to decide flg_modifica.
Imports System.Data.OleDb
Imports GalriDor.RSDataSetTableAdapters
Imports System.Data.SqlClient
Imports GalriDor.RSDataSet
Imports GalriDor.CtlMain
Imports GalriDor.CommessaRowNull
Imports System.Reflection
Imports log4net

Public Class DistintaManager
    Private Shared ReadOnly _log As ILog = LogManager.GetLogger(MethodBase.GetCurrentMethod().DeclaringType)
    Private nodoTA As New RSDataSetTableAdapters.Rs_Nodi_DistintaTableAdapter
    Private cnnAcc As OleDbConnection
    Private Const tableName As String = "KitLibrettiRS"
    Public Sub New(ByVal db As String)
        ' The Access path is set by replacing the text "DB.mdb" in the configured connection
        ' string with db. The connection is opened here and closed only in importDistinte's
        ' Finally, so each instance serves a single import run.
        cnnAcc = New OleDbConnection(Replace(My.Settings.DistintaBase_KitIxrolixConnectionString, "DB.mdb", db))
        cnnAcc.Open()
    End Sub

    Public Function importDistinte() As Boolean
        Dim cnn As New SqlConnection
        ' Captured once and passed to every step, because verificaNodi reads the archive back by
        ' this exact value. If each step took its own Now, the archived rows would not be found.
        Dim dataStorico As Date = Now
        Dim trn As SqlClient.SqlTransaction = Nothing
        Try
            cnn.ConnectionString = My.Settings.CnnContact
            cnn.Open()
            trn = cnn.BeginTransaction
            ' All three steps use the same transaction, so a failure in any of them undoes the
            ' work of the earlier ones. Each step logs its error and rethrows it so that it
            ' reaches the Catch below.
            importAnagraficaArticoli(trn)
            importAnagraficaDistinte(trn, dataStorico)
            importArticoloDistinta(trn, dataStorico)
            trn.Commit()
            Return True
        Catch ex As Exception
            If trn IsNot Nothing Then
                trn.Rollback()
            End If
            MsgBox("Errore import distinte:" + ex.ToString)
        Finally
            cnn.Close()
            If trn IsNot Nothing Then
                trn.Dispose()
            End If
            ' The Access connection is closed even on success, so running another import needs a
            ' new DistintaManager.
            If cnnAcc.State = ConnectionState.Open Then
                cnnAcc.Close()
            End If
        End Try

    End Function


    Public Function importArticoloDistinta(ByVal trn As SqlTransaction, ByVal dataStorico As Date) As Integer
        Dim cmdAccess As New OleDbCommand
        Dim ad As New RSDataSet.Rs_Articolo_DistintaDataTable
        Dim ar As RSDataSet.Rs_Articolo_DistintaRow
        Dim rdOleDb As OleDbDataReader
        Dim taArt As New RSDataSetTableAdapters.Rs_Articolo_DistintaTableAdapter
        Dim cmdUpdate As SqlCommand
        Try
            cmdAccess.Connection = cnnAcc
            ' Returns one row per distinct (Codice, GruppoLibretto) pair. If a code appears with
            ' groups G1 and G2, both rows are processed in turn. The second one sees a changed
            ' group, archives the row and overwrites it again.
            cmdAccess.CommandText = "SELECT DISTINCT Codice,GruppoLibretto FROM  KitLibrettiRS"
            cmdAccess.CommandType = CommandType.Text
            rdOleDb = cmdAccess.ExecuteReader
            cmdUpdate = trn.Connection.CreateCommand
            TableAdapterHelper.SetTransaction(taArt, trn)
            ' This UPDATE has no WHERE, so every row's flags are cleared first. After the run,
            ' only rows inserted or changed now carry flg_nuovo or flg_modifica.
            cmdUpdate.CommandText = "Update Rs_Articolo_Distinta SET flg_nuovo=@flgNuovo,flg_modifica=@flgModifica"
            cmdUpdate.Transaction = trn
            cmdUpdate.Parameters.Add(New SqlParameter("@flgNuovo", SqlDbType.Bit))
            cmdUpdate.Parameters.Add(New SqlParameter("@flgModifica", SqlDbType.Bit))
            cmdUpdate.Parameters("@flgNuovo").Value = False
            cmdUpdate.Parameters("@flgModifica").Value = False
            cmdUpdate.ExecuteNonQuery()

            Do While rdOleDb.Read
                ' FillByPK returns the number of rows loaded. A count of 0 means the code is new,
                ' so it is inserted with an id from ContatoreManager and flg_nuovo True.
                If 0 = taArt.FillByPK(ad, rdOleDb("Codice")) Then
                    taArt.Insert(ContatoreManager.getNext("articolo_distinta"), CType(rdOleDb("Codice"), String), 0, rdOleDb("GruppoLibretto"), True, False, Now, Nothing, frmMain.MioUtente.CurrentUserName, Nothing)
                Else
                    ar = ad.Rows(0)
                    ' A row is archived and updated only when its group differs from the Access
                    ' value. Rows whose group is unchanged keep the flags cleared above.
                    If ar.codice_libretto <> CStr(rdOleDb("GruppoLibretto")) Then
                        'storicizzo il modello distinta prima di aggiornarlo
                        storicizzaDistinta(rdOleDb("Codice"), dataStorico, trn)
                        ar.codice_libretto = rdOleDb("GruppoLibretto")
                        ar.dta_mod = dataStorico
                        ar.user_mod = frmMain.MioUtente.CurrentUserName
                        ar.flg_modifica = True
                        taArt.Update(ar)
                    End If
                End If
            Loop
            rdOleDb.Close()
            Return 0
        Catch ex As Exception
            _log.Error("Errore creazione associazione articolo-distinta: ", ex)
            Throw ex
        Finally
            ad.Dispose()
            taArt.Dispose()
        End Try
    End Function
    Public Sub importAnagraficaDistinte(ByVal trn As SqlTransaction, ByVal dataStorico As Date)
        Dim nr As RSDataSet.Rs_DistintaRow
        Dim cmdUpdate As New SqlCommand
        Dim cmdAccess As New OleDbCommand
        Dim cmdDistinta As New OleDbCommand
        Dim rd As OleDbDataReader
        Dim rdDistinta As OleDbDataReader
        Dim ad As New RSDataSet.Rs_DistintaDataTable
        Dim taDist As New RSDataSetTableAdapters.Rs_DistintaTableAdapter
        Dim idColonna As Integer
        Try
            TableAdapterHelper.SetTransaction(taDist, trn)

            'Verifico la presenza di un modello distinta
            cmdAccess.Connection = cnnAcc
            ' One loop pass per distinct group. The second command is re-run with each group as
            ' its parameter value.
            cmdAccess.CommandText = "Select DISTINCT gruppoLibretto  FROM KitLibrettiRS Order by gruppoLibretto"

            'creo la query sulle colonne del libretto
            cmdDistinta.Connection = cnnAcc
            cmdDistinta.CommandText = "Select DISTINCT *  FROM KitLibrettiRS WHERE gruppoLibretto=@libretto"
            ' OleDb binds parameters by position, so this single parameter fills the @libretto
            ' placeholder.
            cmdDistinta.Parameters.Add("libretto", OleDbType.VarWChar, 50)

            rd = cmdAccess.ExecuteReader
            cmdUpdate = trn.Connection.CreateCommand
            cmdUpdate.Transaction = trn
            cmdUpdate.CommandText = "Update RS_Distinta set flg_nuovo=@flgNuovo,flg_modifica=@flgModifica"
            cmdUpdate.Parameters.Add(New SqlParameter("@flgNuovo", SqlDbType.Bit))
            cmdUpdate.Parameters.Add(New SqlParameter("@flgModifica", SqlDbType.Bit))
            cmdUpdate.Parameters("@flgNuovo").Value = False
            cmdUpdate.Parameters("@flgModifica").Value = False
            cmdUpdate.ExecuteNonQuery()

            Do While rd.Read
                nr = Nothing
                Dim idNodo As Integer
                ' For an existing distinta, the current children are archived and then deleted,
                ' while the root node is kept. They are then rebuilt under the same root, so the
                ' distinta keeps its id_nodo_fk. A new group gets a fresh root: passing -1 makes
                ' creaNodo set the root's parent to its own id.
                If taDist.FillByPK(ad, rd("gruppoLibretto")) > 0 Then

                    nr = ad.Rows(0)
                    storicizzaNodi(nr.id_nodo_fk, dataStorico, trn)
                    eliminaNodi(nr.id_nodo_fk, trn)
                    idNodo = nr.id_nodo_fk
                Else
                    idNodo = creaNodo(-1, rd("gruppoLibretto"), 1, trn)
                    taDist.Insert(ContatoreManager.getNext("distinta"), rd("gruppoLibretto"), rd("gruppoLibretto"), idNodo, True, False, Now, Nothing, frmMain.MioUtente.CurrentUserName, Nothing, 0, 0, False)

                End If
                'Verifica articoli sul libretto
                cmdDistinta.Parameters("libretto").Value = rd("gruppoLibretto")
                rdDistinta = cmdDistinta.ExecuteReader
                ' Only the first Access row of the group is read, so that row alone decides the
                ' children.
                If rdDistinta.Read Then
                    For idColonna = 0 To rdDistinta.FieldCount - 1
                        ' Each column other than Codice, Descrizione and GruppoLibretto with a
                        ' non-null, non-empty value becomes a child with quantity 1. For example,
                        ' columns A="X", B=NULL and C="" give a single child "X".
                        If rdDistinta.GetName(idColonna) <> "Codice" And rdDistinta.GetName(idColonna) <> "Descrizione" And rdDistinta.GetName(idColonna) <> "GruppoLibretto" Then
                            'Creo figlio dell'ultimo nodo rs_AN_distinta
                            If Not IsDBNull(rdDistinta(idColonna)) Then
                                If CStr(rdDistinta(idColonna)) <> "" Then
                                    creaNodo(idNodo, rdDistinta(idColonna), 1, trn)
                                End If

                            End If
                        End If
                    Next
                    'Aggiungo un figlio per sigillo
                    'Aggiungo un figlio per sigillo
                    creaNodoBusta(idNodo, "760690719", 1, trn)
                End If
                rdDistinta.Close()

                ' nr is set only for distinte that already existed. Their flg_modifica comes from
                ' comparing the rebuilt children with the archive written above. New distinte keep
                ' the flags given at Insert.
                If Not nr Is Nothing Then
                    nr.flg_modifica = verificaNodi(nr.id_nodo_fk, dataStorico, trn)
                    taDist.Update(nr)
                End If

            Loop

            rd.Close()

        Catch ex As Exception
            _log.Error("Errore crea anagrafiche distinte:", ex)
            Throw ex
        Finally
            taDist.Dispose()
            ad.Dispose()
        End Try
    End Sub
    Protected Function verificaNodi(ByVal idRoot As String, ByVal data As Date, ByVal trn As SqlTransaction) As Boolean
        Dim tnDistinta As New RSDataSetTableAdapters.Rs_Nodi_DistintaTableAdapter
        Dim tnDistintaStorico As New RSDataSetTableAdapters.Rs_Nodi_Distinta_StoricoTableAdapter
        Dim adDistinta As New RSDataSet.Rs_Nodi_DistintaDataTable
        Dim dr As RSDataSet.Rs_Nodi_DistintaRow
        Dim adStorico As New RSDataSet.Rs_Nodi_Distinta_StoricoDataTable


        TableAdapterHelper.SetTransaction(tnDistinta, trn)
        TableAdapterHelper.SetTransaction(tnDistintaStorico, trn)
        ' Loads the current children of the root and the archived ones stamped with data. This
        ' only works when storicizzaNodi ran with the same data in the same transaction.
        tnDistinta.FillByPadrePK(adDistinta, idRoot)
        tnDistintaStorico.FillByPadrePK(adStorico, idRoot, data)

        Dim modificato As Boolean = True

        ' Despite its name, modificato stays True while the two sets still match. The counts must
        ' be equal, and then each current row must consume a matching archived row through
        ' cercaArticolo. The final Not therefore returns True when anything differs.
        modificato = adDistinta.Rows.Count = adStorico.Rows.Count
        If modificato Then
            For Each dr In adDistinta.Rows
                If modificato Then
                    modificato = cercaArticolo(adStorico, dr.id_articolo)
                End If
            Next
        End If
        adDistinta.Dispose()
        tnDistintaStorico.Dispose()
        Return Not modificato
    End Function
    Private Function cercaArticolo(ByVal nsdt As RSDataSet.Rs_Nodi_Distinta_StoricoDataTable, ByVal idArticolo As String) As Boolean
        Dim trovato As Boolean = False
        Dim r As RSDataSet.Rs_Nodi_Distinta_StoricoRow

        ' The scan continues past a matching row whose quantity is spent. Example: archive X(qta
        ' 1), X(qta 1) and current X, X. The first X takes row 1 (qta becomes 0). The second X
        ' fails on row 1 (qta becomes -1), then takes row 2. The quantities change only in this
        ' in-memory table and are never saved.
        For Each r In nsdt.Rows
            If Not trovato Then
                trovato = r.id_articolo = idArticolo
                If trovato Then
                    'controllo se ho una quantita disponibile
                    trovato = r.qta > 0
                    r.qta -= 1
                End If
            End If
        Next
        Return trovato
    End Function
    Protected Sub storicizzaDistinta(ByVal codiceArticolo As String, ByVal data As Date, ByVal trn As SqlTransaction)
        Dim cmdStorico As New SqlCommand
        cmdStorico.Connection = trn.Connection
        cmdStorico.Transaction = trn
        Dim sqlStorico As String
        ' Copies the live link row for the code into the history table, stamped with data. It must
        ' run before the caller overwrites codice_libretto, or the old value is lost.
        sqlStorico = "INSERT INTO [Rs_Articolo_Distinta_Storico] ([id], [codice_articolo],[data], [codice_libretto], [flg_nuovo], [flg_modifica], [dta_ins], [dta_mod], [user_ins], [user_mod]) " & _
            "SELECT id, codice_articolo,@data, codice_libretto, flg_nuovo, flg_modifica, dta_ins, dta_mod, user_ins, user_mod " & _
            "FROM Rs_Articolo_Distinta WHERE (codice_articolo = @codiceArticolo)"
        cmdStorico.CommandText = sqlStorico
        cmdStorico.Parameters.Add(New SqlParameter("@data", SqlDbType.DateTime))
        cmdStorico.Parameters.Add(New SqlParameter("@codiceArticolo", SqlDbType.NVarChar))
        cmdStorico.Parameters("@data").Value = data
        cmdStorico.Parameters("@codiceArticolo").Value = codiceArticolo
        cmdStorico.ExecuteNonQuery()
        cmdStorico.Dispose()
    End Sub
    Protected Sub storicizzaNodi(ByVal idRoot As String, ByVal data As Date, ByVal trn As SqlTransaction)
        Dim cmdStorico As New SqlCommand
        cmdStorico.Connection = trn.Connection
        cmdStorico.Transaction = trn
        Dim sqlStorico As String
        ' Archives every node whose parent is idRoot, stamped with data. verificaNodi later reads
        ' these rows back with the same date.
        sqlStorico = "INSERT INTO [Rs_Nodi_Distinta_Storico] ([id], [data], [id_padre_fk], [id_articolo], [seq], [qta]) " & _
            " SELECT  [id], @Data, [id_padre_fk], [id_articolo], [seq], [qta] FROM  [Rs_Nodi_Distinta] WHERE id_padre_fk=@idRoot"
        cmdStorico.CommandText = sqlStorico
        cmdStorico.Parameters.Add(New SqlParameter("@data", SqlDbType.DateTime))
        cmdStorico.Parameters.Add(New SqlParameter("@idRoot", SqlDbType.Int))
        cmdStorico.Parameters("@data").Value = data
        cmdStorico.Parameters("@idRoot").Value = idRoot
        cmdStorico.ExecuteNonQuery()
        cmdStorico.Dispose()
    End Sub
    Protected Function eliminaNodi(ByVal idRoot As String, ByVal trn As SqlClient.SqlTransaction)
        Dim cmdEliminaNodi As New SqlCommand
        cmdEliminaNodi.Connection = trn.Connection
        cmdEliminaNodi.Transaction = trn
        cmdEliminaNodi.CommandType = CommandType.Text
        ' The condition id<>id_padre_fk protects the root, whose parent is itself, so only its
        ' children are removed. The return value is the number of rows deleted.
        cmdEliminaNodi.CommandText = "Delete Rs_Nodi_Distinta WHERE id_padre_fk=@IDPadre AND id<>id_padre_fk"
        cmdEliminaNodi.Parameters.Add(New SqlParameter("@IDPadre", SqlDbType.BigInt))
        cmdEliminaNodi.Parameters("@IDPadre").Value = idRoot
        Dim numRecord As Integer = cmdEliminaNodi.ExecuteNonQuery
        cmdEliminaNodi.Dispose()
        Return numRecord
    End Function
    Protected Function creaNodoBusta(ByVal idPadre As Integer, ByVal codice As String, ByVal qta As Integer, ByVal trn As SqlTransaction) As Integer

        Try
            Dim cmd As SqlCommand
            cmd = trn.Connection.CreateCommand
            ' Counts existing children with this code under idPadre. A child is created only when
            ' the count is zero. Otherwise no Return runs and the function gives the Integer
            ' default, 0.
            cmd.CommandText = "select count(1) from RS_Nodi_Distinta where ID_Articolo=@Codice and ID_Padre_Fk=@padre"
            cmd.Transaction = trn
            cmd.Parameters.Add(New SqlParameter("@Codice", SqlDbType.NVarChar, 50))
            cmd.Parameters.Add(New SqlParameter("@padre", SqlDbType.Int))
            cmd.Parameters("@Codice").Value = codice
            cmd.Parameters("@padre").Value = idPadre
            Dim cnt As Integer = cmd.ExecuteScalar
            If cnt = 0 Then
                Return creaNodo(idPadre, codice, qta, trn)
            End If
        Catch ex As Exception
            Throw
        End Try

    End Function
    Protected Function creaNodo(ByVal idPadre As Integer, ByVal codice As String, ByVal qta As Integer, ByVal trn As SqlTransaction) As Integer
        Dim idConsegna As String
        Dim taNodi As New RSDataSetTableAdapters.Rs_Nodi_DistintaTableAdapter
        Dim seq As Integer = 0
        TableAdapterHelper.SetTransaction(taNodi, trn)

        'Creo un figlio sotto il nodo root
        If idPadre > 0 Then
            seq = taNodi.getMaxSeq(idPadre) + 10
        End If

        idConsegna = ContatoreManager.getNext("nodi_distinta")
        ' A root (idPadre not greater than 0) stores its own new id as its parent. That
        ' self-reference is what eliminaNodi relies on to keep it.
        taNodi.Insert(idConsegna, IIf(idPadre > 0, idPadre, idConsegna), codice, seq, qta)
        Return idConsegna
    End Function

    Public Sub importAnagraficaArticoli(ByVal trn As SqlTransaction)

        Dim cmdUpdate As SqlCommand
        Dim cmdAccess As New OleDbCommand
        Dim cmdAN_Distinta As New OleDbCommand
        Dim rdOleDb As OleDbDataReader
        Dim rdAN_Distinta As OleDbDataReader
        Dim adAN_Distinta As New RSDataSet.Rs_An_DistintaDataTable
        Dim taDist As New RSDataSetTableAdapters.Rs_An_DistintaTableAdapter
        Dim colName As String
        Dim idColonna As Integer

        Try
            TableAdapterHelper.SetTransaction(taDist, trn)

            'Verifico la presenza di un modello distinta
            cmdAccess.Connection = cnnAcc
            ' Only the first row is read, and only to learn the column names. The values are then
            ' fetched column by column.
            cmdAccess.CommandText = "Select * FROM KitLibrettiRS"

            'creo la query sulle colonne del libretto
            cmdAN_Distinta.Connection = cnnAcc

            rdOleDb = cmdAccess.ExecuteReader()
            cmdUpdate = trn.Connection.CreateCommand
            cmdUpdate.Transaction = trn
            ' Clears flg_nuovo on every row, so after the run it marks only codes inserted now.
            cmdUpdate.CommandText = "Update Rs_An_Distinta set flg_nuovo=@flgNuovo"
            cmdUpdate.Parameters.Add(New SqlParameter("flgNuovo", SqlDbType.Bit))
            cmdUpdate.Parameters("flgNuovo").Value = False
            cmdUpdate.ExecuteNonQuery()

            If rdOleDb.Read Then
                For idColonna = 0 To rdOleDb.FieldCount - 1
                    colName = rdOleDb.GetName(idColonna)
                    ' Every column except Codice and Descrizione is scanned, including
                    ' GruppoLibretto. Each distinct non-null value not yet in Rs_An_Distinta is
                    ' inserted, with the column name stored next to it.
                    If colName <> "Codice" And colName <> "Descrizione" Then
                        'creo la query sulle colonne del libretto
                        cmdAN_Distinta.CommandText = "Select DISTINCT [" + colName + "] FROM KitLibrettiRS WHERE [" + colName + "] IS NOT NULL"

                        rdAN_Distinta = cmdAN_Distinta.ExecuteReader
                        Do While rdAN_Distinta.Read
                            If 0 = taDist.FillByPK(adAN_Distinta, rdAN_Distinta(0)) Then
                                taDist.Insert(ContatoreManager.getNext("An_Distinta"), rdAN_Distinta(0), colName, True, Now, Nothing, frmMain.MioUtente.CurrentUserName, Nothing, 0, 0)
                            End If
                        Loop
                        rdAN_Distinta.Close()
                    End If
                Next
            End If
            rdOleDb.Close()

            'escludi stampa distinte di lavoro commessa
            cmdUpdate.CommandText = "update RS_AN_Distinta set flg_EscludiStampa=1  " & _
            "WHERE (Codice like '91477%' or Codice like '91478%' or Codice like '91353%' " & _
            "or Codice like '91309%' or Codice like '91137%' or Codice like '92849%' or Codice like '97477%' or Codice like '97478%') " & _
            " AND flg_EscludiStampa=0"
            cmdUpdate.ExecuteNonQuery()

            ' Runs after the prefix rule, so these codes end with 2 even if the previous statement
            ' had just set them to 1.
            cmdUpdate.CommandText = "update RS_AN_Distinta set flg_EscludiStampa=2 where Codice in ('914774927','914774932','914775522','914774983','911370387','911370388','911370389','913093792')"
            cmdUpdate.ExecuteNonQuery()


        Catch ex As Exception
            _log.Error("Errore creazione anagrafica articoli distinta", ex)
            Throw ex
        Finally
            taDist.Dispose()
            adAN_Distinta.Dispose()
        End Try
    End Sub

End Class
