''' <summary>
''' Hands out sequential counter values per type from the Contatori table in the contact database.
''' getNext opens a connection and starts a transaction, then increments the row for the given type,
''' creating it at 1 if no row existed. It then reads the counter back and commits. All steps share
''' one connection and transaction, so the increment and the read are committed or rolled back
''' together.
''' </summary>
Public Class ContatoreManager
    Private Shared _log As log4net.ILog = log4net.LogManager.GetLogger(System.Reflection.MethodBase.GetCurrentMethod().DeclaringType)
    ''' <summary>
    ''' Returns the counter value for tipo after this call's increment, as text. For example, a
    ''' stored 7 becomes 8 and "8" is returned, while an unknown tipo is inserted with 1 and returns
    ''' "1".
    ''' </summary>
    Public Shared Function getNext(ByVal tipo As String) As String
        Dim v As String = ""
        Dim trans As System.Data.SqlClient.SqlTransaction = Nothing
        Dim cmd As New System.Data.SqlClient.SqlCommand
        Dim cmdInsert As New System.Data.SqlClient.SqlCommand
        Dim cn As New System.Data.SqlClient.SqlConnection

        Try
            Dim i As Integer
            Dim rs As System.Data.SqlClient.SqlDataReader

            cn.ConnectionString = My.Settings.CnnContact
            _log.Info("Connessione da aprire:" & cn.State)
            cn.Open()
            _log.Info("Connessione aperta:" & cn.State)
            ' Every later command must have its Transaction set to this one, because SqlClient
            ' rejects commands on a connection with a pending transaction otherwise.
            trans = cn.BeginTransaction

            With cmd
                .Connection = cn
                .CommandText = "UPDATE [dbo].[Contatori] SET Contatore=Contatore+1 WHERE Tipo=@Tipo"
                .Parameters.Add(New System.Data.SqlClient.SqlParameter("tipo", Data.SqlDbType.NVarChar, 50))
                .Parameters("tipo").Value = tipo
                .CommandType = Data.CommandType.Text
                .Transaction = trans

                i = .ExecuteNonQuery
            End With

            ' Zero affected rows means no row exists for this type yet, so one is inserted with
            ' empty prefix and format and with counter and increment both at 1.
            If i = 0 Then 'Nuova Entry
                With cmdInsert
                    .Connection = cn
                    .Transaction = trans
                    .CommandType = Data.CommandType.Text
                    .CommandText = "INSERT INTO [dbo].[Contatori] ([Tipo], [Prefisso], [Contatore], [Incremento], [Formato]) VALUES (@Tipo, @Prefisso, @Contatore, @Incremento, @Formato)"
                    .Parameters.Add(New System.Data.SqlClient.SqlParameter("tipo", Data.SqlDbType.NVarChar, 50))
                    .Parameters.Add(New System.Data.SqlClient.SqlParameter("prefisso", Data.SqlDbType.NVarChar, 50))
                    .Parameters.Add(New System.Data.SqlClient.SqlParameter("contatore", Data.SqlDbType.Int, 50))
                    .Parameters.Add(New System.Data.SqlClient.SqlParameter("incremento", Data.SqlDbType.Int))
                    .Parameters.Add(New System.Data.SqlClient.SqlParameter("formato", Data.SqlDbType.NVarChar, 50))
                    .Parameters("tipo").Value = tipo
                    .Parameters("prefisso").Value = ""
                    .Parameters("contatore").Value = 1
                    .Parameters("incremento").Value = 1
                    .Parameters("formato").Value = ""
                    i = .ExecuteNonQuery
                    If i = 0 Then
                        Throw New Exception("Errore creazione contatore")
                    End If
                End With
            End If

            ' The SELECT reuses cmd, so it keeps the tipo parameter and the transaction from the
            ' UPDATE and reads the value this call just wrote.
            With cmd
                .CommandText = "SELECT Tipo, Prefisso, Contatore, Incremento, Formato FROM Contatori WHERE (Tipo = @Tipo)"
                rs = .ExecuteReader
                If rs.Read Then
                    ' Only the counter column is returned; if no row is read, v stays empty.
                    v = rs("contatore")
                End If
                rs.Close()

            End With

            trans.Commit()
        Catch ex As Exception
            _log.Error("Errore getNext", ex)
            MsgBox("Errore getnext:" & ex.Message)
            If trans IsNot Nothing Then
                trans.Rollback()
            End If
            Throw
        Finally
            cmd.Dispose()
            cmdInsert.Dispose()
            If trans IsNot Nothing Then
                trans.Dispose()
            End If
            cn.Close()
        End Try

        Return v
    End Function

End Class
