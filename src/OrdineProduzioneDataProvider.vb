' Provider for Rs_Ordine_Produzione in a private RSDataSet; its adapters share one SqlConnection
' built from the CnnContact setting. FillCore loads either every order or the FillBy60giorni
' subset, depending on loadTutto. UpdateCore writes the whole order table back. UpdateDataRow
' saves one order row and copies its stato onto every matching Rs_Produzione_Ixrolix row inside
' one SQL transaction, so both changes commit or roll back together.
Imports System.Data.SqlClient
Imports System.ComponentModel
Public Class OrdineProduzioneDataProvider
    Inherits DataProvider

    Private components As System.ComponentModel.IContainer

    Public Sub New(ByVal container As IContainer)
        MyClass.New()
        ' A Nothing container is allowed; the instance is then simply not added to any container.
        If container IsNot Nothing Then
            container.Add(Me)
        End If
    End Sub

    Public Sub New()
        MyBase.New()
        RsDistintaBaseByOrdineTableAdapter1 = New GalriDor.RSDataSetTableAdapters.RsDistintaBaseByOrdineTableAdapter()
        Rs_Ordine_ProduzioneTableAdapter1 = New GalriDor.RSDataSetTableAdapters.Rs_Ordine_ProduzioneTableAdapter()
        Rs_Produzione_IxrolixTableAdapter1 = New GalriDor.RSDataSetTableAdapters.Rs_Produzione_IxrolixTableAdapter()
        ' One connection is shared because a SqlTransaction begun on it can be used only by
        ' commands on that same connection, which UpdateDataRowCore relies on.
        cnn = New SqlConnection
        cnn.ConnectionString = My.Settings.CnnContact
        Rs_Ordine_ProduzioneTableAdapter1.Connection = cnn
        Rs_Produzione_IxrolixTableAdapter1.Connection = cnn
        RsDistintaBaseByOrdineTableAdapter1.Connection = cnn
        Me.DataMember = "Rs_Ordine_Produzione"
    End Sub

    'Component esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing Then
                If Not (components Is Nothing) Then
                    components.Dispose()
                End If
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Richiesto da Progettazione componenti.
    'Può essere modificato utilizzando Progettazione componenti. 
    'Non modificarlo utilizzando l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        components = New System.ComponentModel.Container()
    End Sub

#Region "Tabelle"
    Friend WithEvents Rs_Ordine_ProduzioneTableAdapter1 As GalriDor.RSDataSetTableAdapters.Rs_Ordine_ProduzioneTableAdapter
    Friend WithEvents RsDistintaBaseByOrdineTableAdapter1 As GalriDor.RSDataSetTableAdapters.RsDistintaBaseByOrdineTableAdapter
    Friend WithEvents Rs_Produzione_IxrolixTableAdapter1 As GalriDor.RSDataSetTableAdapters.Rs_Produzione_IxrolixTableAdapter
#End Region

#Region "Gestore Dataset"
    Public loadTutto As Boolean = False
    Private cnn As SqlConnection
    Private dv As DataView
    Private mDatasetRs As New RSDataSet
    Public Overrides Property DataSet() As System.Data.DataSet
        Get
            Return mDatasetRs
        End Get
        Set(ByVal value As System.Data.DataSet)
        End Set
    End Property
#End Region

#Region "Gestore Filler"
    Protected Overrides Function FillCore() As Boolean

        If loadTutto Then
            Rs_Ordine_ProduzioneTableAdapter1.Fill(CType(DataSet, RSDataSet).Rs_Ordine_Produzione)
        Else
            Rs_Ordine_ProduzioneTableAdapter1.FillBy60giorni(CType(DataSet, RSDataSet).Rs_Ordine_Produzione)
        End If
        Return True
    End Function
    Protected Overrides Function UpdateCore() As Boolean
        Rs_Ordine_ProduzioneTableAdapter1.Update(CType(DataSet, RSDataSet).Rs_Ordine_Produzione)
        Return True
    End Function

    Protected Overrides Function UpdateDataRowCore(ByVal row As System.Data.DataRow) As Boolean
        ' Starts as Nothing so that the Catch and Finally blocks can tell whether BeginTransaction
        ' was reached before an error.
        Dim localTransaction As SqlTransaction = Nothing

        'crea una tabella 
        Dim TabPrTMP As New RSDataSet.Rs_Produzione_IxrolixDataTable
        Dim ODP As RSDataSet.Rs_Ordine_ProduzioneRow
        Try
            ' The connection is opened here, and the Finally block closes it on every path,
            ' including when Open itself fails.
            cnn.Open()
            localTransaction = cnn.BeginTransaction
            'aggiorna in transazione 
            TableAdapterHelper.SetTransaction(Rs_Ordine_ProduzioneTableAdapter1, localTransaction)
            TableAdapterHelper.SetTransaction(Rs_Produzione_IxrolixTableAdapter1, localTransaction)
            Rs_Ordine_ProduzioneTableAdapter1.Update(row)

            ' This is an implicit conversion: row must be an Rs_Ordine_ProduzioneRow, otherwise
            ' the cast throws and the order update already sent is rolled back.
            ODP = row
            'popola la tabella 
            Rs_Produzione_IxrolixTableAdapter1.FillByNumOrdineProduzione(TabPrTMP, ODP.id)

            Dim PROD As RSDataSet.Rs_Produzione_IxrolixRow
            ' For example, if the fill returns three production rows for the order, all three get
            ' the order's stato and are written by the one Update below, within the same
            ' transaction.
            For Each PROD In TabPrTMP.Rows
                PROD.stato_produzione = ODP.stato
            Next

            Rs_Produzione_IxrolixTableAdapter1.Update(TabPrTMP)
            TabPrTMP.AcceptChanges()
            localTransaction.Commit()
        Catch ex As Exception
            ' The exception is swallowed and False is returned, so the base UpdateDataRow shows no
            ' message box for these failures.
            If localTransaction IsNot Nothing Then localTransaction.Rollback()
            Return False
        Finally
            If localTransaction IsNot Nothing Then localTransaction.Dispose()
            cnn.Close()
        End Try
        Return True
    End Function

#End Region

End Class
