' Stands in for the report engine (CrystalDecisions.CrystalReports.Engine): a report keeps a copy of its data.
Imports System.ComponentModel
Imports System.Data

Namespace CrystalDecisions.CrystalReports.Engine

    Public Class ReportDocument
        Inherits Component

        Private ReadOnly _def As New ReportDefinition()
        Private _data As New DataSet("Report")

        ''' <summary>The data last given to SetDataSource (a copy).</summary>
        Public ReadOnly Property DataSource As DataSet
            Get
                Return _data
            End Get
        End Property

        Public ReadOnly Property ReportDefinition As ReportDefinition
            Get
                Return _def
            End Get
        End Property

        ''' <summary>The data's "Titolo" column if it has one, else the report's name.</summary>
        Public Overridable ReadOnly Property Title As String
            Get
                For Each t As DataTable In _data.Tables
                    If t.Columns.Contains("Titolo") AndAlso t.Rows.Count > 0 AndAlso Not IsDBNull(t.Rows(0)("Titolo")) Then Return CStr(t.Rows(0)("Titolo"))
                Next
                Return ReportName
            End Get
        End Property

        Protected Overridable ReadOnly Property ReportName As String
            Get
                Return Me.GetType().Name
            End Get
        End Property

        Public Sub SetDataSource(ByVal dataSet As DataSet)
            _data = dataSet.Copy()
        End Sub

        Public Sub SetDataSource(ByVal table As DataTable)
            Dim ds As New DataSet("Report")
            ds.Tables.Add(table.Copy())
            _data = ds
        End Sub

        ''' <summary>Copies every result set of the reader at once; the caller may close it right after.</summary>
        Public Sub SetDataSource(ByVal reader As IDataReader)
            Dim ds As New DataSet("Report")
            Do
                Dim t As DataTable = ds.Tables.Add("Table" & If(ds.Tables.Count = 0, "", CStr(ds.Tables.Count)))
                For i As Integer = 0 To reader.FieldCount - 1
                    Dim n As String = reader.GetName(i)
                    If n = "" OrElse t.Columns.Contains(n) Then n = n & "_" & i
                    t.Columns.Add(n, reader.GetFieldType(i))
                Next
                Dim v(reader.FieldCount - 1) As Object
                While reader.Read()
                    reader.GetValues(v)
                    t.Rows.Add(v)
                End While
            Loop While reader.NextResult()
            ds.AcceptChanges()
            _data = ds
        End Sub

        ''' <summary>
        ''' This stub does nothing here, while the real engine's VerifyDatabase checks the report's
        ''' tables and fields against its data source.
        ''' </summary>
        Public Sub VerifyDatabase()
        End Sub
    End Class

    Public Class ReportClass
        Inherits ReportDocument

        Private _resourceName, _fullResourceName As String
        Private _newGenerator As Boolean

        Public Overridable Property ResourceName As String
            Get
                Return _resourceName
            End Get
            Set(ByVal value As String)
                _resourceName = value
            End Set
        End Property

        Public Overridable Property NewGenerator As Boolean
            Get
                Return _newGenerator
            End Get
            Set(ByVal value As Boolean)
                _newGenerator = value
            End Set
        End Property

        Public Overridable Property FullResourceName As String
            Get
                Return _fullResourceName
            End Get
            Set(ByVal value As String)
                _fullResourceName = value
            End Set
        End Property

        Protected Overrides ReadOnly Property ReportName As String
            Get
                If String.IsNullOrEmpty(ResourceName) Then Return MyBase.ReportName
                Return IO.Path.GetFileNameWithoutExtension(ResourceName)
            End Get
        End Property
    End Class

    Public Class ReportDefinition
        Public ReadOnly Property Sections As New Sections()
    End Class

    ''' <summary>Sections by position; a section is made the first time its index is asked for.</summary>
    Public Class Sections
        Private ReadOnly _list As New List(Of Section)

        ''' <summary>
        ''' An index past the end creates the missing sections; on an empty list, index 2 makes
        ''' Section1 to Section3. The real engine's collection holds only the report's designed
        ''' sections and throws when the index is out of range.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As Section
            Get
                While _list.Count <= index
                    _list.Add(New Section("Section" & (_list.Count + 1)))
                End While
                Return _list(index)
            End Get
        End Property
    End Class

    Public Class Section
        Public Sub New(ByVal name As String)
            Me.Name = name
        End Sub
        Public Property Name As String
    End Class

End Namespace
