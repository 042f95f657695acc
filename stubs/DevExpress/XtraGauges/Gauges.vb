' Stand-in for DevExpress WinForms, written for ObdeBex from the program's own callers.
' A circular gauge: an arc scale with coloured ranges, tick labels and a needle at the scale's Value,
' drawn plainly in the control (the gauge model is 250 x 250 units, fitted to the control).
Imports System.Globalization
Imports DevExpress.XtraGauges.Core.Base
Imports DevExpress.XtraGauges.Core.Drawing
Imports DevExpress.XtraGauges.Core.Model
Imports DevExpress.XtraGauges.Win.Gauges.Circular

Namespace DevExpress.XtraGauges.Base

    Public Interface IGauge
    End Interface

End Namespace

Namespace DevExpress.XtraGauges.Core.Base

    Public Class PointF2D
        Public Property X As Single
        Public Property Y As Single

        Public Sub New(x As Single, y As Single)
            Me.X = x
            Me.Y = y
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraGauges.Core.Drawing

    ''' <summary>A brush given as "Color:Name" or "Color:#RRGGBB".</summary>
    Public Class SolidBrushObject
        Public ReadOnly Property Color As Color

        Public Sub New(text As String)
            Dim value = If(text, "")
            If value.StartsWith("Color:", StringComparison.OrdinalIgnoreCase) Then value = value.Substring(6)
            Try
                Color = ColorTranslator.FromHtml(value)
            Catch ex As Exception
                Color = Color.Black
            End Try
        End Sub
    End Class

    Public Class RangeAppearance
        Public Property ContentBrush As SolidBrushObject
    End Class

    Public Class TextSpec
        Public Property Font As Font
        Public Property TextBrush As SolidBrushObject
    End Class

End Namespace

Namespace DevExpress.XtraGauges.Core.Model

    <Flags>
    Public Enum ArcShapeType
        [Default] = 0
        Thick = 1
        Rounded = 2
        Half = 4
    End Enum

    Public Enum BackgroundLayerShapeType
        CircularSector180 = 8
        CircularQuarter3 = 9
    End Enum

    <Flags>
    Public Enum ArcNeedleShapeType
        Medium = 1
        Spindle = 2
    End Enum

    <Flags>
    Public Enum NeedleShapeType
        CircleBase = 4
        CircleBase1 = 8
        Needle4 = 16
        Bar4 = 32
    End Enum

    <Flags>
    Public Enum SpindleCapShapeType
        ArcScale = 1
        Small = 2
        CircularFlat = 4
        Triangle3Inverted = 8
    End Enum

    Public Enum TickmarkShapeType
        Circular4
        Circular5
        Rectangular4
        Rectangular5
        Rectangular6
        Rectangular10
    End Enum

    Public Enum LabelOrientation
        Horizontal
        Centripetal
        SkewToScale
    End Enum

    Public Interface IRange
    End Interface

    Public Class ArcScaleRange
        Implements IRange
        Public Property Name As String = ""
        Public Property StartValue As Single
        Public Property EndValue As Single
        ''' <summary>
        ''' Draw never reads EndThickness in this stub, so a range keeps its StartThickness along
        ''' its whole arc, whereas DevExpress tapers the range from the start thickness to the end
        ''' thickness.
        ''' </summary>
        Public Property StartThickness As Single = 10
        Public Property EndThickness As Single = 10
        Public Property ShapeOffset As Single
        Public ReadOnly Property AppearanceRange As New RangeAppearance
    End Class

    Public Class RangeCollection
        Inherits System.Collections.ObjectModel.Collection(Of IRange)

        Public Sub AddRange(ranges As IRange())
            For Each r In ranges
                Add(r)
            Next
        End Sub
    End Class

    Public Class MajorTickmark
        Public Property FormatString As String = "{0}"
        Public Property ShapeOffset As Single
        Public Property ShapeType As TickmarkShapeType
        Public Property TextOrientation As LabelOrientation
    End Class

    Public Class MinorTickmark
        Public Property ShapeOffset As Single
        Public Property ShapeType As TickmarkShapeType
    End Class

End Namespace

