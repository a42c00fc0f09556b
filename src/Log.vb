Imports log4net
Imports log4net.Config

Imports System.IO

''' <summary>
''' Constructing an instance loads log4net settings from log4net.config.
''' </summary>
Public Class Log
    Public Sub New()

        XmlConfigurator.Configure(New FileInfo("log4net.config"))
    End Sub
End Class
