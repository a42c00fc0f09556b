' Shows Crystal Reports in a maximized viewer form, picking the report and its data by the tipo
' string. The public avvia methods store tipo plus whatever that case needs (a config object, an
' id list or SQL text) and then call Show, so the Load handler can read that state and fill the
' report from a typed table adapter or a SqlDataReader on the CnnContact connection.
' avviaEtichetta instead binds its table directly and sets a tipo that no Case handles. The
' DDTORDINI case also takes a number from the BOLLA_RS counter and, once the user confirms, writes
' it to the printed orders in one transaction. AggiungiParametriLista turns a comma list into SQL
' parameters for the IN filters.
Imports System.Data.SqlClient
Public Class frmProduzione
  ''' <summary>
  ''' Chooses the Load branch, so it must be assigned before the form is first shown.
  ''' </summary>
  Public tipo As String
  Private idDistinte As String
  Dim rptEtichettaConfig1 As RptEtichettaConfig
  Private query As String
  Dim builder As New SqlConnectionStringBuilder(My.Settings.CnnContact)
  Public myReport As New CrystalDecisions.CrystalReports.Engine.ReportDocument

  ''' <summary>
  ''' Runs on every activation, so the viewer is maximized again each time the form regains focus.
  ''' </summary>
  Private Sub Stampa_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
    Me.WindowState = FormWindowState.Maximized
  End Sub
   
    ''' <summary>
    ''' Used by the TEST, ETI, DISTINTA and DISTINTA3 cases, which read conf in Load; tipo and conf
    ''' are assigned before Show because Show raises Load on first display.
    ''' </summary>
    Public Sub avvia(ByVal conf As RptEtichettaConfig, ByVal tipo As String)
    Me.tipo = tipo
    rptEtichettaConfig1 = conf
    Me.Show()
  End Sub
  ''' <summary>
  ''' idDistinte is a comma-separated id list that DISTINTA4 expands into one SQL parameter per id.
  ''' </summary>
  Public Sub avviaDistinta(ByVal idDistinte As String)
    tipo = "DISTINTA4"
    Me.idDistinte = idDistinte
        Me.Show()
    End Sub
  ''' <summary>
  ''' Binds the given table to the label report here rather than in Load; "XXX" matches no Case
  ''' there, so Load only disposes its locals and leaves this report in place.
  ''' </summary>
  Public Sub avviaEtichetta(ByVal dt As DSReports.rptSpedizioneDataTable)
    tipo = "XXX"
    myReport = RptEtichetta1
    myReport.SetDataSource(dt)
    Try
      ' A verification failure is only shown to the user; the report is still bound and displayed.
      myReport.VerifyDatabase()
    Catch ex As Exception
      MsgBox(ex.Message)
    End Try
    CrystalReportViewer1.ReportSource = myReport
    CrystalReportViewer1.RefreshReport()
    Me.Show()
  End Sub
  ''' <summary>
  ''' The SQL text is stored and later run unchanged as the DISTINTA2 command, with no parameters.
  ''' </summary>
  Public Sub avviaDistintaByQuery(ByVal query As String)
    tipo = "DISTINTA2"
    Me.query = query
    Me.Show()
  End Sub

  ''' <summary>
  ''' Load is raised before the form is first displayed, so each instance renders once, using the
  ''' state set by the avvia method that showed it. dt and ta serve only the ETI branch but are
  ''' created for every case and disposed in the outer Finally.
  ''' </summary>
  Private Sub frmStampa_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    Dim dt As New DSReports.rptSpedizioneDataTable
    Dim ta As New DSReportsTableAdapters.rptSpedizioneTableAdapter


    Try
      Select Case tipo
        Case "TEST"
          myReport = CrystalReport11
          CrystalReportViewer1.ReportSource = myReport
          CrystalReportViewer1.RefreshReport()
        Case "ETI"
          myReport = RptEtichetta1
          ta.Fill(dt, rptEtichettaConfig1.numOrdine)
          ' Expansion happens only when the order yields exactly one row; otherwise the fetched
          ' rows print unchanged.
          If dt.Rows.Count = 1 Then
            Dim row As DSReports.rptSpedizioneRow = dt.Rows(0)
            row.TotCassetto = rptEtichettaConfig1.qtaXCassetta
            row.TotScatole = rptEtichettaConfig1.qtaCassette
            row.Simbolo = rptEtichettaConfig1.simbolo
            ' ImportRow copies the already updated row until there is one row per box, so every
            ' label carries the same totals and symbol.
            While (dt.Rows.Count < rptEtichettaConfig1.qtaCassette)
              dt.ImportRow(row)
            End While
            ' Example: qtaPezzi 25, qtaXCassetta 10, qtaCassette 3 gives three rows; 25 Mod 10 =
            ' 5, so the last row gets 25 - 10*2 = 5 pieces while the others keep 10. With a single
            ' box, the original row is rewritten to 25 - 10*0 = 25.
            If rptEtichettaConfig1.qtaPezzi Mod rptEtichettaConfig1.qtaXCassetta <> 0 Then
              row = dt.Rows(dt.Rows.Count - 1)
              row.TotCassetto = rptEtichettaConfig1.qtaPezzi - (rptEtichettaConfig1.qtaXCassetta * (rptEtichettaConfig1.qtaCassette - 1))
            End If
          End If
          myReport.SetDataSource(dt)
          Try
            myReport.VerifyDatabase()
          Catch ex As Exception
            MsgBox(ex.Message)
          End Try
          CrystalReportViewer1.ReportSource = myReport
          CrystalReportViewer1.RefreshReport()
        Case "DISTINTA"
          myReport = RptDistintaBaseOrdine1
          Dim dt1 As New DSReports.rptDistintaBaseOrdineDataTable
          Dim ta1 As New DSReportsTableAdapters.rptDistintaBaseOrdineTableAdapter
          Try

            ' CInt fails for a non-numeric order number; the Catch reports it and Finally still
            ' disposes the adapter and table.
            ta1.Fill(dt1, CInt(rptEtichettaConfig1.numOrdine))
            myReport.SetDataSource(dt1)
            myReport.VerifyDatabase()
            CrystalReportViewer1.ReportSource = myReport
            CrystalReportViewer1.RefreshReport()

          Catch ex As Exception
            MsgBox("Errore report distinta base:" & ex.Message)
          Finally
            ta1.Dispose()
            dt1.Dispose()
          End Try
        Case "DISTINTA2"
          myReport = RptDistintaBaseOrdine1

          Dim cmd1 As New SqlCommand
          Dim reader1 As IDataReader = Nothing
          Dim cnnCont1 As New SqlConnection
          Try
            cnnCont1.ConnectionString = My.Settings.CnnContact
            cnnCont1.Open()
            cmd1.CommandText = query
            cmd1.Connection = cnnCont1
            ' The connection stays open while the reader is handed to the report; both are closed
            ' only in Finally, after the viewer has been refreshed.
            reader1 = cmd1.ExecuteReader
            myReport.SetDataSource(reader1)
            myReport.VerifyDatabase()
            CrystalReportViewer1.ReportSource = myReport
            CrystalReportViewer1.RefreshReport()

          Catch ex As Exception
            MsgBox("Errore report distinta base:" & ex.Message)
          Finally
            ' reader1 is still Nothing if opening or executing failed, so Close has its own Try to
            ' keep the command and connection cleanup running.
            Try
              reader1.Close()
            Catch ex As Exception

            End Try
            cmd1.Dispose()
            cnnCont1.Close()
          End Try
        Case "DISTINTA3"


          Dim cmd1 As New SqlCommand
          Dim reader1 As IDataReader = Nothing
          Dim cnnCont1 As New SqlConnection
          Try
            ' rptOrdineProduzione21 is also the layout used by DDTORDINI, whose SELECT returns the
            ' same column list.
            myReport = rptOrdineProduzione21
            cnnCont1.ConnectionString = My.Settings.CnnContact
            cnnCont1.Open()
            ' The parenthesized LEFT JOIN keeps production rows whose article has no matching
            ' distinta, with their component columns null. NDF holds the child nodes, excluding
            ' any child with the parent node's own article.
            cmd1.CommandText = "SELECT   'Ordine di produzione n°' as Titolo, " & _
                                  " Rs_Articolo_Distinta.codice_articolo, Rs_Articolo_Distinta.codice_libretto, NDF.id_padre_fk, NDF.id_articolo, 0 AS qtaSacchetto, " & _
                                  "                      Rs_Ordine_Produzione.id AS idOrdineProduzione, Rs_Produzione_Ixrolix.num_ordine, Rs_An_Distinta.descrizione, " & _
                                  "                      Rs_Nodi_Distinta.id_articolo AS gruppoLibretto, Rs_Produzione_Ixrolix.linea_produzione, Rs_Produzione_Ixrolix.data_inizio_produzione, " & _
                                  "                      Rs_Produzione_Ixrolix.qta AS qtaIxrolix, Rs_Produzione_Ixrolix.qta * NDF.qta AS qtaTotale, NDF.seq, Rs_Ordine_Produzione.Numeratore, Rs_Ordine_Produzione.ConAccessori" & _
                                  " FROM         Rs_Produzione_Ixrolix INNER JOIN " & _
                                  "                      Rs_Ordine_Produzione ON Rs_Produzione_Ixrolix.id_ordine_produzione_rs = Rs_Ordine_Produzione.id LEFT JOIN " & _
                                  "                      Rs_Distinta INNER JOIN " & _
                                  "                      Rs_Nodi_Distinta ON Rs_Distinta.id_nodo_fk = Rs_Nodi_Distinta.id INNER JOIN " & _
                                  "                      Rs_Articolo_Distinta ON Rs_Distinta.codice = Rs_Articolo_Distinta.codice_libretto INNER JOIN " & _
                                  "                      Rs_Nodi_Distinta AS NDF ON Rs_Nodi_Distinta.id = NDF.id_padre_fk AND Rs_Nodi_Distinta.id_articolo <> NDF.id_articolo ON " & _
                                  "                      Rs_Produzione_Ixrolix.codice_articolo = Rs_Articolo_Distinta.codice_articolo LEFT JOIN " & _
                                  "                      Rs_An_Distinta ON NDF.id_articolo = Rs_An_Distinta.codice" & _
                                  " WHERE     (Rs_Ordine_Produzione.id IN ({?numeroOrdine}))" & _
                                  " ORDER BY idOrdineProduzione, NDF.seq"
            ' The placeholder is replaced by generated parameter names; for example, numOrdine 7
            ' becomes @numeroOrdine0 holding "7".
            cmd1.CommandText = cmd1.CommandText.Replace("{?numeroOrdine}", AggiungiParametriLista(cmd1, "numeroOrdine", CStr(rptEtichettaConfig1.numOrdine)))
            cmd1.Connection = cnnCont1
            reader1 = cmd1.ExecuteReader
            myReport.SetDataSource(reader1)
            myReport.VerifyDatabase()
            CrystalReportViewer1.ReportSource = myReport
            CrystalReportViewer1.RefreshReport()

          Catch ex As Exception
            MsgBox("Errore report ordine di produzione:" & ex.Message)
          Finally
            Try
              reader1.Close()
            Catch ex As Exception

            End Try
            cmd1.Dispose()
            cnnCont1.Close()
          End Try
        Case "DISTINTA4"
          Dim cmd1 As New SqlCommand
          Dim reader1 As IDataReader = Nothing
          Dim cnnCont1 As New SqlConnection
          Dim sql As String = ""
          Try
            myReport = rptDistinta1
            sql = ""
            cnnCont1.ConnectionString = My.Settings.CnnContact
            cnnCont1.Open()
            ' prezzo is 0 when the component has flg_EscludiStampa 2, or when sommaComponenti
            ' differs from sommaComponentiGt0. Otherwise, for example, sommaComponentiConImbust
            ' 100, Valore 50 and a null prezzo_busta give 0.04*100 + 50 + 0 = 54.
            sql = "SELECT     Rs_Distinta.id AS idDistinta, Rs_Distinta.codice, Rs_Distinta.prezzo_busta, Rs_Distinta.prezzo_lavoro, vwValoreDistinta.Valore, " & _
                  " vwValoreDistinta.sommaComponenti,vwValoreDistinta.sommaComponentiGt0, 0.04 * vwValoreDistinta.sommaComponentiConImbust " & _
                  " AS prezzoLavoro,  " & _
                  " (CASE WHEN Rs_An_Distinta.flg_EscludiStampa=2 THEN 0 ELSE CASE WHEN vwValoreDistinta.sommaComponenti=vwValoreDistinta.sommaComponentiGt0 THEN " & _
                  " 0.04 * sommaComponentiConImbust + vwValoreDistinta.Valore + COALESCE(Rs_Distinta.prezzo_busta,0)   " & _
                  " ELSE 0 END END) as prezzo, Rs_An_Distinta.codice AS codice_componente, " & _
                  "  Rs_An_Distinta.descrizione, CASE WHEN Rs_An_Distinta.flg_EscludiStampa=2 THEN 0 ELSE Rs_An_Distinta.prezzo_vendita END as Prezzo_Vendita, " & _
                  "Rs_Nodi_Distinta.qta, Rs_Nodi_Distinta.id_articolo " & _
                  " FROM Rs_Distinta INNER JOIN " & _
                  " Rs_Nodi_Distinta ON Rs_Distinta.id_nodo_fk = Rs_Nodi_Distinta.id_padre_fk INNER JOIN " & _
                  " Rs_An_Distinta ON Rs_Nodi_Distinta.id_articolo = Rs_An_Distinta.codice LEFT OUTER JOIN " & _
                  " vwValoreDistinta ON Rs_Distinta.id_nodo_fk = vwValoreDistinta.id_padre_fk " & _
                  " WHERE Rs_Distinta.id  IN (" & AggiungiParametriLista(cmd1, "idDistinta", idDistinte) & ") " & _
                  " ORDER BY Rs_Distinta.codice, Rs_Nodi_Distinta.seq "
            cmd1.CommandText = sql
            cmd1.Connection = cnnCont1
            reader1 = cmd1.ExecuteReader
            myReport.SetDataSource(reader1)
            myReport.VerifyDatabase()
            CrystalReportViewer1.ReportSource = myReport
            CrystalReportViewer1.RefreshReport()

          Catch ex As Exception
            ' When an inner exception exists, its stack trace is shown instead of the outer
            ' message.
            MsgBox("ERRORE: " & If(ex.InnerException IsNot Nothing, ex.InnerException.StackTrace, ex.Message))
          Finally
            Try
              reader1.Close()
            Catch ex As Exception

            End Try
            cmd1.Dispose()
            cnnCont1.Close()
          End Try
        Case "DDTORDINI"
          Dim cmd1 As New SqlCommand
          Dim cmdUP As New SqlCommand
          Dim cmdUP2 As New SqlCommand
          Dim cmpNumero As New SqlCommand
          Dim stampa35 As Boolean = False
          Dim reader1 As IDataReader = Nothing
          Dim cnnCont1 As New SqlConnection
          Try
            myReport = rptOrdineProduzione21

            cnnCont1.ConnectionString = My.Settings.CnnContact
            cnnCont1.Open()


            ' The number is taken before the user confirms anything and is reused as a literal in
            ' both updates and in the report rows.
            Dim numBolla As Integer = ContatoreManager.getNext("BOLLA_RS")

            cmpNumero.CommandText = "SELECT Count(1) FROM Rs_Ordine_Produzione as O inner join [Rs_Produzione_Ixrolix]  as S on O.id = S.id_ordine_produzione_rs " & _
            "WHERE O.Stato=3 AND S.Linea_Produzione='35'"
            cmpNumero.Connection = cnnCont1
            stampa35 = False
            If CInt(cmpNumero.ExecuteScalar) > 0 Then
              If MsgBox("Si vuole stampare solo gli Ordini della linea 35?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Linea 35") = MsgBoxResult.Yes Then
                stampa35 = True
              End If

            End If

            ' Prepared here but run only after confirmation; it repeats the report's line filter,
            ' so the updated orders match the printed ones.
            cmdUP.CommandText = "UPDATE Rs_Ordine_Produzione SET Bolla = " & numBolla & ", Stato=4  " & _
            "FROM Rs_Ordine_Produzione as O inner join [Rs_Produzione_Ixrolix]  as S on O.id = S.id_ordine_produzione_rs  WHERE O.Stato=3 " & _
            IIf(stampa35, " AND S.Linea_Produzione='35' ", " AND S.Linea_Produzione <> '35' ")


            ' Selects rows by the Bolla that cmdUP has just written, so it must run after cmdUP
            ' inside the same transaction.
            cmdUP2.CommandText = "UPDATE [dbo].[Rs_Produzione_Ixrolix] SET [stato_produzione] = P.[stato] " & _
            " FROM [Rs_Produzione_Ixrolix] INNER JOIN Rs_Ordine_Produzione AS P ON [Rs_Produzione_Ixrolix].[id_ordine_produzione_rs] = P.ID " & _
            " WHERE P.Bolla= " & numBolla & IIf(stampa35, " AND [Rs_Produzione_Ixrolix].Linea_Produzione='35' ", " AND [Rs_Produzione_Ixrolix].Linea_Produzione <> '35' ")

           

            cmd1.CommandText = "SELECT 'DDT da creare:' as Titolo, 0 as codice_articolo, 0 as codice_libretto, 0 AS id_padre_fk, " & _
            " null as ID_Articolo, null AS qtaSacchetto, '" & numBolla & "' as idOrdineProduzione, '" & numBolla & "' as num_ordine, 'RIF.KIT. ' + a.codice_libretto + ' - DIST. ' + o.Numeratore as descrizione, " & _
            " 0 as gruppoLibretto, 0 as Linea_Produzione, getdate() as data_Inizio_Produzione, 0 as QtaIxrolix,0 as QtaTotale, 1 as seq, '" & numBolla & "' as numeratore, 0 as ConAccessori " & _
            " FROM [Rs_Ordine_Produzione] as O " & _
            " inner join [Rs_Produzione_Ixrolix] as S on O.id = S.id_ordine_produzione_rs " & _
            " inner join [Rs_Articolo_Distinta] as A on a.codice_articolo=S.codice_articolo " & _
            " where o.stato=3" & IIf(stampa35, " AND S.Linea_Produzione='35' ", " AND S.Linea_Produzione <> '35' ") & " " & _
             " union all " & _
               " SELECT  'DDT da creare:' as Titolo, 0 as codice_articolo, 0 as codice_libretto, 0 AS id_padre_fk, " & _
             " Dett.codice as ID_Articolo, SUM(N.qta * S.qta) AS qtaSacchetto, '" & numBolla & "' as idOrdineProduzione,  '" & numBolla & "' as numordine," & _
             "Dett.descrizione , 0 as gruppoLibretto, 0 as Linea_Produzione, getdate() as data_Inizio_Produzione, 0 as QtaIxrolix,0 as QtaTotale, 0 as seq, '" & numBolla & "' as numeratore, 0 as ConAccessori " & _
             "FROM Rs_Ordine_Produzione AS O INNER JOIN " & _
                   "Rs_Produzione_Ixrolix AS S ON O.id = S.id_ordine_produzione_rs INNER JOIN " & _
                     "Rs_Articolo_Distinta AS A ON A.codice_articolo = S.codice_articolo INNER JOIN " & _
                   "Rs_Distinta AS D ON D.codice = A.codice_libretto INNER JOIN " & _
                   "Rs_Nodi_Distinta AS N ON N.id_padre_fk = D.id_nodo_fk INNER JOIN " & _
                   "Rs_An_Distinta AS Dett ON Dett.codice = N.id_articolo WHERE (O.stato = 3) " & IIf(stampa35, " AND S.Linea_Produzione='35'", " AND S.Linea_Produzione <> '35' ") & " AND ([flg_EscludiStampa]=1 " & IIf(stampa35, "", " or Dett.Codice='760690719'") & ") " & _
                   " GROUP BY  Dett.codice, Dett.descrizione order by seq,descrizione"
            cmd1.Connection = cnnCont1
            reader1 = cmd1.ExecuteReader
            myReport.SetDataSource(reader1)
            myReport.VerifyDatabase()
            CrystalReportViewer1.ReportSource = myReport
            CrystalReportViewer1.RefreshReport()
            ' The report is shown before any update, so the user can check it and decline, which
            ' leaves the orders at state 3.
            If MsgBox("Si vuole impostare il numero DDT " & numBolla & " agli ordini con stato 'DA CONSEGNARE' " & vbCrLf & _
              "e segnarli come 'CONSEGNATI' ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Imposta numero DDT") = MsgBoxResult.Yes Then

              ' The reader is closed first because an open SqlDataReader blocks other commands on
              ' its connection unless multiple active result sets are enabled; Finally closes it
              ' again inside its guard.
              reader1.Close()
              Dim trBolla As SqlTransaction = cnnCont1.BeginTransaction()
              cmdUP.Connection = cnnCont1
              cmdUP.Transaction = trBolla
              cmdUP.ExecuteNonQuery()

              cmdUP2.Connection = cnnCont1
              cmdUP2.Transaction = trBolla
              cmdUP2.ExecuteNonQuery()
              ' Both updates commit together; an exception before Commit skips it and reaches the
              ' Catch message.
              trBolla.Commit()

            End If


          Catch ex As Exception
            MsgBox("Errore DDT ordini:" & ex.Message)
          Finally
            Try
              reader1.Close()
            Catch ex As Exception

            End Try
            cmd1.Dispose()
            cnnCont1.Close()
          End Try
      End Select
    Catch ex As Exception
      ' Catches errors from branches without their own handler, such as Fill in ETI.
      MsgBox("Errore: " & ex.Message)
    Finally
      dt.Dispose()
      ta.Dispose()
    End Try
  End Sub

  Private Shared Function AggiungiParametriLista(ByVal cmd As SqlCommand, ByVal prefisso As String, ByVal valori As String) As String
    Dim nomi As New List(Of String)
    For Each valore As String In valori.Split(","c)
      Dim nome As String = "@" & prefisso & nomi.Count.ToString()
      cmd.Parameters.AddWithValue(nome, valore.Trim())
      nomi.Add(nome)
    Next
    Return String.Join(", ", nomi)
  End Function

  
End Class
