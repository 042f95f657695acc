' Stand-in for DevExpress WinForms, written for ObdeBex from the program's own callers.

Namespace DevExpress.XtraEditors.Repository

    ''' <summary>
    ''' The settings of an editor, kept apart from the control so that a grid column, a bar item or a pivot field
    ''' can show values the same way and create a live editor for them.
    ''' </summary>
    Public MustInherit Class RepositoryItem
        Inherits Component
        Implements ISupportInitialize

        Private _readOnly As Boolean
        Private _nullText As String = ""
        Private initializing As Integer

        ''' <summary>True between BeginInit and EndInit: the designer's values raise no change events.</summary>
        Friend ReadOnly Property IsLoading As Boolean
            Get
                Return initializing > 0
            End Get
        End Property

        Public Property Name As String = ""
        Public Property AutoHeight As Boolean = True
        Public ReadOnly Property DisplayFormat As New DevExpress.Utils.FormatInfo
        Public ReadOnly Property EditFormat As New DevExpress.Utils.FormatInfo
        Public ReadOnly Property Appearance As New DevExpress.Utils.AppearanceObject

        Public Property [ReadOnly] As Boolean
            Get
                Return _readOnly
            End Get
            Set(value As Boolean)
                _readOnly = value
                OnPropertiesChanged()
            End Set
        End Property

        Public Overridable Property NullText As String
            Get
                Return _nullText
            End Get
            Set(value As String)
                _nullText = If(value, "")
                OnPropertiesChanged()
            End Set
        End Property

        ''' <summary>Raised when a setting that a live editor shows has changed (and at EndInit).</summary>
        Public Event PropertiesChanged As EventHandler

        Protected Sub OnPropertiesChanged()
            If initializing = 0 Then RaiseEvent PropertiesChanged(Me, EventArgs.Empty)
        End Sub

        ''' <summary>A live editor control whose Properties are this item (for grid cells, bar items, pivot fields).</summary>
        Public Overridable Function CreateEditor() As DevExpress.XtraEditors.BaseEdit
            Return Nothing
        End Function

        ''' <summary>The text shown for a value: NullText when empty, else the value through DisplayFormat.</summary>
        Public Overridable Function GetDisplayText(value As Object) As String
            If value Is Nothing OrElse TypeOf value Is DBNull Then Return NullText
            Return DisplayFormat.GetDisplayText(value)
        End Function

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            initializing += 1
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            If initializing > 0 Then initializing -= 1
            OnPropertiesChanged()
        End Sub
    End Class

    Public Class RepositoryItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of RepositoryItem)

        Public Sub AddRange(values As RepositoryItem())
            For Each v In values
                Add(v)
            Next
        End Sub
    End Class

End Namespace
