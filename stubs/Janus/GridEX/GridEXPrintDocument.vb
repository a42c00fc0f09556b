' Stand-in for Janus.Windows.GridEX.GridEXPrintDocument: prints the grid's visible columns and rows page by page.
Imports System.Drawing
Imports System.Drawing.Printing

Namespace Janus.Windows.GridEX

    Public Class GridEXPrintDocument
        Inherits PrintDocument
        Private _rows As List(Of GridEXRow)
        Private _next As Integer

        Public Property GridEX As GridEX

        Protected Overrides Sub OnBeginPrint(e As PrintEventArgs)
            MyBase.OnBeginPrint(e)
            _rows = If(GridEX Is Nothing, New List(Of GridEXRow), GridEX.RecordRows())
            _next = 0
        End Sub

        ''' <summary>
        ''' Only the root table's visible columns and record rows print here, as plain text in gray
        ''' boxes with the header repeated on each page; Janus prints the grid as it is laid out,
        ''' groups and formatting included.
        ''' </summary>
        Protected Overrides Sub OnPrintPage(e As PrintPageEventArgs)
            MyBase.OnPrintPage(e)
            If GridEX Is Nothing OrElse GridEX.RootTable Is Nothing OrElse _rows Is Nothing Then Return
            Dim cols = GridEX.RootTable.Columns.Where(Function(c) c.Visible).OrderBy(Function(c) c.Position).ToList()
            Dim b As Rectangle = e.MarginBounds
            Dim total As Integer = Math.Max(1, cols.Sum(Function(c) c.Width))
            Dim scale As Single = Math.Min(1.0F, CSng(b.Width / total))
            Using font As New Font(GridEX.Font.FontFamily, GridEX.Font.Size * Math.Max(scale, 0.6F)), bold As New Font(font, FontStyle.Bold)
                Dim h As Single = font.GetHeight(e.Graphics) + 4
                Dim y As Single = b.Top
                DrawLine(e.Graphics, cols.Select(Function(c) c.HeaderText).ToList(), cols, b.Left, y, h, scale, bold)
                y += h
                While _next < _rows.Count AndAlso y + h <= b.Bottom
                    Dim r As GridEXRow = _rows(_next)
                    DrawLine(e.Graphics, cols.Select(Function(c) r.Cells(c.Key).Text).ToList(), cols, b.Left, y, h, scale, font)
                    y += h
                    _next += 1
                End While
            End Using
            e.HasMorePages = _next < _rows.Count
        End Sub

        Private Shared Sub DrawLine(g As Graphics, texts As List(Of String), cols As List(Of GridEXColumn), x As Single, y As Single, h As Single, scale As Single, f As Font)
            For i As Integer = 0 To cols.Count - 1
                Dim r As New RectangleF(x, y, cols(i).Width * scale, h)
                g.DrawRectangle(Pens.Gray, r.X, r.Y, r.Width, r.Height)
                g.DrawString(texts(i), f, Brushes.Black, RectangleF.Inflate(r, -2, -1), New StringFormat With {.Trimming = StringTrimming.EllipsisCharacter, .FormatFlags = StringFormatFlags.NoWrap})
                x += r.Width
            Next
        End Sub
    End Class
End Namespace
