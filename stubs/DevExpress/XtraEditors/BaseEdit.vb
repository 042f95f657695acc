' Stand-in for DevExpress WinForms, written for ObdeBex from the program's own callers.
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors

    ''' <summary>
    ''' The editor contract: EditValue holds the value (setting it from code raises EditValueChanged with the editor
    ''' as sender, so WinForms Binding("EditValue", ...) works both ways), Properties holds the settings, and a plain
    ''' WinForms control inside does the editing; its keyboard and mouse events are raised as the editor's own.
    ''' </summary>
    Public Class BaseEdit
        Inherits Control

        Private _editValue As Object
        Private ReadOnly _properties As RepositoryItem
        Private _inner As Control
        Private _toolTip As String = ""
        Private _superTip As DevExpress.Utils.SuperToolTip

        Public Event EditValueChanged As EventHandler

        Protected Sub New(properties As RepositoryItem)
            _properties = properties
            SetStyle(ControlStyles.Selectable, False)
            Listen(Sub(h) AddHandler properties.PropertiesChanged, h, Sub(h) RemoveHandler properties.PropertiesChanged, h, Sub() ApplyProperties())
        End Sub

        Private ReadOnly unsubscribe As New List(Of Action)

        ''' <summary>Subscribes to an event of a shared object (a repository item may outlive its editors) until Dispose.</summary>
        Protected Sub Listen(add As Action(Of EventHandler), remove As Action(Of EventHandler), handler As EventHandler)
            add(handler)
            unsubscribe.Add(Sub() remove(handler))
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then
                For Each undo In unsubscribe
                    undo()
                Next
                unsubscribe.Clear()
            End If
            MyBase.Dispose(disposing)
        End Sub

        Public Overridable ReadOnly Property Properties As RepositoryItem
            Get
                Return _properties
            End Get
        End Property

        <Bindable(True)>
        Public Overridable Property EditValue As Object
            Get
                Return _editValue
            End Get
            Set(value As Object)
                If Object.Equals(_editValue, value) Then Return
                Dim wasEmpty = IsEmpty(_editValue)
                _editValue = value
                If wasEmpty AndAlso IsEmpty(value) Then
                    UpdateDisplay()
                Else
                    OnEditValueChanged()
                End If
            End Set
        End Property

        Protected Overridable Sub OnEditValueChanged()
            UpdateDisplay()
            WriteBindings()
            If Not Properties.IsLoading Then RaiseEvent EditValueChanged(Me, EventArgs.Empty)
        End Sub

        ''' <summary>
        ''' Hands a new value on to the data source of the EditValue bindings at once, so that a value set from code or
        ''' typed reaches the row before BindingSource.EndEdit (Mono's bindings only write when the control validates).
        ''' A value that the source already holds (the binding has just shown it) is not written back.
        ''' </summary>
        Private Sub WriteBindings()
            For Each b As Binding In DataBindings
                If b.PropertyName <> "EditValue" OrElse Not b.IsBinding OrElse b.DataSourceUpdateMode = DataSourceUpdateMode.Never Then Continue For
                Dim manager = b.BindingManagerBase
                If manager Is Nothing OrElse manager.Count = 0 OrElse manager.Position < 0 Then Continue For
                Dim field = manager.GetItemProperties().Find(b.BindingMemberInfo.BindingField, True)
                If field Is Nothing Then Continue For
                Dim current = field.GetValue(manager.Current)
                If (IsEmpty(current) AndAlso IsEmpty(_editValue)) OrElse Object.Equals(current, _editValue) Then Continue For
                Try
                    b.WriteValue()
                Catch ex As Exception When TypeOf ex Is ArgumentException OrElse TypeOf ex Is FormatException OrElse TypeOf ex Is InvalidCastException
                    ' a value the column cannot take (a number half typed) stays in the editor, as a failed parse does
                End Try
            Next
        End Sub

        Protected Shared Function IsEmpty(value As Object) As Boolean
            Return value Is Nothing OrElse TypeOf value Is DBNull
        End Function

        ''' <summary>The text the editor shows for its value.</summary>
        Public Overrides Property Text As String
            Get
                Return Properties.GetDisplayText(EditValue)
            End Get
            Set(value As String)
                EditValue = value
            End Set
        End Property

        Public Property StyleController As Object
        Public Property MenuManager As Object
        Public Property ToolTipController As DevExpress.Utils.ToolTipController
        Public Property ToolTipIconType As DevExpress.Utils.ToolTipIconType

        Public Property ToolTip As String
            Get
                Return _toolTip
            End Get
            Set(value As String)
                _toolTip = If(value, "")
                ToolTips.Show(If(_inner, Me), _toolTip, _superTip)
            End Set
        End Property

        Public Property SuperTip As DevExpress.Utils.SuperToolTip
            Get
                Return _superTip
            End Get
            Set(value As DevExpress.Utils.SuperToolTip)
                _superTip = value
                ToolTips.Show(If(_inner, Me), _toolTip, _superTip)
            End Set
        End Property

        ''' <summary>Puts the editing control inside and raises its keyboard and mouse events as the editor's.</summary>
        Protected Sub HostInner(c As Control)
            _inner = c
            c.Dock = DockStyle.Fill
            Controls.Add(c)
            AddHandler c.KeyDown, Sub(s, e) OnKeyDown(e)
            ' F4 drops down the list as Alt+Down does (Mono's ComboBox opens on Alt+Down only; taken here, the key does not reach Windows' ComboBox, which would close it again).
            If TypeOf c Is ComboBox Then AddHandler c.KeyDown, Sub(s, e) If e.KeyData = Keys.F4 Then DirectCast(c, ComboBox).DroppedDown = True : e.Handled = True
            AddHandler c.KeyUp, Sub(s, e) OnKeyUp(e)
            AddHandler c.KeyPress, Sub(s, e) OnKeyPress(e)
            AddHandler c.Click, Sub(s, e) OnClick(e)
            AddHandler c.DoubleClick, Sub(s, e) OnDoubleClick(e)
            AddHandler c.MouseDown, Sub(s, e) OnMouseDown(e)
            AddHandler c.MouseUp, Sub(s, e) OnMouseUp(e)
        End Sub

        ''' <summary>Shows Properties on the inner control; called at EndInit and when a shown setting changes.</summary>
        Protected Overridable Sub ApplyProperties()
            UpdateDisplay()
        End Sub

        ''' <summary>Shows EditValue on the inner control.</summary>
        Protected Overridable Sub UpdateDisplay()
        End Sub

        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            ApplyProperties()
        End Sub

        Protected Overrides Sub OnGotFocus(e As EventArgs)
            MyBase.OnGotFocus(e)
            If _inner IsNot Nothing AndAlso _inner.CanFocus Then _inner.Focus()
        End Sub

        Protected Overrides Sub [Select](directed As Boolean, forward As Boolean)
            If _inner IsNot Nothing Then _inner.Select() Else MyBase.Select(directed, forward)
        End Sub

        Protected Overrides ReadOnly Property DefaultSize As Size
            Get
                Return New Size(100, 20)
            End Get
        End Property
    End Class

    ''' <summary>One WinForms ToolTip for all stand-in controls: shows ToolTip or the SuperTip's texts.</summary>
    Friend Module ToolTips
        Private ReadOnly tip As New ToolTip

        Public Sub Show(c As Control, text As String, superTip As DevExpress.Utils.SuperToolTip)
            If String.IsNullOrEmpty(text) AndAlso superTip IsNot Nothing Then text = superTip.ToString()
            tip.SetToolTip(c, text)
        End Sub
    End Module

End Namespace

Namespace DevExpress.XtraEditors.DXErrorProvider

    ''' <summary>Marks editors with an error text (a WinForms ErrorProvider underneath); an empty text clears the mark.</summary>
    Public Class DXErrorProvider
        Inherits Component
        Implements ISupportInitialize

        Private ReadOnly provider As New ErrorProvider With {.BlinkStyle = ErrorBlinkStyle.NeverBlink}

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public Property ContainerControl As ContainerControl
            Get
                Return provider.ContainerControl
            End Get
            Set(value As ContainerControl)
                provider.ContainerControl = value
            End Set
        End Property

        Public Sub SetError(control As Control, errorText As String)
            provider.SetError(control, If(errorText, ""))
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then provider.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

End Namespace
