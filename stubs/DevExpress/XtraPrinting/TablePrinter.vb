' Stand-in for DevExpress WinForms, written for ObdeBex from the program's own callers.
' Prints a table (caption row, then the rows) page after page; the pivot grid's print preview uses it.
Imports System.Drawing.Printing
Imports System.Globalization

Namespace DevExpress.XtraPrinting

    Friend NotInheritable Class TablePrinter
        Private Sub New()
        End Sub

        Public Shared Function CreateDocument(table As DataTable, title As String) As PageDocument
            Dim doc As New PageDocument With {.DocumentName = title, .Landscape = table.Columns.Count > 6}
            Dim nextRow = 0
            AddHandler doc.BeginPrint, Sub() nextRow = 0
            AddHandler doc.PrintPage,
                Sub(s, e)
                    Using font As New Font("Arial", 8), bold As New Font("Arial", 8, FontStyle.Bold)
                        Dim area = e.MarginBounds
                        Dim colWidth = area.Width / CSng(Math.Max(1, table.Columns.Count))
                        Dim lineHeight = font.GetHeight(e.Graphics) + 4
                        Dim y As Single = area.Top
                        For c = 0 To table.Columns.Count - 1
                            DrawCell(e.Graphics, table.Columns(c).Caption, bold, area.Left + c * colWidth, y, colWidth, lineHeight, False)
                        Next
                        y += lineHeight
                        While nextRow < table.Rows.Count AndAlso y + lineHeight <= area.Bottom
                            For c = 0 To table.Columns.Count - 1
                                Dim v = table.Rows(nextRow)(c)
                                Dim text = If(IsDBNull(v), "", If(TypeOf v Is Decimal OrElse TypeOf v Is Double, CDbl(v).ToString("N2", CultureInfo.CurrentCulture), Convert.ToString(v, CultureInfo.CurrentCulture)))
                                DrawCell(e.Graphics, text, font, area.Left + c * colWidth, y, colWidth, lineHeight, Not TypeOf v Is String)
                            Next
                            y += lineHeight
                            nextRow += 1
                        End While
                        e.HasMorePages = nextRow < table.Rows.Count
                    End Using
                End Sub
            Return doc
        End Function

        Private Shared Sub DrawCell(g As Graphics, text As String, font As Font, x As Single, y As Single, w As Single, h As Single, alignRight As Boolean)
            Dim r As New RectangleF(x, y, w, h)
            g.DrawRectangle(Pens.Gray, x, y, w, h)
            Using sf As New StringFormat With {.Alignment = If(alignRight, StringAlignment.Far, StringAlignment.Near), .LineAlignment = StringAlignment.Center, .Trimming = StringTrimming.EllipsisCharacter, .FormatFlags = StringFormatFlags.NoWrap}
                g.DrawString(text, font, Brushes.Black, RectangleF.Inflate(r, -2, 0), sf)
            End Using
        End Sub
    End Class

End Namespace
