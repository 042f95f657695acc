' Stand-in for DevExpress WinForms, written for ObdeBex from the program's own callers.
' Reports: bands of labels, tables, subreports and embedded controls laid out on pages. Building a report
' raises BeforePrint and DataSourceDemanded, prints the detail band once per row of DataSource/DataMember
' with the bound texts, and the preview draws the result.
Imports System.Drawing.Printing
Imports System.Globalization
Imports DevExpress.Utils
Imports DevExpress.XtraPrinting

Namespace DevExpress.XtraReports

    Public Enum ScriptLanguage
        VisualBasic
    End Enum

End Namespace

Namespace DevExpress.XtraReports.Parameters

    Public Class Parameter
        Private _value As Object
        Private _valueSet As Boolean

        Public Property Name As String = ""
        Public Property Description As String = ""
        Public Property Type As Type = GetType(String)
        Public Property ValueInfo As String = ""
        Public Property Visible As Boolean = True

        ''' <summary>The value given by code, else ValueInfo read as Type.</summary>
        Public Property Value As Object
            Get
                If _valueSet Then Return _value
                Try
                    Return Convert.ChangeType(ValueInfo, Type, CultureInfo.InvariantCulture)
                Catch ex As Exception
                    Return ValueInfo
                End Try
            End Get
            Set(value As Object)
                _value = value
                _valueSet = True
            End Set
        End Property
    End Class

    Public Class ParameterCollection
        Inherits System.Collections.ObjectModel.Collection(Of Parameter)

        Default Public Overloads ReadOnly Property Item(name As String) As Parameter
            Get
                Return Me.FirstOrDefault(Function(p) String.Equals(p.Name, name, StringComparison.OrdinalIgnoreCase))
            End Get
        End Property

        Public Sub AddRange(parameters As Parameter())
            For Each p In parameters
                Add(p)
            Next
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraReports.UI

    Public Enum ReportUnit
        HundredthsOfAnInch
        TenthsOfAMillimeter
    End Enum

    Public Class StylePriority
        Public Property UseFont As Boolean = True
        Public Property UseTextAlignment As Boolean = True
        Public Property UseBorders As Boolean = True
        Public Property UseBackColor As Boolean = True
        Public Property UsePadding As Boolean = True
    End Class

    ''' <summary>Binds a property (Text) to "Table.Column" of a data source (the report's own when Nothing).</summary>
    Public Class XRBinding
        Public ReadOnly Property PropertyName As String
        Public ReadOnly Property DataSource As Object
        Public ReadOnly Property DataMember As String
        Public ReadOnly Property FormatString As String

        Public Sub New(propertyName As String, dataSource As Object, dataMember As String, Optional formatString As String = "")
            Me.PropertyName = propertyName
            Me.DataSource = dataSource
            Me.DataMember = dataMember
            Me.FormatString = formatString
        End Sub
    End Class

    ''' <summary>A control's bindings; a binding added for a property replaces the one it had.</summary>
    Public Class XRBindingCollection
        Inherits System.Collections.ObjectModel.Collection(Of XRBinding)

        Public Overloads Sub Add(propertyName As String, dataSource As Object, dataMember As String, Optional formatString As String = "")
            Add(New XRBinding(propertyName, dataSource, dataMember, formatString))
        End Sub

        Public Sub AddRange(bindings As XRBinding())
            For Each b In bindings
                Add(b)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As XRBinding)
            Dim old = Me.FirstOrDefault(Function(b) String.Equals(b.PropertyName, item.PropertyName, StringComparison.OrdinalIgnoreCase))
            If old IsNot Nothing Then
                index = IndexOf(old)
                RemoveAt(index)
            End If
            MyBase.InsertItem(Math.Min(index, Count), item)
        End Sub
    End Class

    ''' <summary>One drawn piece of a built report: a text box or a picture, in hundredths of an inch.</summary>
    Friend Class PrintItem
        Public Bounds As RectangleF
        Public Text As String
        Public Font As Font
        Public Alignment As TextAlignment
        Public Padding As PaddingInfo
        Public Borders As BorderSide
        Public BackColor As Color
        Public Image As Image

        Public Sub Draw(g As Graphics, dy As Single)
            Dim r = Bounds
            r.Offset(0, dy)
            If Not BackColor.IsEmpty AndAlso BackColor <> Color.Transparent Then
                Using b As New SolidBrush(BackColor)
                    g.FillRectangle(b, r)
                End Using
            End If
            If Image IsNot Nothing Then g.DrawImage(Image, r)
            If Not String.IsNullOrEmpty(Text) Then
                Dim inner = r
                If Padding IsNot Nothing AndAlso Padding.Dpi > 0 Then
                    inner = New RectangleF(r.X + Padding.Left * 100 / Padding.Dpi, r.Y + Padding.Top * 100 / Padding.Dpi,
                        r.Width - (Padding.Left + Padding.Right) * 100 / Padding.Dpi, r.Height - (Padding.Top + Padding.Bottom) * 100 / Padding.Dpi)
                End If
                Using sf As New StringFormat(StringFormatFlags.LineLimit)
                    sf.Alignment = If(Alignment = TextAlignment.TopLeft, StringAlignment.Near, If(Alignment = TextAlignment.MiddleRight, StringAlignment.Far, StringAlignment.Center))
                    sf.LineAlignment = If(Alignment = TextAlignment.MiddleCenter OrElse Alignment = TextAlignment.MiddleRight, StringAlignment.Center, StringAlignment.Near)
                    g.DrawString(Text, If(Font, Control.DefaultFont), Brushes.Black, inner, sf)
                End Using
            End If
            BrickGraphics.DrawBorders(g, r, Borders, Color.Black)
        End Sub
    End Class

    ''' <summary>What a control prints against: its report, the current data row, the place and the parent's look.</summary>
    Friend Class PrintContext
        Public Report As XtraReport
        Public Row As Object
        Public Items As List(Of PrintItem)
        Public Origin As PointF
        Public Scale As Single
        Public Font As Font
        Public Alignment As TextAlignment
        Public Borders As BorderSide
        Public BackColor As Color
        Public Padding As PaddingInfo

        Public Function Child(c As XRControl) As PrintContext
            Dim x = CType(MemberwiseClone(), PrintContext)
            If c._font IsNot Nothing Then x.Font = c._font
            If c._alignment.HasValue Then x.Alignment = c._alignment.Value
            If c._borders.HasValue Then x.Borders = c._borders.Value
            If Not c.BackColor.IsEmpty Then x.BackColor = c.BackColor
            If c._padding IsNot Nothing Then x.Padding = c._padding
            Return x
        End Function

        Public Function ToPage(location As PointFloat, size As SizeF) As RectangleF
            Dim x = If(location Is Nothing, 0, location.X), y = If(location Is Nothing, 0, location.Y)
            Return New RectangleF(Origin.X + x * Scale, Origin.Y + y * Scale, size.Width * Scale, size.Height * Scale)
        End Function
    End Class

    Public Class XRControl
        Inherits Component
        Friend _font As Font
        Friend _alignment As TextAlignment?
        Friend _borders As BorderSide?
        Friend _padding As PaddingInfo

        Public Property Name As String = ""
        Public Property Dpi As Single = 100
        Public Property LocationFloat As New PointFloat(0, 0)
        Public Property SizeF As SizeF = New SizeF(100, 25)
        Public Property Text As String = ""
        Public Property BackColor As Color = Color.Empty
        Public ReadOnly Property StylePriority As New StylePriority
        Public ReadOnly Property DataBindings As New XRBindingCollection

        Public Event BeforePrint As PrintEventHandler

        Public Property Font As Font
            Get
                Return If(_font, Control.DefaultFont)
            End Get
            Set(value As Font)
                _font = value
            End Set
        End Property

        Public Property TextAlignment As TextAlignment
            Get
                Return _alignment.GetValueOrDefault(TextAlignment.TopLeft)
            End Get
            Set(value As TextAlignment)
                _alignment = value
            End Set
        End Property

        Public Property Borders As BorderSide
            Get
                Return _borders.GetValueOrDefault(BorderSide.None)
            End Get
            Set(value As BorderSide)
                _borders = value
            End Set
        End Property

        Public Property Padding As PaddingInfo
            Get
                Return If(_padding, New PaddingInfo())
            End Get
            Set(value As PaddingInfo)
                _padding = value
            End Set
        End Property

        Friend Sub OnBeforePrint()
            RaiseEvent BeforePrint(Me, New PrintEventArgs())
        End Sub

        ''' <summary>The Text the bindings give for the current row, or the Text set.</summary>
        Friend Function BoundText(ctx As PrintContext) As String
            Dim b = DataBindings.FirstOrDefault(Function(x) String.Equals(x.PropertyName, "Text", StringComparison.OrdinalIgnoreCase))
            If b Is Nothing Then Return Text
            Dim v = ctx.Report.BindingValue(If(b.DataSource, ctx.Report.DataSource), b.DataMember, ctx.Row)
            If v Is Nothing OrElse TypeOf v Is DBNull Then Return ""
            If String.IsNullOrEmpty(b.FormatString) Then Return Convert.ToString(v, CultureInfo.CurrentCulture)
            Return String.Format(CultureInfo.CurrentCulture, b.FormatString, v)
        End Function

        ''' <summary>Adds what this control prints; returns the bottom of what it printed.</summary>
        Friend Overridable Function Print(ctx As PrintContext) As Single
            Dim c = ctx.Child(Me)
            Dim r = ctx.ToPage(LocationFloat, SizeF)
            ctx.Items.Add(New PrintItem With {.Bounds = r, .Text = BoundText(ctx), .Font = c.Font, .Alignment = c.Alignment,
                .Padding = c.Padding, .Borders = c.Borders, .BackColor = c.BackColor})
            Return r.Bottom
        End Function
    End Class

    Public Class XRLabel
        Inherits XRControl
        Public Property Multiline As Boolean
    End Class

    Public Class XRTableCell
        Inherits XRControl
        Public Property Weight As Double = 1
    End Class

    Public Class XRTableCellCollection
        Inherits System.Collections.ObjectModel.Collection(Of XRTableCell)

        Public Sub AddRange(cells As XRTableCell())
            For Each c In cells
                Add(c)
            Next
        End Sub
    End Class

    Public Class XRTableRow
        Inherits XRControl
        Public Property Weight As Double = 1
        Public ReadOnly Property Cells As New XRTableCellCollection
    End Class

    Public Class XRTableRowCollection
        Inherits System.Collections.ObjectModel.Collection(Of XRTableRow)

        Public Sub AddRange(rows As XRTableRow())
            For Each r In rows
                Add(r)
            Next
        End Sub
    End Class

    ''' <summary>Rows share the table's height and cells its width by their weights.</summary>
    Public Class XRTable
        Inherits XRControl
        Implements ISupportInitialize
        Public ReadOnly Property Rows As New XRTableRowCollection

        Friend Overrides Function Print(ctx As PrintContext) As Single
            Dim c = ctx.Child(Me)
            Dim r = ctx.ToPage(LocationFloat, SizeF)
            Dim rowWeights = Rows.Sum(Function(x) x.Weight)
            Dim y = r.Top
            For Each row In Rows
                Dim rc = c.Child(row)
                Dim h = CSng(r.Height * row.Weight / If(rowWeights = 0, 1, rowWeights))
                Dim cellWeights = row.Cells.Sum(Function(x) x.Weight)
                Dim x0 = r.Left
                For Each cell In row.Cells
                    Dim cc = rc.Child(cell)
                    Dim w = CSng(r.Width * cell.Weight / If(cellWeights = 0, 1, cellWeights))
                    ctx.Items.Add(New PrintItem With {.Bounds = New RectangleF(x0, y, w, h), .Text = cell.BoundText(ctx), .Font = cc.Font,
                        .Alignment = cc.Alignment, .Padding = cc.Padding, .Borders = cc.Borders, .BackColor = cc.BackColor})
                    x0 += w
                Next
                y += h
            Next
            Return r.Bottom
        End Function

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>Prints another report in its place; that report is built (and raises its events) each time.</summary>
    Public Class XRSubreport
        Inherits XRControl
        Public Property Id As Integer
        Public Property ReportSource As XtraReport

        Friend Overrides Function Print(ctx As PrintContext) As Single
            Dim r = ctx.ToPage(LocationFloat, SizeF)
            If ReportSource Is Nothing Then Return r.Bottom
            Dim height = ReportSource.Build(ctx.Items, r.Location, Single.MaxValue)
            Return Math.Max(r.Bottom, r.Top + height)
        End Function
    End Class

    ''' <summary>Prints a WinForms control (a chart, a gauge) as its picture.</summary>
    Public Class WinControlContainer
        Inherits XRControl
        Public Property WinControl As Control

        Friend Overrides Function Print(ctx As PrintContext) As Single
            Dim r = ctx.ToPage(LocationFloat, SizeF)
            If WinControl IsNot Nothing AndAlso WinControl.Width > 0 AndAlso WinControl.Height > 0 Then
                Dim bmp As New Bitmap(WinControl.Width, WinControl.Height)
                WinControl.DrawToBitmap(bmp, New Rectangle(0, 0, bmp.Width, bmp.Height))
                ctx.Items.Add(New PrintItem With {.Bounds = r, .Image = bmp})
            End If
            Return r.Bottom
        End Function
    End Class

    Public Class XRControlCollection
        Inherits System.Collections.ObjectModel.Collection(Of XRControl)

        Public Sub AddRange(controls As XRControl())
            For Each c In controls
                If Not Contains(c) Then Add(c)
            Next
        End Sub
    End Class

    Public Class Band
        Inherits XRControl
        Public Property HeightF As Single = 100
        Public ReadOnly Property Controls As New XRControlCollection
    End Class

    Public Class DetailBand
        Inherits Band
    End Class

    Public Class ReportHeaderBand
        Inherits Band
    End Class

    Public Class TopMarginBand
        Inherits Band
    End Class

    Public Class BottomMarginBand
        Inherits Band
    End Class

    Public Class BandCollection
        Inherits System.Collections.ObjectModel.Collection(Of Band)

        Public Sub AddRange(bands As Band())
            For Each b In bands
                Add(b)
            Next
        End Sub
    End Class

    Public Class XtraReport
        Inherits Band
        Implements ISupportInitialize

        Private built As List(Of PrintItem)
        Private builtPageHeight As Single

        Public Sub New()
            Dpi = 100
        End Sub

        Public ReadOnly Property Bands As New BandCollection
        Public ReadOnly Property Parameters As New Parameters.ParameterCollection
        Public Property DataSource As Object
        Public Property DataMember As String = ""
        Public Property Margins As New Margins(100, 100, 100, 100)
        Public Property PageWidth As Integer = 850
        Public Property PageHeight As Integer = 1100
        Public Property Landscape As Boolean
        Public Property PaperKind As PaperKind = PaperKind.Letter
        Public Property ReportUnit As ReportUnit = ReportUnit.HundredthsOfAnInch
        Public Property ScriptLanguage As ScriptLanguage = ScriptLanguage.VisualBasic
        Public Property Version As String = ""

        Public ReadOnly Property Report As XtraReport
            Get
                Return Me
            End Get
        End Property

        Public Event DataSourceDemanded As EventHandler

        ''' <summary>The value of "Table.Column" (or "Column") for a data row: the current row when the table is the report's DataMember, else the table's first row.</summary>
        Friend Function BindingValue(source As Object, member As String, row As Object) As Object
            Dim dot = member.LastIndexOf("."c)
            Dim table = If(dot < 0, "", member.Substring(0, dot)), column = member.Substring(dot + 1)
            Dim item = row
            If Not String.Equals(table, If(DataMember, ""), StringComparison.OrdinalIgnoreCase) OrElse source IsNot DataSource Then
                Dim list = TryCast(ListBindingHelper.GetList(source, table), IList)
                item = If(list IsNot Nothing AndAlso list.Count > 0, list(0), Nothing)
            End If
            If item Is Nothing Then Return Nothing
            Dim pd = TypeDescriptor.GetProperties(item).Find(column, True)
            Return If(pd Is Nothing, Nothing, pd.GetValue(item))
        End Function

        Private Function ToPrintUnits(v As Single) As Single
            Return v * 100 / If(Dpi > 0, Dpi, 100)
        End Function

        ''' <summary>Raises BeforePrint and DataSourceDemanded, then lays the bands out from origin down:
        ''' report header, the detail band per data row (once when there are none); a band that does not fit
        ''' on the page goes to the next. Returns the height used.</summary>
        Friend Function Build(items As List(Of PrintItem), origin As PointF, pageHeight As Single) As Single
            OnBeforePrint()
            RaiseEvent DataSourceDemanded(Me, EventArgs.Empty)
            Dim rows As New List(Of Object)
            Dim list = If(DataSource Is Nothing, Nothing, TryCast(ListBindingHelper.GetList(DataSource, If(DataMember, "")), IEnumerable))
            If list IsNot Nothing Then rows.AddRange(list.Cast(Of Object)())
            If rows.Count = 0 Then rows.Add(Nothing)
            Dim y As Single = 0
            Dim scale = 100 / If(Dpi > 0, Dpi, 100)
            Dim printBand =
                Sub(band As Band, row As Object)
                    band.OnBeforePrint()
                    Dim h = ToPrintUnits(band.HeightF)
                    If pageHeight < Single.MaxValue Then
                        Dim pageTop = CSng(Math.Floor(y / pageHeight) * pageHeight)
                        If y > pageTop AndAlso y + h > pageTop + pageHeight Then y = pageTop + pageHeight
                    End If
                    Dim ctx = New PrintContext With {.Report = Me, .Row = row, .Items = items, .Origin = New PointF(origin.X, origin.Y + y), .Scale = scale,
                        .Font = Font, .Alignment = TextAlignment, .Borders = Borders, .BackColor = BackColor, .Padding = Padding}.Child(band)
                    Dim bottom = origin.Y + y + h
                    For Each c In band.Controls
                        bottom = Math.Max(bottom, c.Print(ctx.Child(c)))
                    Next
                    y = bottom - origin.Y
                End Sub
            For Each band In Bands.OfType(Of ReportHeaderBand)()
                printBand(band, rows(0))
            Next
            For Each band In Bands.OfType(Of DetailBand)()
                For Each row In rows
                    printBand(band, row)
                Next
            Next
            Return y
        End Function

        ''' <summary>The page setup in hundredths of an inch.</summary>
        Friend Function CreateDocument() As PageDocument
            Dim w = CInt(ToPrintUnits(PageWidth)), h = CInt(ToPrintUnits(PageHeight))
            Dim doc As New PageDocument With {.DocumentName = If(Name <> "", Name, [GetType]().Name), .PaperSize = New Size(Math.Min(w, h), Math.Max(w, h)), .Landscape = Landscape,
                .PageMargins = New Margins(CInt(ToPrintUnits(Margins.Left)), CInt(ToPrintUnits(Margins.Right)), CInt(ToPrintUnits(Margins.Top)), CInt(ToPrintUnits(Margins.Bottom)))}
            Dim contentHeight = doc.MarginBounds.Height
            If built Is Nothing OrElse builtPageHeight <> contentHeight Then
                built = New List(Of PrintItem)
                builtPageHeight = contentHeight
                Build(built, PointF.Empty, contentHeight)
            End If
            Dim page = 0
            AddHandler doc.BeginPrint, Sub() page = 0
            AddHandler doc.PrintPage,
                Sub(s, e)
                    Dim top = page * contentHeight
                    e.Graphics.TranslateTransform(e.MarginBounds.Left, e.MarginBounds.Top)
                    For Each item In built.Where(Function(i) i.Bounds.Top >= top AndAlso i.Bounds.Top < top + contentHeight)
                        item.Draw(e.Graphics, -top)
                    Next
                    page += 1
                    e.HasMorePages = built.Any(Function(i) i.Bounds.Top >= page * contentHeight)
                End Sub
            Return doc
        End Function

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>Builds the report and shows it in a print preview window.</summary>
    Public Class ReportPrintTool
        Private ReadOnly report As XtraReport

        Public Sub New(report As XtraReport)
            Me.report = report
        End Sub

        Public Sub ShowPreview()
            Dim doc = report.CreateDocument()
            doc.ShowPreview(doc.DocumentName, report)
        End Sub
    End Class

End Namespace
