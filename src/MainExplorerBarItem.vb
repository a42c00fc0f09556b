Imports Janus.Windows.ExplorerBar

''' <summary>
''' Explorer bar item that carries extra text per menu button: an SQL string, an object name, a form
''' name and a data provider. Menu.Load fills the first three from MenuButtons rows.
''' </summary>
Public Class MainExplorerBarItem
    Inherits ExplorerBarItem

    ''' <summary>
    ''' Declared without a type, so this and the other properties are Object, while their backing
    ''' fields are String.
    ''' </summary>
    Public Property SQL
        Get
            Return _SQL
        End Get
        Set(ByVal value)
            _SQL = value
        End Set
    End Property
    Private _SQL As String

    Public Property ObjectName
        Get
            Return _ObjectName
        End Get
        Set(ByVal value)
            _ObjectName = value
        End Set
    End Property
    Private _ObjectName As String

    Public Property FormName
        Get
            Return _FormName
        End Get
        Set(ByVal value)
            _FormName = value
        End Set
    End Property
    Private _FormName As String

    ''' <summary>
    ''' Menu.Load never sets this one, so it stays Nothing unless other code assigns it.
    ''' </summary>
    Public Property dataProvider
        Get
            Return _DataProvider
        End Get
        Set(value)
            _DataProvider = value
        End Set
    End Property
    Private _DataProvider As String
End Class
