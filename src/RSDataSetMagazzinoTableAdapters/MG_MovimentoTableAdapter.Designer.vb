Option Strict Off
Option Explicit On

Namespace RSDataSetMagazzinoTableAdapters
    
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.ComponentModel.ToolboxItem(true),  _
     System.ComponentModel.DataObjectAttribute(true),  _
     System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class MG_MovimentoTableAdapter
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
            tableMapping.DataSetTable = "Movimento"
            tableMapping.ColumnMappings.Add("Magazzino", "Magazzino")
            tableMapping.ColumnMappings.Add("DataMovimento", "DataMovimento")
            tableMapping.ColumnMappings.Add("TipoMovimento", "TipoMovimento")
            tableMapping.ColumnMappings.Add("CausaleMovimento", "CausaleMovimento")
            tableMapping.ColumnMappings.Add("TipoDocumento", "TipoDocumento")
            tableMapping.ColumnMappings.Add("DataDocumento", "DataDocumento")
            tableMapping.ColumnMappings.Add("NumeroDocumento", "NumeroDocumento")
            tableMapping.ColumnMappings.Add("CodiceArticolo", "CodiceArticolo")
            tableMapping.ColumnMappings.Add("DescrizioneArticolo", "DescrizioneArticolo")
            tableMapping.ColumnMappings.Add("UM", "UM")
            tableMapping.ColumnMappings.Add("PXC", "PXC")
            tableMapping.ColumnMappings.Add("Qta", "Qta")
            tableMapping.ColumnMappings.Add("Prezzo", "Prezzo")
            tableMapping.ColumnMappings.Add("Sconto1", "Sconto1")
            tableMapping.ColumnMappings.Add("Sconto2", "Sconto2")
            tableMapping.ColumnMappings.Add("Sconto3", "Sconto3")
            tableMapping.ColumnMappings.Add("Valore", "Valore")
            tableMapping.ColumnMappings.Add("Lotto", "Lotto")
            tableMapping.ColumnMappings.Add("Ubicazione", "Ubicazione")
            tableMapping.ColumnMappings.Add("Posizione", "Posizione")
            tableMapping.ColumnMappings.Add("UserIns", "UserIns")
            tableMapping.ColumnMappings.Add("DtaIns", "DtaIns")
            tableMapping.ColumnMappings.Add("UserMod", "UserMod")
            tableMapping.ColumnMappings.Add("Documento", "Documento")
            tableMapping.ColumnMappings.Add("DtaMod", "DtaMod")
            tableMapping.ColumnMappings.Add("ID", "ID")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM Movimento WHERE (ID = @Original_ID)"
            Me._adapter.DeleteCommand.CommandType = System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_ID", System.Data.SqlDbType.BigInt, 0, System.Data.ParameterDirection.Input, 0, 0, "ID", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO Movimento (Magazzino, DataMovimento, TipoMovimento, CausaleMovimento, TipoDocumento, " & _
                "DataDocumento, NumeroDocumento, CodiceArticolo, DescrizioneArticolo, UM, PXC, Qta, Prezzo, Sconto1, " & _
                "Sconto2, Sconto3, Valore, Lotto, Ubicazione, Posizione, UserIns, DtaIns, UserMod, Documento, " & _
                "DtaMod) VALUES (@Magazzino, @DataMovimento, @TipoMovimento, @CausaleMovimento, @TipoDocumento, " & _
                "@DataDocumento, @NumeroDocumento, @CodiceArticolo, @DescrizioneArticolo, @UM, @PXC, @Qta, @Prezzo, " & _
                "@Sconto1, @Sconto2, @Sconto3, @Valore, @Lotto, @Ubicazione, @Posizione, @UserIns, @DtaIns, " & _
                "@UserMod, @Documento, @DtaMod); SELECT Magazzino, DataMovimento, TipoMovimento, CausaleMovimento, " & _
                "TipoDocumento, DataDocumento, NumeroDocumento, CodiceArticolo, DescrizioneArticolo, UM, PXC, Qta, " & _
                "Prezzo, Sconto1, Sconto2, Sconto3, Valore, Lotto, Ubicazione, Posizione, UserIns, DtaIns, UserMod, " & _
                "Documento, DtaMod, ID FROM Movimento WHERE (ID = SCOPE_IDENTITY())"
            Me._adapter.InsertCommand.CommandType = System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Magazzino", System.Data.SqlDbType.NVarChar, 50, "Magazzino"))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@DataMovimento", System.Data.SqlDbType.DateTime, 0, "DataMovimento"))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@TipoMovimento", System.Data.SqlDbType.NVarChar, 50, "TipoMovimento"))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@CausaleMovimento", System.Data.SqlDbType.NVarChar, 50, "CausaleMovimento"))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@TipoDocumento", System.Data.SqlDbType.NVarChar, 50, "TipoDocumento"))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@DataDocumento", System.Data.SqlDbType.DateTime, 0, "DataDocumento"))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@NumeroDocumento", System.Data.SqlDbType.NVarChar, 50, "NumeroDocumento"))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@CodiceArticolo", System.Data.SqlDbType.NVarChar, 50, "CodiceArticolo"))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@DescrizioneArticolo", System.Data.SqlDbType.NVarChar, 255, "DescrizioneArticolo"))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@UM", System.Data.SqlDbType.NVarChar, 50, "UM"))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@PXC", System.Data.SqlDbType.Int, 0, "PXC"))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Qta", System.Data.SqlDbType.Int, 0, "Qta"))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Prezzo", System.Data.SqlDbType.Float, 0, "Prezzo"))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Sconto1", System.Data.SqlDbType.Float, 0, "Sconto1"))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Sconto2", System.Data.SqlDbType.Float, 0, "Sconto2"))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Sconto3", System.Data.SqlDbType.Float, 0, "Sconto3"))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Valore", System.Data.SqlDbType.Float, 0, "Valore"))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Lotto", System.Data.SqlDbType.NVarChar, 50, "Lotto"))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Ubicazione", System.Data.SqlDbType.NVarChar, 50, "Ubicazione"))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Posizione", System.Data.SqlDbType.NVarChar, 50, "Posizione"))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@UserIns", System.Data.SqlDbType.NVarChar, 50, "UserIns"))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@DtaIns", System.Data.SqlDbType.DateTime, 0, "DtaIns"))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@UserMod", System.Data.SqlDbType.NVarChar, 50, "UserMod"))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Documento", System.Data.SqlDbType.BigInt, 0, "Documento"))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@DtaMod", System.Data.SqlDbType.DateTime, 0, "DtaMod"))
            Me._adapter.UpdateCommand = New System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE Movimento SET Magazzino = @Magazzino, DataMovimento = @DataMovimento, TipoMovimento = " & _
                "@TipoMovimento, CausaleMovimento = @CausaleMovimento, TipoDocumento = @TipoDocumento, DataDocumento " & _
                "= @DataDocumento, NumeroDocumento = @NumeroDocumento, CodiceArticolo = @CodiceArticolo, " & _
                "DescrizioneArticolo = @DescrizioneArticolo, UM = @UM, PXC = @PXC, Qta = @Qta, Prezzo = @Prezzo, " & _
                "Sconto1 = @Sconto1, Sconto2 = @Sconto2, Sconto3 = @Sconto3, Valore = @Valore, Lotto = @Lotto, " & _
                "Ubicazione = @Ubicazione, Posizione = @Posizione, UserIns = @UserIns, DtaIns = @DtaIns, UserMod = " & _
                "@UserMod, Documento = @Documento, DtaMod = @DtaMod WHERE (ID = @Original_ID)"
            Me._adapter.UpdateCommand.CommandType = System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Magazzino", System.Data.SqlDbType.NVarChar, 50, "Magazzino"))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@DataMovimento", System.Data.SqlDbType.DateTime, 0, "DataMovimento"))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@TipoMovimento", System.Data.SqlDbType.NVarChar, 50, "TipoMovimento"))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@CausaleMovimento", System.Data.SqlDbType.NVarChar, 50, "CausaleMovimento"))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@TipoDocumento", System.Data.SqlDbType.NVarChar, 50, "TipoDocumento"))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@DataDocumento", System.Data.SqlDbType.DateTime, 0, "DataDocumento"))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@NumeroDocumento", System.Data.SqlDbType.NVarChar, 50, "NumeroDocumento"))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@CodiceArticolo", System.Data.SqlDbType.NVarChar, 50, "CodiceArticolo"))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@DescrizioneArticolo", System.Data.SqlDbType.NVarChar, 255, "DescrizioneArticolo"))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@UM", System.Data.SqlDbType.NVarChar, 50, "UM"))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@PXC", System.Data.SqlDbType.Int, 0, "PXC"))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Qta", System.Data.SqlDbType.Int, 0, "Qta"))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Prezzo", System.Data.SqlDbType.Float, 0, "Prezzo"))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Sconto1", System.Data.SqlDbType.Float, 0, "Sconto1"))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Sconto2", System.Data.SqlDbType.Float, 0, "Sconto2"))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Sconto3", System.Data.SqlDbType.Float, 0, "Sconto3"))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Valore", System.Data.SqlDbType.Float, 0, "Valore"))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Lotto", System.Data.SqlDbType.NVarChar, 50, "Lotto"))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Ubicazione", System.Data.SqlDbType.NVarChar, 50, "Ubicazione"))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Posizione", System.Data.SqlDbType.NVarChar, 50, "Posizione"))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@UserIns", System.Data.SqlDbType.NVarChar, 50, "UserIns"))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@DtaIns", System.Data.SqlDbType.DateTime, 0, "DtaIns"))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@UserMod", System.Data.SqlDbType.NVarChar, 50, "UserMod"))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Documento", System.Data.SqlDbType.BigInt, 0, "Documento"))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@DtaMod", System.Data.SqlDbType.DateTime, 0, "DtaMod"))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_ID", System.Data.SqlDbType.BigInt, 0, System.Data.ParameterDirection.Input, 0, 0, "ID", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        Private Sub InitConnection()
            Me._connection = New System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = Global.GalriDor.My.MySettings.Default.CnnContact
        End Sub
        
        Private Sub InitCommandCollection()
            Me._commandCollection = New System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT Magazzino, DataMovimento, TipoMovimento, CausaleMovimento, TipoDocumento, DataDocumento, " & _
                "NumeroDocumento, CodiceArticolo, DescrizioneArticolo, UM, PXC, Qta, Prezzo, Sconto1, Sconto2, Sconto3, " & _
                "Valore, Lotto, Ubicazione, Posizione, UserIns, DtaIns, UserMod, Documento, DtaMod, ID FROM Movimento " & _
                "WHERE (Documento = @Documento)"
            Me._commandCollection(0).CommandType = System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New System.Data.SqlClient.SqlParameter("@Documento", System.Data.SqlDbType.BigInt, 0, "Documento"))
        End Sub
        
        Public Overloads Overridable Function FillByDocumento(ByVal dataTable As RSDataSetMagazzino.MovimentoDataTable, ByVal Documento As Long) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(Documento,Long)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Return Me.Adapter.Fill(dataTable)
        End Function
        
        Public Overloads Overridable Function Update(ByVal dataTable As RSDataSetMagazzino.MovimentoDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
    End Class
    
End Namespace
