' Provider for the Rs_Distinta tables in a private RSDataSet, with one typed table adapter per
' table created in the constructor. FillCore loads Rs_Distinta with one of two filtered queries
' chosen by loadObsolete, always loads Rs_Nodi_Distinta and Rs_Articolo_Distinta, and loads the
' history table only when loadStorico is set. loadStoricoData loads that history on demand.
' UpdateCore writes Rs_Distinta and Rs_Nodi_Distinta back, and UpdateDataRow succeeds without
' writing anything.
Imports System.ComponentModel
Public Class DistintaProvider
    Inherits DataProvider

    Private components As System.ComponentModel.IContainer

    Public Sub New(ByVal Container As IContainer)
        MyClass.New()

        'Richiesto per i componenti di Progettazione Windows.Componi.Container.Add(Me)
        Container.Add(Me)
    End Sub

    Public Sub New()
        MyBase.New()
        Rs_DistintaTableAdapter1 = New GalriDor.RSDataSetTableAdapters.Rs_DistintaTableAdapter()
        Rs_Nodi_DistintaTableAdapter1 = New GalriDor.RSDataSetTableAdapters.Rs_Nodi_DistintaTableAdapter()
        Rs_An_DistintaTableAdapter1 = New GalriDor.RSDataSetTableAdapters.Rs_An_DistintaTableAdapter()
        Rs_Articolo_DistintaTableAdapter1 = New GalriDor.RSDataSetTableAdapters.Rs_Articolo_DistintaTableAdapter()
        Rs_Nodi_Distinta_StoricoTableAdapter1 = New GalriDor.RSDataSetTableAdapters.Rs_Nodi_Distinta_StoricoTableAdapter()
        Me.DataMember = "Rs_Distinta"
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
        components = New System.ComponentModel.Container()
    End Sub
    Friend WithEvents Rs_Articolo_DistintaTableAdapter1 As GalriDor.RSDataSetTableAdapters.Rs_Articolo_DistintaTableAdapter
    Friend WithEvents Rs_An_DistintaTableAdapter1 As GalriDor.RSDataSetTableAdapters.Rs_An_DistintaTableAdapter
    Friend WithEvents Rs_DistintaTableAdapter1 As GalriDor.RSDataSetTableAdapters.Rs_DistintaTableAdapter
    Friend WithEvents Rs_Nodi_DistintaTableAdapter1 As GalriDor.RSDataSetTableAdapters.Rs_Nodi_DistintaTableAdapter
    Friend WithEvents Rs_Nodi_Distinta_StoricoTableAdapter1 As GalriDor.RSDataSetTableAdapters.Rs_Nodi_Distinta_StoricoTableAdapter
#Region "Attributi"
    Private mDatasetRs As New RSDataSet
#End Region
#Region "Proprieta"
    ''' <summary>
    ''' Always returns the RSDataSet created with this instance and ignores assignments, so every
    ''' CType to RSDataSet in this class succeeds and every fill targets the same tables.
    ''' </summary>
    Public Overrides Property DataSet() As System.Data.DataSet
        Get
            Return mDatasetRs
        End Get
        Set(ByVal value As System.Data.DataSet)

        End Set
    End Property
#End Region
#Region "Metodi"
    Public Sub loadStoricoData()
        Rs_Nodi_Distinta_StoricoTableAdapter1.Fill(CType(DataSet, RSDataSet).Rs_Nodi_Distinta_Storico)
    End Sub


#End Region

#Region "Overrides"
    ''' <summary>
    ''' Both flags are read only when FillCore runs, so they must be set before calling Fill; a
    ''' change made afterwards affects only the next Fill.
    ''' </summary>
    Public loadObsolete As Boolean = False
    Public loadStorico As Boolean = False
    Protected Overrides Function FillCore() As Boolean

        If loadObsolete Then
            Rs_DistintaTableAdapter1.FillByObsoleto(CType(DataSet, RSDataSet).Rs_Distinta)
        Else
            Rs_DistintaTableAdapter1.FillByNobsoleto(CType(DataSet, RSDataSet).Rs_Distinta)
        End If

        Rs_Nodi_DistintaTableAdapter1.Fill(CType(DataSet, RSDataSet).Rs_Nodi_Distinta)
        Rs_Articolo_DistintaTableAdapter1.Fill(CType(DataSet, RSDataSet).Rs_Articolo_Distinta)
        If loadStorico Then
            Rs_Nodi_Distinta_StoricoTableAdapter1.Fill(CType(DataSet, RSDataSet).Rs_Nodi_Distinta_Storico)
        End If
        Return True
    End Function

    Protected Overrides Function UpdateCore() As Boolean
        ' The two writes are separate calls with no transaction here, so if the second one throws,
        ' the first is already saved and the base Update reports False.
        Rs_DistintaTableAdapter1.Update(CType(DataSet, RSDataSet).Rs_Distinta)
        Rs_Nodi_DistintaTableAdapter1.Update(CType(DataSet, RSDataSet).Rs_Nodi_Distinta)
        Return True
    End Function

    Protected Overrides Function UpdateDataRowCore(ByVal row As System.Data.DataRow) As Boolean
        ' Returning True without writing makes UpdateDataRow report success for any row.
        ' DeleteDataRow also ends here after marking the row Deleted, so that deletion stays local
        ' until Update saves the table.
        Return True
    End Function

#End Region

End Class
