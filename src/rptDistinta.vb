' Bill of materials price list (frmProduzione DISTINTA4): one row per component of the chosen bills.
Public Class rptDistinta
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "rptDistinta.rpt"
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

    Public Overrides Property FullResourceName() As String
        Get
            Return "GalriDor.rptDistinta.rpt"
        End Get
        Set(ByVal value As String)
        End Set
    End Property

End Class
