' Stand-in for DevExpress WinForms, written for ObdeBex from the program's own callers.
' A chart over its DataSource (a list, a BindingSource or a PivotGridControl): the designer's series and
' the series made from SeriesTemplate take their points from the rows; drawn as plain bars or lines.
Imports System.Globalization
Imports DevExpress.Utils
Imports DevExpress.XtraPivotGrid

Namespace DevExpress.XtraCharts

    Public Enum ViewType
        Bar
        Line
    End Enum

    Public Enum ScaleType
        Qualitative
        Numerical
        Auto
    End Enum

    Public Enum ScaleMode
        Automatic
    End Enum

    Public Enum NumericFormat
        General
        Number
        FixedPoint
    End Enum

    Public Enum DashStyle
        Solid
        Dash
        Dot
        DashDot
    End Enum

    Public Class LineStyle
        Public Property DashStyle As DashStyle = DashStyle.Solid
    End Class

    Public MustInherit Class Indicator
        Public Property Name As String = ""
    End Class

    ''' <summary>A least-squares line through the points of the series whose view holds it.</summary>
    Public Class RegressionLine
        Inherits Indicator
        Public ReadOnly Property LineStyle As New LineStyle

        Public Sub New(name As String)
            Me.Name = name
        End Sub
    End Class

    Public Class IndicatorCollection
        Inherits System.Collections.ObjectModel.Collection(Of Indicator)
    End Class

    Public MustInherit Class SeriesViewBase
        Implements ISupportInitialize
        Public Property Color As Color = Color.Empty
        Public ReadOnly Property Indicators As New IndicatorCollection

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class BarSeriesView
        Inherits SeriesViewBase
    End Class

    Public Class LineSeriesView
        Inherits SeriesViewBase
    End Class

    Public Class SeriesPoint
        Public ReadOnly Property Argument As Object
        Public ReadOnly Property Value As Double

        Public Sub New(argument As Object, value As Double)
            Me.Argument = argument
            Me.Value = value
        End Sub
    End Class

    ''' <summary>What series take their data by: the argument column and the value column(s), ";"-separated.</summary>
    Public Class SeriesBase
        Implements ISupportInitialize
        Public Property ArgumentDataMember As String = ""
        Public Property ValueDataMembersSerializable As String = ""
        Public Property ArgumentScaleType As ScaleType = ScaleType.Auto

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class Series
        Inherits SeriesBase
        Private _view As SeriesViewBase = New BarSeriesView
        Friend Owner As ChartControl

        Public Property Name As String = ""
        Public Property LegendText As String = ""
        Public Property LabelsVisibility As DefaultBoolean = DefaultBoolean.Default
        Public ReadOnly Property Points As New List(Of SeriesPoint)

        Public Property View As SeriesViewBase
            Get
                Return _view
            End Get
            Set(value As SeriesViewBase)
                _view = value
                If Owner IsNot Nothing Then Owner.Invalidate()
            End Set
        End Property

        ''' <summary>Replaces the view by a new one of the given type.</summary>
        Public Sub ChangeView(viewType As ViewType)
            View = If(viewType = ViewType.Line, CType(New LineSeriesView, SeriesViewBase), New BarSeriesView)
        End Sub

        Friend ReadOnly Property Title As String
            Get
                Return If(String.IsNullOrEmpty(LegendText), Name, LegendText)
            End Get
        End Property
    End Class

    Public Class SeriesCollection
        Inherits System.Collections.ObjectModel.Collection(Of Series)
        Private ReadOnly owner As ChartControl

        Friend Sub New(owner As ChartControl)
            Me.owner = owner
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As Series)
            MyBase.InsertItem(index, item)
            item.Owner = owner
        End Sub
    End Class

    Public Class AxisTitle
        Public Property Text As String = ""
    End Class

    Public Class NumericOptions
        Public Property Format As NumericFormat = NumericFormat.General
        Public Property Precision As Integer = 2

        Friend Function FormatValue(v As Double) As String
            Select Case Format
                Case NumericFormat.Number : Return v.ToString("N" & Precision, CultureInfo.CurrentCulture)
                Case NumericFormat.FixedPoint : Return v.ToString("F" & Precision, CultureInfo.CurrentCulture)
                Case Else : Return v.ToString(CultureInfo.CurrentCulture)
            End Select
        End Function
    End Class

    Public Class AxisLabel
        Public ReadOnly Property NumericOptions As New NumericOptions
    End Class

    Public Class NumericScaleOptions
        ''' <summary>
        ''' ScaleMode and AutoGrid are never read in this stub: value ticks always step by 1, 2 or 5
        ''' times a power of ten, unlike DevExpress, where these options govern the grid.
        ''' </summary>
        Public Property ScaleMode As ScaleMode = ScaleMode.Automatic
        Public Property AutoGrid As Boolean = True
    End Class

    Public Class Axis
        Public ReadOnly Property Title As New AxisTitle
        Public ReadOnly Property Label As New AxisLabel
        Public ReadOnly Property NumericScaleOptions As New NumericScaleOptions
        ''' <summary>
        ''' Stored only; this stub draws a single plot area, unlike DevExpress, where this places
        ''' the axis in the named panes.
        ''' </summary>
        Public Property VisibleInPanesSerializable As String = ""
    End Class

    Public MustInherit Class Diagram
    End Class

    Public Class XYDiagram
        Inherits Diagram
        Implements ISupportInitialize
        Public ReadOnly Property AxisX As New Axis
        Public ReadOnly Property AxisY As New Axis

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class Legend
        ''' <summary>
        ''' Never read in this stub: the legend is always capped at 30% of the drawing width. In
        ''' DevExpress, this percentage limits the legend's width.
        ''' </summary>
        Public Property MaxHorizontalPercentage As Double = 100
    End Class

    Public Class ChartControl
        Inherits Control
        Implements ISupportInitialize

        ''' <summary>
        ''' Series without a view color of their own take these colors in series order, wrapping
        ''' after ten. These are not DevExpress's chart palettes.
        ''' </summary>
        Private Shared ReadOnly Palette As Color() = {Color.SteelBlue, Color.DarkOrange, Color.ForestGreen, Color.Firebrick, Color.MediumPurple, Color.SaddleBrown, Color.HotPink, Color.Gray, Color.Olive, Color.DarkCyan}
        Private _dataSource As Object
        Private boundList As IBindingList
        Private boundPivot As PivotGridControl
        Private designerSeries As Global.DevExpress.XtraCharts.Series() = {}
        Private ReadOnly _series As SeriesCollection
        Private dirty As Boolean = True
        Private building As Boolean
        Private raising As Boolean
        Private initializing As Boolean
        Private refreshQueued As Boolean

        ''' <summary>Raised after the series and points were made again from the data.</summary>
        Public Event BoundDataChanged As EventHandler

        Public Sub New()
            _series = New SeriesCollection(Me)
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw Or ControlStyles.UserPaint, True)
            BackColor = Color.White
        End Sub

        Public ReadOnly Property SeriesTemplate As New SeriesBase
        Public Property Diagram As Diagram = New XYDiagram
        Public ReadOnly Property Legend As New Legend
        Public Property SeriesDataMember As String = ""
        Public Property DataAdapter As Object
        Public Property AutoBindingSettingsEnabled As Boolean = True
        Public Property AutoLayoutSettingsEnabled As Boolean = True

        ''' <summary>All series: the designer's, then those made from SeriesTemplate per SeriesDataMember value.</summary>
        Public ReadOnly Property Series As SeriesCollection
            Get
                EnsureData()
                Return _series
            End Get
        End Property

        Public Property SeriesSerializable As Global.DevExpress.XtraCharts.Series()
            Get
                Return designerSeries
            End Get
            Set(value As Global.DevExpress.XtraCharts.Series())
                designerSeries = If(value, {})
                MarkDirty()
            End Set
        End Property

        Public Property DataSource As Object
            Get
                Return _dataSource
            End Get
            Set(value As Object)
                If value Is _dataSource Then Return
                If boundList IsNot Nothing Then RemoveHandler boundList.ListChanged, AddressOf Source_Changed
                If boundPivot IsNot Nothing Then RemoveHandler boundPivot.DataChanged, AddressOf Source_Changed
                _dataSource = value
                boundPivot = TryCast(value, PivotGridControl)
                boundList = If(boundPivot IsNot Nothing OrElse value Is Nothing, Nothing, TryCast(ListBindingHelper.GetList(value), IBindingList))
                If boundList IsNot Nothing Then AddHandler boundList.ListChanged, AddressOf Source_Changed
                If boundPivot IsNot Nothing Then AddHandler boundPivot.DataChanged, AddressOf Source_Changed
                MarkDirty()
            End Set
        End Property

        Private Sub Source_Changed(sender As Object, e As EventArgs)
            MarkDirty()
        End Sub

        Private Sub MarkDirty()
            dirty = True
            Invalidate()
            If IsHandleCreated AndAlso Not refreshQueued AndAlso Not initializing Then
                refreshQueued = True
                BeginInvoke(New MethodInvoker(Sub()
                                                  refreshQueued = False
                                                  EnsureData()
                                              End Sub))
            End If
        End Sub

        ''' <summary>Makes the series and their points again from the data when it changed, then raises BoundDataChanged.</summary>
        Private Sub EnsureData()
            If Not dirty OrElse building OrElse raising OrElse initializing OrElse IsDisposed Then Return
            building = True
            dirty = False
            Try
                Dim list As Object = Nothing
                If boundPivot IsNot Nothing Then
                    list = boundPivot.ChartTable().DefaultView
                ElseIf _dataSource IsNot Nothing Then
                    list = ListBindingHelper.GetList(_dataSource)
                End If
                Dim items As New List(Of Object)
                If TypeOf list Is IEnumerable Then items.AddRange(CType(list, IEnumerable).Cast(Of Object)())
                Dim props = If(list Is Nothing, New PropertyDescriptorCollection(Nothing), ListBindingHelper.GetListItemProperties(list))

                _series.Clear()
                For Each s In designerSeries
                    FillPoints(s, items, props)
                    _series.Add(s)
                Next
                Dim seriesProp = If(String.IsNullOrEmpty(SeriesDataMember), Nothing, props.Find(SeriesDataMember, True))
                If seriesProp IsNot Nothing Then
                    For Each group In items.GroupBy(Function(i) Convert.ToString(seriesProp.GetValue(i), CultureInfo.CurrentCulture))
                        Dim s As New Global.DevExpress.XtraCharts.Series With {.Name = group.Key, .ArgumentDataMember = SeriesTemplate.ArgumentDataMember,
                            .ValueDataMembersSerializable = SeriesTemplate.ValueDataMembersSerializable, .ArgumentScaleType = SeriesTemplate.ArgumentScaleType}
                        FillPoints(s, group.ToList(), props)
                        _series.Add(s)
                    Next
                End If
            Finally
                building = False
            End Try
            Invalidate()
            raising = True
            Try
                RaiseEvent BoundDataChanged(Me, EventArgs.Empty)
            Finally
                raising = False
            End Try
        End Sub

        Private Shared Sub FillPoints(s As Global.DevExpress.XtraCharts.Series, items As List(Of Object), props As PropertyDescriptorCollection)
            s.Points.Clear()
            Dim argProp = props.Find(If(s.ArgumentDataMember, ""), True)
            Dim valueName = If(s.ValueDataMembersSerializable, "").Split(";"c)(0)
            Dim valueProp = props.Find(valueName, True)
            If valueProp Is Nothing Then Return
            For Each item In items
                Dim v = valueProp.GetValue(item)
                If v Is Nothing OrElse TypeOf v Is DBNull Then Continue For
                Dim d As Double
                If Not Double.TryParse(Convert.ToString(v, CultureInfo.InvariantCulture), NumberStyles.Any, CultureInfo.InvariantCulture, d) Then Continue For
                s.Points.Add(New SeriesPoint(If(argProp Is Nothing, Nothing, argProp.GetValue(item)), d))
            Next
        End Sub

        ''' <summary>The arguments of all series, each series' order kept, in the pivot's row order when bound to one (numbers sorted when the scale is numerical).</summary>
        Private Function Arguments() As List(Of String)
            Dim args As New List(Of Object)
            For Each s In _series
                Dim last = -1
                For Each p In s.Points
                    Dim i = args.FindIndex(Function(a) Object.Equals(a, p.Argument))
                    If i < 0 Then
                        last += 1
                        args.Insert(last, p.Argument)
                    Else
                        last = i
                    End If
                Next
            Next
            If boundPivot IsNot Nothing Then
                Dim rows = Enumerable.Range(0, boundPivot.Result.RowCount).Select(Function(i) boundPivot.Result.RowHeader(i)).ToList()
                args = args.OrderBy(Function(a) rows.IndexOf(Convert.ToString(a, CultureInfo.CurrentCulture))).ToList()
            End If
            If _series.Count > 0 AndAlso _series(0).ArgumentScaleType = ScaleType.Numerical AndAlso args.All(Function(a) IsNumeric(a)) Then
                args = args.OrderBy(Function(a) Convert.ToDouble(a, CultureInfo.InvariantCulture)).ToList()
            End If
            Return args.Select(Function(a) Convert.ToString(a, CultureInfo.CurrentCulture)).Distinct().ToList()
        End Function

        ''' <summary>The chart's data as a table: the argument, then one column per series.</summary>
        Friend Function DataAsTable() As DataTable
            EnsureData()
            Dim t As New DataTable
            Dim xy = TryCast(Diagram, XYDiagram)
            t.Columns.Add("Argument", GetType(String)).Caption = If(xy IsNot Nothing AndAlso xy.AxisX.Title.Text <> "", xy.AxisX.Title.Text, "Argument")
            For i = 0 To _series.Count - 1
                t.Columns.Add("S" & i, GetType(Double)).Caption = _series(i).Title
            Next
            For Each arg In Arguments()
                Dim row = t.NewRow()
                row(0) = arg
                For i = 0 To _series.Count - 1
                    Dim p = _series(i).Points.FirstOrDefault(Function(x) Convert.ToString(x.Argument, CultureInfo.CurrentCulture) = arg)
                    If p IsNot Nothing Then row(i + 1) = p.Value
                Next
                t.Rows.Add(row)
            Next
            Return t
        End Function

        Public Sub ExportToXlsx(filePath As String)
            ' Writes the chart's data as a sheet with the argument column and one column per
            ' series. DevExpress instead puts a picture of the chart into the workbook.
            StubXlsx.Save(filePath, DataAsTable())
        End Sub

        Public Sub ShowPrintPreview()
            Dim doc As New DevExpress.XtraPrinting.PageDocument With {.DocumentName = Name, .Landscape = True}
            AddHandler doc.PrintPage, Sub(s, e) Render(e.Graphics, e.MarginBounds)
            doc.ShowPreview(Name)
        End Sub

        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            If dirty Then MarkDirty()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Render(e.Graphics, ClientRectangle)
        End Sub

        ''' <summary>Draws axes, the series as bars or lines, regression lines, labels and the legend into the rectangle.</summary>
        Friend Sub Render(g As Graphics, bounds As Rectangle)
            EnsureData()
            g.FillRectangle(Brushes.White, bounds)
            Dim xy = If(TryCast(Diagram, XYDiagram), New XYDiagram)
            Dim font = Me.Font
            Dim args = Arguments()
            Dim values = _series.SelectMany(Function(s) s.Points.Select(Function(p) p.Value)).ToList()
            Dim maxV = If(values.Count = 0, 1.0, Math.Max(0, values.Max())), minV = If(values.Count = 0, 0.0, Math.Min(0, values.Min()))
            If maxV = minV Then maxV = minV + 1
            ' round the range out to a step of 1, 2 or 5 times a power of ten
            Dim raw = (maxV - minV) / 5, power = Math.Pow(10, Math.Floor(Math.Log10(raw)))
            Dim tickStep = power * If(raw / power <= 1, 1, If(raw / power <= 2, 2, If(raw / power <= 5, 5, 10)))
            minV = Math.Floor(minV / tickStep) * tickStep
            maxV = Math.Ceiling(maxV / tickStep) * tickStep
            Dim ticks = CInt(Math.Round((maxV - minV) / tickStep))
            Dim legendWidth = If(_series.Count = 0, 0, CInt(Math.Min(bounds.Width * 0.3, _series.Max(Function(s) g.MeasureString(s.Title, font).Width) + 30)))
            Dim plot = New Rectangle(bounds.Left + 80, bounds.Top + 10, Math.Max(10, bounds.Width - 100 - legendWidth), Math.Max(10, bounds.Height - 60))
            Dim yOf = Function(v As Double) CSng(plot.Bottom - (v - minV) / (maxV - minV) * plot.Height)

            ' axes with the value ticks
            Using pen As New Pen(Color.Gray)
                For i = 0 To ticks
                    Dim v = minV + tickStep * i
                    Dim y = yOf(v)
                    g.DrawLine(Pens.Gainsboro, plot.Left, y, plot.Right, y)
                    Dim text = xy.AxisY.Label.NumericOptions.FormatValue(v)
                    Dim size = g.MeasureString(text, font)
                    g.DrawString(text, font, Brushes.Black, plot.Left - size.Width - 2, y - size.Height / 2)
                Next
                g.DrawLine(pen, plot.Left, plot.Top, plot.Left, plot.Bottom)
                g.DrawLine(pen, plot.Left, yOf(0), plot.Right, yOf(0))
            End Using
            If xy.AxisY.Title.Text <> "" Then
                Dim state = g.Save()
                g.TranslateTransform(bounds.Left + 2, plot.Top + plot.Height / 2)
                g.RotateTransform(-90)
                g.DrawString(xy.AxisY.Title.Text, font, Brushes.Black, -g.MeasureString(xy.AxisY.Title.Text, font).Width / 2, 0)
                g.Restore(state)
            End If
            If xy.AxisX.Title.Text <> "" Then g.DrawString(xy.AxisX.Title.Text, font, Brushes.Black, plot.Left + (plot.Width - g.MeasureString(xy.AxisX.Title.Text, font).Width) / 2, plot.Bottom + 22)
            If args.Count = 0 Then Return
            ' Every argument gets an equal slot, even when ArgumentScaleType is Numerical.
            ' DevExpress places numeric arguments along the axis by their value.
            Dim slot = plot.Width / CSng(args.Count)
            Dim labelStep = Math.Max(1, CInt(Math.Ceiling(args.Count * 60 / Math.Max(1.0F, plot.Width))))
            For i = 0 To args.Count - 1 Step labelStep
                Dim size = g.MeasureString(args(i), font)
                g.DrawString(args(i), font, Brushes.Black, plot.Left + slot * (i + 0.5F) - size.Width / 2, plot.Bottom + 3)
            Next

            Dim barSeries = _series.Where(Function(s) TypeOf s.View Is BarSeriesView).ToList()
            For si = 0 To _series.Count - 1
                Dim s = _series(si)
                Dim color = If(s.View.Color.IsEmpty, Palette(si Mod Palette.Length), s.View.Color)
                Dim centers As New List(Of PointF)
                For Each p In s.Points
                    Dim ai = args.IndexOf(Convert.ToString(p.Argument, CultureInfo.CurrentCulture))
                    Dim x As Single
                    If TypeOf s.View Is BarSeriesView Then
                        Dim bw = slot * 0.8F / barSeries.Count, bi = barSeries.IndexOf(s)
                        x = plot.Left + slot * ai + slot * 0.1F + bw * bi
                        Dim top = Math.Min(yOf(p.Value), yOf(0)), h = Math.Abs(yOf(p.Value) - yOf(0))
                        Using b As New SolidBrush(color)
                            g.FillRectangle(b, x, top, Math.Max(1, bw - 1), h)
                        End Using
                        x += bw / 2
                    Else
                        x = plot.Left + slot * (ai + 0.5F)
                    End If
                    centers.Add(New PointF(x, yOf(p.Value)))
                    If s.LabelsVisibility = DefaultBoolean.True Then
                        Dim text = xy.AxisY.Label.NumericOptions.FormatValue(p.Value)
                        g.DrawString(text, font, Brushes.Black, x - g.MeasureString(text, font).Width / 2, yOf(p.Value) - font.Height - 2)
                    End If
                Next
                If TypeOf s.View Is LineSeriesView Then
                    Using pen As New Pen(color, 2), b As New SolidBrush(color)
                        If centers.Count > 1 Then g.DrawLines(pen, centers.ToArray())
                        For Each c In centers
                            g.FillEllipse(b, c.X - 3, c.Y - 3, 6, 6)
                        Next
                    End Using
                End If
                Dim clip = g.Clip
                g.SetClip(plot)
                For Each line In s.View.Indicators.OfType(Of RegressionLine)()
                    DrawRegression(g, centers, color, line)
                Next
                g.Clip = clip
            Next

            ' legend
            Dim ly = plot.Top
            For si = 0 To _series.Count - 1
                Dim s = _series(si)
                Using b As New SolidBrush(If(s.View.Color.IsEmpty, Palette(si Mod Palette.Length), s.View.Color))
                    g.FillRectangle(b, plot.Right + 15, ly + 3, 10, 10)
                End Using
                g.DrawString(s.Title, font, Brushes.Black, plot.Right + 30, ly)
                ly += font.Height + 4
            Next
        End Sub

        Private Shared Sub DrawRegression(g As Graphics, pts As List(Of PointF), color As Color, line As RegressionLine)
            If pts.Count < 2 Then Return
            Dim n = pts.Count, sx = pts.Sum(Function(p) p.X), sy = pts.Sum(Function(p) p.Y)
            Dim sxx = pts.Sum(Function(p) p.X * p.X), sxy = pts.Sum(Function(p) p.X * p.Y)
            Dim den = n * sxx - sx * sx
            If den = 0 Then Return
            Dim k = (n * sxy - sx * sy) / den, q = (sy - k * sx) / n
            Using pen As New Pen(color, 1)
                pen.DashStyle = If(line.LineStyle.DashStyle = DashStyle.Solid, Drawing2D.DashStyle.Solid,
                    If(line.LineStyle.DashStyle = DashStyle.Dash, Drawing2D.DashStyle.Dash, If(line.LineStyle.DashStyle = DashStyle.Dot, Drawing2D.DashStyle.Dot, Drawing2D.DashStyle.DashDot)))
                g.DrawLine(pen, pts(0).X, k * pts(0).X + q, pts(n - 1).X, k * pts(n - 1).X + q)
            End Using
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            initializing = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            initializing = False
            MarkDirty()
        End Sub
    End Class

End Namespace
