' Stand-in for DevExpress WinForms, written for ObdeBex from the program's own callers.
Imports System.Globalization
Imports DevExpress.Data
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Menu
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo

Namespace DevExpress.XtraGrid.Views.Base

    ''' <summary>A view of a grid control's data.</summary>
    Public MustInherit Class BaseView
        Inherits Component
        Implements ISupportInitialize

        Private _gridControl As GridControl
        Friend InitCount As Integer

        Public Property Name As String = ""

        Public Property GridControl As GridControl
            Get
                Return _gridControl
            End Get
            Set(value As GridControl)
                If _gridControl Is value Then Return
                _gridControl = value
                RefreshData()
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            InitCount += 1
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            InitCount = Math.Max(0, InitCount - 1)
            If InitCount = 0 Then RefreshData()
        End Sub

        ''' <summary>Reads the data source again (rows, filter, sort) on the next access.</summary>
        Public MustOverride Sub RefreshData()
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Views.Grid

    ''' <summary>
    ''' Rows of the grid control's data source as a table. Row handles index the shown rows (after the
    ''' column filters and the sort); the new row being added has GridControl.NewItemRowHandle and the
    ''' auto-filter row GridControl.AutoFilterRowHandle. Cell edits are written into the bound rows.
    ''' </summary>
    Public Class GridView
        Inherits BaseView

        Private manager As CurrencyManager
        Private ownContext As BindingContext
        Private props As PropertyDescriptorCollection
        Private ReadOnly rows As New List(Of Object)
        Private dirty As Boolean = True
        Private focusedItem As Object
        Private focusedHandle As Integer = GridControl.InvalidRowHandle
        Private newItem As Object
        Private ReadOnly selection As New HashSet(Of Object)
        Private rowModified As Boolean
        Private ReadOnly valuesBefore As New Dictionary(Of String, Object)
        Private unchangedBefore As Boolean
        Private validatingRow As Boolean
        Private syncingPosition As Boolean
        Private ReadOnly columnErrors As New Dictionary(Of GridColumn, String)
        Private _focusedColumn As GridColumn
        Private summariesDirty As Boolean = True
        Friend ReadOnly AutoFilterTexts As New Dictionary(Of GridColumn, String)

        Public Event RowStyle(sender As Object, e As RowStyleEventArgs)
        Public Event RowCellStyle(sender As Object, e As RowCellStyleEventArgs)
        Public Event RowClick(sender As Object, e As RowClickEventArgs)
        Public Event DoubleClick As EventHandler
        Public Event PopupMenuShowing(sender As Object, e As PopupMenuShowingEventArgs)
        Public Event ValidateRow(sender As Object, e As ValidateRowEventArgs)
        Public Event InvalidRowException(sender As Object, e As InvalidRowExceptionEventArgs)
        Public Event CellValueChanged(sender As Object, e As CellValueChangedEventArgs)
        Public Event RowUpdated(sender As Object, e As RowObjectEventArgs)
        Public Event InitNewRow(sender As Object, e As InitNewRowEventArgs)
        Public Event CustomDrawFooterCell(sender As Object, e As FooterCellCustomDrawEventArgs)

        Public Sub New()
            Columns = New GridColumnCollection(Me)
            OptionsView = New GridOptionsView(Me)
            OptionsSelection = New GridOptionsSelection(Me)
            GroupSummary.View = Me
        End Sub

        Public ReadOnly Property Columns As GridColumnCollection
        Public ReadOnly Property OptionsView As GridOptionsView
        Public ReadOnly Property OptionsSelection As GridOptionsSelection
        Public ReadOnly Property OptionsBehavior As New GridOptionsBehavior
        Public ReadOnly Property OptionsCustomization As New GridOptionsCustomization
        Public ReadOnly Property OptionsDetail As New GridOptionsDetail
        Public ReadOnly Property OptionsFilter As New GridOptionsFilter
        Public ReadOnly Property Appearance As New GridViewAppearances
        Public ReadOnly Property GroupSummary As New GridGroupSummaryItemCollection
        Public ReadOnly Property SortInfo As New GridColumnSortInfoCollection
        Public ReadOnly Property FormatConditions As New StyleFormatConditionCollection
        Private _columnPanelRowHeight As Integer = -1

        ''' <summary>The height of the column headers (-1: as high as the captions need).</summary>
        Public Property ColumnPanelRowHeight As Integer
            Get
                Return _columnPanelRowHeight
            End Get
            Set(value As Integer)
                _columnPanelRowHeight = value
                OnLayoutChanged()
            End Set
        End Property
        Public Property FocusRectStyle As DrawFocusRectStyle = DrawFocusRectStyle.CellFocus
        Public Property PaintStyleName As String = ""
        Public Property GroupPanelText As String = ""

