' Stand-in for DevExpress WinForms, written for ObdeBex from the program's own callers.

Namespace DevExpress.XtraEditors

    ''' <summary>
    ''' These controls derive from the plain WinForms Button, CheckBox, Label, Panel and
    ''' SplitContainer, unlike the DevExpress ones, which paint themselves on DevExpress base
    ''' controls; LookAndFeel, StyleController and ToolTipController are kept here but never used
    ''' for drawing.
    ''' </summary>
    Public Enum ImageLocation
        [Default]
        MiddleCenter
        MiddleLeft
        MiddleRight
        TopCenter
        BottomCenter
    End Enum

    ''' <summary>A WinForms Button; Appearance colours follow at run time, ImageLocation places the image.</summary>
    Public Class SimpleButton
        Inherits Button

        Private _imageLocation As ImageLocation = ImageLocation.Default
        Private _buttonStyle As DevExpress.XtraEditors.Controls.BorderStyles = DevExpress.XtraEditors.Controls.BorderStyles.Default
        Private _toolTip As String = ""
        Private _superTip As DevExpress.Utils.SuperToolTip

        Public Sub New()
            AddHandler Appearance.Changed, Sub() Appearance.ApplyTo(Me)
            TextImageRelation = TextImageRelation.ImageBeforeText
        End Sub

        Public Shadows ReadOnly Property Appearance As New DevExpress.Utils.AppearanceObject
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel
        Public Property StyleController As Object
        Public Property ToolTipController As DevExpress.Utils.ToolTipController

        Public Property ImageLocation As ImageLocation
            Get
                Return _imageLocation
            End Get
            Set(value As ImageLocation)
                _imageLocation = value
                Select Case value
                    Case ImageLocation.MiddleCenter
                        ImageAlign = ContentAlignment.MiddleCenter
                        TextImageRelation = TextImageRelation.Overlay
                    Case ImageLocation.MiddleRight
                        TextImageRelation = TextImageRelation.TextBeforeImage
                    Case ImageLocation.TopCenter
                        TextImageRelation = TextImageRelation.ImageAboveText
                    Case ImageLocation.BottomCenter
                        TextImageRelation = TextImageRelation.TextAboveImage
                    Case Else
                        TextImageRelation = TextImageRelation.ImageBeforeText
                End Select
            End Set
        End Property

        Public Property ButtonStyle As DevExpress.XtraEditors.Controls.BorderStyles
            Get
                Return _buttonStyle
            End Get
            Set(value As DevExpress.XtraEditors.Controls.BorderStyles)
                _buttonStyle = value
                ' Only NoBorder changes the look in this stub; every other border style is kept
                ' and not drawn, where DevExpress paints each style.
                If value = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder Then
                    FlatStyle = FlatStyle.Flat
                    FlatAppearance.BorderSize = 0
                End If
            End Set
        End Property

        Public Property ToolTip As String
            Get
                Return _toolTip
            End Get
            Set(value As String)
                _toolTip = If(value, "")
                ToolTips.Show(Me, _toolTip, _superTip)
            End Set
        End Property

        Public Property SuperTip As DevExpress.Utils.SuperToolTip
            Get
                Return _superTip
            End Get
            Set(value As DevExpress.Utils.SuperToolTip)
                _superTip = value
                ToolTips.Show(Me, _toolTip, _superTip)
            End Set
        End Property
    End Class

    ''' <summary>A toggle button (a CheckBox that looks like a button).</summary>
    Public Class CheckButton
        Inherits CheckBox

        Public Sub New()
            MyBase.Appearance = System.Windows.Forms.Appearance.Button
            TextAlign = ContentAlignment.MiddleCenter
        End Sub

        ''' <summary>
        ''' Kept and ignored here: the CheckBox draws its focus cue as WinForms does, not by this
        ''' setting as in DevExpress.
        ''' </summary>
        Public Property ShowFocusRectangle As DevExpress.Utils.DefaultBoolean = DevExpress.Utils.DefaultBoolean.Default
    End Class

    ''' <summary>A WinForms Label that sizes itself to its text unless Appearance asks for word wrap.</summary>
    Public Class LabelControl
        Inherits Label

        Public Sub New()
            AutoSize = True
            AddHandler Appearance.Changed, Sub() ApplyAppearance()
        End Sub

        Public ReadOnly Property Appearance As New DevExpress.Utils.AppearanceObject

        Private Sub ApplyAppearance()
            Appearance.ApplyTo(Me)
            TextAlign = Appearance.GetContentAlignment(ContentAlignment.TopLeft)
        End Sub

        Protected Overrides Sub OnCreateControl()
            ApplyAppearance()
            If Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap Then AutoSize = False
            MyBase.OnCreateControl()
        End Sub
    End Class

    Public Class PanelControl
        Inherits Panel
        Implements ISupportInitialize

        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>Two panels with a splitter; SplitterPosition is the width (or height) of Panel1.</summary>
    Public Class SplitContainerControl
        Inherits SplitContainer

        Private pendingPosition As Integer = -1

        Public Sub New()
            FixedPanel = FixedPanel.Panel1
        End Sub

        Public Property SplitterPosition As Integer
            Get
                Return SplitterDistance
            End Get
            Set(value As Integer)
                pendingPosition = value
                ApplySplitterPosition()
            End Set
        End Property

        ''' <summary>Sets the splitter once the control is large enough for it.</summary>
        Private Sub ApplySplitterPosition()
            Dim room = If(Orientation = Orientation.Vertical, Width, Height) - SplitterWidth - Panel2MinSize
            If pendingPosition >= Panel1MinSize AndAlso pendingPosition <= room Then
                SplitterDistance = pendingPosition
                pendingPosition = -1
            End If
        End Sub

        Protected Overrides Sub OnSizeChanged(e As EventArgs)
            MyBase.OnSizeChanged(e)
            If pendingPosition >= 0 Then ApplySplitterPosition()
        End Sub
    End Class

End Namespace