Namespace DevExpress.XtraGauges.Win.Gauges.Circular

    Public MustInherit Class GaugeComponent
        Implements ISupportInitialize
        Public Property Name As String = ""
        Public Property ZOrder As Integer

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class ArcScaleComponent
        Inherits GaugeComponent
        Private _value As Single
        Friend Owner As CircularGauge

        Public Property Center As New PointF2D(125, 125)
        Public Property RadiusX As Single = 100
        Public Property RadiusY As Single = 100
        Public Property StartAngle As Single = -240
        Public Property EndAngle As Single = 60
        Public Property MinValue As Single
        Public Property MaxValue As Single = 100
        Public Property MajorTickCount As Integer = 11
        ''' <summary>
        ''' Draw never reads MinorTickCount, MinorTickmark, or the major tickmark's ShapeType and
        ''' TextOrientation. This stub draws only major ticks as plain strokes with upright labels,
        ''' where DevExpress also draws minor ticks and shapes and orients the marks and labels as
        ''' set.
        ''' </summary>
        Public Property MinorTickCount As Integer = 4
        Public ReadOnly Property MajorTickmark As New MajorTickmark
        Public ReadOnly Property MinorTickmark As New MinorTickmark
        Public ReadOnly Property AppearanceTickmarkText As New TextSpec
        Public ReadOnly Property Ranges As New RangeCollection

        ''' <summary>Where the needle points; setting it redraws the gauge.</summary>
        Public Property Value As Single
            Get
                Return _value
            End Get
            Set(value As Single)
                _value = value
                If Owner IsNot Nothing AndAlso Owner.Owner IsNot Nothing Then Owner.Owner.Invalidate()
            End Set
        End Property

        Friend Function AngleOf(v As Single) As Single
            Dim span = If(MaxValue = MinValue, 1, MaxValue - MinValue)
            Dim t = Math.Max(0, Math.Min(1, (v - MinValue) / span))
            Return StartAngle + t * (EndAngle - StartAngle)
        End Function
    End Class

    Public Class ArcScaleBackgroundLayerComponent
        Inherits GaugeComponent
        Public Property ArcScale As ArcScaleComponent
        Public Property ScaleCenterPos As PointF2D
        Public Property ShapeType As BackgroundLayerShapeType
        Public Property Size As SizeF
    End Class

    Public Class ArcScaleNeedleComponent
        Inherits GaugeComponent
        Public Property ArcScale As ArcScaleComponent
        Public Property EndOffset As Single
        Public Property ShapeType As NeedleShapeType
    End Class

    Public Class ArcScaleSpindleCapComponent
        Inherits GaugeComponent
        Public Property ArcScale As ArcScaleComponent
        Public Property ShapeType As SpindleCapShapeType
        Public Property Size As SizeF = New SizeF(20, 20)
    End Class

    Public Class ArcScaleComponentCollection
        Inherits System.Collections.ObjectModel.Collection(Of ArcScaleComponent)
        Private ReadOnly owner As CircularGauge

        Friend Sub New(owner As CircularGauge)
            Me.owner = owner
        End Sub

        Public Sub AddRange(scales As ArcScaleComponent())
            For Each s In scales
                s.Owner = owner
                Add(s)
            Next
        End Sub
    End Class

    Public Class ArcScaleNeedleComponentCollection
        Inherits System.Collections.ObjectModel.Collection(Of ArcScaleNeedleComponent)

        Public Sub AddRange(needles As ArcScaleNeedleComponent())
            For Each n In needles
                Add(n)
            Next
        End Sub
    End Class

    Public Class ArcScaleSpindleCapComponentCollection
        Inherits System.Collections.ObjectModel.Collection(Of ArcScaleSpindleCapComponent)

        Public Sub AddRange(caps As ArcScaleSpindleCapComponent())
            For Each c In caps
                Add(c)
            Next
        End Sub
    End Class

    Public Class ArcScaleBackgroundLayerComponentCollection
        Inherits System.Collections.ObjectModel.Collection(Of ArcScaleBackgroundLayerComponent)

        Public Sub AddRange(layers As ArcScaleBackgroundLayerComponent())
            For Each l In layers
                Add(l)
            Next
        End Sub
    End Class

    Public Class CircularGauge
        Inherits GaugeComponent
        Implements DevExpress.XtraGauges.Base.IGauge
        Friend Owner As Control

        Public Sub New()
            Scales = New ArcScaleComponentCollection(Me)
        End Sub

        Public Property Bounds As Rectangle
        Public Property AutoSize As DevExpress.Utils.DefaultBoolean = DevExpress.Utils.DefaultBoolean.Default
        Public ReadOnly Property Scales As ArcScaleComponentCollection
        Public ReadOnly Property Needles As New ArcScaleNeedleComponentCollection
        Public ReadOnly Property SpindleCaps As New ArcScaleSpindleCapComponentCollection
        ''' <summary>
        ''' Background layers are kept but never drawn in this stub, unlike DevExpress, which paints
        ''' them behind the scale. ZOrder is also unused here, so the drawing order is always
        ''' ranges, ticks, needles, then caps.
        ''' </summary>
        Public ReadOnly Property BackgroundLayers As New ArcScaleBackgroundLayerComponentCollection

        ''' <summary>Draws the scales (ranges, ticks, labels), the needles at their scale's Value and the caps.</summary>
        Friend Sub Draw(g As Graphics, area As Rectangle)
            Dim k = Math.Min(area.Width, area.Height) / 250.0F
            Dim ox = area.Left + (area.Width - 250 * k) / 2, oy = area.Top + (area.Height - 250 * k) / 2
            Dim pt = Function(s As ArcScaleComponent, angle As Single, radius As Single) New PointF(
                ox + (s.Center.X + radius * CSng(Math.Cos(angle * Math.PI / 180))) * k,
                oy + (s.Center.Y + radius * s.RadiusY / s.RadiusX * CSng(Math.Sin(angle * Math.PI / 180))) * k)
            For Each s In Scales
                Dim box = New RectangleF(ox + (s.Center.X - s.RadiusX) * k, oy + (s.Center.Y - s.RadiusY) * k, 2 * s.RadiusX * k, 2 * s.RadiusY * k)
                For Each r In s.Ranges.OfType(Of ArcScaleRange)()
                    Dim a0 = s.AngleOf(r.StartValue), a1 = s.AngleOf(r.EndValue)
                    Using pen As New Pen(If(r.AppearanceRange.ContentBrush Is Nothing, Color.Gray, r.AppearanceRange.ContentBrush.Color), Math.Max(1, r.StartThickness * k))
                        Dim inset = (r.ShapeOffset + r.StartThickness / 2) * k
                        g.DrawArc(pen, RectangleF.Inflate(box, -inset, -inset), a0, a1 - a0)
                    End Using
                Next
                Using pen As New Pen(Color.DimGray, 1)
                    g.DrawArc(pen, box, s.StartAngle, s.EndAngle - s.StartAngle)
                End Using
                Dim font = If(s.AppearanceTickmarkText.Font, SystemFonts.DefaultFont)
                Dim textColor = If(s.AppearanceTickmarkText.TextBrush Is Nothing, Color.Black, s.AppearanceTickmarkText.TextBrush.Color)
                Dim majors = Math.Max(2, s.MajorTickCount)
                Using pen As New Pen(textColor, 2), brush As New SolidBrush(textColor)
                    For i = 0 To majors - 1
                        Dim v = s.MinValue + (s.MaxValue - s.MinValue) * i / (majors - 1)
                        Dim a = s.AngleOf(v)
                        g.DrawLine(pen, pt(s, a, s.RadiusX), pt(s, a, s.RadiusX - 8))
                        Dim text = String.Format(CultureInfo.CurrentCulture, s.MajorTickmark.FormatString, v)
                        Dim size = g.MeasureString(text, font)
                        Dim p = pt(s, a, s.RadiusX - 8 - 12)
                        g.DrawString(text, font, brush, p.X - size.Width / 2, p.Y - size.Height / 2)
                    Next
                End Using
            Next
            ' Needle and spindle cap ShapeType values are ignored here. Each needle is a black
            ' line from the scale centre, and each cap is a grey ellipse, in place of the shaped
            ' elements DevExpress draws.
            For Each n In Needles.Where(Function(x) x.ArcScale IsNot Nothing)
                Dim s = n.ArcScale
                Using pen As New Pen(Color.Black, 3 * k) With {.EndCap = Drawing2D.LineCap.Triangle}
                    g.DrawLine(pen, pt(s, 0, 0), pt(s, s.AngleOf(s.Value), s.RadiusX - n.EndOffset))
                End Using
            Next
            For Each c In SpindleCaps.Where(Function(x) x.ArcScale IsNot Nothing)
                Dim p = pt(c.ArcScale, 0, 0)
                g.FillEllipse(Brushes.DimGray, p.X - c.Size.Width * k / 2, p.Y - c.Size.Height * k / 2, c.Size.Width * k, c.Size.Height * k)
            Next
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraGauges.Win

    Public Class GaugeCollection
        Inherits System.Collections.ObjectModel.Collection(Of DevExpress.XtraGauges.Base.IGauge)
        Private ReadOnly owner As GaugeControl

        Friend Sub New(owner As GaugeControl)
            Me.owner = owner
        End Sub

        Public Sub AddRange(gauges As DevExpress.XtraGauges.Base.IGauge())
            For Each g In gauges
                Add(g)
                Dim circular = TryCast(g, CircularGauge)
                If circular IsNot Nothing Then circular.Owner = owner
            Next
        End Sub
    End Class

    Public Class GaugeControl
        Inherits Control

        Public Sub New()
            Gauges = New GaugeCollection(Me)
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw Or ControlStyles.UserPaint Or ControlStyles.SupportsTransparentBackColor, True)
            BackColor = Color.Transparent
        End Sub

        Public ReadOnly Property Gauges As GaugeCollection
        Public Property AutoLayout As Boolean = True
        Public Property BorderStyle As DevExpress.XtraEditors.Controls.BorderStyles

        ''' <summary>Each gauge fills the control, or its own Bounds when AutoLayout is off.</summary>
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            For Each g In Gauges.OfType(Of CircularGauge)()
                g.Draw(e.Graphics, If(AutoLayout OrElse g.Bounds.IsEmpty, ClientRectangle, g.Bounds))
            Next
        End Sub
    End Class

End Namespace
