' Production order print and DDT preview (frmProduzione DISTINTA3, DDTORDINI): rows of the order/DDT query.
Public Class rptOrdineProduzione2
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    ''' <summary>
    ''' Setters here ignore their value, so these names stay fixed whatever a caller assigns.
    ''' </summary>
    Public Overrides Property ResourceName() As String
        Get
            Return "rptOrdineProduzione2.rpt"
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
    ''' Must match the embedded .rpt resource name, root namespace included, for the report to be
    ''' loaded from the assembly.
    ''' </summary>
    Public Overrides Property FullResourceName() As String
        Get
            Return "GalriDor.rptOrdineProduzione2.rpt"
        End Get
        Set(ByVal value As String)
        End Set
    End Property

End Class
