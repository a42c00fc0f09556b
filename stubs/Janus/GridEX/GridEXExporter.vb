' Stand-in for Janus.Windows.GridEX.Export.GridEXExporter: writes the grid's rows to an .xls workbook through NPOI.
Imports System.ComponentModel
Imports NPOI.HSSF.UserModel
Imports NPOI.SS.UserModel

Namespace Janus.Windows.GridEX.Export

    Public Class GridEXExporter
        Inherits Component

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public Property GridEX As GridEX
        Public Property IncludeChildTables As Boolean
        Public Property SheetName As String = "Sheet1"

        ''' <summary>Writes the visible columns and the rows shown (with their child rows when asked), then closes the stream.</summary>
        Public Sub Export(stream As IO.Stream)
            ' Writes a binary .xls workbook through NPOI, where the Janus exporter writes an Excel
            ' XML spreadsheet, so the two files differ in format.
            Dim wb As New HSSFWorkbook
            Dim sheet As ISheet = wb.CreateSheet(If(String.IsNullOrEmpty(SheetName), "Sheet1", SheetName))
            Dim bold As ICellStyle = wb.CreateCellStyle()
            Dim f As IFont = wb.CreateFont()
            f.IsBold = True
            bold.SetFont(f)
            Dim dates As ICellStyle = wb.CreateCellStyle()
            dates.DataFormat = wb.CreateDataFormat().GetFormat("dd/mm/yyyy hh:mm")
            Dim n As Integer = 0
            If GridEX IsNot Nothing AndAlso GridEX.RootTable IsNot Nothing Then
                Dim cols = Shown(GridEX.RootTable)
                WriteHeader(sheet.CreateRow(n), cols, 0, bold)
                n += 1
                For Each r As GridEXRow In GridEX.RecordRows()
                    WriteRow(sheet.CreateRow(n), r, cols, 0, dates)
                    n += 1
                    If IncludeChildTables Then
                        Dim children As GridEXRow() = r.GetChildRecords()
                        Dim last As GridEXTable = Nothing
                        For Each c As GridEXRow In children
                            Dim ccols = Shown(c.Table)
                            If c.Table IsNot last Then
                                WriteHeader(sheet.CreateRow(n), ccols, 1, bold)
                                n += 1
                                last = c.Table
                            End If
                            GridEX.EnsureFormatted(c)
                            WriteRow(sheet.CreateRow(n), c, ccols, 1, dates)
                            n += 1
                        Next
                    End If
                Next
            End If
            wb.Write(stream)
            Try
                stream.Flush()
            Catch
            End Try
            stream.Dispose()
        End Sub

        Private Shared Function Shown(t As GridEXTable) As List(Of GridEXColumn)
            Return t.Columns.Where(Function(c) c.Visible).OrderBy(Function(c) c.Position).ToList()
        End Function

        Private Shared Sub WriteHeader(row As IRow, cols As List(Of GridEXColumn), offset As Integer, style As ICellStyle)
            For i As Integer = 0 To cols.Count - 1
                Dim c As ICell = row.CreateCell(i + offset)
                c.SetCellValue(cols(i).HeaderText)
                c.CellStyle = style
            Next
        End Sub

        Private Shared Sub WriteRow(row As IRow, r As GridEXRow, cols As List(Of GridEXColumn), offset As Integer, dates As ICellStyle)
            For i As Integer = 0 To cols.Count - 1
                Dim cell As GridEXCell = r.Cells(cols(i).Key)
                Dim v As Object = cell.Value
                Dim xc As ICell = row.CreateCell(i + offset)
                If r.State.Texts.ContainsKey(cols(i).Key) OrElse cols(i).HasValueList Then
                    Dim d As Double
                    Dim t As String = cell.Text
                    If Double.TryParse(t, d) AndAlso Not cols(i).HasValueList Then xc.SetCellValue(d) Else xc.SetCellValue(t)
                ElseIf v Is Nothing OrElse TypeOf v Is DBNull Then
                    Continue For
                ElseIf TypeOf v Is DateTime Then
                    xc.SetCellValue(CDate(v))
                    xc.CellStyle = dates
                ElseIf TypeOf v Is Boolean Then
                    xc.SetCellValue(CBool(v))
                ElseIf TypeOf v Is Byte OrElse TypeOf v Is Short OrElse TypeOf v Is Integer OrElse TypeOf v Is Long OrElse TypeOf v Is Single OrElse TypeOf v Is Double OrElse TypeOf v Is Decimal Then
                    xc.SetCellValue(Convert.ToDouble(v))
                Else
                    xc.SetCellValue(cell.Text)
                End If
            Next
        End Sub
    End Class
End Namespace
