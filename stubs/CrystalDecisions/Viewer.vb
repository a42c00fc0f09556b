' Stands in for the report viewer control (CrystalDecisions.Windows.Forms): shows the report's data as grids under its title.
Imports System.Data
Imports System.Drawing
Imports System.Windows.Forms
Imports CrystalDecisions.CrystalReports.Engine

Namespace CrystalDecisions.Windows.Forms

    Public Class CrystalReportViewer
        Inherits UserControl

        Private ReadOnly _title As New Label With {.Dock = DockStyle.Top, .Height = 32, .TextAlign = ContentAlignment.MiddleLeft, .Padding = New Padding(6, 0, 0, 0)}
        Private ReadOnly _body As New Panel With {.Dock = DockStyle.Fill}

        Public Sub New()
            _title.Font = New Font(Font.FontFamily, 12, FontStyle.Bold)
            Controls.Add(_body)
            Controls.Add(_title)
        End Sub

        ''' <summary>
        ''' This stub only stores the value and never reads it.
        ''' </summary>
        Public Property ActiveViewIndex As Integer = -1

        ''' <summary>A ReportDocument, a DataSet or a DataTable.</summary>
        Public Property ReportSource As Object

        ''' <summary>
        ''' Shows the source's tables as read-only grids, one tab per table when there are several,
        ''' instead of the designed layout the real viewer renders. A source of any other type
        ''' clears the view and leaves an empty title.
        ''' </summary>
        Public Sub RefreshReport()
            Dim ds As DataSet = Nothing
            Dim title As String = ""
            Dim rpt As ReportDocument = TryCast(ReportSource, ReportDocument)
            If rpt IsNot Nothing Then
                ds = rpt.DataSource : title = rpt.Title
            ElseIf TypeOf ReportSource Is DataSet Then
                ds = DirectCast(ReportSource, DataSet) : title = ds.DataSetName
            ElseIf TypeOf ReportSource Is DataTable Then
                ds = New DataSet() : ds.Tables.Add(DirectCast(ReportSource, DataTable).Copy()) : title = ds.Tables(0).TableName
            End If
            _title.Text = title
            For Each c As Control In _body.Controls.Cast(Of Control).ToArray()
                c.Dispose()
            Next
            If ds Is Nothing Then Return
            Dim tables As DataTable() = ds.Tables.Cast(Of DataTable).ToArray()
            If tables.Length = 1 Then
                _body.Controls.Add(NewGrid(tables(0)))
            ElseIf tables.Length > 1 Then
                Dim tabs As New TabControl With {.Dock = DockStyle.Fill}
                For Each t As DataTable In tables
                    Dim page As New TabPage(t.TableName)
                    page.Controls.Add(NewGrid(t))
                    tabs.TabPages.Add(page)
                Next
                _body.Controls.Add(tabs)
            End If
        End Sub

        Private Shared Function NewGrid(ByVal t As DataTable) As DataGridView
            Return New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False, .AllowUserToDeleteRows = False,
                .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells, .DataSource = t, .Name = t.TableName}
        End Function
    End Class

End Namespace
