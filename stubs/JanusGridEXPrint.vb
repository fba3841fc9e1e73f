' Stands in for the Janus WinForms grid's print document (Janus.Windows.GridEX.GridEXPrintDocument),
' written from this program's calls: prints the grid's shown rows and visible columns as a table,
' with the centred page header and footer, over as many pages as they take.
Imports System.Drawing.Printing

Namespace Janus.Windows.GridEX

    Public Class GridEXPrintDocument
        Inherits PrintDocument

        Private _next As Integer
        Public Property GridEX As GridEX
        Public Property PageHeaderCenter As String = ""
        Public Property PageFooterCenter As String = ""
        ' Settings the designers make that change nothing here.
        Public Property CardColumnsPerPage As Integer
        Public Property ExpandFarColumn As Boolean
        Public Property FitColumns As FitColumnsMode
        Public Property PrintCellBackground As Boolean

        Protected Overrides Sub OnBeginPrint(e As PrintEventArgs)
            MyBase.OnBeginPrint(e)
            _next = 0
        End Sub

        ' Columns share the page width in proportion to their grid widths.
        Protected Overrides Sub OnPrintPage(e As PrintPageEventArgs)
            MyBase.OnPrintPage(e)
            Dim g = e.Graphics, b As RectangleF = e.MarginBounds
            Dim cols = GridEX.RootTable.Columns.List.FindAll(Function(c) c.Visible)
            Dim rows = GridEX.ShownRows
            Using f As New Font(GridEX.Font.FontFamily, 8), bold As New Font(GridEX.Font.FontFamily, 8, FontStyle.Bold),
                  center As New StringFormat With {.Alignment = StringAlignment.Center},
                  fmt As New StringFormat(StringFormatFlags.NoWrap) With {.Trimming = StringTrimming.EllipsisCharacter, .LineAlignment = StringAlignment.Center}
                Dim h = f.GetHeight(g) + 4
                g.DrawString(PageHeaderCenter, bold, Brushes.Black, New RectangleF(b.Left, b.Top - 2 * h, b.Width, h), center)
                g.DrawString(PageFooterCenter, f, Brushes.Black, New RectangleF(b.Left, b.Bottom + h, b.Width, h), center)
                Dim y = b.Top
                PrintLine(g, cols, Function(c) c.Caption, bold, fmt, b, y, h)
                Dim n = 0
                Do While _next < rows.Count AndAlso (n = 0 OrElse y + 2 * h <= b.Bottom)
                    Dim r = rows(_next)
                    y += h
                    PrintLine(g, cols, Function(c) CellText(r, c), f, fmt, b, y, h)
                    _next += 1
                    n += 1
                Loop
            End Using
            e.HasMorePages = _next < rows.Count
        End Sub

        Private Shared Function CellText(r As GridEXRow, c As GridEX.Column) As String
            Dim v = New GridEXRow.Cell(r, c).Value
            Return If(c.IsCheck, If(GridEX.AsBool(v), "X", ""), GridEX.TextOf(v))
        End Function

        Private Shared Sub PrintLine(g As Graphics, cols As List(Of GridEX.Column), text As Func(Of GridEX.Column, String), f As Font, fmt As StringFormat, b As RectangleF, y As Single, h As Single)
            Dim total = Math.Max(1, cols.Sum(Function(c) c.Width))
            Dim x = b.Left
            For Each c In cols
                Dim w = b.Width * c.Width / total
                g.DrawRectangle(Pens.Gray, x, y, w, h)
                g.DrawString(text(c), f, Brushes.Black, New RectangleF(x + 2, y, w - 4, h), fmt)
                x += w
            Next
        End Sub
    End Class

End Namespace
