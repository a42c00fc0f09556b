' Test report (frmProduzione TEST): shown without data.
Public Class CrystalReport1
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    ''' <summary>
    ''' The setter ignores its value, so ResourceName always reads the name of the test report's
    ''' layout file.
    ''' </summary>
    Public Overrides Property ResourceName() As String
        Get
            Return "CrystalReport1.rpt"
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
    ''' This is the same file name prefixed with GalriDor, and it is fixed, because assigning a
    ''' value has no effect.
    ''' </summary>
    Public Overrides Property FullResourceName() As String
        Get
            Return "GalriDor.CrystalReport1.rpt"
        End Get
        Set(ByVal value As String)
        End Set
    End Property

End Class
