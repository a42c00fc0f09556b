Imports NPOI.HSSF.UserModel
Imports NPOI.SS.UserModel
Imports System.Data.SqlClient


Partial Public Class DistintaExcelManager
    Private Shared ReadOnly _log As log4net.ILog = log4net.LogManager.GetLogger(System.Reflection.MethodBase.GetCurrentMethod().DeclaringType)

    Dim nodoTA As New GalriDor.RSDataSetTableAdapters.Rs_Nodi_DistintaTableAdapter

    Private hssfworkbook As HSSFWorkbook
    Private sheet As ISheet
    Public Sub New(file As String)
        Using fs As New System.IO.FileStream(file, IO.FileMode.Open, IO.FileAccess.Read)
            hssfworkbook = New HSSFWorkbook(fs)
            ' Only the first sheet of the workbook is read.
            sheet = hssfworkbook.GetSheetAt(0)
        End Using
    End Sub
    Public Function importDistinte() As Boolean

        Dim cnn As New SqlConnection
        ' The time is taken once so both steps that take a date receive the same value.
        Dim dataOra As Date = Now()
        Dim trn As SqlTransaction = Nothing
        Try
            cnn.ConnectionString = My.Settings.CnnContact
            cnn.Open()
            ' All three import steps share this transaction, so a failure in any of them undoes
            ' the others too.
            trn = cnn.BeginTransaction()

            importAnagraficaArticoli(trn)
            importAnagraficaDistinte(trn, dataOra)
            importArticoloDistinta(trn, dataOra)

            trn.Commit()
        Catch ex As Exception
            ' trn is still Nothing if Open or BeginTransaction failed, and then there is nothing
            ' to roll back.
            If trn IsNot Nothing Then trn.Rollback()
            MsgBox("Errore import distinte:" & ex.ToString)
        Finally
            cnn.Close()
            If trn IsNot Nothing Then trn.Dispose()
        End Try

    End Function

    ''' <summary>
    ''' Returns True when the current children of idRoot differ from the history copy stamped with
    ''' data: a different row count, or a current article that no history row can match.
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

        verificato = (nodi.Rows.Count = nsdt.Rows.Count)
        If verificato Then
            Dim nodo As RSDataSet.Rs_Nodi_DistintaRow
            For Each nodo In nodi.Rows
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
    ''' Each match takes one unit from the history row's qta in nsdt itself, so calls from the same
    ''' verificaNodi run share that count. A row that matches but is already at 0 gives False, and
    ''' the search goes on to later rows with the same article.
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
    ''' Copies the bill header rows of codiceArticolo into history, each stamped with data.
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
    ''' The root's own row also has id_padre_fk = idRoot, so it is copied into history together with
    ''' its children.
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

    Protected Function eliminaNodi(idRoot As String, trn As SqlTransaction)
        Dim cmd As New SqlCommand
        cmd.Connection = trn.Connection
        cmd.Transaction = trn
        cmd.CommandType = CommandType.Text
        ' A root node is stored as its own parent (see creaNodo), so this condition keeps the root
        ' and deletes only its children.
        cmd.CommandText = "Delete Rs_Nodi_Distinta WHERE id_padre_fk=@IDPadre AND id<>id_padre_fk"
        cmd.Parameters.Add(New SqlParameter("@IDPadre", SqlDbType.BigInt))
        cmd.Parameters("@IDPadre").Value = idRoot
        Dim result = cmd.ExecuteNonQuery()
        cmd.Dispose()
        Return result
    End Function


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

            ' A node is created only when this article is not yet under idPadre. Otherwise nothing
            ' is inserted and the function returns 0.
            If count = 0 Then
                'non esiste il nodo busta:va creato
                Return creaNodo(idPadre, codice, qta, trn)
            End If
        Catch ex As Exception

        End Try


    End Function
    Protected Function creaNodo(idPadre As Integer, codice As String, qta As Integer, trn As SqlTransaction) As Integer
        Dim nodoTA As New GalriDor.RSDataSetTableAdapters.Rs_Nodi_DistintaTableAdapter
        Dim seq As Integer = 0
        TableAdapterHelper.SetTransaction(nodoTA, trn)
        ' Only child nodes get a sequence. The new node goes 10 past the parent's highest one,
        ' e.g. 30 gives 40. A root keeps 0.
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

End Class
