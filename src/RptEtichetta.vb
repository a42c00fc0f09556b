' Box labels (frmProduzione ETI and avviaEtichetta): rows of DSReports.rptSpedizione, one per box.
Public Class RptEtichetta
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    ''' <summary>
    ''' Writes are ignored, so the label report always names RptEtichetta.rpt as its layout.
    ''' </summary>
    Public Overrides Property ResourceName() As String
        Get
            Return "RptEtichetta.rpt"
        End Get
        Set(ByVal value As String)
        End Set
    End Property

    Public Overrides Property NewGenerator() As Boolean
        Get
            Return True
        End Get
        Set(ByVal value As Boolean)
        End Set
    End Property

    ''' <summary>
    ''' The GalriDor prefix plus the same file name; like the other two properties, the setter does
    ''' nothing.
    ''' </summary>
    Public Overrides Property FullResourceName() As String
        Get
            Return "GalriDor.RptEtichetta.rpt"
        End Get
        Set(ByVal value As String)
        End Set
    End Property

End Class
