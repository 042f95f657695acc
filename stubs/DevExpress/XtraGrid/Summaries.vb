' Stand-in for DevExpress WinForms, written for ObdeBex from the program's own callers.
Imports System.Globalization
Imports DevExpress.Data
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Columns

Namespace DevExpress.XtraGrid

    ''' <summary>A total over the shown rows of one field (Sum, Average, Count, Min, Max); SummaryValue is computed by the view.</summary>
    Public Class GridSummaryItem
        Public Property SummaryType As SummaryItemType = SummaryItemType.None
        Public Property FieldName As String = ""
        Public Property DisplayFormat As String = ""
        Friend Owner As Object
        Private _summaryValue As Object

        ''' <summary>The total over the view's shown rows (brought up to date when read).</summary>
        Public Property SummaryValue As Object
            Get
                Dim view As Views.Grid.GridView = Nothing
                If TypeOf Owner Is GridColumnSummaryItemCollection Then
                    Dim col = DirectCast(Owner, GridColumnSummaryItemCollection).Column
                    If col IsNot Nothing Then view = col.View
                ElseIf TypeOf Owner Is GridGroupSummaryItemCollection Then
                    view = DirectCast(Owner, GridGroupSummaryItemCollection).View
                End If
                If view IsNot Nothing Then view.EnsureSummaries()
                Return _summaryValue
            End Get
            Set(value As Object)
                _summaryValue = value
            End Set
        End Property

        Friend Sub SetComputedValue(value As Object)
            _summaryValue = value
        End Sub

        Public Sub New()
        End Sub

        Public Sub New(summaryType As SummaryItemType, fieldName As String, displayFormat As String)
            Me.SummaryType = summaryType
            Me.FieldName = fieldName
            Me.DisplayFormat = displayFormat
        End Sub

        ''' <summary>The total of the values (DBNull and Nothing left out), or Nothing when there is nothing to total.</summary>
        Friend Shared Function Compute(type As SummaryItemType, values As IEnumerable(Of Object)) As Object
            Dim vals = values.Where(Function(v) v IsNot Nothing AndAlso Not TypeOf v Is DBNull).ToList()
            Select Case type
                Case SummaryItemType.Count
                    Return vals.Count
                Case SummaryItemType.Sum, SummaryItemType.Average
                    Dim asDouble = vals.Any(Function(v) TypeOf v Is Double OrElse TypeOf v Is Single)
                    If asDouble Then
                        Dim d = vals.Sum(Function(v) Convert.ToDouble(v, CultureInfo.InvariantCulture))
                        If type = SummaryItemType.Sum Then Return d
                        Return If(vals.Count = 0, CObj(Nothing), d / vals.Count)
                    End If
                    Dim m = vals.Aggregate(0D, Function(a, v) a + Convert.ToDecimal(v, CultureInfo.InvariantCulture))
                    If type = SummaryItemType.Sum Then Return m
                    Return If(vals.Count = 0, CObj(Nothing), m / vals.Count)
                Case SummaryItemType.Min, SummaryItemType.Max
                    If vals.Count = 0 Then Return Nothing
                    Dim best = vals(0)
                    For Each v In vals.Skip(1)
                        Dim c = Comparer.Default.Compare(v, best)
                        If (type = SummaryItemType.Min AndAlso c < 0) OrElse (type = SummaryItemType.Max AndAlso c > 0) Then best = v
                    Next
                    Return best
            End Select
            Return Nothing
        End Function

        ''' <summary>The footer text: DisplayFormat applied to SummaryValue.</summary>
        Public Function GetDisplayText() As String
            Dim value = SummaryValue
            If value Is Nothing Then Return ""
            If String.IsNullOrEmpty(DisplayFormat) Then Return Convert.ToString(value, CultureInfo.CurrentCulture)
            If DisplayFormat.Contains("{") Then Return String.Format(CultureInfo.CurrentCulture, DisplayFormat, value)
            Dim f = TryCast(value, IFormattable)
            Return If(f Is Nothing, Convert.ToString(value, CultureInfo.CurrentCulture), f.ToString(DisplayFormat, CultureInfo.CurrentCulture))
        End Function
    End Class

    Public Class GridColumnSummaryItem
        Inherits GridSummaryItem

        Public Sub New()
        End Sub

        Public Sub New(summaryType As SummaryItemType, fieldName As String, displayFormat As String)
            MyBase.New(summaryType, fieldName, displayFormat)
        End Sub
    End Class

    Public Class GridGroupSummaryItem
        Inherits GridSummaryItem

        Public Sub New()
        End Sub

        ''' <summary>
        ''' The showInGroupColumnFooter column is ignored and not stored, unlike DevExpress, where
        ''' this constructor sets the item's ShowInGroupColumnFooter so the total is also shown
        ''' under that column in each group footer.
        ''' </summary>
        Public Sub New(summaryType As SummaryItemType, fieldName As String, showInGroupColumnFooter As GridColumn, displayFormat As String)
            MyBase.New(summaryType, fieldName, displayFormat)
        End Sub
    End Class

    ''' <summary>A column's footer totals; an item without a field name totals its column's field.</summary>
    Public Class GridColumnSummaryItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of GridSummaryItem)

        Friend Column As GridColumn

        Public Sub AddRange(items As GridSummaryItem())
            For Each i In items
                Add(i)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As GridSummaryItem)
            item.Owner = Me
            MyBase.InsertItem(index, item)
        End Sub
    End Class

    Public Class GridGroupSummaryItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of GridSummaryItem)

        Friend View As Views.Grid.GridView

        Public Sub AddRange(items As GridSummaryItem())
            For Each i In items
                Add(i)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As GridSummaryItem)
            item.Owner = Me
            MyBase.InsertItem(index, item)
        End Sub
    End Class

    ''' <summary>A conditional row style as the designer sets it (kept, not evaluated).</summary>
    Public Class StyleFormatCondition
        Public ReadOnly Property Appearance As New AppearanceObject
        Public Property Expression As String = ""
        Public Property Value1 As Object
        Public Property Value2 As Object
    End Class

    Public Class StyleFormatConditionCollection
        Inherits System.Collections.ObjectModel.Collection(Of StyleFormatCondition)

        Public Sub AddRange(items As StyleFormatCondition())
            For Each i In items
                Add(i)
            Next
        End Sub
    End Class

End Namespace
