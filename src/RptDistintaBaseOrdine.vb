' Bill of materials of a production order (frmProduzione DISTINTA, DISTINTA2): DSReports.rptDistintaBaseOrdine rows.
Public Class RptDistintaBaseOrdine
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    ''' <summary>
    ''' The setter discards the value, so this report is always bound to the RptDistintaBaseOrdine
    ''' layout file.
    ''' </summary>
    Public Overrides Property ResourceName() As String
        Get
            Return "RptDistintaBaseOrdine.rpt"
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
    ''' The full name adds the GalriDor prefix to the file name above, and it cannot be changed
    ''' either, because the empty setter keeps it fixed.
    ''' </summary>
    Public Overrides Property FullResourceName() As String
        Get
            Return "GalriDor.RptDistintaBaseOrdine.rpt"
        End Get
        Set(ByVal value As String)
        End Set
    End Property

End Class
