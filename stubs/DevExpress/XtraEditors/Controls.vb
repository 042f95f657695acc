' Stand-in for DevExpress WinForms, written for ObdeBex from the program's own callers.

Namespace DevExpress.XtraEditors.Controls

    Public Enum BorderStyles
        [Default]
        NoBorder
        Simple
    End Enum

    ''' <summary>
    ''' This stub lists five button kinds, while DevExpress's ButtonPredefines has many more, such
    ''' as Ellipsis, Close, Plus and Minus.
    ''' </summary>
    Public Enum ButtonPredefines
        Glyph
        Combo
        DropDown
        Delete
        OK
    End Enum

    Public Enum CheckStyles
        Standard
        UserDefined
        Style14
    End Enum

    Public Enum ExceptionMode
        [Default]
        DisplayError
        ThrowException
        NoAction
        Ignore
    End Enum

    ''' <summary>
    ''' Only Default exists in this stub. DevExpress also has Buffered, which delays
    ''' EditValueChanged until the value stops changing.
    ''' </summary>
    Public Enum EditValueChangedFiringMode
        [Default]
    End Enum

    Public Enum ProgressViewStyle
        Broken
        Solid
    End Enum

    Public Enum TextEditStyles
        Standard
        DisableTextEditor
        HideTextEditor
    End Enum

    Public Class EditorButton
        Public Sub New()
        End Sub

        ''' <summary>
        ''' This stub drops the kind and the button keeps no Kind, unlike DevExpress, where this
        ''' constructor sets the new button's Kind.
        ''' </summary>
        Public Sub New(kind As ButtonPredefines)
        End Sub
    End Class

    Public Class EditorButtonCollection
        Inherits System.Collections.ObjectModel.Collection(Of EditorButton)

        Public Sub AddRange(buttons As EditorButton())
            For Each b In buttons
                Add(b)
            Next
        End Sub
    End Class

    ''' <summary>The pick list of a combo box; Changed lets an open editor refill its list.</summary>
    Public Class ComboBoxItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of Object)

        Public Event Changed As EventHandler

        Public Sub AddRange(values As Object())
            For Each v In values
                Items.Add(v)
            Next
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As Object)
            MyBase.InsertItem(index, item)
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub SetItem(index As Integer, item As Object)
            MyBase.SetItem(index, item)
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
    End Class

    Public Class LookUpColumnInfo
        Public Property FieldName As String = ""
        Public Property Caption As String = ""
        Public Property Visible As Boolean = True
        Public Property SortOrder As DevExpress.Data.ColumnSortOrder = DevExpress.Data.ColumnSortOrder.None

        Public Sub New()
        End Sub

        Public Sub New(fieldName As String)
            Me.New(fieldName, fieldName)
        End Sub

        Public Sub New(fieldName As String, caption As String)
            Me.FieldName = fieldName
            Me.Caption = caption
        End Sub

        ''' <summary>
        ''' This stub keeps only the field name, caption and visibility and ignores width, format
        ''' type, format string and alignment. DevExpress stores them on the column as Width,
        ''' FormatType, FormatString and Alignment.
        ''' </summary>
        Public Sub New(fieldName As String, caption As String, width As Integer, formatType As DevExpress.Utils.FormatType,
                       formatString As String, visible As Boolean, alignment As DevExpress.Utils.HorzAlignment)
            Me.New(fieldName, caption)
            Me.Visible = visible
        End Sub
    End Class

    Public Class LookUpColumnInfoCollection
        Inherits System.Collections.ObjectModel.Collection(Of LookUpColumnInfo)

        ''' <summary>The column of that field, or Nothing.</summary>
        Default Public Overloads ReadOnly Property Item(fieldName As String) As LookUpColumnInfo
            Get
                Return Items.FirstOrDefault(Function(c) String.Equals(c.FieldName, fieldName, StringComparison.OrdinalIgnoreCase))
            End Get
        End Property

        Public Sub AddRange(columns As LookUpColumnInfo())
            For Each c In columns
                Add(c)
            Next
        End Sub
    End Class

    Public Class RadioGroupItem
        Public Property Value As Object
        Public Property Description As String = ""
        Public Property Enabled As Boolean = True

        Public Sub New()
        End Sub

        Public Sub New(value As Object, description As String)
            Me.Value = value
            Me.Description = description
        End Sub
    End Class

    Public Class RadioGroupItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of RadioGroupItem)

        Public Event Changed As EventHandler

        Public Sub AddRange(values As RadioGroupItem())
            For Each v In values
                Items.Add(v)
            Next
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As RadioGroupItem)
            MyBase.InsertItem(index, item)
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
    End Class

    Public Class CheckedListBoxItem
        Private _checkState As CheckState = CheckState.Unchecked
        Friend Owner As CheckedListBoxItemCollection

        Public Property Value As Object
        Public Property Description As String = ""

        Public Property CheckState As CheckState
            Get
                Return _checkState
            End Get
            Set(value As CheckState)
                If _checkState = value Then Return
                _checkState = value
                If Owner IsNot Nothing Then Owner.OnChanged()
            End Set
        End Property

        Public Sub New()
        End Sub

        Public Sub New(value As Object, description As String, Optional checkState As CheckState = CheckState.Unchecked)
            Me.Value = value
            Me.Description = description
            Me.CheckState = checkState
        End Sub

        Public Overrides Function ToString() As String
            Return If(String.IsNullOrEmpty(Description), Convert.ToString(Value), Description)
        End Function
    End Class

    ''' <summary>The items of a check list; Changed is raised when items or their checks change.</summary>
    Public Class CheckedListBoxItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of CheckedListBoxItem)

        Public Event Changed As EventHandler

        Friend Sub OnChanged()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As CheckedListBoxItem)
            MyBase.InsertItem(index, item)
            item.Owner = Me
            OnChanged()
        End Sub

        Protected Overrides Sub ClearItems()
            For Each i In Items
                i.Owner = Nothing
            Next
            MyBase.ClearItems()
            OnChanged()
        End Sub
    End Class

    Public Class ChangingEventArgs
        Inherits CancelEventArgs

        Public ReadOnly Property OldValue As Object
        Public Property NewValue As Object

        Public Sub New(oldValue As Object, newValue As Object)
            Me.OldValue = oldValue
            Me.NewValue = newValue
        End Sub
    End Class

    Public Delegate Sub ChangingEventHandler(sender As Object, e As ChangingEventArgs)

End Namespace

Namespace DevExpress.XtraEditors.Mask

    ''' <summary>
    ''' This stub knows only None and DateTime. DevExpress has further mask types, such as Numeric,
    ''' RegEx and Simple.
    ''' </summary>
    Public Enum MaskType
        None
        DateTime
    End Enum

    Public Class MaskProperties
        Public Property MaskType As MaskType = MaskType.None
        Public Property EditMask As String = ""
    End Class

End Namespace
