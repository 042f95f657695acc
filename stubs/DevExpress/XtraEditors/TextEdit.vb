' Stand-in for DevExpress WinForms, written for ObdeBex from the program's own callers.
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors

    ''' <summary>A text box: typing sets EditValue to the text; EditValue set from code is shown through DisplayFormat.</summary>
    Public Class TextEdit
        Inherits BaseEdit

        Private ReadOnly box As New TextBox With {.BorderStyle = BorderStyle.FixedSingle}
        Private updating As Boolean
        Private typing As Boolean

        Public Sub New()
            Me.New(New RepositoryItemTextEdit)
        End Sub

        Protected Friend Sub New(properties As RepositoryItemTextEdit)
            MyBase.New(properties)
            HostInner(box)
            AddHandler box.TextChanged, AddressOf BoxTextChanged
            AddHandler box.Enter, Sub() UpdateDisplay()
            AddHandler box.Leave, Sub() UpdateDisplay()
        End Sub

        Public Shadows ReadOnly Property Properties As RepositoryItemTextEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemTextEdit)
            End Get
        End Property

        Protected ReadOnly Property TextBox As TextBox
            Get
                Return box
            End Get
        End Property

        Public Overrides Property Text As String
            Get
                Return box.Text
            End Get
            Set(value As String)
                EditValue = value
            End Set
        End Property

        Private Sub BoxTextChanged(sender As Object, e As EventArgs)
            If updating Then Return
            typing = True
            Try
                EditValue = box.Text
            Finally
                typing = False
            End Try
        End Sub

        Protected Overrides Sub UpdateDisplay()
            If typing Then Return
            Dim shown As String
            If box.Focused Then
                shown = If(IsEmpty(EditValue), "", Properties.EditFormat.GetDisplayText(EditValue))
            Else
                shown = Properties.GetDisplayText(EditValue)
            End If
            If box.Text = shown Then Return
            updating = True
            box.Text = shown
            updating = False
        End Sub

        Protected Overrides Sub ApplyProperties()
            box.ReadOnly = Properties.ReadOnly
            box.UseSystemPasswordChar = Properties.UseSystemPasswordChar
            box.PasswordChar = Properties.PasswordChar
            Properties.Appearance.ApplyTo(box)
            Select Case Properties.Appearance.TextOptions.HAlignment
                Case DevExpress.Utils.HorzAlignment.Center : box.TextAlign = HorizontalAlignment.Center
                Case DevExpress.Utils.HorzAlignment.Far : box.TextAlign = HorizontalAlignment.Right
                Case Else : box.TextAlign = HorizontalAlignment.Left
            End Select
            MyBase.ApplyProperties()
        End Sub
    End Class

    Public Class MemoEdit
        Inherits TextEdit

        Public Sub New()
            Me.New(New RepositoryItemMemoEdit)
        End Sub

        Protected Friend Sub New(properties As RepositoryItemMemoEdit)
            MyBase.New(properties)
            TextBox.Multiline = True
            TextBox.AcceptsReturn = True
            TextBox.ScrollBars = ScrollBars.Vertical
        End Sub

        Public Shadows ReadOnly Property Properties As RepositoryItemMemoEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemMemoEdit)
            End Get
        End Property

        ''' <summary>
        ''' Only stored in this stub; nothing reads it.
        ''' </summary>
        Public Property UseOptimizedRendering As Boolean

        ' Mono keeps a text box that was docked while single-line at one line's height.
        Protected Overrides Sub OnLayout(e As LayoutEventArgs)
            MyBase.OnLayout(e)
            TextBox.Bounds = ClientRectangle
        End Sub
    End Class

    Public Class HyperLinkEdit
        Inherits TextEdit

        Public Sub New()
            Me.New(New RepositoryItemHyperLinkEdit)
        End Sub

        ''' <summary>
        ''' In this stub a hyperlink editor is a plain text box: clicking it opens nothing and the
        ''' text is not drawn as a link, unlike DevExpress, where clicking starts the link.
        ''' </summary>
        Protected Friend Sub New(properties As RepositoryItemHyperLinkEdit)
            MyBase.New(properties)
        End Sub

        Public Shadows ReadOnly Property Properties As RepositoryItemHyperLinkEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemHyperLinkEdit)
            End Get
        End Property
    End Class

    ''' <summary>A number box: EditValue is a Decimal.</summary>
    Public Class SpinEdit
        Inherits BaseEdit

        Private ReadOnly spin As New NumericUpDown
        Private updating As Boolean

        Public Sub New()
            Me.New(New RepositoryItemSpinEdit)
        End Sub

        Protected Friend Sub New(properties As RepositoryItemSpinEdit)
            MyBase.New(properties)
            HostInner(spin)
            ApplyProperties()
            AddHandler spin.ValueChanged, Sub()
                                              If Not updating Then EditValue = spin.Value
                                          End Sub
        End Sub

        Public Shadows ReadOnly Property Properties As RepositoryItemSpinEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemSpinEdit)
            End Get
        End Property

        Public Property Value As Decimal
            Get
                Return If(IsEmpty(EditValue), 0D, Convert.ToDecimal(EditValue))
            End Get
            Set(value As Decimal)
                EditValue = value
            End Set
        End Property

        Protected Overrides Sub UpdateDisplay()
            updating = True
            Try
                If IsEmpty(EditValue) Then
                    spin.Text = ""
                Else
                    spin.Value = Math.Max(spin.Minimum, Math.Min(spin.Maximum, Convert.ToDecimal(EditValue)))
                    ' A value equal to the one before an empty display does not redraw the text by itself.
                    If spin.Text = "" Then spin.Text = spin.Value.ToString()
                End If
            Finally
                updating = False
            End Try
        End Sub

        Protected Overrides Sub ApplyProperties()
            Dim unlimited = Properties.MinValue = 0 AndAlso Properties.MaxValue = 0
            spin.Minimum = If(unlimited, Decimal.MinValue, Properties.MinValue)
            spin.Maximum = If(unlimited, Decimal.MaxValue, Properties.MaxValue)
            spin.ReadOnly = Properties.ReadOnly
            spin.Increment = Properties.Increment
            MyBase.ApplyProperties()
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Repository

    Public Class RepositoryItemTextEdit
        Inherits RepositoryItem

        Public Property AllowNullInput As DevExpress.Utils.DefaultBoolean = DevExpress.Utils.DefaultBoolean.Default
        Public Property PasswordChar As Char
        Public Property UseSystemPasswordChar As Boolean
        ''' <summary>
        ''' This stub's TextEdit never reads the prompt or its show-for-empty flag, so an empty
        ''' editor shows no grey prompt text, unlike DevExpress.
        ''' </summary>
        Public Property NullValuePrompt As String = ""
        Public Property NullValuePromptShowForEmptyValue As Boolean
        ''' <summary>
        ''' The mask is not applied to typing in this stub, so any text is accepted. It only formats
        ''' Date values in GetDisplayText when DisplayFormat has no format string. DevExpress
        ''' restricts input to the mask.
        ''' </summary>
        Public ReadOnly Property Mask As New DevExpress.XtraEditors.Mask.MaskProperties

        Public Overrides Function CreateEditor() As BaseEdit
            Return New DevExpress.XtraEditors.TextEdit(Me)
        End Function

        Public Overrides Function GetDisplayText(value As Object) As String
            If Not IsEmpty(value) AndAlso Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTime AndAlso
               String.IsNullOrEmpty(DisplayFormat.FormatString) AndAlso TypeOf value Is Date Then
                Return CDate(value).ToString(If(String.IsNullOrEmpty(Mask.EditMask), "d", Mask.EditMask))
            End If
            Return MyBase.GetDisplayText(value)
        End Function

        Protected Shared Function IsEmpty(value As Object) As Boolean
            Return value Is Nothing OrElse TypeOf value Is DBNull
        End Function
    End Class

    ''' <summary>A text editor with buttons; TextEditStyle DisableTextEditor makes it pick-only.</summary>
    Public Class RepositoryItemButtonEdit
        Inherits RepositoryItemTextEdit

        Private _textEditStyle As DevExpress.XtraEditors.Controls.TextEditStyles = DevExpress.XtraEditors.Controls.TextEditStyles.Standard

        Public ReadOnly Property Buttons As New DevExpress.XtraEditors.Controls.EditorButtonCollection

        Public Property TextEditStyle As DevExpress.XtraEditors.Controls.TextEditStyles
            Get
                Return _textEditStyle
            End Get
            Set(value As DevExpress.XtraEditors.Controls.TextEditStyles)
                _textEditStyle = value
                OnPropertiesChanged()
            End Set
        End Property
    End Class

    Public Class RepositoryItemMemoEdit
        Inherits RepositoryItemTextEdit

        Public Overrides Function CreateEditor() As BaseEdit
            Return New DevExpress.XtraEditors.MemoEdit(Me)
        End Function
    End Class

    Public Class RepositoryItemHyperLinkEdit
        Inherits RepositoryItemButtonEdit

        Public Overrides Function CreateEditor() As BaseEdit
            Return New DevExpress.XtraEditors.HyperLinkEdit(Me)
        End Function
    End Class

    Public Class RepositoryItemSpinEdit
        Inherits RepositoryItemButtonEdit

        Public Property MinValue As Decimal
        Public Property MaxValue As Decimal
        Public Property Increment As Decimal = 1D
        ''' <summary>
        ''' Ignored in this stub: SpinEdit sets EditValue on every ValueChanged of its
        ''' NumericUpDown, so a Buffered mode does not delay EditValueChanged as it does in
        ''' DevExpress.
        ''' </summary>
        Public Property EditValueChangedFiringMode As DevExpress.XtraEditors.Controls.EditValueChangedFiringMode

        Public Overrides Function CreateEditor() As BaseEdit
            Return New DevExpress.XtraEditors.SpinEdit(Me)
        End Function
    End Class

End Namespace
