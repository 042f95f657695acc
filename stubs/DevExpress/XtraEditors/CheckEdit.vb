' Stand-in for DevExpress WinForms, written for ObdeBex from the program's own callers.
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors

    ''' <summary>A check box: EditValue is ValueChecked or ValueUnchecked (True/False unless set), Checked follows it.</summary>
    Public Class CheckEdit
        Inherits BaseEdit

        Private ReadOnly box As New CheckBox With {.AutoSize = False}
        Private updating As Boolean
        Private wasChecked As Boolean

        Public Event CheckedChanged As EventHandler

        Public Sub New()
            Me.New(New RepositoryItemCheckEdit)
        End Sub

        Protected Friend Sub New(properties As RepositoryItemCheckEdit)
            MyBase.New(properties)
            HostInner(box)
            MyBase.EditValue = properties.ValueUnchecked
            AddHandler box.CheckedChanged, Sub()
                                               If Not updating Then Checked = box.Checked
                                           End Sub
        End Sub

        Public Shadows ReadOnly Property Properties As RepositoryItemCheckEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemCheckEdit)
            End Get
        End Property

        Public Property Checked As Boolean
            Get
                Return Properties.IsChecked(EditValue)
            End Get
            Set(value As Boolean)
                EditValue = If(value, Properties.ValueChecked, Properties.ValueUnchecked)
            End Set
        End Property

        Protected Overrides Sub OnEditValueChanged()
            Dim toggled = Checked <> wasChecked
            wasChecked = Checked
            MyBase.OnEditValueChanged()
            If toggled AndAlso Not Properties.IsLoading Then RaiseEvent CheckedChanged(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub UpdateDisplay()
            updating = True
            box.Checked = Checked
            updating = False
        End Sub

        Protected Overrides Sub ApplyProperties()
            box.Text = Properties.Caption
            box.Enabled = Not Properties.ReadOnly
            Properties.Appearance.ApplyTo(box)
            MyBase.ApplyProperties()
        End Sub
    End Class

    ''' <summary>A progress bar: EditValue is the position between 0 and Properties.Maximum.</summary>
    Public Class ProgressBarControl
        Inherits BaseEdit

        Private ReadOnly bar As New ProgressBar

        Public Sub New()
            Me.New(New RepositoryItemProgressBar)
        End Sub

        Protected Friend Sub New(properties As RepositoryItemProgressBar)
            MyBase.New(properties)
            HostInner(bar)
        End Sub

        Public Shadows ReadOnly Property Properties As RepositoryItemProgressBar
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemProgressBar)
            End Get
        End Property

        Protected Overrides Sub UpdateDisplay()
            ' The lower end stays at the ProgressBar's own Minimum of 0, since this stub's
            ' repository item has no Minimum setting as the DevExpress one has.
            bar.Maximum = Math.Max(bar.Minimum, Properties.Maximum)
            Dim position = If(IsEmpty(EditValue), 0, Convert.ToInt32(EditValue))
            bar.Value = Math.Max(bar.Minimum, Math.Min(bar.Maximum, position))
            bar.Update()
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Repository

    Public Class RepositoryItemCheckEdit
        Inherits RepositoryItem

        Private _caption As String = "Check"

        Public Property ValueChecked As Object = True
        Public Property ValueUnchecked As Object = False
        Public Property CheckStyle As DevExpress.XtraEditors.Controls.CheckStyles
        Public Property PictureChecked As Image

        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = If(value, "")
                OnPropertiesChanged()
            End Set
        End Property

        ''' <summary>True when the value is ValueChecked (numbers compare by value, so 1 matches 1S).</summary>
        Public Function IsChecked(value As Object) As Boolean
            If value Is Nothing OrElse TypeOf value Is DBNull Then Return False
            If Object.Equals(value, ValueChecked) Then Return True
            Try
                Return Convert.ToDecimal(value) = Convert.ToDecimal(ValueChecked)
            Catch ex As Exception When TypeOf ex Is InvalidCastException OrElse TypeOf ex Is FormatException
                Return False
            End Try
        End Function

        ''' <summary>A check mark for a checked value, nothing otherwise.</summary>
        Public Overrides Function GetDisplayText(value As Object) As String
            Return If(IsChecked(value), ChrW(&H2714), "")
        End Function

        Public Overrides Function CreateEditor() As BaseEdit
            Return New DevExpress.XtraEditors.CheckEdit(Me)
        End Function
    End Class

    Public Class RepositoryItemProgressBar
        Inherits RepositoryItem

        Private _maximum As Integer = 100

        Public Property Maximum As Integer
            Get
                Return _maximum
            End Get
            Set(value As Integer)
                _maximum = value
                OnPropertiesChanged()
            End Set
        End Property

        ''' <summary>
        ''' Step, ShowTitle, the colours, ProgressViewStyle, AppearanceReadOnly and LookAndFeel are
        ''' kept and ignored here: the bar shows no title text and keeps the WinForms look, where
        ''' DevExpress draws by them.
        ''' </summary>
        Public Property [Step] As Integer = 10
        Public Property ShowTitle As Boolean
        Public Property PercentView As Boolean = True
        Public Property AllowFocused As Boolean = True
        Public Property StartColor As Color
        Public Property EndColor As Color
        Public Property ProgressViewStyle As DevExpress.XtraEditors.Controls.ProgressViewStyle
        Public ReadOnly Property AppearanceReadOnly As New DevExpress.Utils.AppearanceObject
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel

        ''' <summary>The position as text, in percent of Maximum when PercentView.</summary>
        Public Overrides Function GetDisplayText(value As Object) As String
            If value Is Nothing OrElse TypeOf value Is DBNull Then Return NullText
            If PercentView AndAlso _maximum > 0 Then Return CInt(Convert.ToDecimal(value) * 100 / _maximum) & "%"
            Return Convert.ToString(value)
        End Function

        Public Overrides Function CreateEditor() As BaseEdit
            Return New DevExpress.XtraEditors.ProgressBarControl(Me)
        End Function
    End Class

End Namespace
