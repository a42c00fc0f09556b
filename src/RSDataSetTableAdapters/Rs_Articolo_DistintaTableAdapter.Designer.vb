Option Strict Off
Option Explicit On

Namespace RSDataSetTableAdapters
    
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.ComponentModel.ToolboxItem(true),  _
     System.ComponentModel.DataObjectAttribute(true),  _
     System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class Rs_Articolo_DistintaTableAdapter
        Inherits System.ComponentModel.Component
        
        Private WithEvents _adapter As System.Data.SqlClient.SqlDataAdapter
        
        Private _connection As System.Data.SqlClient.SqlConnection
        
        Private _commandCollection() As System.Data.SqlClient.SqlCommand
        
        Private _clearBeforeFill As Boolean
        
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        Private ReadOnly Property Adapter() As System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        Friend Property Connection() As System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        Protected ReadOnly Property CommandCollection() As System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        Private Sub InitAdapter()
            Me._adapter = New System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As System.Data.Common.DataTableMapping = New System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "Rs_Articolo_Distinta"
            tableMapping.ColumnMappings.Add("id", "id")
            tableMapping.ColumnMappings.Add("codice_articolo", "codice_articolo")
            tableMapping.ColumnMappings.Add("codice_libretto", "codice_libretto")
            tableMapping.ColumnMappings.Add("dta_ins", "dta_ins")
            tableMapping.ColumnMappings.Add("dta_mod", "dta_mod")
            tableMapping.ColumnMappings.Add("user_ins", "user_ins")
            tableMapping.ColumnMappings.Add("user_mod", "user_mod")
            tableMapping.ColumnMappings.Add("flg_nuovo", "flg_nuovo")
            tableMapping.ColumnMappings.Add("flg_modifica", "flg_modifica")
            tableMapping.ColumnMappings.Add("linea_produzione", "linea_produzione")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM Rs_Articolo_Distinta WHERE (codice_articolo = @Original_codice_articolo)"
            Me._adapter.DeleteCommand.CommandType = System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_codice_articolo", System.Data.SqlDbType.NVarChar, 50, System.Data.ParameterDirection.Input, 0, 0, "codice_articolo", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO Rs_Articolo_Distinta (id, codice_articolo, linea_produzione, codice_libretto, " & _
                "flg_nuovo, flg_modifica, dta_ins, dta_mod, user_ins, user_mod) VALUES (@id, @codice_articolo, " & _
                "@linea_produzione, @codice_libretto, @flg_nuovo, @flg_modifica, @dta_ins, @dta_mod, @user_ins, " & _
                "@user_mod)"
            Me._adapter.InsertCommand.CommandType = System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@id", System.Data.SqlDbType.Int, 0, "id"))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@codice_articolo", System.Data.SqlDbType.NVarChar, 50, "codice_articolo"))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@linea_produzione", System.Data.SqlDbType.Int, 0, "linea_produzione"))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@codice_libretto", System.Data.SqlDbType.NVarChar, 50, "codice_libretto"))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@flg_nuovo", System.Data.SqlDbType.Bit, 0, "flg_nuovo"))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@flg_modifica", System.Data.SqlDbType.Bit, 0, "flg_modifica"))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@dta_ins", System.Data.SqlDbType.DateTime, 0, "dta_ins"))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@dta_mod", System.Data.SqlDbType.DateTime, 0, "dta_mod"))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@user_ins", System.Data.SqlDbType.NVarChar, 50, "user_ins"))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@user_mod", System.Data.SqlDbType.NVarChar, 50, "user_mod"))
            Me._adapter.UpdateCommand = New System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE Rs_Articolo_Distinta SET id = @id, codice_articolo = @codice_articolo, codice_libretto = " & _
                "@codice_libretto, dta_ins = @dta_ins, dta_mod = @dta_mod, user_ins = @user_ins, user_mod = " & _
                "@user_mod, flg_nuovo = @flg_nuovo, flg_modifica = @flg_modifica, linea_produzione = " & _
                "@linea_produzione WHERE (codice_articolo = @Original_codice_articolo)"
            Me._adapter.UpdateCommand.CommandType = System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@id", System.Data.SqlDbType.Int, 0, "id"))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@codice_articolo", System.Data.SqlDbType.NVarChar, 50, "codice_articolo"))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@codice_libretto", System.Data.SqlDbType.NVarChar, 50, "codice_libretto"))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@dta_ins", System.Data.SqlDbType.DateTime, 0, "dta_ins"))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@dta_mod", System.Data.SqlDbType.DateTime, 0, "dta_mod"))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@user_ins", System.Data.SqlDbType.NVarChar, 50, "user_ins"))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@user_mod", System.Data.SqlDbType.NVarChar, 50, "user_mod"))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@flg_nuovo", System.Data.SqlDbType.Bit, 0, "flg_nuovo"))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@flg_modifica", System.Data.SqlDbType.Bit, 0, "flg_modifica"))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@linea_produzione", System.Data.SqlDbType.Int, 0, "linea_produzione"))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_codice_articolo", System.Data.SqlDbType.NVarChar, 50, System.Data.ParameterDirection.Input, 0, 0, "codice_articolo", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        Private Sub InitConnection()
            Me._connection = New System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = Global.GalriDor.My.MySettings.Default.CnnContact
        End Sub
        
        Private Sub InitCommandCollection()
            Me._commandCollection = New System.Data.SqlClient.SqlCommand(1) {}
            Me._commandCollection(0) = New System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT id, codice_articolo, codice_libretto, dta_ins, dta_mod, user_ins, user_mod, flg_nuovo, " & _
                "flg_modifica, linea_produzione FROM Rs_Articolo_Distinta"
            Me._commandCollection(0).CommandType = System.Data.CommandType.Text
            Me._commandCollection(1) = New System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT id, codice_articolo, codice_libretto, dta_ins, dta_mod, user_ins, user_mod, flg_nuovo, " & _
                "flg_modifica, linea_produzione FROM Rs_Articolo_Distinta WHERE (codice_articolo = @codice_articolo)"
            Me._commandCollection(1).CommandType = System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New System.Data.SqlClient.SqlParameter("@codice_articolo", System.Data.SqlDbType.NVarChar, 50, "codice_articolo"))
        End Sub
        
        Public Overloads Overridable Function Fill(ByVal dataTable As RSDataSet.Rs_Articolo_DistintaDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        Public Overloads Overridable Function FillByPK(ByVal dataTable As RSDataSet.Rs_Articolo_DistintaDataTable, ByVal codice_articolo As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (codice_articolo Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(codice_articolo,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        Public Overloads Overridable Function Update(ByVal dataRow As System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New System.Data.DataRow() {dataRow})
        End Function
        
        Public Overloads Overridable Function Insert(ByVal id As Integer, ByVal codice_articolo As String, ByVal linea_produzione As System.Nullable(Of Integer), ByVal codice_libretto As String, ByVal flg_nuovo As System.Nullable(Of Boolean), ByVal flg_modifica As System.Nullable(Of Boolean), ByVal dta_ins As System.Nullable(Of Date), ByVal dta_mod As System.Nullable(Of Date), ByVal user_ins As String, ByVal user_mod As String) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(id,Integer)
            If (codice_articolo Is Nothing) Then
                Throw New System.ArgumentNullException("codice_articolo")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(codice_articolo,String)
            End If
            If (linea_produzione.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(linea_produzione.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = System.DBNull.Value
            End If
            If (codice_libretto Is Nothing) Then
                Throw New System.ArgumentNullException("codice_libretto")
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(codice_libretto,String)
            End If
            If (flg_nuovo.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(flg_nuovo.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = System.DBNull.Value
            End If
            If (flg_modifica.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(flg_modifica.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = System.DBNull.Value
            End If
            If (dta_ins.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(dta_ins.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = System.DBNull.Value
            End If
            If (dta_mod.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(dta_mod.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = System.DBNull.Value
            End If
            If (user_ins Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(user_ins,String)
            End If
            If (user_mod Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(user_mod,String)
            End If
            Dim previousConnectionState As System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And System.Data.ConnectionState.Open) _
                        <> System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
    End Class
    
End Namespace
