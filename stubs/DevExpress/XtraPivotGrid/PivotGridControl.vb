' Stand-in for DevExpress WinForms, written for ObdeBex from the program's own callers.
' A pivot table over the rows of its DataSource: the row-area and column-area fields group the rows,
' the data-area fields are summed per cell, with grand totals; shown in a read-only DataGridView.
Imports System.Globalization
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraPivotGrid

    Public Enum PivotArea
        RowArea
        ColumnArea
        FilterArea
        DataArea
    End Enum

    Public Enum PivotSortOrder
        Ascending
        Descending
    End Enum

    Public Enum PivotGridValueType
        Value
        Total
        GrandTotal
    End Enum

    Public Class PivotFieldDisplayTextEventArgs
        Inherits EventArgs
        Public Property DisplayText As String
        Public ReadOnly Property ValueType As PivotGridValueType

        Public Sub New(valueType As PivotGridValueType, displayText As String)
            Me.ValueType = valueType
            Me.DisplayText = displayText
        End Sub
    End Class

    ''' <summary>
    ''' Only stored here, and no painting reads most of these objects. DevExpress applies them to
    ''' field values, headers, totals and grand totals.
    ''' </summary>
    Public Class PivotGridFieldAppearances
        Public ReadOnly Property Value As New AppearanceObject
        Public ReadOnly Property ValueTotal As New AppearanceObject
        Public ReadOnly Property ValueGrandTotal As New AppearanceObject
        Public ReadOnly Property Header As New AppearanceObject
        Public ReadOnly Property CellTotal As New AppearanceObject
        Public ReadOnly Property CellGrandTotal As New AppearanceObject
    End Class

    Public Class PivotGridFieldOptions
        ''' <summary>
        ''' This value is stored but nothing in this stub reads it. No field headers are shown, so
        ''' fields cannot be dragged at all, whereas DevExpress lets users drag field headers
        ''' between areas unless this option forbids it.
        ''' </summary>
        Public Property AllowDrag As DefaultBoolean = DefaultBoolean.Default
    End Class

    Public Class PivotGridFieldSortBySummaryInfo
        Private ReadOnly owner As PivotGridField
        Private _field As PivotGridField

        Friend Sub New(owner As PivotGridField)
            Me.owner = owner
        End Sub

        ''' <summary>The data field whose totals order this field's values.</summary>
        Public Property Field As PivotGridField
            Get
                Return _field
            End Get
            Set(value As PivotGridField)
                _field = value
                owner.Changed()
            End Set
        End Property
    End Class

    Public Class PivotGridField
        Private _area As PivotArea = PivotArea.FilterArea
        Private _areaIndex As Integer = -1
        Private _visible As Boolean = True
        Private _fieldName As String = ""
        Private _sortOrder As PivotSortOrder = PivotSortOrder.Ascending
        Friend Owner As PivotGridControl

        Public Sub New()
            SortBySummaryInfo = New PivotGridFieldSortBySummaryInfo(Me)
        End Sub

        Public Property Name As String = ""
        Public Property Caption As String = ""
        Public Property Width As Integer = 100
        Public Property FieldEdit As RepositoryItem
        Public ReadOnly Property Appearance As New PivotGridFieldAppearances
        Public ReadOnly Property Options As New PivotGridFieldOptions
        Public ReadOnly Property SortBySummaryInfo As PivotGridFieldSortBySummaryInfo
        Public ReadOnly Property CellFormat As New FormatInfo
        ''' <summary>
        ''' Never read here, because this stub builds no subtotal rows or columns. DevExpress
        ''' formats the total cells it shows for outer row and column field values with these
        ''' objects.
        ''' </summary>
        Public ReadOnly Property TotalCellFormat As New FormatInfo
        Public ReadOnly Property GrandTotalCellFormat As New FormatInfo
        Public ReadOnly Property ValueFormat As New FormatInfo
        Public ReadOnly Property TotalValueFormat As New FormatInfo

        Public Property FieldName As String
            Get
                Return _fieldName
            End Get
            Set(value As String)
                _fieldName = value
                Changed()
            End Set
        End Property

        ''' <summary>Moving a field to another area puts it last there, as a drag to the area's end would.</summary>
        Public Property Area As PivotArea
            Get
                Return _area
            End Get
            Set(value As PivotArea)
                If value = _area Then Return
                _area = value
                If Owner IsNot Nothing Then
                    Dim others = Owner.Fields.Where(Function(f) f IsNot Me AndAlso f._area = value).Select(Function(f) f._areaIndex)
                    _areaIndex = If(others.Any(), others.Max() + 1, 0)
                End If
                Changed()
            End Set
        End Property

        Public Property AreaIndex As Integer
            Get
                Return _areaIndex
            End Get
            Set(value As Integer)
                _areaIndex = value
                Changed()
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
                Changed()
            End Set
        End Property

        Public Property SortOrder As PivotSortOrder
            Get
                Return _sortOrder
            End Get
            Set(value As PivotSortOrder)
                _sortOrder = value
                Changed()
            End Set
        End Property

        Friend Sub Changed()
            If Owner IsNot Nothing Then Owner.RefreshData(True)
        End Sub

        Friend ReadOnly Property DisplayCaption As String
            Get
                Return If(String.IsNullOrEmpty(Caption), FieldName, Caption)
            End Get
        End Property

        ''' <summary>The text of one of this field's values in a row or column header.</summary>
        Friend Function FormatValue(value As Object) As String
            If FieldEdit IsNot Nothing Then Return FieldEdit.GetDisplayText(value)
            If ValueFormat.FormatType <> FormatType.None Then Return ValueFormat.GetDisplayText(value)
            If value Is Nothing OrElse TypeOf value Is DBNull Then Return ""
            Return Convert.ToString(value, CultureInfo.CurrentCulture)
        End Function
    End Class

    Public Class PivotGridFieldCollection
        Inherits System.Collections.ObjectModel.Collection(Of PivotGridField)
        Private ReadOnly owner As PivotGridControl

        Friend Sub New(owner As PivotGridControl)
            Me.owner = owner
        End Sub

        Public Sub AddRange(fields As PivotGridField())
            For Each f In fields
                Add(f)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As PivotGridField)
            MyBase.InsertItem(index, item)
            item.Owner = owner
            owner.RefreshData(True)
        End Sub
    End Class

    Public Class PivotGridAppearances
        Public ReadOnly Property FieldValueGrandTotal As New AppearanceObject
        Public ReadOnly Property FieldValueTotal As New AppearanceObject
        Public ReadOnly Property GrandTotalCell As New AppearanceObject
    End Class

    Public Class PivotGridOptionsDataField
        Public Property RowHeaderWidth As Integer = 100
    End Class

    ''' <summary>The cells of the pivot: columns are column values x data fields, then the grand total columns; rows are row values, then the grand total row.</summary>
    Public Class PivotGridCells
        Private ReadOnly owner As PivotGridControl
        Private _selection As Rectangle = Rectangle.Empty

        Friend Sub New(owner As PivotGridControl)
            Me.owner = owner
        End Sub

        Public ReadOnly Property ColumnCount As Integer
            Get
                Return owner.Result.ColumnCount
            End Get
        End Property

        Public ReadOnly Property RowCount As Integer
            Get
                Return owner.Result.RowCount
            End Get
        End Property

        ''' <summary>The selected cells; a chart bound to the pivot shows these (all cells when empty).</summary>
        Public Property Selection As Rectangle
            Get
                Return _selection
            End Get
            Set(value As Rectangle)
                ' Only stores the rectangle and notifies a bound chart. The highlighted cells in
                ' the shown grid stay as they were, while setting Selection in DevExpress changes
                ' the selection the user sees.
                _selection = value
                owner.RefreshData(False)
            End Set
        End Property
    End Class

    ''' <summary>One computed layout: header keys, the summed cells and their texts.</summary>
    Friend Class PivotResult
        Public RowFields As New List(Of PivotGridField)
        Public ColumnFields As New List(Of PivotGridField)
        Public DataFields As New List(Of PivotGridField)
        Public RowKeys As New List(Of Object())
        Public ColumnKeys As New List(Of Object())
        Public RowTexts As New List(Of String())
        Public ColumnTexts As New List(Of String())
        ''' <summary>Values(row, column); Nothing where no source row falls in the cell.</summary>
        Public Values As Object(,) = New Object(0, 0) {}
        Public GrandTotalText As String = "Grand Total"

        Public ReadOnly Property ColumnCount As Integer
            Get
                Return (ColumnKeys.Count + 1) * Math.Max(1, DataFields.Count)
            End Get
        End Property

        Public ReadOnly Property RowCount As Integer
            Get
                Return RowKeys.Count + 1
            End Get
        End Property

        Public Function IsGrandTotalColumn(col As Integer) As Boolean
            Return col \ Math.Max(1, DataFields.Count) >= ColumnKeys.Count
        End Function

        Public Function DataFieldOf(col As Integer) As PivotGridField
            If DataFields.Count = 0 Then Return Nothing
            Return DataFields(col Mod DataFields.Count)
        End Function

        ''' <summary>The header of a cell column: the column values, then the data field when there are several.</summary>
        Public Function ColumnHeader(col As Integer) As String
            Dim df = DataFieldOf(col)
            Dim caption = If(df Is Nothing, "", df.DisplayCaption)
            Dim head As String
            If IsGrandTotalColumn(col) Then
                If ColumnFields.Count = 0 Then Return caption
                head = GrandTotalText
            Else
                head = String.Join(" | ", ColumnTexts(col \ Math.Max(1, DataFields.Count)))
            End If
            Return If(DataFields.Count > 1, head & " - " & caption, head)
        End Function

        Public Function RowHeader(row As Integer) As String
            If row >= RowKeys.Count Then Return GrandTotalText
            Return String.Join(" | ", RowTexts(row))
        End Function

        Public Function CellText(row As Integer, col As Integer) As String
            Dim v = Values(row, col)
            If v Is Nothing Then Return ""
            Dim df = DataFieldOf(col)
            Dim fmt As FormatInfo = Nothing
            If df IsNot Nothing Then
                fmt = If(row >= RowKeys.Count OrElse IsGrandTotalColumn(col), df.GrandTotalCellFormat, df.CellFormat)
                If fmt.FormatType = FormatType.None Then fmt = df.CellFormat
            End If
            If fmt IsNot Nothing AndAlso fmt.FormatType <> FormatType.None Then Return fmt.GetDisplayText(v)
            Return Convert.ToString(v, CultureInfo.CurrentCulture)
        End Function
    End Class

    Public Class PivotGridControl
        Inherits Control
        Implements ISupportInitialize

        Private ReadOnly grid As New DataGridView
        Private _dataSource As Object
        Private boundList As IBindingList
        Private _result As PivotResult
        Private initializing As Boolean
        Private refreshQueued As Boolean

        ''' <summary>Raised when the layout or the data changes; a bound chart regenerates on it.</summary>
        Friend Event DataChanged As EventHandler

        Public Event FieldValueDisplayText As EventHandler(Of PivotFieldDisplayTextEventArgs)

        Public Sub New()
            Fields = New PivotGridFieldCollection(Me)
            Cells = New PivotGridCells(Me)
            grid.Dock = DockStyle.Fill
            grid.ReadOnly = True
            grid.AllowUserToAddRows = False
            grid.AllowUserToDeleteRows = False
            grid.RowHeadersVisible = False
            grid.VirtualMode = True
            grid.BackgroundColor = SystemColors.Window
            grid.SelectionMode = DataGridViewSelectionMode.CellSelect
            AddHandler grid.CellValueNeeded, AddressOf Grid_CellValueNeeded
            AddHandler grid.CellFormatting, AddressOf Grid_CellFormatting
            AddHandler grid.SelectionChanged, AddressOf Grid_SelectionChanged
            Controls.Add(grid)
        End Sub

        Public ReadOnly Property Fields As PivotGridFieldCollection
        Public ReadOnly Property Cells As PivotGridCells
        Public ReadOnly Property Appearance As New PivotGridAppearances
        Public ReadOnly Property OptionsDataField As New PivotGridOptionsDataField
        Public ReadOnly Property RepositoryItems As New RepositoryItemCollection
        ''' <summary>
        ''' Stored only; this stub shows no tooltips through it, unlike DevExpress, which uses the
        ''' assigned controller for the pivot's hints.
        ''' </summary>
        Public Property ToolTipController As ToolTipController

        Public Property DataSource As Object
            Get
                Return _dataSource
            End Get
            Set(value As Object)
                If value Is _dataSource Then Return
                If boundList IsNot Nothing Then RemoveHandler boundList.ListChanged, AddressOf Source_ListChanged
                _dataSource = value
                boundList = TryCast(If(value Is Nothing, Nothing, ListBindingHelper.GetList(value)), IBindingList)
                If boundList IsNot Nothing Then AddHandler boundList.ListChanged, AddressOf Source_ListChanged
                RefreshData(True)
            End Set
        End Property

        Private Sub Source_ListChanged(sender As Object, e As ListChangedEventArgs)
            RefreshData(True)
        End Sub

        ''' <summary>Marks the layout stale; it is computed again when next read or painted.</summary>
        Friend Sub RefreshData(layoutChanged As Boolean)
            If layoutChanged Then _result = Nothing
            If initializing Then Return
            RaiseEvent DataChanged(Me, EventArgs.Empty)
            If IsHandleCreated AndAlso Not refreshQueued Then
                refreshQueued = True
                BeginInvoke(New MethodInvoker(AddressOf ShowResult))
            End If
        End Sub

        Friend ReadOnly Property Result As PivotResult
            Get
                If _result Is Nothing Then _result = Compute()
                Return _result
            End Get
        End Property

        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            ShowResult()
        End Sub

        Private Sub ShowResult()
            refreshQueued = False
            If IsDisposed Then Return
            Dim r = Result
            grid.Columns.Clear()
            Dim headerCount = Math.Max(1, r.RowFields.Count)
            For i = 0 To headerCount - 1
                Dim caption = If(i < r.RowFields.Count, r.RowFields(i).DisplayCaption, "")
                Dim width = If(i < r.RowFields.Count, r.RowFields(i).Width, OptionsDataField.RowHeaderWidth)
                Dim c = New DataGridViewTextBoxColumn With {.HeaderText = caption, .Width = Math.Max(20, width), .SortMode = DataGridViewColumnSortMode.NotSortable}
                c.DefaultCellStyle.BackColor = SystemColors.Control
                grid.Columns.Add(c)
            Next
            For col = 0 To r.ColumnCount - 1
                Dim c = New DataGridViewTextBoxColumn With {.HeaderText = r.ColumnHeader(col), .SortMode = DataGridViewColumnSortMode.NotSortable}
                c.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                grid.Columns.Add(c)
            Next
            grid.RowCount = r.RowCount
        End Sub

        Private Sub Grid_CellValueNeeded(sender As Object, e As DataGridViewCellValueEventArgs)
            Dim r = Result
            Dim headerCount = Math.Max(1, r.RowFields.Count)
            If e.RowIndex >= r.RowCount Then Return
            If e.ColumnIndex < headerCount Then
                If e.RowIndex >= r.RowKeys.Count Then
                    e.Value = If(e.ColumnIndex = 0, r.GrandTotalText, "")
                ElseIf e.ColumnIndex < r.RowFields.Count Then
                    e.Value = r.RowTexts(e.RowIndex)(e.ColumnIndex)
                End If
            ElseIf e.ColumnIndex - headerCount < r.ColumnCount Then
                e.Value = r.CellText(e.RowIndex, e.ColumnIndex - headerCount)
            End If
        End Sub

        ''' <summary>Cells the user selects become Cells.Selection, so a bound chart shows them.</summary>
        Private Sub Grid_SelectionChanged(sender As Object, e As EventArgs)
            If Not grid.Focused Then Return
            Dim headerCount = Math.Max(1, Result.RowFields.Count)
            Dim picked = grid.SelectedCells.Cast(Of DataGridViewCell)().Where(Function(c) c.ColumnIndex >= headerCount).ToList()
            If picked.Count = 0 Then Return
            Dim left = picked.Min(Function(c) c.ColumnIndex) - headerCount, top = picked.Min(Function(c) c.RowIndex)
            Cells.Selection = New Rectangle(left, top, picked.Max(Function(c) c.ColumnIndex) - headerCount - left + 1, picked.Max(Function(c) c.RowIndex) - top + 1)
        End Sub

        Private Sub Grid_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs)
            Dim r = Result
            Dim headerCount = Math.Max(1, r.RowFields.Count)
            Dim total = e.RowIndex >= r.RowKeys.Count OrElse (e.ColumnIndex >= headerCount AndAlso r.ColumnFields.Count > 0 AndAlso r.IsGrandTotalColumn(e.ColumnIndex - headerCount))
            If Not total Then Return
            Dim app = If(e.ColumnIndex < headerCount, Appearance.FieldValueGrandTotal, Appearance.GrandTotalCell)
            If app.BackColor <> Color.Empty Then e.CellStyle.BackColor = app.BackColor
            If app.ForeColor <> Color.Empty Then e.CellStyle.ForeColor = app.ForeColor
            e.CellStyle.Font = New Font(grid.Font, FontStyle.Bold)
        End Sub

        Private Function FieldsIn(area As PivotArea) As List(Of PivotGridField)
            Return Fields.Where(Function(f) f.Visible AndAlso f.Area = area).
                OrderBy(Function(f) f.AreaIndex).ThenBy(Function(f) Fields.IndexOf(f)).ToList()
        End Function

        Private Shared Function KeyOf(values As IEnumerable(Of Object)) As String
            Return String.Join(ChrW(31), values.Select(Function(v) If(v Is Nothing OrElse TypeOf v Is DBNull, "", Convert.ToString(v, CultureInfo.InvariantCulture))))
        End Function

        Private Shared Function CompareValues(a As Object, b As Object) As Integer
            Dim an = a Is Nothing OrElse TypeOf a Is DBNull, bn = b Is Nothing OrElse TypeOf b Is DBNull
            If an OrElse bn Then Return If(an AndAlso bn, 0, If(an, -1, 1))
            If a.GetType() Is b.GetType() AndAlso TypeOf a Is IComparable Then Return CType(a, IComparable).CompareTo(b)
            Return String.Compare(Convert.ToString(a, CultureInfo.CurrentCulture), Convert.ToString(b, CultureInfo.CurrentCulture), StringComparison.CurrentCulture)
        End Function

        ''' <summary>Groups the source rows by the row and column fields and sums each data field per cell.</summary>
        Private Function Compute() As PivotResult
            ' Only grand totals are added beside the grouped values. DevExpress by default also
            ' shows a total row or column for each value of an outer field when an area holds
            ' several fields; here those totals never appear.
            Dim r As New PivotResult With {
                .RowFields = FieldsIn(PivotArea.RowArea),
                .ColumnFields = FieldsIn(PivotArea.ColumnArea),
                .DataFields = FieldsIn(PivotArea.DataArea)}
            Dim gt = New PivotFieldDisplayTextEventArgs(PivotGridValueType.GrandTotal, "Grand Total")
            RaiseEvent FieldValueDisplayText(Me, gt)
            r.GrandTotalText = gt.DisplayText

            Dim list = If(_dataSource Is Nothing, Nothing, ListBindingHelper.GetList(_dataSource))
            Dim items As New List(Of Object)
            If TypeOf list Is IEnumerable Then items.AddRange(CType(list, IEnumerable).Cast(Of Object)())
            Dim props = If(list Is Nothing, New PropertyDescriptorCollection(Nothing), ListBindingHelper.GetListItemProperties(list))
            Dim descriptors = Fields.ToDictionary(Function(f) f, Function(f) props.Find(f.FieldName, True))
            Dim getter = Function(f As PivotGridField, item As Object) As Object
                             Dim pd = descriptors(f)
                             Return If(pd Is Nothing, Nothing, pd.GetValue(item))
                         End Function

            ' sums(rowKey)(colKey)(data field); "" keys hold the grand totals
            Dim nd = r.DataFields.Count
            Dim sums As New Dictionary(Of String, Decimal?())
            Dim counts As New Dictionary(Of String, Integer())
            Dim numeric(nd - 1) As Boolean
            For d = 0 To nd - 1
                numeric(d) = True
            Next
            Dim rowMap As New Dictionary(Of String, Object())
            Dim colMap As New Dictionary(Of String, Object())
            For Each item In items
                Dim rv = r.RowFields.Select(Function(f) getter(f, item)).ToArray()
                Dim cv = r.ColumnFields.Select(Function(f) getter(f, item)).ToArray()
                Dim rk = If(rv.Length = 0, Nothing, KeyOf(rv)), ck = If(cv.Length = 0, Nothing, KeyOf(cv))
                If rk IsNot Nothing AndAlso Not rowMap.ContainsKey(rk) Then rowMap(rk) = rv
                If ck IsNot Nothing AndAlso Not colMap.ContainsKey(ck) Then colMap(ck) = cv
                Dim dv = r.DataFields.Select(Function(f) getter(f, item)).ToArray()
                For Each cellKey In {rk & ChrW(30) & ck, rk & ChrW(30), ChrW(30) & ck, CStr(ChrW(30))}.Distinct()
                    If Not sums.ContainsKey(cellKey) Then
                        sums(cellKey) = New Decimal?(nd - 1) {}
                        counts(cellKey) = New Integer(nd - 1) {}
                    End If
                    For d = 0 To nd - 1
                        Dim v = dv(d)
                        If v Is Nothing OrElse TypeOf v Is DBNull Then Continue For
                        counts(cellKey)(d) += 1
                        If TypeOf v Is String OrElse TypeOf v Is Date Then numeric(d) = False : Continue For
                        sums(cellKey)(d) = sums(cellKey)(d).GetValueOrDefault() + Convert.ToDecimal(v, CultureInfo.InvariantCulture)
                    Next
                Next
            Next

            Dim cellValue = Function(rk As String, ck As String, d As Integer) As Object
                                Dim key = rk & ChrW(30) & ck
                                If Not sums.ContainsKey(key) OrElse counts(key)(d) = 0 Then Return Nothing
                                If Not numeric(d) Then Return counts(key)(d)
                                Return sums(key)(d)
                            End Function
            ' the total of a data field over all rows (or columns) whose first values are the given ones
            Dim totals As New Dictionary(Of String, Decimal)
            Dim prefixTotal = Function(keys As IEnumerable(Of Object()), isRow As Boolean, vals As Object(), sortField As PivotGridField) As Object
                                  Dim memo = If(isRow, "R", "C") & r.DataFields.IndexOf(sortField) & ChrW(29) & KeyOf(vals)
                                  If Not totals.ContainsKey(memo) Then
                                      totals(memo) = keys.Where(Function(k) KeyOf(k.Take(vals.Length)) = KeyOf(vals)).
                                          Select(Function(k) If(isRow, cellValue(KeyOf(k), Nothing, r.DataFields.IndexOf(sortField)), cellValue(Nothing, KeyOf(k), r.DataFields.IndexOf(sortField)))).
                                          Where(Function(v) v IsNot Nothing).Sum(Function(v) Convert.ToDecimal(v, CultureInfo.InvariantCulture))
                                  End If
                                  Return totals(memo)
                              End Function
            r.RowKeys = SortKeys(rowMap.Values.ToList(), r.RowFields, Function(vals, sortField) prefixTotal(rowMap.Values, True, vals, sortField))
            r.ColumnKeys = SortKeys(colMap.Values.ToList(), r.ColumnFields, Function(vals, sortField) prefixTotal(colMap.Values, False, vals, sortField))
            r.RowTexts = r.RowKeys.Select(Function(k) HeaderTexts(k, r.RowFields)).ToList()
            r.ColumnTexts = r.ColumnKeys.Select(Function(k) HeaderTexts(k, r.ColumnFields)).ToList()

            Dim values(r.RowCount - 1, r.ColumnCount - 1) As Object
            For row = 0 To r.RowCount - 1
                Dim rk = If(row < r.RowKeys.Count, KeyOf(r.RowKeys(row)), Nothing)
                For col = 0 To r.ColumnCount - 1
                    If nd = 0 Then Continue For
                    Dim ci = col \ nd
                    Dim ck = If(ci < r.ColumnKeys.Count, KeyOf(r.ColumnKeys(ci)), Nothing)
                    values(row, col) = cellValue(rk, ck, col Mod nd)
                Next
            Next
            r.Values = values
            Return r
        End Function

        Private Function HeaderTexts(key As Object(), fields As List(Of PivotGridField)) As String()
            Dim texts(key.Length - 1) As String
            For i = 0 To key.Length - 1
                Dim e = New PivotFieldDisplayTextEventArgs(PivotGridValueType.Value, fields(i).FormatValue(key(i)))
                RaiseEvent FieldValueDisplayText(Me, e)
                texts(i) = e.DisplayText
            Next
            Return texts
        End Function

        ''' <summary>Orders the keys field by field: by value, or by a data field's total when SortBySummaryInfo names one.</summary>
        Private Shared Function SortKeys(keys As List(Of Object()), fields As List(Of PivotGridField), total As Func(Of Object(), PivotGridField, Object)) As List(Of Object())
            If fields.Count = 0 Then Return keys
            Dim ordered As IOrderedEnumerable(Of Object()) = Nothing
            For i = 0 To fields.Count - 1
                Dim level = i, f = fields(i)
                Dim sortField = f.SortBySummaryInfo.Field
                Dim byTotal = sortField IsNot Nothing AndAlso sortField.Visible AndAlso sortField.Area = PivotArea.DataArea
                Dim cmp As IComparer(Of Object()) = Comparer(Of Object()).Create(
                    Function(a, b)
                        Dim c As Integer
                        If byTotal Then
                            c = CompareValues(total(a.Take(level + 1).ToArray(), sortField), total(b.Take(level + 1).ToArray(), sortField))
                        Else
                            c = CompareValues(a(level), b(level))
                        End If
                        Return If(f.SortOrder = PivotSortOrder.Descending, -c, c)
                    End Function)
                ordered = If(ordered Is Nothing, keys.OrderBy(Function(k) k, cmp), ordered.ThenBy(Function(k) k, cmp))
            Next
            Return ordered.ToList()
        End Function

        ''' <summary>The cells a bound chart shows: the selection (all cells when none), grand totals left out where the axis has fields.</summary>
        Friend Function ChartTable() As DataTable
            Dim r = Result
            Dim t As New DataTable
            t.Columns.Add("Series", GetType(String))
            t.Columns.Add("Arguments", GetType(String))
            t.Columns.Add("Values", GetType(Double))
            Dim sel = Cells.Selection
            If sel.Width <= 0 OrElse sel.Height <= 0 Then sel = New Rectangle(0, 0, r.ColumnCount, r.RowCount)
            For col = Math.Max(0, sel.Left) To Math.Min(r.ColumnCount, sel.Right) - 1
                If r.IsGrandTotalColumn(col) AndAlso r.ColumnFields.Count > 0 Then Continue For
                For row = Math.Max(0, sel.Top) To Math.Min(r.RowCount, sel.Bottom) - 1
                    If row >= r.RowKeys.Count AndAlso r.RowFields.Count > 0 Then Continue For
                    Dim v = r.Values(row, col)
                    If v Is Nothing Then Continue For
                    t.Rows.Add(r.ColumnHeader(col), r.RowHeader(row), Convert.ToDouble(v, CultureInfo.InvariantCulture))
                Next
            Next
            Return t
        End Function

        ''' <summary>The pivot as shown: header columns for the row fields, then one column per cell column.</summary>
        Friend Function ShownTable() As DataTable
            Dim r = Result
            Dim t As New DataTable
            Dim headerCount = Math.Max(1, r.RowFields.Count)
            For i = 0 To headerCount - 1
                t.Columns.Add("R" & i, GetType(Object)).Caption = If(i < r.RowFields.Count, r.RowFields(i).DisplayCaption, "")
            Next
            For col = 0 To r.ColumnCount - 1
                t.Columns.Add("C" & col, GetType(Object)).Caption = r.ColumnHeader(col)
            Next
            For row = 0 To r.RowCount - 1
                Dim values(t.Columns.Count - 1) As Object
                If row < r.RowKeys.Count Then
                    For i = 0 To r.RowFields.Count - 1
                        values(i) = r.RowTexts(row)(i)
                    Next
                Else
                    values(0) = r.GrandTotalText
                End If
                For col = 0 To r.ColumnCount - 1
                    values(headerCount + col) = r.Values(row, col)
                Next
                t.Rows.Add(values)
            Next
            Return t
        End Function

        Public Sub ExportToXlsx(filePath As String)
            StubXlsx.Save(filePath, ShownTable())
        End Sub

        Public Sub ShowPrintPreview()
            DevExpress.XtraPrinting.TablePrinter.CreateDocument(ShownTable(), Name).ShowPreview(Name)
        End Sub

        ''' <summary>A small window listing the fields: tick to show a field, pick the area it sits in.</summary>
        Public Sub FieldsCustomization()
            ' DevExpress opens its customization form, where fields are dragged between areas.
            ' Here a plain window lists the fields instead: ticking one sets Visible, and choosing
            ' an area in the combo box moves the selected field there.
            Dim frm As New Form With {.Text = "Polia", .Size = New Size(260, 360), .FormBorderStyle = FormBorderStyle.SizableToolWindow, .StartPosition = FormStartPosition.CenterParent}
            Dim list As New CheckedListBox With {.Dock = DockStyle.Fill, .CheckOnClick = True}
            Dim area As New ComboBox With {.Dock = DockStyle.Bottom, .DropDownStyle = ComboBoxStyle.DropDownList}
            area.Items.AddRange([Enum].GetNames(GetType(PivotArea)))
            For Each f In Fields
                list.Items.Add(f.DisplayCaption, f.Visible)
            Next
            AddHandler list.ItemCheck, Sub(s, e) Fields(e.Index).Visible = (e.NewValue = CheckState.Checked)
            AddHandler list.SelectedIndexChanged, Sub() If list.SelectedIndex >= 0 Then area.SelectedItem = Fields(list.SelectedIndex).Area.ToString()
            AddHandler area.SelectionChangeCommitted, Sub() If list.SelectedIndex >= 0 Then Fields(list.SelectedIndex).Area = CType([Enum].Parse(GetType(PivotArea), CStr(area.SelectedItem)), PivotArea)
            frm.Controls.Add(list)
            frm.Controls.Add(area)
            frm.Show(FindForm())
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            initializing = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            initializing = False
            RefreshData(True)
        End Sub
    End Class

End Namespace
