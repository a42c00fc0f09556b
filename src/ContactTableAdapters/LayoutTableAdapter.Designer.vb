Option Strict Off
Option Explicit On

Namespace ContactTableAdapters
    
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.ComponentModel.ToolboxItem(true),  _
     System.ComponentModel.DataObjectAttribute(true),  _
     System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class LayoutTableAdapter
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
            tableMapping.DataSetTable = "Layout"
            tableMapping.ColumnMappings.Add("ID", "ID")
            tableMapping.ColumnMappings.Add("Utente", "Utente")
            tableMapping.ColumnMappings.Add("UserIns", "UserIns")
            tableMapping.ColumnMappings.Add("DtaIns", "DtaIns")
            tableMapping.ColumnMappings.Add("UserMod", "UserMod")
            tableMapping.ColumnMappings.Add("DtaMod", "DtaMod")
            tableMapping.ColumnMappings.Add("Form", "Form")
            tableMapping.ColumnMappings.Add("NomeObj", "NomeObj")
            tableMapping.ColumnMappings.Add("Layout", "Layout")
            tableMapping.ColumnMappings.Add("layout_key", "layout_key")
            tableMapping.ColumnMappings.Add("flg_default", "flg_default")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM Layout WHERE (ID = @Original_ID)"
            Me._adapter.DeleteCommand.CommandType = System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_ID", System.Data.SqlDbType.UniqueIdentifier, 0, System.Data.ParameterDirection.Input, 0, 0, "ID", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO Layout (ID, Utente, UserIns, DtaIns, UserMod, DtaMod, Form, NomeObj, Layout, " & _
                "layout_key, flg_default) VALUES (@ID, @Utente, @UserIns, @DtaIns, @UserMod, @DtaMod, @Form, " & _
                "@NomeObj, @Layout, @layout_key, @flg_default)"
            Me._adapter.InsertCommand.CommandType = System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ID", System.Data.SqlDbType.UniqueIdentifier, 0, "ID"))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Utente", System.Data.SqlDbType.NVarChar, 50, "Utente"))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@UserIns", System.Data.SqlDbType.NVarChar, 50, "UserIns"))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@DtaIns", System.Data.SqlDbType.DateTime, 0, "DtaIns"))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@UserMod", System.Data.SqlDbType.NVarChar, 50, "UserMod"))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@DtaMod", System.Data.SqlDbType.DateTime, 0, "DtaMod"))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Form", System.Data.SqlDbType.NVarChar, 50, "Form"))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@NomeObj", System.Data.SqlDbType.NVarChar, 50, "NomeObj"))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Layout", System.Data.SqlDbType.Xml, -1, "Layout"))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@layout_key", System.Data.SqlDbType.NVarChar, 50, "layout_key"))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@flg_default", System.Data.SqlDbType.Bit, 0, "flg_default"))
            Me._adapter.UpdateCommand = New System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE Layout SET ID = @ID, Utente = @Utente, UserIns = @UserIns, DtaIns = @DtaIns, UserMod = " & _
                "@UserMod, DtaMod = @DtaMod, Form = @Form, NomeObj = @NomeObj, Layout = @Layout, layout_key = " & _
                "@layout_key, flg_default = @flg_default WHERE (ID = @Original_ID)"
            Me._adapter.UpdateCommand.CommandType = System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ID", System.Data.SqlDbType.UniqueIdentifier, 0, "ID"))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Utente", System.Data.SqlDbType.NVarChar, 50, "Utente"))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@UserIns", System.Data.SqlDbType.NVarChar, 50, "UserIns"))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@DtaIns", System.Data.SqlDbType.DateTime, 0, "DtaIns"))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@UserMod", System.Data.SqlDbType.NVarChar, 50, "UserMod"))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@DtaMod", System.Data.SqlDbType.DateTime, 0, "DtaMod"))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Form", System.Data.SqlDbType.NVarChar, 50, "Form"))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@NomeObj", System.Data.SqlDbType.NVarChar, 50, "NomeObj"))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Layout", System.Data.SqlDbType.Xml, -1, "Layout"))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@layout_key", System.Data.SqlDbType.NVarChar, 50, "layout_key"))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@flg_default", System.Data.SqlDbType.Bit, 0, "flg_default"))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_ID", System.Data.SqlDbType.UniqueIdentifier, 0, System.Data.ParameterDirection.Input, 0, 0, "ID", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        Private Sub InitConnection()
            Me._connection = New System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = Global.GalriDor.My.MySettings.Default.CnnContact
        End Sub
        
        Private Sub InitCommandCollection()
            Me._commandCollection = New System.Data.SqlClient.SqlCommand(2) {}
            Me._commandCollection(0) = New System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT ID, Utente, UserIns, DtaIns, UserMod, DtaMod, Form, NomeObj, Layout, layout_key, flg_default " & _
                "FROM Layout WHERE (Form = @Form) AND (NomeObj = @NomeObj) AND (Utente = @Utente) AND (layout_key = " & _
                "@layout_key)"
            Me._commandCollection(0).CommandType = System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New System.Data.SqlClient.SqlParameter("@Form", System.Data.SqlDbType.NVarChar, 50, "Form"))
            Me._commandCollection(0).Parameters.Add(New System.Data.SqlClient.SqlParameter("@NomeObj", System.Data.SqlDbType.NVarChar, 50, "NomeObj"))
            Me._commandCollection(0).Parameters.Add(New System.Data.SqlClient.SqlParameter("@Utente", System.Data.SqlDbType.NVarChar, 50, "Utente"))
            Me._commandCollection(0).Parameters.Add(New System.Data.SqlClient.SqlParameter("@layout_key", System.Data.SqlDbType.NVarChar, 50, "layout_key"))
            Me._commandCollection(1) = New System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT Layout FROM Layout WHERE (Form = @Form) AND (NomeObj = @NomeObj) AND (Utente = @Utente) AND " & _
                "(layout_key = @layout_key)"
            Me._commandCollection(1).CommandType = System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New System.Data.SqlClient.SqlParameter("@Form", System.Data.SqlDbType.NVarChar, 50, "Form"))
            Me._commandCollection(1).Parameters.Add(New System.Data.SqlClient.SqlParameter("@NomeObj", System.Data.SqlDbType.NVarChar, 50, "NomeObj"))
            Me._commandCollection(1).Parameters.Add(New System.Data.SqlClient.SqlParameter("@Utente", System.Data.SqlDbType.NVarChar, 50, "Utente"))
            Me._commandCollection(1).Parameters.Add(New System.Data.SqlClient.SqlParameter("@layout_key", System.Data.SqlDbType.NVarChar, 50, "layout_key"))
            Me._commandCollection(2) = New System.Data.SqlClient.SqlCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "UPDATE Layout SET Layout = @Layout, UserMod = @UserMod, DtaMod = @DtaMod WHERE (ID = @Original_ID)"
            Me._commandCollection(2).CommandType = System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add(New System.Data.SqlClient.SqlParameter("@Layout", System.Data.SqlDbType.Xml, -1, "Layout"))
            Me._commandCollection(2).Parameters.Add(New System.Data.SqlClient.SqlParameter("@UserMod", System.Data.SqlDbType.NVarChar, 50, "UserMod"))
            Me._commandCollection(2).Parameters.Add(New System.Data.SqlClient.SqlParameter("@DtaMod", System.Data.SqlDbType.DateTime, 0, "DtaMod"))
            Me._commandCollection(2).Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_ID", System.Data.SqlDbType.UniqueIdentifier, 0, "ID"))
        End Sub
        
        Public Overloads Overridable Function FillByPK(ByVal dataTable As Contact.LayoutDataTable, ByVal Form As String, ByVal NomeObj As String, ByVal Utente As String, ByVal layout_key As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Form Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(Form,String)
            End If
            If (NomeObj Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(NomeObj,String)
            End If
            If (Utente Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(Utente,String)
            End If
            If (layout_key Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(3).Value = System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(3).Value = CType(layout_key,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        Public Overloads Overridable Function getLayout(ByVal Form As String, ByVal NomeObj As String, ByVal Utente As String, ByVal layout_key As String) As Object
            Dim command As System.Data.SqlClient.SqlCommand = Me.CommandCollection(1)
            If (Form Is Nothing) Then
                command.Parameters(0).Value = System.DBNull.Value
            Else
                command.Parameters(0).Value = CType(Form,String)
            End If
            If (NomeObj Is Nothing) Then
                command.Parameters(1).Value = System.DBNull.Value
            Else
                command.Parameters(1).Value = CType(NomeObj,String)
            End If
            If (Utente Is Nothing) Then
                command.Parameters(2).Value = System.DBNull.Value
            Else
                command.Parameters(2).Value = CType(Utente,String)
            End If
            If (layout_key Is Nothing) Then
                command.Parameters(3).Value = System.DBNull.Value
            Else
                command.Parameters(3).Value = CType(layout_key,String)
            End If
            Dim previousConnectionState As System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And System.Data.ConnectionState.Open) _
                        <> System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Object
            Try
                returnValue = command.ExecuteScalar
            Finally
                If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            If ((returnValue Is Nothing) _
                        OrElse (returnValue.GetType Is GetType(System.DBNull))) Then
                Return Nothing
            Else
                Return returnValue
            End If
        End Function
        
        Public Overloads Overridable Function UpdateLayout(ByVal Layout As System.Data.SqlTypes.SqlXml, ByVal UserMod As String, ByVal DtaMod As Date, ByVal Original_ID As System.Guid) As Integer
            Dim command As System.Data.SqlClient.SqlCommand = Me.CommandCollection(2)
            If (Layout Is Nothing) Then
                command.Parameters(0).Value = System.DBNull.Value
            Else
                command.Parameters(0).Value = Layout
            End If
            If (UserMod Is Nothing) Then
                command.Parameters(1).Value = System.DBNull.Value
            Else
                command.Parameters(1).Value = CType(UserMod,String)
            End If
            command.Parameters(2).Value = CType(DtaMod,Date)
            command.Parameters(3).Value = CType(Original_ID,System.Guid)
            Dim previousConnectionState As System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And System.Data.ConnectionState.Open) _
                        <> System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        Public Overloads Overridable Function Update(ByVal dataTable As Contact.LayoutDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
    End Class
    
End Namespace
