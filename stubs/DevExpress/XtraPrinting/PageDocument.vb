' Stand-in for DevExpress WinForms, written for ObdeBex from the program's own callers.
' A print document that keeps its own page setup and draws its pages into pictures, and a window that
' shows them: Mono's PrintDocument.Print and PrintPreviewDialog need an installed printer.
Imports System.Drawing.Printing

Namespace DevExpress.XtraPrinting

    Friend Class PageDocument
        Inherits PrintDocument

        ''' <summary>The paper in hundredths of an inch, upright (A4 by default).</summary>
        Public PaperSize As New Size(827, 1169)
        Public Landscape As Boolean
        Public PageMargins As New Margins(100, 100, 100, 100)

        Public ReadOnly Property PageBounds As Rectangle
            Get
                Return If(Landscape, New Rectangle(0, 0, PaperSize.Height, PaperSize.Width), New Rectangle(Point.Empty, PaperSize))
            End Get
        End Property

        Public ReadOnly Property MarginBounds As Rectangle
            Get
                Dim p = PageBounds
                Return New Rectangle(PageMargins.Left, PageMargins.Top, p.Width - PageMargins.Left - PageMargins.Right, p.Height - PageMargins.Top - PageMargins.Bottom)
            End Get
        End Property

        ''' <summary>Runs BeginPrint, PrintPage for each page and EndPrint, drawing at 100 dots an inch.</summary>
        Public Function RenderPages() As List(Of Bitmap)
            Dim pages As New List(Of Bitmap)
            OnBeginPrint(New PrintEventArgs())
            Dim more As Boolean
            Do
                Dim bmp As New Bitmap(PageBounds.Width, PageBounds.Height)
                bmp.SetResolution(100, 100)
                Using g = Graphics.FromImage(bmp)
                    g.Clear(Color.White)
                    Dim e As New PrintPageEventArgs(g, MarginBounds, PageBounds, DefaultPageSettings)
                    OnPrintPage(e)
                    more = e.HasMorePages
                End Using
                pages.Add(bmp)
            Loop While more AndAlso pages.Count < 500
            OnEndPrint(New PrintEventArgs())
            Return pages
        End Function

        ''' <summary>Shows the pages one under another in a non-modal window, whose Tag keeps the report they come from.</summary>
        Public Sub ShowPreview(title As String, Optional report As Object = Nothing)
            Dim frm As New Form With {.Text = If(String.IsNullOrEmpty(title), DocumentName, title), .Size = New Size(1000, 800), .StartPosition = FormStartPosition.CenterScreen, .Tag = report}
            Dim panel As New FlowLayoutPanel With {.Dock = DockStyle.Fill, .AutoScroll = True, .FlowDirection = FlowDirection.TopDown, .WrapContents = False, .BackColor = Color.DarkGray}
            For Each page In RenderPages()
                panel.Controls.Add(New PictureBox With {.Image = page, .Size = page.Size, .Margin = New Padding(10), .BorderStyle = BorderStyle.FixedSingle})
            Next
            frm.Controls.Add(panel)
            AddHandler frm.FormClosed, Sub() frm.Dispose()
            frm.Show()
        End Sub
    End Class

End Namespace
