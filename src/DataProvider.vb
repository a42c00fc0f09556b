' Base component for the data providers: the public Fill, Update, UpdateDataRow and DeleteDataRow
' wrap overridable Core methods, which here do nothing and report failure, so a subclass supplies
' the real loading and saving. Fill turns a False result into an exception. The update wrappers
' catch any exception, show it in a message box with text from GetExceptionMessage, and return
' False. A SqlDataAdapter assigned through DataAdapter has its RowUpdated event routed to
' OnRowUpdated, which settles each row's change state after the database round trip.
Imports System.Data.SqlClient
Imports System.ComponentModel
Public Class DataProvider
    Inherits System.ComponentModel.Component

    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Runs this class's parameterless constructor first, then adds the instance to the designer
    ''' container so the container disposes it; Container must not be Nothing.
    ''' </summary>
    Public Sub New(ByVal Container As IContainer)
        MyClass.New()

        'Richiesto per i componenti di Progettazione Windows.Componi.Container.Add(Me)
        Container.Add(Me)
    End Sub

    Public Sub New()
        MyBase.New()

        'Chiamata richiesta da Progettazione componenti.
        InitializeComponent()

        'Aggiungere il codice di inizializzazione dopo la chiamata a InitializeComponent
    End Sub

    'Component esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Richiesto da Progettazione componenti.
    'Può essere modificato utilizzando Progettazione componenti. 
    'Non modificarlo utilizzando l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
    End Sub
    Public ContestoAppoggio As String = ""
    Public Sub Fill()
        ' FillCore returns False unless it is overridden, so calling Fill on this base class
        ' always throws.
        If Not FillCore() Then
            Throw New Exception("I dati non sono stati caricati.")
        End If
    End Sub
    Private WithEvents mDataAdapter As SqlDataAdapter

    Public Property DataAdapter() As SqlDataAdapter
        Get
            Return mDataAdapter
        End Get
        Set(ByVal value As SqlDataAdapter)
            ' Assigning the same instance again is skipped; because the field is WithEvents, each
            ' real assignment moves the RowUpdated handler to the new adapter.
            If mDataAdapter Is value = False Then
                mDataAdapter = value
            End If
        End Set
    End Property
    Private mDataSet As DataSet

    Public Overridable Property DataSet() As DataSet
        Get
            Return mDataSet
        End Get
        Set(ByVal value As DataSet)
            mDataSet = value
        End Set
    End Property
    Private sDataMember As String

    Public Overridable Property DataMember() As String
        Get
            Return sDataMember
        End Get
        Set(ByVal value As String)
            sDataMember = value
        End Set
    End Property
    Public Function Update() As Boolean
        Try
            Return UpdateCore()

        Catch ex As Exception
            MessageBox.Show(GetExceptionMessage(ex), "Errore Update Core", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End Try
    End Function

    Protected Overridable Function UpdateCore() As Boolean
        Return False
    End Function

    Public Function UpdateDataRow(ByVal row As DataRow) As Boolean
        Try
            If UpdateDataRowCore(row) Then
                Return True
            End If
        Catch ex As Exception
            MessageBox.Show(GetExceptionMessage(ex), "Errore UpdateDataRow", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

        Return False
    End Function

    Protected Overridable Function UpdateDataRowCore(ByVal row As DataRow) As Boolean
        Return False
    End Function

    Public Function DeleteDataRow(ByVal row As DataRow) As Boolean
        Try
            ' The row is marked Deleted before the save call, and it stays marked if that call
            ' returns False or throws; a row still in Added state is removed from its table at
            ' once.
            row.Delete()
            Return UpdateDataRowCore(row)
        Catch ex As Exception
            MessageBox.Show(GetExceptionMessage(ex), "Errore nella cancellazione della riga.", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End Try
    End Function

    Protected Overridable Function DeleteDataRowCore(ByVal row As DataRow) As Boolean
        Return False
    End Function

    Protected Overridable Function GetExceptionMessage(ByVal e As System.Exception) As String
        Return e.Message
    End Function

    Private Sub mDataAdapter_RowUpdated(ByVal sender As Object, ByVal e As System.Data.SqlClient.SqlRowUpdatedEventArgs) Handles mDataAdapter.RowUpdated
        OnRowUpdated(e)
    End Sub

    Protected Overridable Sub OnRowUpdated(ByVal e As SqlRowUpdatedEventArgs)
        ' On success, inserted and modified rows are accepted so they no longer count as pending,
        ' while deleted rows are left untouched; on error the row reverts to its original values,
        ' so the failed edit is lost locally.
        If e.Status <> System.Data.UpdateStatus.ErrorsOccurred Then
            If e.StatementType <> System.Data.StatementType.Delete Then
                e.Row.AcceptChanges()
            End If
        Else
            e.Row.RejectChanges()
        End If
    End Sub

    Protected Overridable Function FillCore() As Boolean
        Return False
    End Function
End Class
