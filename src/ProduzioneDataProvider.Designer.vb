Partial Class ProduzioneDataProvider
    Inherits DataProvider

    Private components As System.ComponentModel.IContainer

    Public Sub New(ByVal Container As System.ComponentModel.IContainer)
        MyClass.New()
        'Richiesto per i componenti di Progettazione Windows.Componi.Container.Add(Me)
        Container.Add(Me)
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        components = New System.ComponentModel.Container()
    End Sub

    Public Overrides Property DataSet() As System.Data.DataSet
        Get
            Return mDatasetRs
        End Get
        Set(ByVal value As System.Data.DataSet)

        End Set
    End Property

#Region "Gestore Tabelle"
    Friend WithEvents Rs_TMP_Produzione_IxrolixTableAdapter1 As GalriDor.RSDataSetTableAdapters.Rs_TMP_Produzione_IxrolixTableAdapter
    Friend WithEvents Rs_Produzione_IxrolixTableAdapter1 As GalriDor.RSDataSetTableAdapters.Rs_Produzione_IxrolixTableAdapter
    Friend WithEvents Rs_Ordine_ProduzioneTableAdapter1 As GalriDor.RSDataSetTableAdapters.Rs_Ordine_ProduzioneTableAdapter
#End Region
End Class
