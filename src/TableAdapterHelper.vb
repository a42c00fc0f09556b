Imports System.Data.SqlClient
Imports System.Reflection

Public Class TableAdapterHelper
    ''' <summary>
    ''' Impone ad uno specifico TableAdapter di lavorare per un data transaction
    ''' </summary>
    ''' <param name="MyTableAdapter">TableAdapter da impostare per un data transaction:
    ''' ELEMENTO OBBLIGATORIO</param>
    Public Shared Function BeginTransaction(ByVal MyTableAdapter As Object) As System.Data.SqlClient.SqlTransaction

        Return BeginTransaction(MyTableAdapter, System.Data.IsolationLevel.ReadUncommitted)

    End Function
    ''' <summary>
    ''' Impone ad uno specifico TableAdapter di lavorare per un data transaction
    ''' </summary>
    ''' <param name="MyTableAdapter">TableAdapter da impostare per un data transaction:
    ''' ELEMENTO OBBLIGATORIO</param>
    ''' <param name="MyIsolationLevel">Livello di isolamento della transazione:
    ''' ELEMENTO OBBLIGATORIO</param>
    Public Shared Function BeginTransaction(ByVal MyTableAdapter As Object, _
                                            ByVal MyIsolationLevel As IsolationLevel) As SqlTransaction

        Dim myTableAdapterType As Type = MyTableAdapter.GetType
        Dim cn As SqlConnection = GetConnection(MyTableAdapter)
        If cn.State = ConnectionState.Closed Then
            cn.Open()
        End If
        Dim tx As SqlTransaction = cn.BeginTransaction(MyIsolationLevel)

        SetTransaction(MyTableAdapter, tx)

        Return tx

    End Function
    ''' <summary>
    ''' Imposta un data transaction per lo specifico TableAdapter
    ''' </summary>
    ''' <param name="MyTableAdapter">TableAdapter da impostare per un le transaction.
    ''' ELEMENTO OBBLIGATORIO</param>
    ''' <param name="MyTransaction">Transazione da impostare sul table adapter.
    ''' ELEMENTO OBBLIGATORIO</param>
    Public Shared Sub SetTransaction(ByVal MyTableAdapter As Object, _
                                         ByVal MyTransaction As SqlTransaction)
        'Gets the Type information. This will let us work with 
        'non-public members
        Dim myTableAdapterType As Type = MyTableAdapter.GetType

        ' Connect to the Adapter's Protected Property
        Dim myPropInfoAdapter As PropertyInfo = _
               myTableAdapterType.GetProperty("Adapter", _
               BindingFlags.Instance Or BindingFlags.NonPublic)

        'Get a Reference to the TableAdapter's Adapter
        Dim myAdapter As SqlDataAdapter = _
           CType(myPropInfoAdapter.GetValue(MyTableAdapter, Nothing), _
                 SqlDataAdapter)

        'Connect to the CommandCollection Protected Property
        Dim myPropInfoCommandCollection As PropertyInfo = _
           myTableAdapterType.GetProperty("CommandCollection", _
           BindingFlags.Instance Or BindingFlags.NonPublic)

        'Get a Reference to the TableAdapter's Command Collection
        Dim myCommandcollection As SqlCommand() = _
           CType(myPropInfoCommandCollection.GetValue(MyTableAdapter, _
                                                      Nothing), _
                 SqlCommand())

        'Set the Adapter Commands to use the transaction
        With myAdapter
            If Not .DeleteCommand Is Nothing Then
                .DeleteCommand.Transaction = MyTransaction
            End If
            If Not .InsertCommand Is Nothing Then
                .InsertCommand.Transaction = MyTransaction
            End If
            If Not .UpdateCommand Is Nothing Then
                .UpdateCommand.Transaction = MyTransaction
            End If
        End With

        'Set Command Collection
        For i As Integer = 0 To myCommandcollection.Length - 1
            myCommandcollection(i).Transaction = MyTransaction
        Next

        SetConnection(MyTableAdapter, MyTransaction.Connection)

    End Sub

    ''' <summary>
    ''' Restituisce il riferimento alla connessione utilizzata dal TableAdaper specificato.
    ''' </summary>
    ''' <param name="MyTableAdapter">TableAdapter da cui definire la connessione utilizzata:
    ''' ELEMENTO OBBLIGATORIO</param>
    Private Shared Function GetConnection(ByVal MyTableAdapter As Object) As SqlConnection

        Dim rtn As SqlConnection

        'Gets the Type information. This will let us work with 
        'non-public members
        Dim myTableAdapterType As Type = MyTableAdapter.GetType

        'Connect to the Connection Protected Property
        Dim myPropInfoCommandCollection As PropertyInfo = _
         myTableAdapterType.GetProperty("Connection", _
          BindingFlags.Instance Or BindingFlags.NonPublic)

        rtn = CType(myPropInfoCommandCollection.GetValue(MyTableAdapter, _
                                                          Nothing), _
                     SqlConnection)

        Return rtn

    End Function
    ''' <summary>
    ''' Imposta la connettione che il TableAdapter, specificato nel primo argomento, dovra' utilizzare.
    ''' </summary>
    ''' <param name="MyTableAdapter">TableAdapter da impostare. 
    ''' ELEMENTO OBBLIGATORIO</param>
    ''' <param name="MyConnection">Connessione.
    ''' ELEMENTO OBBLIGATORIO</param>
    Private Shared Sub SetConnection(ByVal MyTableAdapter As Object, _
                              ByVal MyConnection As SqlConnection)

        'Gets the Type information. This will let us work with 
        'non-public members
        Dim myTableAdapterType As Type = MyTableAdapter.GetType

        'Connect to the Connection Protected Property
        Dim myPropInfoCommandCollection As PropertyInfo = _
         myTableAdapterType.GetProperty("Connection", _
          BindingFlags.Instance Or BindingFlags.NonPublic)

        myPropInfoCommandCollection.SetValue(MyTableAdapter, _
                                             MyConnection, _
                                             Nothing)

    End Sub
End Class