#Region "data"

        Public Overrides Sub RefreshData()
            dirty = True
            If GridControl IsNot Nothing Then GridControl.ScheduleSync()
        End Sub

        Friend Sub OnColumnChanged(column As GridColumn, layout As Boolean)
            If GridControl IsNot Nothing Then GridControl.OnColumnChanged(column, layout)
        End Sub

        Friend Sub OnLayoutChanged()
            If GridControl IsNot Nothing Then GridControl.OnColumnChanged(Nothing, True)
        End Sub

        Friend Sub ReleaseData()
            Attach(Nothing)
            dirty = True
        End Sub

        Private Sub Attach(newManager As CurrencyManager)
            If manager Is newManager Then Return
            If manager IsNot Nothing Then
                RemoveHandler manager.ListChanged, AddressOf OnListChanged
                RemoveHandler manager.PositionChanged, AddressOf OnPositionChanged
            End If
            manager = newManager
            newItem = Nothing
            If manager IsNot Nothing Then
                AddHandler manager.ListChanged, AddressOf OnListChanged
                AddHandler manager.PositionChanged, AddressOf OnPositionChanged
            End If
        End Sub

        Private Sub OnListChanged(sender As Object, e As ListChangedEventArgs)
            If e.ListChangedType = ListChangedType.ItemChanged Then
                UpdateSummaries()
                If GridControl IsNot Nothing Then GridControl.InvalidateCells()
            Else
                RefreshData()
            End If
        End Sub

        Private Sub OnPositionChanged(sender As Object, e As EventArgs)
            If syncingPosition OrElse validatingRow OrElse manager.Position < 0 OrElse manager.Position >= manager.Count Then Return
            Dim item = manager.List(manager.Position)
            If item Is focusedItem Then Return
            EnsureRows()
            Dim h = HandleOf(item)
            If h <> GridControl.InvalidRowHandle Then FocusRow(h, True)
        End Sub

        ''' <summary>Brings the shown rows up to date with the data source, the filters and the sort.</summary>
        Friend Sub EnsureRows()
            If Not dirty OrElse InitCount > 0 Then Return
            dirty = False
            Dim gc = GridControl
            Dim m As CurrencyManager = Nothing
            If gc IsNot Nothing AndAlso gc.DataSource IsNot Nothing AndAlso (gc.MainView Is Me OrElse gc.MainView Is Nothing) AndAlso gc.InitCount = 0 Then
                Try
                    If gc.BindingContext Is Nothing AndAlso ownContext Is Nothing Then ownContext = New BindingContext
                    m = TryCast(If(gc.BindingContext, ownContext)(gc.DataSource, If(gc.DataMember, "")), CurrencyManager)
                Catch ex As ArgumentException
                End Try
            End If
            Attach(m)
            rows.Clear()
            props = Nothing
            If manager IsNot Nothing Then
                props = manager.GetItemProperties()
                If Columns.Count = 0 AndAlso OptionsBehavior.AutoPopulateColumns Then PopulateColumns()
                Dim newDrv = TryCast(newItem, DataRowView)
                If newDrv IsNot Nothing AndAlso Not newDrv.IsNew Then newItem = Nothing
                Dim tests = BuildFilters()
                For Each item In manager.List
                    If item Is newItem Then Continue For
                    If tests.All(Function(t) t(item)) Then rows.Add(item)
                Next
                SortRows()
            Else
                newItem = Nothing
            End If
            Dim keepFocusedRow = IsFilterRow(focusedHandle) AndAlso OptionsView.ShowAutoFilterRow OrElse focusedHandle = GridControl.NewItemRowHandle AndAlso ((newItem IsNot Nothing AndAlso focusedItem Is newItem) OrElse (focusedItem Is Nothing AndAlso ShowsNewItemRow))
            If Not keepFocusedRow Then
                Dim h = If(focusedItem Is Nothing, -1, rows.IndexOf(focusedItem))
                If h < 0 Then h = If(rows.Count = 0, GridControl.InvalidRowHandle, Math.Min(Math.Max(focusedHandle, 0), rows.Count - 1))
                focusedHandle = h
                Dim previous = focusedItem
                focusedItem = If(h >= 0, rows(h), Nothing)
                If focusedItem IsNot previous Then
                    columnErrors.Clear()
                    selection.Clear()
                    If focusedItem IsNot Nothing Then selection.Add(focusedItem)
                End If
            End If
            Dim shown As New HashSet(Of Object)(rows)
            selection.RemoveWhere(Function(i) Not shown.Contains(i) AndAlso i IsNot newItem)
            UpdateSummaries()
        End Sub

        Private Sub PopulateColumns()
            Dim i = 0
            For Each pd As PropertyDescriptor In props
                If GetType(IList).IsAssignableFrom(pd.PropertyType) Then Continue For
                Columns.Add(New GridColumn With {.FieldName = pd.Name, .Caption = pd.DisplayName, .Name = "col" & pd.Name, .VisibleIndex = i})
                i += 1
            Next
        End Sub

        Private Function BuildFilters() As List(Of Func(Of Object, Boolean))
            Dim tests As New List(Of Func(Of Object, Boolean))
            For Each c In Columns
                Dim col = c
                Dim fi = col.FilterInfo
                If fi.ByValue Then
                    tests.Add(Function(item) ValuesEqual(ReadValue(item, col.FieldName), fi.Value))
                ElseIf Not fi.IsEmpty Then
                    ' A filter string is run here as a DataView row filter, and only when the rows
                    ' come from a DataTable. Any other source, or an expression the DataView
                    ' cannot parse, adds no test and keeps every row. DevExpress instead evaluates
                    ' the filter string in its own criteria language, over any data source.
                    Dim passing = RowsMatching(fi.FilterString)
                    If passing IsNot Nothing Then tests.Add(Function(item) TypeOf item IsNot DataRowView OrElse passing.Contains(CType(item, DataRowView).Row))
                End If
                Dim text As String = Nothing
                If AutoFilterTexts.TryGetValue(col, text) AndAlso Not String.IsNullOrEmpty(text) Then
                    tests.Add(Function(item) GetCellText(item, col).IndexOf(text, StringComparison.CurrentCultureIgnoreCase) >= 0)
                End If
            Next
            Return tests
        End Function

        ''' <summary>The rows of the bound table that a row-filter expression keeps; Nothing when it cannot be evaluated.</summary>
        Private Function RowsMatching(expression As String) As HashSet(Of DataRow)
            Dim view = TryCast(manager.List, DataView)
            If view Is Nothing Then
                Dim bs = TryCast(manager.List, BindingSource)
                If bs IsNot Nothing Then view = TryCast(bs.List, DataView)
            End If
            If view Is Nothing Then Return Nothing
            Try
                Dim dv As New DataView(view.Table, expression, "", DataViewRowState.CurrentRows)
                Return New HashSet(Of DataRow)(dv.Cast(Of DataRowView)().Select(Function(r) r.Row))
            Catch ex As Exception
                Return Nothing
            End Try
        End Function

        Private Sub SortRows()
            Dim keys = Columns.Where(Function(c) c.SortOrder <> ColumnSortOrder.None).OrderBy(Function(c) c.SortIndex).ToList()
            If keys.Count = 0 Then Return
            Dim order = rows.Select(Function(r, i) New KeyValuePair(Of Integer, Object)(i, r)).ToList()
            order.Sort(Function(a, b)
                           For Each k In keys
                               Dim c = CompareValues(ReadValue(a.Value, k.FieldName), ReadValue(b.Value, k.FieldName))
                               If c <> 0 Then Return If(k.SortOrder = ColumnSortOrder.Descending, -c, c)
                           Next
                           Return a.Key.CompareTo(b.Key)
                       End Function)
            rows.Clear()
            rows.AddRange(order.Select(Function(p) p.Value))
        End Sub

        Private Shared Function IsEmptyValue(v As Object) As Boolean
            Return v Is Nothing OrElse TypeOf v Is DBNull
        End Function

        Friend Shared Function CompareValues(a As Object, b As Object) As Integer
            If IsEmptyValue(a) Then Return If(IsEmptyValue(b), 0, -1)
            If IsEmptyValue(b) Then Return 1
            If TypeOf a Is String AndAlso TypeOf b Is String Then Return String.Compare(CStr(a), CStr(b), StringComparison.CurrentCultureIgnoreCase)
            If IsNumber(a) AndAlso IsNumber(b) Then Return Convert.ToDecimal(a).CompareTo(Convert.ToDecimal(b))
            Try
                Return Comparer.Default.Compare(a, b)
            Catch ex As ArgumentException
                Return String.Compare(a.ToString(), b.ToString(), StringComparison.CurrentCulture)
            End Try
        End Function

        Private Shared Function IsNumber(v As Object) As Boolean
            Return TypeOf v Is Byte OrElse TypeOf v Is Short OrElse TypeOf v Is Integer OrElse TypeOf v Is Long OrElse TypeOf v Is Decimal OrElse
                TypeOf v Is Double OrElse TypeOf v Is Single OrElse TypeOf v Is SByte OrElse TypeOf v Is UShort OrElse TypeOf v Is UInteger OrElse TypeOf v Is ULong
        End Function

        Private Shared Function ValuesEqual(a As Object, b As Object) As Boolean
            If IsEmptyValue(a) OrElse IsEmptyValue(b) Then Return IsEmptyValue(a) AndAlso IsEmptyValue(b)
            If IsNumber(a) AndAlso IsNumber(b) Then Return Convert.ToDecimal(a) = Convert.ToDecimal(b)
            If a.Equals(b) Then Return True
            Return String.Equals(Convert.ToString(a, CultureInfo.CurrentCulture), Convert.ToString(b, CultureInfo.CurrentCulture), StringComparison.CurrentCultureIgnoreCase)
        End Function

        Private Function HandleOf(item As Object) As Integer
            If item Is Nothing Then Return GridControl.InvalidRowHandle
            If item Is newItem Then Return GridControl.NewItemRowHandle
            Dim i = rows.IndexOf(item)
            Return If(i < 0, GridControl.InvalidRowHandle, i)
        End Function

        Private Function ItemOf(rowHandle As Integer) As Object
            EnsureRows()
            If rowHandle = GridControl.NewItemRowHandle Then Return newItem
            If rowHandle < 0 OrElse rowHandle >= rows.Count Then Return Nothing
            Return rows(rowHandle)
        End Function

        Private Function ReadValue(item As Object, fieldName As String) As Object
            If item Is Nothing OrElse String.IsNullOrEmpty(fieldName) Then Return Nothing
            Try
                Dim drv = TryCast(item, DataRowView)
                If drv IsNot Nothing Then
                    If Not drv.Row.Table.Columns.Contains(fieldName) Then Return Nothing
                    Return drv(fieldName)
                End If
                Dim pd = If(props Is Nothing, Nothing, props.Find(fieldName, True))
                Return If(pd Is Nothing, Nothing, pd.GetValue(item))
            Catch ex As Exception
                Return Nothing
            End Try
        End Function

        Private Sub WriteValue(item As Object, fieldName As String, value As Object)
            If value Is Nothing Then value = DBNull.Value
            Dim drv = TryCast(item, DataRowView)
            If drv IsNot Nothing Then
                Dim dc = drv.Row.Table.Columns(fieldName)
                If dc Is Nothing Then Return
                If TypeOf value Is String AndAlso dc.DataType IsNot GetType(String) Then
                    value = If(CStr(value).Trim() = "", DBNull.Value, Convert.ChangeType(value, dc.DataType, CultureInfo.CurrentCulture))
                End If
                If drv.IsNew OrElse drv.IsEdit Then
                    drv(fieldName) = value
                Else
                    drv.Row(fieldName) = value
                End If
                Return
            End If
            Dim pd = If(props Is Nothing, Nothing, props.Find(fieldName, True))
            If pd IsNot Nothing AndAlso Not pd.IsReadOnly Then pd.SetValue(item, If(TypeOf value Is DBNull, Nothing, value))
        End Sub

        ''' <summary>The type of a field's values, or Nothing when the field is not in the data.</summary>
        Friend Function FieldType(fieldName As String) As Type
            EnsureRows()
            Dim pd = If(props Is Nothing OrElse String.IsNullOrEmpty(fieldName), Nothing, props.Find(fieldName, True))
            Return If(pd Is Nothing, Nothing, pd.PropertyType)
        End Function

#End Region

#Region "rows and cells"

        ''' <summary>The number of shown data rows.</summary>
        Public ReadOnly Property RowCount As Integer
            Get
                EnsureRows()
                Return rows.Count
            End Get
        End Property

        ''' <summary>The rows the grid control shows: data rows plus the row being added (or the empty new item row).</summary>
        Friend ReadOnly Property ShownRowCount As Integer
            Get
                EnsureRows()
                Return rows.Count + If(newItem IsNot Nothing OrElse ShowsNewItemRow, 1, 0)
            End Get
        End Property

        ''' <summary>Whether an empty row for adding is shown under the rows (typing into it adds a row).</summary>
        Private ReadOnly Property ShowsNewItemRow As Boolean
            Get
                Return OptionsView.NewItemRowPosition <> NewItemRowPosition.None AndAlso OptionsBehavior.Editable AndAlso Not OptionsBehavior.ReadOnly
            End Get
        End Property

        Private Function IsEmptyNewItemRow(rowHandle As Integer) As Boolean
            Return rowHandle = GridControl.NewItemRowHandle AndAlso newItem Is Nothing AndAlso ShowsNewItemRow
        End Function

        Public Function IsDataRow(rowHandle As Integer) As Boolean
            EnsureRows()
            Return rowHandle >= 0 AndAlso rowHandle < rows.Count
        End Function

        Public Function IsFilterRow(rowHandle As Integer) As Boolean
            Return rowHandle = GridControl.AutoFilterRowHandle
        End Function

        Public Function GetRowCellValue(rowHandle As Integer, column As GridColumn) As Object
            If column Is Nothing Then Return Nothing
            Return ReadValue(ItemOf(rowHandle), column.FieldName)
        End Function

        Public Function GetRowCellValue(rowHandle As Integer, fieldName As String) As Object
            Return ReadValue(ItemOf(rowHandle), fieldName)
        End Function

        Public Function GetFocusedRowCellValue(column As GridColumn) As Object
            Return GetRowCellValue(FocusedRowHandle, column)
        End Function

        Public Function GetFocusedRowCellValue(fieldName As String) As Object
            Return GetRowCellValue(FocusedRowHandle, fieldName)
        End Function

        Public Sub SetRowCellValue(rowHandle As Integer, column As GridColumn, value As Object)
            If column Is Nothing Then Return
            SetCell(rowHandle, column.FieldName, column, value)
        End Sub

        Public Sub SetRowCellValue(rowHandle As Integer, fieldName As String, value As Object)
            SetCell(rowHandle, fieldName, Columns(fieldName), value)
        End Sub

        Public Sub SetFocusedRowCellValue(column As GridColumn, value As Object)
            SetRowCellValue(FocusedRowHandle, column, value)
        End Sub

        Public Sub SetFocusedRowCellValue(fieldName As String, value As Object)
            SetRowCellValue(FocusedRowHandle, fieldName, value)
        End Sub

        Private Sub SetCell(rowHandle As Integer, fieldName As String, column As GridColumn, value As Object)
            Dim item = ItemOf(rowHandle)
            If item Is Nothing Then Return
            WriteValue(item, fieldName, value)
            UpdateSummaries()
            If GridControl IsNot Nothing Then GridControl.InvalidateCells()
            RaiseEvent CellValueChanged(Me, New CellValueChangedEventArgs(rowHandle, column, value))
        End Sub

        ''' <summary>A cell edit made by the user: written like SetRowCellValue, and the row counts as modified.</summary>
        Friend Sub SetCellFromEditor(rowHandle As Integer, column As GridColumn, value As Object)
            If rowHandle = GridControl.AutoFilterRowHandle Then
                AutoFilterTexts(column) = Convert.ToString(value)
                If column.FilterInfo.IsEmpty Then RefreshData() Else column.FilterInfo = Nothing
                Return
            End If
            If Not Object.Equals(ItemOf(rowHandle), focusedItem) Then Return
            If IsEmptyNewItemRow(rowHandle) Then AddNewRow()
            ' the values the row held before its first edit, which Escape puts back (CancelRow)
            If Not rowModified Then
                valuesBefore.Clear()
                unchangedBefore = TypeOf focusedItem Is DataRowView AndAlso DirectCast(focusedItem, DataRowView).Row.RowState = DataRowState.Unchanged
            End If
            If Not valuesBefore.ContainsKey(column.FieldName) Then valuesBefore.Add(column.FieldName, ReadValue(focusedItem, column.FieldName))
            SetRowCellValue(rowHandle, column, value)
            rowModified = True
        End Sub

        ''' <summary>The text a cell shows: the column's editor or display format applied to the value.</summary>
        Public Function GetRowCellDisplayText(rowHandle As Integer, column As GridColumn) As String
            If rowHandle = GridControl.AutoFilterRowHandle Then
                If column Is Nothing Then Return ""
                Dim text As String = Nothing
                If AutoFilterTexts.TryGetValue(column, text) AndAlso Not String.IsNullOrEmpty(text) Then Return text
                Return If(column.FilterInfo.ByValue, FormatCell(column.FilterInfo.Value, column), If(column.FilterInfo.FilterString, ""))
            End If
            Return GetCellText(ItemOf(rowHandle), column)
        End Function

        Private Function GetCellText(item As Object, column As GridColumn) As String
            If item Is Nothing OrElse column Is Nothing Then Return ""
            Return FormatCell(ReadValue(item, column.FieldName), column)
        End Function

        Friend Shared Function FormatCell(value As Object, column As GridColumn) As String
            Dim plain = PlainText(value)
            If column.ColumnEdit IsNot Nothing Then
                Dim t = column.ColumnEdit.GetDisplayText(value)
                If t <> plain OrElse column.DisplayFormat.FormatType = FormatType.None Then Return t
            End If
            If IsEmptyValue(value) Then Return ""
            If Not String.IsNullOrEmpty(column.DisplayFormat.FormatString) Then
                Try
                    Return column.DisplayFormat.GetDisplayText(value)
                Catch ex As FormatException
                End Try
            End If
            ' When a column has no editor, a Boolean shows as a ballot-box character. In
            ' DevExpress, a Boolean column gets a check box editor by default.
            If TypeOf value Is Boolean Then Return If(CBool(value), ChrW(&H2611), ChrW(&H2610))
            If TypeOf value Is Date Then Return CDate(value).ToString("d", CultureInfo.CurrentCulture)
            Return plain
        End Function

        ''' <summary>A value as text without a format (dates without a time part as dates only).</summary>
        Friend Shared Function PlainText(value As Object) As String
            If IsEmptyValue(value) Then Return ""
            If TypeOf value Is Date Then
                Dim d = CDate(value)
                Return If(d.TimeOfDay = TimeSpan.Zero, d.ToString("d", CultureInfo.CurrentCulture), d.ToString(CultureInfo.CurrentCulture))
            End If
            Return Convert.ToString(value, CultureInfo.CurrentCulture)
        End Function

        Public Function GetFocusedDisplayText() As String
            Dim col = FocusedColumn
            Return If(col Is Nothing, "", GetRowCellDisplayText(FocusedRowHandle, col))
        End Function

        ''' <summary>The handle of the first shown row whose field holds the value, else GridControl.InvalidRowHandle.</summary>
        Public Function LocateByValue(fieldName As String, value As Object) As Integer
            EnsureRows()
            For i = 0 To rows.Count - 1
                If ValuesEqual(ReadValue(rows(i), fieldName), value) Then Return i
            Next
            Return GridControl.InvalidRowHandle
        End Function

