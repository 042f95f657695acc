' Stand-in for DevExpress WinForms, written for ObdeBex from the program's own callers.
' The layout control is a panel: the hosted controls stay where the designer put them, and the panel paints
' each item's caption to the left of its control and a captioned frame around each visible group.

Namespace DevExpress.XtraLayout

    Public Enum SizeConstraintsType
        [Default]
        Custom
    End Enum

    Public MustInherit Class BaseLayoutItem
        Inherits Component
        Implements ISupportInitialize

        Private _text As String = ""
        Private _textVisible As Boolean = True
        Friend Parent As LayoutControlGroup
        Friend Owner As LayoutControl

        Public Property Name As String = ""
        Public Property CustomizationFormText As String = ""
        Public Property Location As Point
        Public Property Size As Size
        Public Property TextSize As Size
        Public Property MinSize As Size
        Public Property MaxSize As Size
        ''' <summary>
        ''' MinSize, MaxSize and SizeConstraintsType are only stored and limit nothing here, unlike
        ''' DevExpress, where Custom constraints keep the item within MinSize and MaxSize.
        ''' </summary>
        Public Property SizeConstraintsType As SizeConstraintsType
        Public Property AllowHotTrack As Boolean = True

        Public Property Text As String
            Get
                Return _text
            End Get
            Set(value As String)
                _text = If(value, "")
                Repaint()
            End Set
        End Property

        Public Property TextVisible As Boolean
            Get
                Return _textVisible
            End Get
            Set(value As Boolean)
                _textVisible = value
                Repaint()
            End Set
        End Property

        Friend Function LayoutOwner() As LayoutControl
            Dim item As BaseLayoutItem = Me
            While item.Parent IsNot Nothing
                item = item.Parent
            End While
            Return item.Owner
        End Function

        Protected Sub Repaint()
            LayoutOwner()?.Invalidate()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class LayoutControlItem
        Inherits BaseLayoutItem

        Public Property Control As Control
        Public Property TextToControlDistance As Integer = 5

        ''' <summary>Where the caption goes: left of the control, as wide as TextSize or the text needs, but not off the panel.</summary>
        Friend Function CaptionBounds(font As Font) As Rectangle
            Dim width = Math.Max(TextSize.Width, TextRenderer.MeasureText(Text, font).Width)
            Dim bounds = Control.Bounds
            Dim left = Math.Max(2, bounds.Left - TextToControlDistance - width)
            Return New Rectangle(left, bounds.Top, bounds.Left - TextToControlDistance - left, Math.Min(bounds.Height, font.Height + 8))
        End Function
    End Class

    Public Class EmptySpaceItem
        Inherits BaseLayoutItem
    End Class

    ''' <summary>
    ''' Nothing is drawn and nothing can be dragged here, unlike DevExpress, where the user drags a
    ''' splitter item to resize the items beside it.
    ''' </summary>
    Public Class SplitterItem
        Inherits BaseLayoutItem
    End Class

    Public Class LayoutControlGroup
        Inherits BaseLayoutItem

        Public ReadOnly Property Items As New LayoutGroupItemCollection(Me)
        Public ReadOnly Property AppearanceGroup As New DevExpress.Utils.AppearanceObject
        Public Property EnableIndentsWithoutBorders As DevExpress.Utils.DefaultBoolean
        Public Property GroupBordersVisible As Boolean = True

        Friend Iterator Function AllItems() As IEnumerable(Of BaseLayoutItem)
            For Each item In Items
                Yield item
                Dim group = TryCast(item, LayoutControlGroup)
                If group IsNot Nothing Then
                    For Each inner In group.AllItems()
                        Yield inner
                    Next
                End If
            Next
        End Function

        ''' <summary>The area that the group's visible controls and their captions take, or Empty.</summary>
        Friend Function ContentBounds(font As Font) As Rectangle
            Dim bounds = Rectangle.Empty
            For Each item In AllItems().OfType(Of LayoutControlItem)()
                If item.Control Is Nothing OrElse Not item.Control.Visible Then Continue For
                Dim r = item.Control.Bounds
                If item.TextVisible AndAlso item.Text <> "" Then r = Rectangle.Union(r, item.CaptionBounds(font))
                bounds = If(bounds.IsEmpty, r, Rectangle.Union(bounds, r))
            Next
            Return bounds
        End Function
    End Class

    Public Class LayoutGroupItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of BaseLayoutItem)

        Private ReadOnly group As LayoutControlGroup

        Friend Sub New(group As LayoutControlGroup)
            Me.group = group
        End Sub

        Public Sub AddRange(items As BaseLayoutItem())
            For Each layoutItem In items
                Add(layoutItem)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As BaseLayoutItem)
            MyBase.InsertItem(index, item)
            item.Parent = group
        End Sub
    End Class

    Public Class OptionsCustomizationForm
        Public Property DesignTimeCustomizationFormPositionAndSize As Rectangle
    End Class

    Public Class OptionsFocus
        ''' <summary>
        ''' Only stored: this stub never changes the controls' tab order, unlike DevExpress, which
        ''' orders tabbing by layout position when this is True.
        ''' </summary>
        Public Property EnableAutoTabOrder As Boolean = True
    End Class

    Public Class LayoutControlOptionsView
        Public Property UseDefaultDragAndDropRendering As Boolean = True
    End Class

    Public Class LayoutControl
        Inherits Panel
        Implements ISupportInitialize

        Private _root As LayoutControlGroup

        Public ReadOnly Property OptionsCustomizationForm As New OptionsCustomizationForm
        Public ReadOnly Property OptionsFocus As New OptionsFocus
        Public ReadOnly Property OptionsView As New LayoutControlOptionsView

        Public Sub New()
            AutoScroll = True
            DoubleBuffered = True
        End Sub

        Public Property Root As LayoutControlGroup
            Get
                Return _root
            End Get
            Set(value As LayoutControlGroup)
                _root = value
                If value IsNot Nothing Then value.Owner = Me
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            If _root Is Nothing Then Return
            For Each group In _root.AllItems().OfType(Of LayoutControlGroup)()
                If Not group.GroupBordersVisible Then Continue For
                Dim bounds = group.ContentBounds(Font)
                If bounds.IsEmpty Then Continue For
                Dim captionFont = If(group.AppearanceGroup.Options.UseFont AndAlso group.AppearanceGroup.Font IsNot Nothing, group.AppearanceGroup.Font, Font)
                Dim top = bounds.Top - 6 - If(group.TextVisible, captionFont.Height, 0)
                Dim frame = Rectangle.FromLTRB(bounds.Left - 6, top, bounds.Right + 6, bounds.Bottom + 6)
                ControlPaint.DrawBorder(e.Graphics, frame, SystemColors.ControlDark, ButtonBorderStyle.Solid)
                If group.TextVisible AndAlso group.Text <> "" Then
                    TextRenderer.DrawText(e.Graphics, group.Text, captionFont, New Point(frame.Left + 4, frame.Top + 2), ForeColor)
                End If
            Next
            For Each item In _root.AllItems().OfType(Of LayoutControlItem)()
                If item.Control Is Nothing OrElse Not item.Control.Visible OrElse Not item.TextVisible OrElse item.Text = "" Then Continue For
                TextRenderer.DrawText(e.Graphics, item.Text, Font, item.CaptionBounds(Font), ForeColor,
                                      TextFormatFlags.Left Or TextFormatFlags.VerticalCenter Or TextFormatFlags.EndEllipsis)
            Next
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Invalidate()
        End Sub
    End Class

End Namespace
