' Stand-in for DevExpress WinForms, written for ObdeBex from the program's own callers.
Imports DevExpress.Data
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Grid

Namespace DevExpress.XtraGrid.Columns

    Public Enum FilterPopupMode
        [Default]
        CheckedList
    End Enum

    Public Class OptionsColumn
        Public Property [ReadOnly] As Boolean
        Public Property AllowEdit As Boolean = True
        Public Property AllowMove As Boolean = True
    End Class

    Public Class OptionsColumnFilter
        Public Property FilterPopupMode As FilterPopupMode = FilterPopupMode.Default
    End Class

    ''' <summary>A column filter: either a row-filter expression ("[Aktiv] = True") or "column = value".</summary>
    Public Class ColumnFilterInfo
        Public ReadOnly Property FilterString As String
        Public ReadOnly Property Value As Object
        Friend ReadOnly ByValue As Boolean

        Public Sub New()
        End Sub

        Public Sub New(filterString As String)
            Me.FilterString = filterString
        End Sub

        Public Sub New(value As Object)
            Me.Value = value
            ByValue = True
        End Sub

        Friend ReadOnly Property IsEmpty As Boolean
            Get
                Return Not ByValue AndAlso String.IsNullOrEmpty(FilterString)
            End Get
        End Property
    End Class

    Public Class GridColumnSortInfo
        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property SortOrder As ColumnSortOrder

        Public Sub New(column As GridColumn, sortOrder As ColumnSortOrder)
            Me.Column = column
            Me.SortOrder = sortOrder
        End Sub
    End Class

    ''' <summary>Setting a sort info sorts its column.</summary>
    Public Class GridColumnSortInfoCollection
        Inherits System.Collections.ObjectModel.Collection(Of GridColumnSortInfo)

        Public Sub AddRange(items As GridColumnSortInfo())
            For Each i In items
                Add(i)
                i.Column.SortOrder = i.SortOrder
            Next
        End Sub
    End Class

    ''' <summary>A grid column: which field it shows, how, and where.</summary>
    Public Class GridColumn
        Inherits Component

        Private _fieldName As String = ""
        Private _caption As String = ""
        Private _visible As Boolean
        Private _visibleIndex As Integer = -1
        Private _width As Integer = 75
        Private _sortOrder As ColumnSortOrder = ColumnSortOrder.None
        Private _filterInfo As New ColumnFilterInfo
        Private _columnEdit As RepositoryItem

        Friend View As GridView
        Friend SortIndex As Integer

        Public Property Name As String = ""
        Public Property ToolTip As String = ""
        Public ReadOnly Property AppearanceHeader As New AppearanceObject
        Public ReadOnly Property AppearanceCell As New AppearanceObject
        Public ReadOnly Property DisplayFormat As New FormatInfo
        Public ReadOnly Property OptionsColumn As New OptionsColumn
        Public ReadOnly Property OptionsFilter As New OptionsColumnFilter
        Public ReadOnly Property Summary As New GridColumnSummaryItemCollection

        Public Sub New()
            Summary.Column = Me
        End Sub

        Public Property FieldName As String
            Get
                Return _fieldName
            End Get
            Set(value As String)
                _fieldName = If(value, "")
                Changed(True)
            End Set
        End Property

        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = If(value, "")
                Changed(False)
            End Set
        End Property

        ''' <summary>The header text: the caption, else the field name.</summary>
        Public Function GetCaption() As String
            Return If(String.IsNullOrEmpty(_caption), _fieldName, _caption)
        End Function

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                If _visible = value Then Return
                _visible = value
                If value AndAlso _visibleIndex < 0 Then
                    _visibleIndex = If(View Is Nothing, 0, View.Columns.Where(Function(c) c IsNot Me AndAlso c.Visible).Count())
                ElseIf Not value Then
                    _visibleIndex = -1
                End If
                Changed(True)
            End Set
        End Property

        Public Property VisibleIndex As Integer
            Get
                Return _visibleIndex
            End Get
            Set(value As Integer)
                ' Only this column's index changes here, and other columns keep theirs, so two
                ' visible columns can end up with the same index. DevExpress instead shifts the
                ' other visible columns to make room.
                _visibleIndex = value
                _visible = value >= 0
                Changed(True)
            End Set
        End Property

        Public Property Width As Integer
            Get
                Return _width
            End Get
            Set(value As Integer)
                _width = value
                Changed(False)
            End Set
        End Property

        Public Property ColumnEdit As RepositoryItem
            Get
                Return _columnEdit
            End Get
            Set(value As RepositoryItem)
                _columnEdit = value
                Changed(False)
            End Set
        End Property

        Public Property SortOrder As ColumnSortOrder
            Get
                Return _sortOrder
            End Get
            Set(value As ColumnSortOrder)
                _sortOrder = value
                ' SortIndex is set only when a sort order is given. Going back to None leaves the
                ' old SortIndex in place, unlike DevExpress, where an unsorted column reports a
                ' SortIndex of -1.
                If value <> ColumnSortOrder.None Then
                    SortIndex = If(View Is Nothing, 0, View.Columns.Where(Function(c) c IsNot Me AndAlso c.SortOrder <> ColumnSortOrder.None).Count())
                End If
                DataChanged()
            End Set
        End Property

        Public Property FilterInfo As ColumnFilterInfo
            Get
                Return _filterInfo
            End Get
            Set(value As ColumnFilterInfo)
                _filterInfo = If(value, New ColumnFilterInfo)
                DataChanged()
            End Set
        End Property

        ''' <summary>Fits the width to the header and the cell texts of the shown rows.</summary>
        Public Sub BestFit()
            If View IsNot Nothing Then View.BestFitColumn(Me)
        End Sub

        Private Sub Changed(layout As Boolean)
            If View IsNot Nothing Then View.OnColumnChanged(Me, layout)
        End Sub

        Private Sub DataChanged()
            If View IsNot Nothing Then View.RefreshData()
        End Sub

        Public Overrides Function ToString() As String
            Return GetCaption()
        End Function
    End Class

    ''' <summary>The view's columns; Item(name) finds a column by field name or name, Nothing when there is none.</summary>
    Public Class GridColumnCollection
        Inherits System.Collections.ObjectModel.Collection(Of GridColumn)

        Private ReadOnly view As GridView

        Friend Sub New(view As GridView)
            Me.view = view
        End Sub

        Default Public Overloads ReadOnly Property Item(fieldName As String) As GridColumn
            Get
                Return ColumnByFieldName(fieldName)
            End Get
        End Property

        Public Function ColumnByFieldName(fieldName As String) As GridColumn
            Dim c = Me.FirstOrDefault(Function(x) String.Equals(x.FieldName, fieldName, StringComparison.OrdinalIgnoreCase))
            ' Matching on the column's Name when no FieldName matches is extra to this stub.
            ' DevExpress's ColumnByFieldName looks at FieldName only.
            If c Is Nothing Then c = Me.FirstOrDefault(Function(x) String.Equals(x.Name, fieldName, StringComparison.OrdinalIgnoreCase))
            Return c
        End Function

        ''' <summary>Adds a column, not shown, for the field and returns it.</summary>
        Public Function AddField(fieldName As String) As GridColumn
            Dim c As New GridColumn With {.FieldName = fieldName}
            Add(c)
            Return c
        End Function

        Public Sub AddRange(columns As GridColumn())
            For Each c In columns
                Add(c)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As GridColumn)
            item.View = view
            MyBase.InsertItem(index, item)
            view.OnColumnChanged(item, True)
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            Me(index).View = Nothing
            MyBase.RemoveItem(index)
            view.OnColumnChanged(Nothing, True)
        End Sub

        Protected Overrides Sub ClearItems()
            For Each c In Me
                c.View = Nothing
            Next
            MyBase.ClearItems()
            view.OnColumnChanged(Nothing, True)
        End Sub

        Protected Overrides Sub SetItem(index As Integer, item As GridColumn)
            item.View = view
            MyBase.SetItem(index, item)
            view.OnColumnChanged(item, True)
        End Sub
    End Class

End Namespace