#End Region

#Region "focus, selection, editing"

        Public Property FocusedRowHandle As Integer
            Get
                EnsureRows()
                Return focusedHandle
            End Get
            Set(value As Integer)
                FocusRow(value, False)
            End Set
        End Property

        Public Property FocusedColumn As GridColumn
            Get
                If _focusedColumn IsNot Nothing AndAlso _focusedColumn.View Is Me AndAlso _focusedColumn.Visible Then Return _focusedColumn
                Return Columns.Where(Function(c) c.Visible).OrderBy(Function(c) c.VisibleIndex).FirstOrDefault()
            End Get
            Set(value As GridColumn)
                _focusedColumn = value
                If GridControl IsNot Nothing Then GridControl.OnFocusChanged()
            End Set
        End Property

        ''' <summary>Moves the focus; a modified row is validated and committed first and keeps the focus when it is not valid.</summary>
        Friend Function FocusRow(rowHandle As Integer, fromManager As Boolean) As Boolean
            EnsureRows()
            Dim item = ItemOf(rowHandle)
            If item Is Nothing AndAlso Not IsEmptyNewItemRow(rowHandle) AndAlso Not (IsFilterRow(rowHandle) AndAlso OptionsView.ShowAutoFilterRow) Then Return False
            If item Is focusedItem AndAlso rowHandle = focusedHandle Then Return True
            If Not CommitRow() Then Return False
            focusedHandle = If(item Is Nothing, rowHandle, HandleOf(item))
            focusedItem = item
            columnErrors.Clear()
            selection.Clear()
            If item IsNot Nothing Then selection.Add(item)
            If Not fromManager Then SyncPosition()
            If GridControl IsNot Nothing Then GridControl.OnFocusChanged()
            Return True
        End Function

        Private Sub SyncPosition()
            If manager Is Nothing OrElse focusedItem Is Nothing OrElse (GridControl IsNot Nothing AndAlso GridControl.PickOnly) Then Return
            Dim i = manager.List.IndexOf(focusedItem)
            If i < 0 OrElse i = manager.Position Then Return
            syncingPosition = True
            Try
                manager.Position = i
            Finally
                syncingPosition = False
            End Try
        End Sub

        ''' <summary>Validates (ValidateRow, InvalidRowException) and commits the focused row when it was edited; False keeps it focused (with no box for it when showError is False).</summary>
        Friend Function CommitRow(Optional showError As Boolean = True) As Boolean
            If Not rowModified OrElse validatingRow OrElse focusedItem Is Nothing Then Return True
            validatingRow = True
            Try
                If GridControl IsNot Nothing Then GridControl.CloseCellEditor()
                Dim e As New ValidateRowEventArgs(focusedHandle, focusedItem)
                RaiseEvent ValidateRow(Me, e)
                Dim errorText = e.ErrorText
                If e.Valid Then
                    Try
                        Dim drv = TryCast(focusedItem, DataRowView)
                        If drv IsNot Nothing AndAlso (drv.IsNew OrElse drv.IsEdit) Then drv.EndEdit()
                    Catch ex As Exception
                        e.Valid = False
                        errorText = ex.Message
                    End Try
                End If
                If Not e.Valid Then
                    Dim ie As New InvalidRowExceptionEventArgs(focusedHandle, focusedItem, If(String.IsNullOrEmpty(errorText), "Invalid row.", errorText))
                    RaiseEvent InvalidRowException(Me, ie)
                    If ie.ExceptionMode = ExceptionMode.ThrowException Then Throw New InvalidOperationException(ie.ErrorText)
                    ' This error box offers only OK, and the row always keeps the focus. The
                    ' DevExpress default box asks whether to correct the value, and answering No
                    ' drops the row's changes.
                    If ie.ExceptionMode = ExceptionMode.DisplayError AndAlso showError Then
                        DevExpress.XtraEditors.XtraMessageBox.Show(ie.ErrorText, ie.WindowCaption, MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End If
                    If ie.ExceptionMode <> ExceptionMode.Ignore Then Return False
                End If
                rowModified = False
                If focusedItem Is newItem Then newItem = Nothing
                Dim handle = focusedHandle
                RefreshData()
                EnsureRows()
                RaiseEvent RowUpdated(Me, New RowObjectEventArgs(If(handle = GridControl.NewItemRowHandle, focusedHandle, handle), focusedItem))
                Return True
            Finally
                validatingRow = False
            End Try
        End Function

        ''' <summary>Escape with no cell editor open: the focused row's changes are dropped (the row being added goes, an edited row gets back its values) with the marks of its values; False when it has none.</summary>
        Friend Function CancelRow() As Boolean
            If Not rowModified OrElse focusedItem Is Nothing Then Return False
            If focusedItem Is newItem Then
                DeleteRow(GridControl.NewItemRowHandle)
                ' the focus goes back to the data source's current row, which the rest of the form shows
                OnPositionChanged(manager, EventArgs.Empty)
            ElseIf unchangedBefore Then
                DirectCast(focusedItem, DataRowView).Row.RejectChanges()
            Else
                For Each p In valuesBefore
                    WriteValue(focusedItem, p.Key, p.Value)
                Next
            End If
            rowModified = False
            columnErrors.Clear()
            RefreshData()
            Return True
        End Function

        ''' <summary>
        ''' Down, or Tab past the last column (firstColumn), on the row being added in the new item row: commits it and
        ''' focuses the empty new item row under it; a row that is not valid keeps the focus. False when no such row has it.
        ''' </summary>
        Friend Function CommitNewItemRow(firstColumn As Boolean) As Boolean
            If newItem Is Nothing OrElse focusedItem IsNot newItem OrElse Not ShowsNewItemRow Then Return False
            If CommitRow() AndAlso FocusRow(GridControl.NewItemRowHandle, False) AndAlso firstColumn Then FocusedColumn = VisibleColumns().First()
            Return True
        End Function

        Public Sub SelectRow(rowHandle As Integer)
            Dim item = ItemOf(rowHandle)
            If item Is Nothing Then Return
            If Not OptionsSelection.MultiSelect Then selection.Clear()
            selection.Add(item)
            If GridControl IsNot Nothing Then GridControl.OnSelectionChanged()
        End Sub

        Public Sub ClearSelection()
            selection.Clear()
            If GridControl IsNot Nothing Then GridControl.OnSelectionChanged()
        End Sub

        Friend Function IsRowSelected(rowHandle As Integer) As Boolean
            Dim item = ItemOf(rowHandle)
            Return item IsNot Nothing AndAlso (selection.Contains(item) OrElse (Not OptionsSelection.MultiSelect AndAlso item Is focusedItem))
        End Function

        ''' <summary>The handles of the selected rows in shown order (the focused row when nothing is selected in single selection).</summary>
        Public Function GetSelectedRows() As Integer()
            EnsureRows()
            Dim result As New List(Of Integer)
            For i = 0 To rows.Count - 1
                If selection.Contains(rows(i)) Then result.Add(i)
            Next
            If newItem IsNot Nothing AndAlso selection.Contains(newItem) Then result.Add(GridControl.NewItemRowHandle)
            If result.Count = 0 AndAlso Not OptionsSelection.MultiSelect AndAlso focusedItem IsNot Nothing Then result.Add(focusedHandle)
            Return result.ToArray()
        End Function

        ''' <summary>The user's own selection in the grid control (Ctrl/Shift clicks).</summary>
        Friend Sub SetSelectionFromGrid(rowHandles As IEnumerable(Of Integer))
            selection.Clear()
            For Each h In rowHandles
                Dim item = ItemOf(h)
                If item IsNot Nothing Then selection.Add(item)
            Next
        End Sub

        ''' <summary>Adds a row to the data source through its currency manager (so BindingSource.EndEdit commits it), focuses it and raises InitNewRow.</summary>
        Public Sub AddNewRow()
            EnsureRows()
            If manager Is Nothing OrElse Not CommitRow() Then Return
            If newItem IsNot Nothing Then
                manager.EndCurrentEdit()
                RefreshData()
                EnsureRows()
            End If
            syncingPosition = True
            Try
                manager.AddNew()
            Finally
                syncingPosition = False
            End Try
            newItem = manager.Current
            RefreshData()
            EnsureRows()
            focusedItem = newItem
            focusedHandle = GridControl.NewItemRowHandle
            selection.Clear()
            selection.Add(newItem)
            rowModified = True
            If GridControl IsNot Nothing Then GridControl.SyncNow()
            RaiseEvent InitNewRow(Me, New InitNewRowEventArgs(GridControl.NewItemRowHandle))
        End Sub

        ''' <summary>Deletes the row from the data source (a DataRow is marked deleted; the row being added is dropped).</summary>
        Public Sub DeleteRow(rowHandle As Integer)
            Dim item = ItemOf(rowHandle)
            If item Is Nothing Then Return
            If GridControl IsNot Nothing Then GridControl.CloseCellEditor()
            If item Is focusedItem Then rowModified = False
            If item Is newItem Then
                newItem = Nothing
                Dim drv = TryCast(item, DataRowView)
                If drv IsNot Nothing Then drv.CancelEdit() Else manager.CancelCurrentEdit()
            Else
                Dim drv = TryCast(item, DataRowView)
                If drv IsNot Nothing Then
                    drv.Delete()
                ElseIf manager IsNot Nothing Then
                    manager.List.Remove(item)
                End If
            End If
            selection.Remove(item)
            RefreshData()
        End Sub

        Public Sub DeleteSelectedRows()
            For Each item In GetSelectedRows().Select(Function(h) ItemOf(h)).ToList()
                Dim h = HandleOf(item)
                If h <> GridControl.InvalidRowHandle Then DeleteRow(h)
            Next
        End Sub

        Public Sub SetColumnError(column As GridColumn, errorText As String)
            If column Is Nothing Then Return
            If String.IsNullOrEmpty(errorText) Then columnErrors.Remove(column) Else columnErrors(column) = errorText
            If GridControl IsNot Nothing Then GridControl.InvalidateCells()
        End Sub

        Friend Function GetColumnError(rowHandle As Integer, column As GridColumn) As String
            Dim text As String = Nothing
            If rowHandle = focusedHandle AndAlso column IsNot Nothing AndAlso columnErrors.TryGetValue(column, text) Then Return text
            Return ""
        End Function

        ''' <summary>Whether the user may edit a cell of the column in the row.</summary>
        Friend Function CanEdit(rowHandle As Integer, column As GridColumn) As Boolean
            If column Is Nothing Then Return False
            If rowHandle = GridControl.AutoFilterRowHandle Then Return True
            If (ItemOf(rowHandle) Is Nothing AndAlso Not IsEmptyNewItemRow(rowHandle)) OrElse (GridControl IsNot Nothing AndAlso GridControl.PickOnly) Then Return False
            If Not OptionsBehavior.Editable OrElse OptionsBehavior.ReadOnly Then Return False
            If column.OptionsColumn.ReadOnly OrElse Not column.OptionsColumn.AllowEdit Then Return False
            If column.ColumnEdit IsNot Nothing AndAlso column.ColumnEdit.ReadOnly Then Return False
            Return True
        End Function

        Public Sub Focus()
            If GridControl IsNot Nothing Then GridControl.Focus()
        End Sub

        Public Sub ShowEditor()
            If GridControl IsNot Nothing Then GridControl.ShowEditor()
        End Sub

        Public Sub MakeRowVisible(rowHandle As Integer)
            If GridControl IsNot Nothing Then GridControl.MakeRowVisible(rowHandle)
        End Sub

        Public Function CalcHitInfo(pt As Point) As GridHitInfo
            If GridControl Is Nothing Then Return New GridHitInfo With {.HitPoint = pt}
            Return GridControl.CalcHitInfo(pt)
        End Function

        Public Sub ClearColumnsFilter()
            For Each c In Columns
                If Not c.FilterInfo.IsEmpty Then c.FilterInfo = Nothing
            Next
            AutoFilterTexts.Clear()
            RefreshData()
        End Sub

        Public Sub ClearSorting()
            For Each c In Columns
                If c.SortOrder <> ColumnSortOrder.None Then c.SortOrder = ColumnSortOrder.None
            Next
            SortInfo.Clear()
        End Sub

        Public Sub BestFitColumns()
            EnsureRows()
            For Each c In Columns.Where(Function(x) x.Visible).ToList()
                BestFitColumn(c)
            Next
        End Sub

        Friend Sub BestFitColumn(column As GridColumn)
            EnsureRows()
            Dim font = If(GridControl Is Nothing, Control.DefaultFont, GridControl.Font)
            Dim widest = TextRenderer.MeasureText(column.GetCaption(), font).Width + 20
            For Each item In rows.Take(1000)
                widest = Math.Max(widest, TextRenderer.MeasureText(GetCellText(item, column), font).Width + 10)
            Next
            column.Width = widest
        End Sub

#End Region

#Region "painting, menus, export"

        ''' <summary>The appearance of a cell: the row and column appearance, then RowStyle and RowCellStyle.</summary>
        Friend Function GetCellAppearance(rowHandle As Integer, column As GridColumn) As AppearanceObject
            Dim app As New AppearanceObject
            CopyAppearance(Appearance.Row, app)
            If column IsNot Nothing Then CopyAppearance(column.AppearanceCell, app)
            RaiseEvent RowStyle(Me, New RowStyleEventArgs(rowHandle, app))
            If column IsNot Nothing Then
                Dim value = If(rowHandle = GridControl.AutoFilterRowHandle, Nothing, GetRowCellValue(rowHandle, column))
                RaiseEvent RowCellStyle(Me, New RowCellStyleEventArgs(rowHandle, column, value, app))
            End If
            Return app
        End Function

        Private Shared Sub CopyAppearance(source As AppearanceObject, target As AppearanceObject)
            If source.Options.UseBackColor OrElse Not source.BackColor.IsEmpty Then target.BackColor = source.BackColor
            If source.Options.UseForeColor OrElse Not source.ForeColor.IsEmpty Then target.ForeColor = source.ForeColor
            If source.Font IsNot Nothing Then target.Font = source.Font
            If source.Options.UseTextOptions Then
                target.TextOptions.HAlignment = source.TextOptions.HAlignment
                target.TextOptions.VAlignment = source.TextOptions.VAlignment
            End If
        End Sub

        Friend Sub RaiseRowClick(e As RowClickEventArgs)
            RaiseEvent RowClick(Me, e)
        End Sub

        Friend Sub RaiseDoubleClick(e As EventArgs)
            RaiseEvent DoubleClick(Me, e)
        End Sub

        Friend Sub RaiseCustomDrawFooterCell(e As FooterCellCustomDrawEventArgs)
            RaiseEvent CustomDrawFooterCell(Me, e)
        End Sub

        ''' <summary>Raises PopupMenuShowing for what lies under the mouse and shows the menu it leaves.</summary>
        Friend Sub ShowMenu(hit As GridHitInfo)
            Dim menu As GridViewMenu = Nothing
            Dim type = GridMenuType.User
            If hit.InColumn Then
                type = GridMenuType.Column
                menu = CreateColumnMenu(hit.Column)
            ElseIf hit.InRow Then
                type = GridMenuType.Row
            End If
            Dim e As New PopupMenuShowingEventArgs(type, menu, hit)
            RaiseEvent PopupMenuShowing(Me, e)
            If e.Allow AndAlso e.Menu IsNot Nothing AndAlso e.Menu.Items.Count > 0 AndAlso GridControl IsNot Nothing Then e.Menu.Show(GridControl, hit.HitPoint)
        End Sub

        ''' <summary>
        ''' This menu offers only sorting, hiding the column, best fit and the auto filter row. The
        ''' DevExpress column header menu also has grouping, Column Chooser and Filter Editor items.
        ''' </summary>
        Private Function CreateColumnMenu(column As GridColumn) As GridViewColumnMenu
            Dim menu As New GridViewColumnMenu(column)
            Dim add = Sub(caption As String, action As Action) menu.Items.Add(New Global.DevExpress.Utils.Menu.DXMenuItem(caption, Sub(s, a) action()))
            add("Sort Ascending", Sub() SortBy(column, ColumnSortOrder.Ascending))
            add("Sort Descending", Sub() SortBy(column, ColumnSortOrder.Descending))
            add("Clear Sorting", Sub() ClearSorting())
            add("Remove This Column", Sub() column.Visible = False)
            add("Best Fit", Sub() column.BestFit())
            add("Best Fit (all columns)", Sub() BestFitColumns())
            If OptionsView.ShowAutoFilterRow Then
                add("Hide Auto Filter Row", Sub() OptionsView.ShowAutoFilterRow = False)
            Else
                add("Show Auto Filter Row", Sub() OptionsView.ShowAutoFilterRow = True)
            End If
            Return menu
        End Function

        ''' <summary>Sorts by one column only (a header click or the column menu).</summary>
        Friend Sub SortBy(column As GridColumn, order As ColumnSortOrder)
            For Each c In Columns
                If c IsNot column AndAlso c.SortOrder <> ColumnSortOrder.None Then c.SortOrder = ColumnSortOrder.None
            Next
            column.SortOrder = order
        End Sub

        ''' <summary>The totals are computed again when next read.</summary>
        Friend Sub UpdateSummaries()
            summariesDirty = True
        End Sub

        Friend Sub EnsureSummaries()
            EnsureRows()
            If Not summariesDirty Then Return
            summariesDirty = False
            For Each c In Columns
                For Each s In c.Summary
                    If s.SummaryType <> SummaryItemType.Custom Then s.SetComputedValue(ComputeSummary(s, c.FieldName))
                Next
            Next
            ' These views have no group rows, so each group summary item is computed once over all
            ' the shown rows. In DevExpress, each group gets its own totals.
            For Each s In GroupSummary
                If s.SummaryType <> SummaryItemType.Custom Then s.SetComputedValue(ComputeSummary(s, ""))
            Next
        End Sub

        Private Function ComputeSummary(item As GridSummaryItem, columnField As String) As Object
            Dim field = If(String.IsNullOrEmpty(item.FieldName), columnField, item.FieldName)
            If item.SummaryType = SummaryItemType.Count Then Return rows.Count
            Return GridSummaryItem.Compute(item.SummaryType, rows.Select(Function(r) ReadValue(r, field)))
        End Function

        ''' <summary>The shown columns in their order.</summary>
        Friend Function VisibleColumns() As List(Of GridColumn)
            Return Columns.Where(Function(c) c.Visible).OrderBy(Function(c) c.VisibleIndex).ToList()
        End Function

        ''' <summary>The shown columns and rows as a table: typed numbers and dates, other cells as their display text.</summary>
        Friend Function ToTable() As DataTable
            EnsureRows()
            Dim cols = VisibleColumns()
            Dim table As New DataTable("Export")
            Dim typed As New List(Of Boolean)
            For i = 0 To cols.Count - 1
                Dim t = FieldType(cols(i).FieldName)
                If t IsNot Nothing Then t = If(Nullable.GetUnderlyingType(t), t)
                Dim edit = cols(i).ColumnEdit
                Dim keep = t IsNot Nothing AndAlso (t Is GetType(Date) OrElse (t.IsPrimitive AndAlso t IsNot GetType(Char)) OrElse t Is GetType(Decimal)) AndAlso
                    (edit Is Nothing OrElse (TypeOf edit Is DevExpress.XtraEditors.Repository.RepositoryItemTextEdit AndAlso TypeOf edit IsNot DevExpress.XtraEditors.Repository.RepositoryItemListSource))
                typed.Add(keep)
                table.Columns.Add(New DataColumn("c" & i, If(keep, t, GetType(String))) With {.Caption = cols(i).GetCaption()})
            Next
            For Each item In rows
                Dim r = table.NewRow()
                For i = 0 To cols.Count - 1
                    Dim v = ReadValue(item, cols(i).FieldName)
                    r(i) = If(typed(i), If(v, DBNull.Value), CObj(GetCellText(item, cols(i))))
                Next
                table.Rows.Add(r)
            Next
            Return table
        End Function

        ''' <summary>Writes the shown columns and rows to an .xlsx workbook.</summary>
        Public Sub ExportToXlsx(filePath As String)
            StubXlsx.Save(filePath, ToTable())
        End Sub

        ''' <summary>Shows a print preview of the shown columns and rows.</summary>
        Public Sub ShowPrintPreview()
            Call New GridPrintDocument(ToTable(), If(GridControl IsNot Nothing AndAlso GridControl.FindForm() IsNot Nothing, GridControl.FindForm().Text, Name)).ShowPreview(Nothing)
        End Sub

#End Region

    End Class

    ''' <summary>Prints a table page by page: a title, the header row and the rows, columns scaled to the page width.</summary>
    Friend Class GridPrintDocument
        Inherits DevExpress.XtraPrinting.PageDocument

        Private ReadOnly table As DataTable
        Private ReadOnly title As String
        Private nextRow As Integer

        Public Sub New(table As DataTable, title As String)
            Me.table = table
            Me.title = title
            DocumentName = title
        End Sub

        Protected Overrides Sub OnBeginPrint(e As System.Drawing.Printing.PrintEventArgs)
            nextRow = 0
            MyBase.OnBeginPrint(e)
        End Sub

        Protected Overrides Sub OnPrintPage(e As System.Drawing.Printing.PrintPageEventArgs)
            MyBase.OnPrintPage(e)
            Dim g = e.Graphics
            Dim area = e.MarginBounds
            If area.Width < 100 OrElse area.Height < 100 Then area = New Rectangle(50, 50, 727, 1000)
            Using font As New Font("Arial", 8), bold As New Font("Arial", 8, FontStyle.Bold), titleFont As New Font("Arial", 12, FontStyle.Bold)
                Dim y As Single = area.Top
                g.DrawString(title, titleFont, Brushes.Black, area.Left, y)
                y += titleFont.GetHeight(g) + 6
                Dim n = Math.Max(1, table.Columns.Count)
                Dim w = area.Width / n
                Dim h = font.GetHeight(g) + 4
                For i = 0 To table.Columns.Count - 1
                    g.DrawString(table.Columns(i).Caption, bold, Brushes.Black, New RectangleF(area.Left + i * w, y, w, h))
                Next
                y += h
                g.DrawLine(Pens.Black, area.Left, y, area.Right, y)
                Dim first = nextRow
                While nextRow < table.Rows.Count AndAlso (y + h <= area.Bottom OrElse nextRow = first)
                    For i = 0 To table.Columns.Count - 1
                        Dim v = table.Rows(nextRow)(i)
                        ' Every number, integers included, prints with two decimals. Every column
                        ' also gets an equal share of the page width. A DevExpress grid printout
                        ' keeps the cells' display text and the column widths.
                        Dim text = If(TypeOf v Is IFormattable AndAlso TypeOf v IsNot Date, CType(v, IFormattable).ToString("n2", CultureInfo.CurrentCulture), GridView.PlainText(v))
                        g.DrawString(text, font, Brushes.Black, New RectangleF(area.Left + i * w, y, w, h))
                    Next
                    y += h
                    nextRow += 1
                End While
            End Using
            e.HasMorePages = nextRow < table.Rows.Count
        End Sub
    End Class

End Namespace
