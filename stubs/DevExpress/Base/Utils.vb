' Stand-in for DevExpress WinForms, written for ObdeBex from the program's own callers.
Imports System.Globalization

Namespace DevExpress.Utils

    Public Enum DefaultBoolean
        [True]
        [False]
        [Default]
    End Enum

    Public Enum HorzAlignment
        [Default]
        Near
        Center
        Far
    End Enum

    Public Enum VertAlignment
        [Default]
        Top
        Center
        Bottom
    End Enum

    ''' <summary>
    ''' DevExpress also has WordWrap.NoWrap, which this stub lacks.
    ''' </summary>
    Public Enum WordWrap
        [Default]
        Wrap
    End Enum

    ''' <summary>
    ''' DevExpress also has FormatType.Custom, which this stub lacks.
    ''' </summary>
    Public Enum FormatType
        None
        Numeric
        DateTime
    End Enum

    Public Enum ToolTipIconType
        None
        Information
        [Error]
    End Enum

    ''' <summary>How a value is turned into text: FormatString is either a composite "{0:n2}" or a plain "n2".</summary>
    Public Class FormatInfo
        Public Property FormatType As FormatType = FormatType.None
        Public Property FormatString As String = ""

        Public Function GetDisplayText(value As Object) As String
            If value Is Nothing OrElse TypeOf value Is DBNull Then Return ""
            Dim fmt = FormatString
            If String.IsNullOrEmpty(fmt) Then Return Convert.ToString(value, CultureInfo.CurrentCulture)
            If FormatType = FormatType.Numeric AndAlso TypeOf value Is String Then
                Dim d As Decimal
                If Decimal.TryParse(CStr(value), NumberStyles.Any, CultureInfo.CurrentCulture, d) Then value = d
            End If
            If fmt.Contains("{0") Then Return String.Format(CultureInfo.CurrentCulture, fmt, value)
            Dim f = TryCast(value, IFormattable)
            If f IsNot Nothing Then Return f.ToString(fmt, CultureInfo.CurrentCulture)
            Return Convert.ToString(value, CultureInfo.CurrentCulture)
        End Function
    End Class

    Public Class AppearanceOptions
        Public Property UseBackColor As Boolean
        Public Property UseForeColor As Boolean
        Public Property UseFont As Boolean
        Public Property UseTextOptions As Boolean
        Public Property UseBorderColor As Boolean
    End Class

    Public Class TextOptions
        Public Property HAlignment As HorzAlignment = HorzAlignment.Default
        Public Property VAlignment As VertAlignment = VertAlignment.Default
        Public Property WordWrap As WordWrap = WordWrap.Default
    End Class

    ''' <summary>Colours, font and text layout that a host control applies when it paints.</summary>
    Public Class AppearanceObject
        Private _backColor As Color = Color.Empty
        Private _foreColor As Color = Color.Empty
        Private _font As Font

        ''' <summary>Raised when BackColor, ForeColor or Font change, so that a shown control can follow.</summary>
        Public Event Changed As EventHandler

        Public Property BackColor As Color
            Get
                Return _backColor
            End Get
            Set(value As Color)
                _backColor = value
                RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property ForeColor As Color
            Get
                Return _foreColor
            End Get
            Set(value As Color)
                _foreColor = value
                RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property Font As Font
            Get
                Return _font
            End Get
            Set(value As Font)
                _font = value
                RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property

        ''' <summary>
        ''' Unlike DevExpress, where changing any appearance property raises Changed, setting
        ''' BackColor2, ForeColor2 or BorderColor here raises no Changed event. ApplyTo does not use
        ''' them either.
        ''' </summary>
        Public Property BackColor2 As Color = Color.Empty
        Public Property ForeColor2 As Color = Color.Empty
        Public Property BorderColor As Color = Color.Empty
        Public ReadOnly Property Options As New AppearanceOptions
        Public ReadOnly Property TextOptions As New TextOptions

        ''' <summary>Sets the colours and font that are given on a control.</summary>
        Public Sub ApplyTo(c As Control)
            If Not _backColor.IsEmpty Then
                Try
                    c.BackColor = _backColor
                Catch ex As ArgumentException ' a control that cannot be transparent keeps its colour
                End Try
            End If
            If Not _foreColor.IsEmpty Then c.ForeColor = _foreColor
            If _font IsNot Nothing Then c.Font = _font
        End Sub

        ''' <summary>The ContentAlignment that TextOptions asks for.</summary>
        Public Function GetContentAlignment(Optional fallback As ContentAlignment = ContentAlignment.MiddleLeft) As ContentAlignment
            Dim h = TextOptions.HAlignment, v = TextOptions.VAlignment
            If h = HorzAlignment.Default AndAlso v = VertAlignment.Default Then Return fallback
            Dim col = If(h = HorzAlignment.Center, 1, If(h = HorzAlignment.Far, 2, 0))
            Dim row = If(v = VertAlignment.Top, 0, If(v = VertAlignment.Bottom, 2, 1))
            Return CType(1 << (row * 4 + col), ContentAlignment)
        End Function
    End Class

    Public Class PointFloat
        Public Property X As Single
        Public Property Y As Single
        Public Sub New()
        End Sub
        Public Sub New(x As Single, y As Single)
            Me.X = x
            Me.Y = y
        End Sub
    End Class

    Public MustInherit Class BaseToolTipItem
        Public Property Text As String = ""
    End Class

    Public Class ToolTipItem
        Inherits BaseToolTipItem
    End Class

    Public Class ToolTipTitleItem
        Inherits BaseToolTipItem
    End Class

    Public Class ToolTipItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of BaseToolTipItem)
    End Class

    ''' <summary>A tooltip of several items; hosts show the joined texts.</summary>
    Public Class SuperToolTip
        Public ReadOnly Property Items As New ToolTipItemCollection

        Public Overrides Function ToString() As String
            Return String.Join(Environment.NewLine, Items.Select(Function(i) i.Text).Where(Function(t) Not String.IsNullOrEmpty(t)))
        End Function
    End Class

    ''' <summary>The designer's tooltip component; the editors show their own tooltips.</summary>
    Public Class ToolTipController
        Inherits Component

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub
    End Class

End Namespace

Namespace DevExpress.Utils.Menu

    ''' <summary>An item of a grid's context menu; the host shows Caption and raises Click.</summary>
    Public Class DXMenuItem
        Public Property Caption As String = ""
        Public Property Enabled As Boolean = True
        Public Event Click As EventHandler

        Public Sub New()
        End Sub

        Public Sub New(caption As String, Optional click As EventHandler = Nothing)
            Me.Caption = caption
            If click IsNot Nothing Then AddHandler Me.Click, click
        End Sub

        Public Sub PerformClick()
            RaiseEvent Click(Me, EventArgs.Empty)
        End Sub
    End Class

End Namespace

Namespace DevExpress.Data

    Public Enum ColumnSortOrder
        None
        Ascending
        Descending
    End Enum

    Public Enum SummaryItemType
        None
        Sum
        Min
        Max
        Count
        Average
        Custom
    End Enum

End Namespace
