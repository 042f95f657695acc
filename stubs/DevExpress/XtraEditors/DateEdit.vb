' Stand-in for DevExpress WinForms, written for ObdeBex from the program's own callers.
Imports System.Globalization
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors

    ''' <summary>
    ''' A date picker: EditValue holds a boxed Date (a text set from code is read as a date), DateTime gives it as a
    ''' Date; an empty editor shows nothing until it takes the focus.
    ''' </summary>
    Public Class DateEdit
        Inherits BaseEdit

        Private ReadOnly picker As New FieldPicker With {.Format = DateTimePickerFormat.Custom, .CalendarFont = New Font("Arial", 8.25F)}
        Private updating, dropped As Boolean

        Public Sub New()
            Me.New(New RepositoryItemDateEdit)
        End Sub

        Protected Friend Sub New(properties As RepositoryItemDateEdit)
            MyBase.New(properties)
            HostInner(picker)
            UpdateDisplay()
            AddHandler picker.ValueChanged, Sub()
                                                If Not updating Then EditValue = TakeTime(picker.Value)
                                            End Sub
            AddHandler picker.CloseUp, Sub()
                                           If IsEmpty(EditValue) Then EditValue = picker.Value.Date
                                       End Sub
            ' Mono raises no CloseUp: its picker takes the focus back as the calendar closes.
            AddHandler picker.DropDown, Sub() dropped = True
            AddHandler picker.GotFocus, Sub()
                                            If dropped AndAlso IsEmpty(EditValue) Then EditValue = picker.Value.Date
                                            dropped = False
                                            If IsEmpty(EditValue) Then ShowFields(picker, Properties.DisplayPattern(), updating)
                                        End Sub
            AddHandler picker.LostFocus, Sub() UpdateDisplay()
            AddHandler picker.KeyDown, Sub(s, e)
                                           If e.KeyCode = Keys.Delete AndAlso Not Properties.ReadOnly Then EditValue = Nothing
                                       End Sub
        End Sub

        Public Shadows ReadOnly Property Properties As RepositoryItemDateEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemDateEdit)
            End Get
        End Property

        Public Overrides Property EditValue As Object
            Get
                Return MyBase.EditValue
            End Get
            Set(value As Object)
                If TypeOf value Is String Then
                    value = If(String.IsNullOrWhiteSpace(CStr(value)), Nothing, CObj(Convert.ToDateTime(value, CultureInfo.CurrentCulture)))
                End If
                MyBase.EditValue = value
            End Set
        End Property

        ''' <summary>The value as a Date (Date.MinValue when empty).</summary>
        Public Property DateTime As Date
            Get
                Return If(TypeOf EditValue Is Date, CDate(EditValue), Date.MinValue)
            End Get
            Set(value As Date)
                EditValue = value
            End Set
        End Property

        ''' <summary>A picked day keeps the time of day the value had (a date editor holds midnight).</summary>
        Private Function TakeTime(picked As Date) As Date
            Return picked.Date + If(TypeOf EditValue Is Date, CDate(EditValue).TimeOfDay, TimeSpan.Zero)
        End Function

        ''' <summary>
        ''' An empty editor taking the focus shows today's fields to type into, its value still empty: the blank
        ''' format " " leaves Mono's picker no field to edit.
        ''' </summary>
        Friend Shared Sub ShowFields(picker As DateTimePicker, pattern As String, ByRef updating As Boolean)
            updating = True
            picker.CustomFormat = pattern
            picker.Value = Date.Today
            updating = False
            picker.Refresh()
        End Sub

        ''' <summary>
        ''' The picker of a date or time editor. What is typed into its fields, empty or not, becomes the editor's value as
        ''' a whole when the user leaves it or presses Return (the keys raise no ValueChanged, and typing what an empty
        ''' editor shows raises none either); a separator of the fields moves on to the next one, and the focus selects the
        ''' first field (Mono's picker does neither, its Right key does both; Windows' does so itself). Mono's picker checks a
        ''' typed day against the month and year it shows and cuts it to a shorter month typed after it (31 typed over 30.11.
        ''' keeps 30): a whole date typed from the first field, whose month and year the picker took, gives its day too.
        ''' </summary>
        Friend Class FieldPicker
            Inherits DateTimePicker

            Private typed, keying, dropping, clicked As Boolean
            Private typedText As String = "" ' the digits and separators typed since the focus or a click chose a field

            Protected Overrides Sub WndProc(ByRef m As Message)
                Dim key = m.Msg = &H100 OrElse m.Msg = &H102 ' WM_KEYDOWN, WM_CHAR
                Dim blankClick = m.Msg = &H201 AndAlso CustomFormat = " " ' WM_LBUTTONDOWN into an empty editor, before the focus shows its fields
                If key Then keying = True
                dropping = False
                MyBase.WndProc(m)
                If key Then keying = False
                ' the click keeps the focus that the editor left, taking its typed date, gave to another control (F_PlanUdrzby focuses its grid)
                If m.Msg = &H201 AndAlso Not Focused AndAlso Not dropping Then
                    clicked = True ' the field the click chose, before the focus came, stays chosen
                    Focus()
                    clicked = False
                End If
                If blankClick AndAlso Focused Then ' its click types from the first field, as the focus does, not from the field it hit (one on the arrow drops the calendar)
                    Dim pattern = CustomFormat
                    CustomFormat = " " ' the fields chosen afresh have none selected
                    CustomFormat = pattern
                    OnKeyDown(New KeyEventArgs(Keys.Right))
                End If
            End Sub

            Protected Overrides Sub OnDropDown(e As EventArgs)
                dropping = True
                MyBase.OnDropDown(e)
            End Sub

            Protected Overrides Sub OnValueChanged(e As EventArgs)
                If keying Then typed = True Else MyBase.OnValueChanged(e)
            End Sub

            Protected Overrides Sub OnGotFocus(e As EventArgs)
                typed = False
                typedText = ""
                MyBase.OnGotFocus(e)
                If Not clicked Then OnKeyDown(New KeyEventArgs(Keys.Right))
            End Sub

            Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
                typedText = ""
                MyBase.OnMouseDown(e)
            End Sub

            Protected Overrides Sub OnKeyPress(e As KeyPressEventArgs)
                typed = typed OrElse Char.IsDigit(e.KeyChar)
                Dim separator = Char.IsPunctuation(e.KeyChar) AndAlso CustomFormat.Contains(e.KeyChar)
                If separator OrElse Char.IsDigit(e.KeyChar) Then typedText &= e.KeyChar
                MyBase.OnKeyPress(e)
                If separator Then OnKeyDown(New KeyEventArgs(Keys.Right))
            End Sub

            Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
                MyBase.OnKeyDown(e)
                If e.KeyCode = Keys.Return Then TakeTyped()
            End Sub

            Protected Overrides Sub OnLostFocus(e As EventArgs)
                TakeTyped()
                MyBase.OnLostFocus(e)
            End Sub

            Private Sub TakeTyped()
                If Not typed OrElse CustomFormat = " " Then Return
                typed = False
                Dim whole As Date
                Dim wholeDate = Date.TryParseExact(typedText, CustomFormat.Replace("dd", "d").Replace("MM", "M"), CultureInfo.CurrentCulture, DateTimeStyles.NoCurrentDateDefault, whole) AndAlso whole.Year = Value.Year AndAlso whole.Month = Value.Month
                typedText = ""
                DirectCast(Parent, BaseEdit).EditValue = If(wholeDate, whole.Date + Value.TimeOfDay, Value)
            End Sub
        End Class

        Protected Overrides Sub UpdateDisplay()
            updating = True
            If TypeOf EditValue Is Date AndAlso CDate(EditValue) >= picker.MinDate AndAlso CDate(EditValue) <= picker.MaxDate Then
                picker.CustomFormat = Properties.DisplayPattern()
                picker.Value = CDate(EditValue)
            Else
                picker.CustomFormat = " "
            End If
            updating = False
            picker.Invalidate() ' Mono's picker repaints no new CustomFormat
        End Sub

        Protected Overrides Sub ApplyProperties()
            picker.Enabled = Not Properties.ReadOnly
            MyBase.ApplyProperties()
        End Sub
    End Class

    ''' <summary>A time picker: EditValue holds a boxed Date whose time of day is the value.</summary>
    Public Class TimeEdit
        Inherits BaseEdit

        Private ReadOnly picker As New DateEdit.FieldPicker With {.Format = DateTimePickerFormat.Custom, .ShowUpDown = True}
        Private updating As Boolean

        Public Sub New()
            Me.New(New RepositoryItemTimeEdit)
        End Sub

        Protected Friend Sub New(properties As RepositoryItemTimeEdit)
            MyBase.New(properties)
            HostInner(picker)
            UpdateDisplay()
            AddHandler picker.ValueChanged, Sub()
                                                If Not updating Then EditValue = picker.Value
                                            End Sub
            AddHandler picker.GotFocus, Sub()
                                            If IsEmpty(EditValue) Then DateEdit.ShowFields(picker, "HH:mm", updating)
                                        End Sub
            AddHandler picker.LostFocus, Sub() UpdateDisplay()
        End Sub

        Public Shadows ReadOnly Property Properties As RepositoryItemTimeEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemTimeEdit)
            End Get
        End Property

        Public Property Time As Date
            Get
                Return If(TypeOf EditValue Is Date, CDate(EditValue), Date.MinValue)
            End Get
            Set(value As Date)
                EditValue = value
            End Set
        End Property

        Protected Overrides Sub UpdateDisplay()
            updating = True
            If TypeOf EditValue Is Date AndAlso CDate(EditValue) >= picker.MinDate Then
                picker.CustomFormat = "HH:mm"
                picker.Value = CDate(EditValue)
            ElseIf TypeOf EditValue Is TimeSpan Then
                picker.CustomFormat = "HH:mm"
                picker.Value = Date.Today + CType(EditValue, TimeSpan)
            Else
                picker.CustomFormat = " "
            End If
            updating = False
            picker.Invalidate()
        End Sub

        Protected Overrides Sub ApplyProperties()
            picker.Enabled = Not Properties.ReadOnly
            MyBase.ApplyProperties()
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Repository

    Public Class RepositoryItemDateEdit
        Inherits RepositoryItemButtonEdit

        Public ReadOnly Property CalendarTimeProperties As New RepositoryItemTimeEdit

        ''' <summary>The date pattern shown: the display format's, else the edit mask's, else the short date.</summary>
        Public Function DisplayPattern() As String
            Dim f = DisplayFormat.FormatString
            If f.StartsWith("{0:") AndAlso f.EndsWith("}") Then f = f.Substring(3, f.Length - 4)
            If String.IsNullOrEmpty(f) Then f = Mask.EditMask
            If String.IsNullOrEmpty(f) OrElse f.Length = 1 Then
                Dim info = CultureInfo.CurrentCulture.DateTimeFormat
                Return If(f = "D", info.LongDatePattern, If(f = "g" OrElse f = "G", info.ShortDatePattern & " " & info.ShortTimePattern, info.ShortDatePattern))
            End If
            Return f
        End Function

        Public Overrides Function GetDisplayText(value As Object) As String
            If TypeOf value Is Date Then Return CDate(value).ToString(DisplayPattern(), CultureInfo.CurrentCulture)
            Return MyBase.GetDisplayText(value)
        End Function

        Public Overrides Function CreateEditor() As BaseEdit
            Return New DateEdit(Me)
        End Function
    End Class

    Public Class RepositoryItemTimeEdit
        Inherits RepositoryItemButtonEdit

        Public Overrides Function GetDisplayText(value As Object) As String
            If TypeOf value Is Date Then Return CDate(value).ToString("HH:mm", CultureInfo.CurrentCulture)
            Return MyBase.GetDisplayText(value)
        End Function

        Public Overrides Function CreateEditor() As BaseEdit
            Return New TimeEdit(Me)
        End Function
    End Class

End Namespace
